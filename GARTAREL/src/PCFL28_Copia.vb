' Lets the user copy another Orçamento or Encomenda into the current document, mNumber. Load sets
' the document word from mFunction. OK rejects an empty number or mNumber itself, checks that the
' source exists in the shared table for mFunction, then asks to confirm before handing off to the
' copy routine and closing.
Imports Apollo.ApolloAPI

Public Class PCFL28_Copia
    Private xDoc As String
    Private Sub PCFL28_Copia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any mFunction other than "Orç" labels the dialog as Encomenda.
        If mFunction = "Orç" Then xDoc = "Orçamento" Else xDoc = "Encomenda"
        Label1.Text = xDoc
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Trim(sFromNum.Text) = "" Then MsgBox("Por favor, entre o número de " & xDoc, MsgBoxStyle.Exclamation) : Exit Sub
        If (sFromNum.Text) = mNumber Then MsgBox("Não pode copiar Documento para si mesmo", MsgBoxStyle.Exclamation) : Exit Sub
        If mFunction = "Enc" Then
            xUse(fPCFECL, "SHARE")
            ' The source number is sought under the PCFECL1 tag order, and the table is closed
            ' whether or not the number is found.
            sx_SetOrder(sx_TagArea("PCFECL1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof() Then MsgBox("Encomenda não existe", MsgBoxStyle.Exclamation) : sx_Close() : Exit Sub
            sx_Close()
        ElseIf mFunction = "Orç" Then
            xUse(fPCFORC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFORC1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof() Then MsgBox("Orçamento não existe", MsgBoxStyle.Exclamation) : sx_Close() : Exit Sub
            sx_Close()
        End If

        ' Any answer other than No copies and closes the dialog, while No leaves it open so
        ' another number can be entered.
        If MsgBox("Copia " & xDoc & sFromNum.Text & " para a " & mDocName & mNumber & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.No Then
            If mFunction = "Enc" Then
                xCopyEnc()
            ElseIf mFunction = "Orç" Then
                xCopyOrc()
            End If
            MsgBox("items de " & xDoc & sFromNum.Text & " foram copiados para o Documento " & mNumber)
            Me.Dispose()
        End If
    End Sub
    Function xCopyEnc()
        MsgBox("Ainda não está implementado - copía encomenda aqui")
    End Function
    Function xCopyOrc()
        MsgBox("Ainda não está implementado - copía orçamento aqui")
    End Function
End Class
