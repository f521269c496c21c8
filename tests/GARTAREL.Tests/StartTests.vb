' The start of GARTAREL: the operator logs in through PCFSYS_Login and gets the first list; a navigator
' choice opens the other list and disposes the first (GARTAREL_Start).
Imports System.Windows.Forms
Imports GARTAREL
Imports Xunit

Public Class StartTests
    Implements IDisposable

    Private ReadOnly Login As PCFSYS_Login

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Dialogs.Reset()
        Assert.True(GARTAREL_Start.xInicializa())
        Login = New PCFSYS_Login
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
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
        Assert.False(Login.Visible)
        Assert.Equal("ADM", Trim(Lasernet1.mOper))
    End Sub

    <Fact>
    Public Sub Navigator_choice_opens_the_other_list_and_disposes_the_first()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible))
        Dim first = Lasernet1.F180
        Dialogs.Find(Of Button)(first, Function(b) b.Text = "Compras").PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F280 Is PCF280_Lista AndAlso Lasernet1.F280.Visible AndAlso first.IsDisposed), String.Join("; ", Dialogs.Seen))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Apollo.ApolloAPI.sx_CloseAll()
    End Sub
End Class
