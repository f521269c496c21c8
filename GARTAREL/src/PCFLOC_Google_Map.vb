' Reads the client record at mPointerP2 once on load, closing the table right after, then builds a
' maps query URL, shows it in lblAddress and navigates the browser to it. The Return button and
' Escape both dispose the form.
Imports System.Text
Imports Apollo.ApolloAPI

' Map of the client at mPointerP2 (NORVALIA) in the embedded browser. The search address is built
' from address, city, postal name and country as NORVALIA_Ficha's map button builds it.
Public Class PCFLOC_Google_Map

    Private Sub PCFLOC_Google_Map_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        Dim zParts() As String = {sx_GetString("C_ADDR_1"), sx_GetString("C_CITY"), sx_GetString("C_PTL_NM"), sx_GetString("C_COUNTRY")}
        Me.Text = "Mapa - " & Trim(sx_GetString("C_CLIENT")) & " " & Trim(sx_GetString("C_NAME"))
        sx_Close()
        Dim sql As New StringBuilder
        sql.Append("http://maps.google.com/maps?q=")
        ' Each non-blank part among the first three gets ",+" after it, and the country gets none.
        ' Spaces escaped as "%20" become "+". For example, "Rua A", "Porto", a blank postal name
        ' and "PT" give "q=Rua+A,+Porto,+PT".
        For i As Integer = 0 To 2
            If Trim(zParts(i)) <> "" Then sql.Append(System.Uri.EscapeDataString(Trim(zParts(i))).Replace("%20", "+") & ",+")
        Next
        If Trim(zParts(3)) <> "" Then sql.Append(System.Uri.EscapeDataString(Trim(zParts(3))).Replace("%20", "+"))
        lblAddress.Text = sql.ToString
        ' A navigation error is appended to the label text and not raised.
        Try
            WebBrowser1.Navigate(lblAddress.Text)
        Catch ex As Exception
            lblAddress.Text = lblAddress.Text & "  (" & ex.Message & ")"
        End Try
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFLOC_Google_Map_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
