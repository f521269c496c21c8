''' <summary>
''' Says that the option chosen is not implemented yet (PCF550_Conta_Letras menu items).
''' </summary>
Public Class PCFXXX_Not_Implemented_Yet

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
