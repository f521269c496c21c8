' Shared test helper, linked into every tests/*.Tests project: lays the start data into a temp WINROOT (through the
' data writer, as the start does) and answers the modal dialogs the program opens (MsgBox, InputBox, ShowDialog)
' without touching the program's code, recording what each one said.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestEnv
    Private BaseRoot As String

    ' The checkout's root folder (the one holding Program.slnx).
    Public Function RepoRoot() As String
        Dim d = Path.GetDirectoryName(New Uri(GetType(TestEnv).Assembly.CodeBase).LocalPath)
        Do Until d Is Nothing OrElse File.Exists(Path.Combine(d, "Program.slnx"))
            d = Path.GetDirectoryName(d)
        Loop
        Return d
    End Function

    ' Makes a new WINROOT beside the one the environment gives, lays the data and the host programs' stand-ins into it
    ' (as the start does), points winpath.so at it (winpath reads WINROOT on every call) and starts answering dialogs
    ' afresh on this thread. Returns the new root.
    Public Function NewWinRoot(Optional withData As Boolean = True) As String
        If BaseRoot Is Nothing Then BaseRoot = Environment.GetEnvironmentVariable("WINROOT")
        If String.IsNullOrEmpty(BaseRoot) OrElse Not ("" & Environment.GetEnvironmentVariable("LD_PRELOAD")).Contains("winpath") Then
            Throw New InvalidOperationException("Run the tests with the environment of a start (see .ci/run): LD_PRELOAD=winpath.so, WINROOT, MONO_IOMAP=all")
        End If
        Dim root = Path.Combine(BaseRoot, "t" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(Path.Combine(root, "c", "Temp"))
        If withData Then
            Dim exe = Path.Combine(RepoRoot(), "bin", "DataSetup", "DataSetup.exe")
            If Not File.Exists(exe) Then exe = Directory.GetFiles(Path.Combine(RepoRoot(), "data"), "DataSetup.exe", SearchOption.AllDirectories).FirstOrDefault()
            If exe Is Nothing Then Throw New FileNotFoundException("The data writer DataSetup.exe is not built")
            Dim p = Process.Start(New ProcessStartInfo("mono", """" & exe & """ """ & root & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim err = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception("DataSetup failed: " & err)
        End If
        ' the stand-ins of the Windows programs that the parts start, laid as the start lays them
        Process.Start("sh", """" & Path.Combine(RepoRoot(), "stubs", "winpath", "hosts.sh") & """ """ & root & """").WaitForExit()
        ' Mono tells once, by a probe in TMPDIR (under the first WINROOT, where winpath matches any case), whether
        ' file patterns match case: settle it before WINROOT moves
        Directory.GetFiles(Path.GetTempPath(), "-")
        Environment.SetEnvironmentVariable("WINROOT", root)
        ' the data engine's settings as a fresh start has them (a screen of an earlier test may have left soft seek on)
        Apollo.ApolloAPI.sx_SetSoftSeek(False) : Apollo.ApolloAPI.sx_SetExact(False) : Apollo.ApolloAPI.sx_SetDeleted(False)
        Dialogs.Reset() : Dialogs.Watch()
        Return root
    End Function
End Module

Public Class Dialogs
    ' "caption | text" of every modal dialog seen, in order.
    Public Shared ReadOnly Seen As New List(Of String)
    Private Shared ReadOnly Answers As New Queue(Of Action(Of Form))
    Private Shared ReadOnly Ticks As New Dictionary(Of Form, Integer), Answered As New Dictionary(Of Form, Integer)
    Private Shared Tick As Timer, TickThread As Threading.Thread

    ' Queues the answer to the next modal dialog: type input into its first text box (InputBox) if given,
    ' then press the button with this caption (OK, Cancel, Yes, No, ... or the form's own).
    Public Shared Sub Press(button As String, Optional input As String = Nothing)
        Answer(Sub(f)
                   If input IsNot Nothing Then Find(Of TextBox)(f, Function(t) True).Text = input
                   Dim b = Find(Of Button)(f, Function(x) String.Equals(x.Text.Replace("&", ""), button, StringComparison.OrdinalIgnoreCase))
                   If b Is Nothing Then Seen.Add("no button " & button) : f.Close() Else b.PerformClick()
               End Sub)
    End Sub

    ' Queues a free answer: the action gets the modal form (fill its fields, click its buttons ...).
    ' A dialog with no answer queued is closed (as with its X button).
    Public Shared Sub Answer(a As Action(Of Form))
        Watch()
        Answers.Enqueue(a)
    End Sub

    Public Shared Sub Reset()
        Seen.Clear() : Answers.Clear() : Ticks.Clear() : Answered.Clear()
    End Sub

    ' The first control of type T under c (depth first) that matches.
    Public Shared Function Find(Of T As Control)(c As Control, match As Func(Of T, Boolean)) As T
        For Each x As Control In c.Controls
            If TypeOf x Is T AndAlso match(DirectCast(x, T)) Then Return DirectCast(x, T)
            Dim r = Find(x, match)
            If r IsNot Nothing Then Return r
        Next
        Return Nothing
    End Function

    ' Watches for modal forms on the calling thread (a Windows Forms timer ticks inside their modal loop).
    Friend Shared Sub Watch()
        If Tick IsNot Nothing AndAlso TickThread Is Threading.Thread.CurrentThread Then Return
        If Tick IsNot Nothing Then Tick.Dispose()
        Tick = New Timer With {.Interval = 100}
        TickThread = Threading.Thread.CurrentThread
        AddHandler Tick.Tick, AddressOf OnTick
        Tick.Start()
    End Sub

    Private Shared Sub Hidden(sender As Object, e As EventArgs)
        If Not DirectCast(sender, Form).Visible Then Ticks.Remove(DirectCast(sender, Form)) : Answered.Remove(DirectCast(sender, Form))
    End Sub

    Private Shared Sub OnTick(sender As Object, e As EventArgs)
        ' a tick that DoEvents dispatches (a form's Load pumping before its modal loop runs) answers nothing:
        ' a form closed there is gone before its loop starts
        If New StackTrace().GetFrames().Select(Function(fr) fr.GetMethod()?.Name).FirstOrDefault(Function(m) m = "DoEvents" OrElse m = "RunLoop") = "DoEvents" Then Return
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            ' answered on its second tick: Mono's ShowDialog resets DialogResult while the form is coming up
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim n As Integer
            Ticks.TryGetValue(f, n) : Ticks(f) = n + 1
            If n = 0 Then RemoveHandler f.VisibleChanged, AddressOf Hidden : AddHandler f.VisibleChanged, AddressOf Hidden : Answered.Remove(f)
            ' a form still up 5 s after its answer ended (Mono loses a dialog's close now and then, under load) is closed again
            If Answered.ContainsKey(f) Then Answered(f) += 1
            If Answered.ContainsKey(f) AndAlso Answered(f) Mod 50 = 0 Then Seen.Add("closed again: " & f.Text) : f.BeginInvoke(CType(Sub() f.Close(), MethodInvoker))
            If n <> 1 Then Continue For
            Dim msg = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Seen.Add(f.Text & " | " & If(msg IsNot Nothing, CStr(msg.GetValue(f)), Find(Of Label)(f, Function(l) l.Text <> "")?.Text))
            Dim a = If(Answers.Count > 0, Answers.Dequeue(), Sub(x As Form) x.Close())
            f.BeginInvoke(CType(Sub()
                                    Try
                                        a(f)
                                    Catch ex As Exception
                                        Seen.Add("answer failed: " & ex.Message) : f.Close()
                                    End Try
                                    If f.Visible Then Answered(f) = 0
                                End Sub, MethodInvoker))
        Next
    End Sub
End Class
