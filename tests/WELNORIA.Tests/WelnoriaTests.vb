' The jobs of 002 (utilities): the operator logs in through Login6, the navigator (Login6's Timer1) opens each list,
' the list's menus, keys and dialogs do the job, and the tables or files hold the result.
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports WELNORIA

Public Class WelnoriaTests
    Implements IDisposable

    Private ReadOnly Login As Login6

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        ' Login6 takes a first command-line argument as the data folder: the test host's own arguments are not one
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .SetValue(WELNORIA.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)({}))
        Login = New Login6
        Login.Show()
        Login.sOper.Text = "ADM"
        Login.ActiveControl = Login.sOper
        Login.ActiveControl = Login.sPass
        Login.sPass.Text = "1234"
        Key(Login.sPass, ChrW(13))
        Assert.True(Until(Function() Lasernet1.FMNU IsNot Nothing AndAlso Lasernet1.FMNU.Visible AndAlso Not Login.Visible), String.Join("; ", Dialogs.Seen))
    End Sub

    ' Pumps the message loop (Login6's timer, the forms' events) until the condition holds.
    Private Shared Function Until(cond As Func(Of Boolean)) As Boolean
        Dim t = Stopwatch.StartNew()
        Do Until cond() OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        Return cond()
    End Function

    ' A key typed into a control, through its own KeyPress handlers.
    Private Shared Sub Key(c As Control, ch As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ch)})
    End Sub

    ' The list that the navigator's group opens (through Login6.Timer1).
    Private Function Open(Of T As Form)(group As String, f As Func(Of Form)) As T
        Dim from = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Visible AndAlso x IsNot Login)
        Dialogs.Find(Of Button)(from, Function(b) b.Text = group).PerformClick()
        Assert.True(Until(Function() TypeOf f() Is T AndAlso f().Visible AndAlso from.IsDisposed), String.Join("; ", Dialogs.Seen))
        Return DirectCast(f(), T)
    End Function

    ' Records of a table (path without .DBF), counted as the program opens it.
    Private Shared Function Count(table As String, Optional where As Func(Of Boolean) = Nothing) As Integer
        XUSE(table, "SHARE")
        sx_GoTop()
        Do Until sx_Eof()
            If where Is Nothing OrElse where() Then Count += 1
            sx_Skip(1)
        Loop
        sx_Close()
    End Function

    <Fact>
    Public Sub Navigator_opens_the_operators_and_a_delete_removes_one()
        XUSE(fPCFOPE, "SHARE") : sx_AppendBlank() : sx_PutString("O_OPER", "ZZZ") : sx_PutString("O_NAME", "Apagar") : sx_Commit() : sx_Close()
        Dim ope = Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
        Assert.Equal(3, ope.Grid1.Rows.Count)
        Key(ope.Grid1, "E"c)
        ope.Grid1.Row = Enumerable.Range(1, 2).First(Function(r) Trim(ope.Grid1.GetData(r, 2)) = "ZZZ")
        Dialogs.Press("Yes")
        Key(ope.Grid1, ChrW(13))
        Assert.Equal(1, Count(fPCFOPE))
        Assert.Equal(2, ope.Grid1.Rows.Count)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot Login).ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
