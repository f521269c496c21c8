''' <summary>
''' A form that, on load, builds a six-column table for order-line errors and closes and disposes
''' itself when Return is clicked; its other button only shows a message saying the feature is in
''' development.
''' </summary>
Public Class PCFL30_Verify_Orders

#Region "Variables"
    ''' <summary>
    ''' This table has no columns until the Load handler adds them.
    ''' </summary>
    Dim DT3 As New DataTable("Erros")

#End Region


#Region "Form Load"

    Private Sub PCFL30_Verify_Orders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DT3.Columns.Add("ENCNUM")
        DT3.Columns.Add("ENCLIN")
        DT3.Columns.Add("ERRO")
        DT3.Columns.Add("QUANT")
        DT3.Columns.Add("ENTREGUE")
        DT3.Columns.Add("REGISTADO")
    End Sub

#End Region

#Region "Buttons Controls"

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Dispose closes the form, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        MsgBox("Em desenvolvimento")
    End Sub

#End Region

End Class
