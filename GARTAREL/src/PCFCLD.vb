''' <summary>
''' Calendar opened from the lists' main menus and the "Calend" tool: shows the months around today
''' and the date picked written out. Its callers read nothing back.
''' </summary>
Public Class PCFCLD

    Private Sub PCFCLD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Calendar1.SetDate(Today)
        lDate.Text = Format(Today, "dddd, d MMMM yyyy")
    End Sub

    Private Sub Calendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles Calendar1.DateChanged
        lDate.Text = Format(e.Start, "dddd, d MMMM yyyy")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
