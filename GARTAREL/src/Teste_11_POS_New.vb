''' <summary>
''' Loads with no setup; clicking UltraButton1 disposes this instance, releasing its resources.
''' </summary>
Public Class Teste_11_POS_New

    Private Sub Teste_11_POS_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        Me.Dispose()
    End Sub
End Class
