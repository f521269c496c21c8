' The start of GARTAREL: the operator logs in through PCFSYS_Login and gets the first list; a navigator
' choice opens the other list and disposes the first (GARTAREL_Start); a list shows the rows its table holds once its
' maximized window is sized (under Xvfb by the start's bin/Maximize).
Imports System.Windows.Forms
Imports GARTAREL
Imports Xunit

Public Class StartTests
    Implements IDisposable

    Private Login As PCFSYS_Login

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Dialogs.Reset()
        Assert.True(GARTAREL_Start.xInicializa())
        Login = New PCFSYS_Login
    End Sub

    Private Sub Enter()
        Login.Show()
        Login.sOper.Text = "ADM"
        Login.sPass.Text = "1234"
        Login.btnEntrar.PerformClick()
    End Sub

    ' Pumps the message loop (the login's timer, the lists' events) until the condition holds.
    Private Shared Function Until(cond As Func(Of Boolean)) As Boolean
        Dim t = Stopwatch.StartNew()
        Do Until cond() OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        Return cond()
    End Function

    <Fact>
    Public Sub Login_opens_the_invoice_list()
        Enter()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
        Assert.False(Login.Visible)
        Assert.Equal("ADM", Trim(Lasernet1.mOper))
    End Sub

    <Fact>
    Public Sub Navigator_choice_opens_the_other_list_and_disposes_the_first()
        Enter()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible))
        Dim first = Lasernet1.F180
        Dialogs.Find(Of Button)(first, Function(b) b.Text = "Compras").PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F280 Is PCF280_Lista AndAlso Lasernet1.F280.Visible AndAlso first.IsDisposed), String.Join("; ", Dialogs.Seen))
    End Sub

    ' The list's grid of its page.
    Private Shared Function Grid1(list As Form) As C1.Win.C1FlexGrid.C1FlexGrid
        Return CType(list.Controls.Find("Grid1", True)(0), C1.Win.C1FlexGrid.C1FlexGrid)
    End Function

    ' A list fills its page when the maximized window sizes its grid. A Receber, the list the operator left from, is the
    ' first list of the next start, and shows the open invoice there is.
    <Fact>
    Public Sub First_list_after_login_shows_the_documents()
        Jobs.AddRecord(Lasernet1.fPCFFCT, "F_STATUS", "B", "F_TYPE", "F", "F_NUMBER", "F0000007", "F_CLIENT", "C001", "F_NAME", "CLIENTE UM",
                       "F_INV_DT", "2026/01/15", "F_DAYS_PP", 30.0, "F_PREV_DT", "2026/02/14", "F_TOTLIQ", 100.0, "F_MOEDA", "EUR")
        Enter()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible))
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = "A Receber").PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F590 Is PCF590_Lista AndAlso Lasernet1.F590.Visible), String.Join("; ", Dialogs.Seen))
        ' the program ends; the next start has no page size yet (the lists share it) and the operator logs in again
        Dispose()
        Lasernet1.NumRows = 0
        Dim before = Lasernet1.F590
        Login = New PCFSYS_Login
        Enter()
        Assert.True(Until(Function() Lasernet1.F590 IsNot before AndAlso Lasernet1.F590.Visible), String.Join("; ", Dialogs.Seen))
        Dim grid = Grid1(Lasernet1.F590)
        Assert.True(Until(Function() grid.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        Assert.Equal({"C001", "CLIENTE UM", "F0000007"}, {1, 2, 3}.Select(Function(c) Trim(grid.GetData(1, c))).ToArray())
    End Sub

    ' A list opened from the navigator (Compras) shows the purchase there is.
    <Fact>
    Public Sub Navigator_list_shows_its_documents()
        Jobs.AddRecord(Lasernet1.fPCFENT, "F_TYPE", "F", "F_CLIENT", "F001", "F_NUMBER", "FC 3", "F_NAME", "FORNECEDOR UM", "F_MOEDA", "EUR", "F_CAMBIO", 1.0, "F_TOTLIQ", 45.6)
        Enter()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible))
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = "Compras").PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F280 Is PCF280_Lista AndAlso Lasernet1.F280.Visible), String.Join("; ", Dialogs.Seen))
        Dim grid = Grid1(Lasernet1.F280)
        Assert.True(Until(Function() grid.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        Assert.Equal({"F", "F001", "FC 3", "FORNECEDOR UM"}, {2, 3, 5, 6}.Select(Function(c) Trim(grid.GetData(1, c))).ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Apollo.ApolloAPI.sx_CloseAll()
    End Sub
End Class
