' Load reads the payment at mPointer1 once, keeps its type, account, bank, document and value in
' fields, and closes the file. On confirmation, OK undoes the payment in steps. xAplicaPagamento
' gets the negated value, then the bank movement matched by bank, document and account is removed,
' and only after that is the PCFPAG record deleted.
Imports Apollo.ApolloAPI

' Deletes the payment at mPointer1 (PCFPAG): its amount is taken back from the account's
' documents in PCFPAY and its bank movement (PCFCBA) is deleted with it.
Public Class PCF783_Delete_Pagamento
    Dim zTipo, zConta, zBank, zDocum As String
    Dim zValue As Double

    Private Sub PCF783_Delete_Pagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFPAG, "SHARE")
        sx_Go(mPointer1)
        zTipo = sx_GetString("R_TYPE")
        zConta = Trim(sx_GetString("R_ACCOUNT"))
        zBank = Trim(sx_GetString("R_BANK"))
        zDocum = Trim(sx_GetString("R_DOCUM"))
        ' Kept unformatted for the reversal. The display copy below adds thousands separators.
        zValue = sx_GetDouble("R_VALUE")
        sAccount.Text = zConta & " - " & Trim(sx_GetString("R_NAME"))
        sDate.Text = Format(xx_GetDateString("R_ENTRY_DT"), "dd/MM/yyyy")
        sDocum.Text = zDocum
        sBank.Text = zBank
        sValue.Text = Format(zValue, "###,###,##0.00")
        sx_Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCF783_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any answer other than Yes leaves all three files untouched.
        If MsgBox("Elimina o pagamento " & zDocum & " de " & sValue.Text & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        ' A payment of 250 passes -250, taking that amount back off the account's documents. The
        ' date is passed empty.
        PCF710_Registo_de_Pagamento.xAplicaPagamento(zTipo, zConta, -zValue, "")
        If zBank <> "" Then
            Dim zRec As Integer = PCF710_Registo_de_Pagamento.xFindMovBanco(zBank, zDocum, zConta)
            ' A result of 0 means no movement was found, so only the documents and the payment
            ' change.
            If zRec <> 0 Then
                XUSE(fPCFCBA, "RW")
                sx_Go(zRec)
                sx_Rlock(zRec)
                sx_Delete()
                sx_Commit()
                sx_Close()
            End If
        End If
        ' Deleted last. The steps above use the values saved at load, not this record.
        XUSE(fPCFPAG, "RW")
        sx_Go(mPointer1)
        sx_Rlock(mPointer1)
        sx_Delete()
        sx_Commit()
        sx_Close()
        MsgBox("Pagamento eliminado!", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub
End Class
