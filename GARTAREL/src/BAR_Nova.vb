' Adds one product-to-barcode record after checking the entered values. The confirm handler checks
' that the product code has 8 characters, the barcode has 13 and the name is filled in. It then
' opens the table read-write and rejects codes already present. Only after all checks pass does it
' append the record and set a result flag before closing.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports FarPoint.Win.Spread
Imports Apollo.ApolloAPI
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Office.Interop

Public Class BAR_Nova

    Private Sub BAR_Nova_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        Me.Close() ' Close, and the caller disposes it: a modal form that disposes itself waits, under Mono, for a quit message that may not come
    End Sub

    Private Sub btnConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirma.Click

        ' Checks run in order and stop at the first failure, leaving the form open; lengths are
        ' counted after trimming, so " 1234567 " counts as 7 and is rejected.
        If Trim(sProd.Text) = "" Then
            MsgBox("Não adicionou entrada")
            Exit Sub
        Else
            If Len(Trim(sProd.Text)) <> 8 Then
                MsgBox("Cod de Prod tem de ter 8 caracteres")
                Exit Sub
            End If
        End If

        If Trim(sBarras.Text) = "" Then
            MsgBox("Código de Barras necessita ser introduzido")
            Exit Sub
        Else
            If Len(Trim(sBarras.Text)) <> 13 Then
                MsgBox("Cod de Barras tem de ter 13 caracteres")
                Exit Sub
            End If
        End If

        If Trim(sNome.Text) = "" Then
            MsgBox("Nome do Produto necessita ser introduzido")
            Exit Sub
        End If

        DranovikX.XUSE(Dranovik1.fPSIBAR, "RW")
        ' After a seek, sx_Eof() = 0 means the key was found, so a duplicate product code is
        ' caught under PSIBAR2 before the barcode is looked up under PSIBAR1.
        sx_SetOrder(sx_TagArea("PSIBAR2"))
        sx_Seek(Trim(sProd.Text))
        If sx_Eof() = 0 Then
            MsgBox("Esse Cod de Prod já existe")
            ' Each early exit closes the table opened above.
            sx_Close()
            Exit Sub
        End If
        sx_SetOrder(sx_TagArea("PSIBAR1"))
        sx_Seek(Trim(sBarras.Text))
        If sx_Eof() = 0 Then
            MsgBox("Esse Cod de Barras já existe")
            sx_Close()
            Exit Sub
        End If

        ' The new record is locked by its record number before its fields are written and
        ' committed.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())

        sx_PutString("B_REF", sProd.Text)
        sx_PutString("B_NOME", sNome.Text)
        sx_PutString("B_COR", sCor.Text)
        sx_PutString("B_EMBALA", sEmbala.Text)
        sx_PutString("B_BARRAS", sBarras.Text)

        sx_Commit()
        sx_Close()

        ' "1" is set only on this path; cancelling or failing a check leaves it unchanged.
        Dranovik1.mResult = "1"

        Close()
    End Sub

End Class
