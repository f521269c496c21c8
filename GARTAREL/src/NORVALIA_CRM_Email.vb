''' <summary>
''' Windows form whose load handler is empty; its return button disposes it.
''' </summary>
Public Class NORVALIA_CRM_Email

    Private Sub NORVALIA_CRM_Email_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing closes the window, and this instance cannot be shown again afterwards.
        Me.Dispose()
    End Sub
End Class
