Imports Apollo.ApolloAPI

' Deletes the accounts-payable item at mPointer1 (PCFPAY) after showing it and asking.
Public Class PCF723_Del_Item

    Private Sub PCF723_Del_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFPAY, "SHARE")
        sx_Go(mPointer1)
        sAccount.Text = Trim(sx_GetString("P_ACCOUNT")) & " - " & Trim(sx_GetString("P_NAME"))
        sDocum.Text = Trim(sx_GetString("P_DOCUM"))
        sEntryDt.Text = Format(xx_GetDateString("P_DATE"), "dd/MM/yyyy")
        sDescr.Text = Trim(sx_GetString("P_DESC"))
        sValue.Text = Format(sx_GetDouble("P_TOTAL"), "###,###,##0.00")
        sPago.Text = Format(sx_GetDouble("P_PAID"), "###,###,##0.00")
        sx_Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCF723_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If MsgBox("Elimina o documento " & sDocum.Text & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFPAY, "RW")
        sx_Go(mPointer1)
        sx_Rlock(mPointer1)
        sx_Delete()
        sx_Commit()
        sx_Close()
        MsgBox("Documento eliminado!", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub
End Class
