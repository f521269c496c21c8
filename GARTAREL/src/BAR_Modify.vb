' Form that edits one barcode record. On load it opens the table in shared mode, goes to the
' record number held in mPointer1, copies five fields into text boxes and closes the table.
' Confirm validates the entries and rejects product or barcode values already held by another
' record, then rewrites all five fields. It sets mResult to "1" and closes; Cancel closes without
' setting mResult.
Imports Apollo.ApolloAPI
Public Class BAR_Modify

    Private Sub BAR_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call XUSE(fPSIBAR, "SHARE")
        Call sx_Go(mPointer1)

        sProd.Text = Trim(sx_GetString("B_REF"))
        sNome.Text = Trim(sx_GetString("B_NOME"))
        sCor.Text = Trim(sx_GetString("B_COR"))
        sEmbala.Text = Trim(sx_GetString("B_EMBALA"))
        sBarras.Text = Trim(sx_GetString("B_BARRAS"))

        Call sx_Close()

    End Sub

    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        Me.Close() ' Close, and the caller disposes it: a modal form that disposes itself waits, under Mono, for a quit message that may not come
    End Sub

    Private Sub btnConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirma.Click
        ' The record number is kept before the seeks below move the record pointer.
        Dim nRec As Object = mPointer1

        If Trim(sProd.Text) = "" Then
            MsgBox("Não adicionou entrada")
            Exit Sub
        End If
        ' Lengths are checked on trimmed text, so " AB123456 " passes as 8 characters, but the
        ' untrimmed text is what gets stored.
        If Len(Trim(sProd.Text)) <> 8 Then
            MsgBox("Cod de Prod tem de ter 8 caracteres")
            Exit Sub
        End If
        If Trim(sBarras.Text) = "" Then
            MsgBox("Código de Barras necessita ser introduzido")
            Exit Sub
        End If
        If Len(Trim(sBarras.Text)) <> 13 Then
            MsgBox("Cod de Barras tem de ter 13 caracteres")
            Exit Sub
        End If
        If Trim(sNome.Text) = "" Then
            MsgBox("Nome do Produto necessita ser introduzido")
            Exit Sub
        End If

        Call XUSE(Dranovik1.fPSIBAR, "RW")
        Call sx_SetOrder(sx_TagArea("PSIBAR2"))
        Call sx_Seek(Trim(sProd.Text))
        ' A match on the edited record itself is allowed; only a different record counts as a
        ' duplicate.
        If sx_Eof() = 0 And sx_RecNo() <> nRec Then
            MsgBox("Esse Cod de Produto já existe")
            Call sx_Close()
            Exit Sub
        End If
        Call sx_SetOrder(sx_TagArea("PSIBAR1"))
        Call sx_Seek(Trim(sBarras.Text))
        If sx_Eof() = 0 And sx_RecNo() <> nRec Then
            MsgBox("Esse Cod de Barras já existe")
            Call sx_Close()
            Exit Sub
        End If

        ' The seeks moved the pointer, so return to the edited record and lock it before writing.
        Call sx_Go(nRec)
        sx_Rlock(sx_RecNo())
        sx_PutString("B_REF", sProd.Text)
        sx_PutString("B_NOME", sNome.Text)
        sx_PutString("B_COR", sCor.Text)
        sx_PutString("B_EMBALA", sEmbala.Text)
        sx_PutString("B_BARRAS", sBarras.Text)
        Call sx_Commit()

        sx_Close()

        ' mResult is set only on this successful path.
        mResult = "1"
        Me.Close()

    End Sub


End Class
