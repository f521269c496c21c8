Imports System.Data.Odbc

' Test of the AS/400 warehouse link: runs the program's coil stock query (PSIWBFL.WLLYB) for one
' SKU over ODBC. The connection comes from the setting AS400_ODBC (environment); without it the
' test points at this machine, never at the warehouse address the program names.
Public Class Teste_08_AS400

    Private Sub Teste_08_AS400_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim zConn As String = Environment.GetEnvironmentVariable("AS400_ODBC")
        If String.IsNullOrEmpty(zConn) Then zConn = "Driver={Client Access ODBC Driver (32-bit)};SYSTEM=127.0.0.1;"
        sConn.Text = zConn
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim dt As New DataTable("BOB")
        Me.Cursor = Cursors.WaitCursor
        Try
            Using cn As New OdbcConnection(sConn.Text), cmd As New OdbcCommand("SELECT LLLOTN, LLOHQ, LLLOTS, LLSTOR, LLSKU FROM PSIWBFL.WLLYB WHERE LLSKU = ? AND LLOHQ > 0", cn)
                cmd.Parameters.AddWithValue("LLSKU", Trim(sSku.Text))
                Using da As New OdbcDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
            lblStatus.Text = "Ligação OK: " & dt.Rows.Count & " registos"
        Catch ex As Exception
            lblStatus.Text = "Ligação ao AS400 falhou: " & ex.Message
        End Try
        Me.Cursor = Cursors.Default
        Grid1.DataSource = dt
    End Sub
End Class
