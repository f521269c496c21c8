''' <summary>
''' Asks the unit price of a product whose list price is zero; the caller writes mUnit into the new
''' line after this closes. Desiste leaves mUnit as it was (zero).
''' </summary>
Public Class PCFK26_Inputbox

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim wUnit As Double
        ' Accepts a decimal comma or point: "12,5" and "12.5" give 12.5.
        If Not Double.TryParse(Replace(Trim(sUnit.Text), ",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, wUnit) OrElse wUnit < 0 Then
            MsgBox("Preço inválido", MsgBoxStyle.Exclamation)
            sUnit.Focus()
            Exit Sub
        End If
        mUnit = wUnit
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

End Class
