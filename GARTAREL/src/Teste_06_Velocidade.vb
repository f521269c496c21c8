' Times a full sequential read of a DBF table with two database libraries and shows the records
' read and the seconds taken. Each path opens the file once to read its record count and closes
' it. It then scales the progress displays to that count divided by razao, reopens the file and
' walks every record from the top, updating the displays every razao records. The Apollo path runs
' on the worker thread t and sends every control access through Me.Invoke, while the CodeBase path
' runs directly on the UI thread. btnStop aborts t and resets Gauge1.
Option Strict Off
Option Explicit On
Imports System.Threading
Imports Apollo.ApolloAPI
Public Class Teste_06_Velocidade
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Start and TotalTime are shared by both benchmark paths and hold seconds as returned by
    ''' Timer.
    ''' </summary>
    Dim Start, Finish, TotalTime As Double
    Dim t As Thread

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Teste_06_Velocidade_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fich.Text = "E:\PCFFILES\SYLEVIA\PCFPRO.DBF"
    End Sub


    Private Sub btnApollo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApollo.Click
        ' Only one Apollo run at a time: a click while t is still alive is ignored.
        If t IsNot Nothing AndAlso t.IsAlive Then Exit Sub
        t = New Thread(AddressOf BackGroundProcess)
        t.Start()
    End Sub

    Private Sub BackGroundProcess()
        Dim fileName, aliasName As Object
        Dim M As Object
        Dim Ntregs As Double
        ' razao sets the update step, so with 10,000 records the scales run from 0 to 50.
        Dim razao As Double = 200
        Dim x As Double = 0

        ' Fich.Text is read through Invoke because this code runs on t, not on the UI thread.
        Dim textoFich As String = CStr(Me.Invoke(New Func(Of String)(Function() Fich.Text)))
        If textoFich = "" Then
            MsgBox("Nome do Ficheiro tem de ser entrado")
            Exit Sub
        End If
        If Not System.IO.File.Exists(Trim(textoFich)) Then
            MsgBox("Ficheiro não existe")
            Exit Sub
        End If

        fileName = Trim(textoFich)
        aliasName = "Testfile"
        ' This first open only reads the record count, so that read stays outside the timed span
        ' that begins at Start.
        rc = sx_Use(fileName, aliasName, OPEN_READONLY, SDEFOX)

        'Metodo 1  ir buscar os registos
        Ntregs = sx_RecCount
        sx_Close()

        Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
        ' With Option Strict Off the Double is converted implicitly, so 1,050 records give 5.25
        ' and a maximum of 5.
        PB.Maximum = Ntregs / razao

        Gauge1.CircularGauges("Default").Scales("Default").Minimum = 0
        Gauge1.CircularGauges("Default").Scales("Default").Maximum = Ntregs / razao

        Gauge1.CircularGauges("Default").Pointers("Default").Value = 0
        Gauge1.NumericIndicators("NumericIndicator1").Value = 0
        Gauge1.Refresh()

        btnStop.Text = "Stop"

        Label2.Text = Ntregs
        Label2.Refresh()
        End Sub))


        Start = Microsoft.VisualBasic.DateAndTime.Timer()

        rc = sx_Use(fileName, aliasName, OPEN_READONLY, SDEFOX)
        Try
        sx_SetTurboRead(-1)

        sx_GoTop()

        ' x counts the records actually visited instead of relying on Ntregs, and it is the figure
        ' reported at the end.
        While sx_Eof = False
            x = x + 1
            ' Example: at x = 400, 400 Mod 200 is 0 and M is 2, so every pointer moves to 2 while
            ' the numeric indicator shows 400.
            If (x Mod razao) = 0 Then
                M = CInt(x / razao)
                ' Invoke waits until the UI thread has run the update, so display time is included
                ' in the measured time.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
                PB.Value = M
                PB.Refresh()

                Gauge1.CircularGauges("Default").Pointers("Default").Value = M
                Gauge1.NumericIndicators("NumericIndicator1").Value = x
                Gauge1.Refresh()

                Gauge2.LinearGauges("Default").Pointers("Default").Value = M
                Gauge2.Refresh()

                Gauge3.LinearGauges("Default").Pointers("Default").Value = M
                Gauge3.Refresh()
                End Sub))
            End If
            sx_Skip(1)
        End While

        Finally
            ' Finally closes the table even when the loop exits with an exception, including the
            ' abort raised by btnStop.
            sx_Close()
        End Try

        Finish = Microsoft.VisualBasic.DateAndTime.Timer()
        ' The span runs from Start and covers the reopen, the traversal and every display update.
        TotalTime = Microsoft.VisualBasic.DateAndTime.Timer() - Start

        Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() Me.Label4.Text = "APPOLO " & x & " registos em " & Round(TotalTime, 2) & " segundos"))

    End Sub

    ''' <summary>
    ''' Same measurement as BackGroundProcess, but it runs on the UI thread and sets the controls
    ''' directly without Invoke. The form takes no other input until the loop ends.
    ''' </summary>
    Private Sub btnCodebase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCodebase.Click
        Dim fileName, aliasName As Object
        Dim p As Object
        Dim Ntregs As Double

        Dim razao As Double = 200
        Dim x As Double = 0



        If Fich.Text = "" Then
            MsgBox("Nome do Ficheiro tem de ser entrado")
            Exit Sub
        End If
        If Not System.IO.File.Exists(Trim(Fich.Text)) Then
            MsgBox("Ficheiro não existe")
            Exit Sub
        End If

        fileName = Trim(Fich.Text)
        aliasName = "Testfile"
        rc = sx_Use(fileName, aliasName, OPEN_READONLY, SDEFOX)

        'Metodo 1  ir buscar os registos
        Ntregs = sx_RecCount
        sx_Close()

        PB.Maximum = Ntregs / razao

        Gauge1.CircularGauges("Default").Scales("Default").Minimum = 0
        Gauge1.CircularGauges("Default").Scales("Default").Maximum = Ntregs / razao

        Gauge1.CircularGauges("Default").Pointers("Default").Value = 0
        Gauge1.NumericIndicators("NumericIndicator1").Value = 0
        Gauge1.Refresh()

        p = 0
        x = 0
        Label2.Text = Ntregs
        Label2.Refresh()


        Start = Microsoft.VisualBasic.DateAndTime.Timer()

        ' Library setup happens after Start, so its cost is counted in the time, unlike the Apollo
        ' path.
        cb = code4init()
        db = d4open(cb, CStr(fileName))
        rc = d4top(db)

        ' The loop continues while d4eof returns 0.
        While d4eof(db) = 0
            x = x + 1

            If (x Mod razao) = 0 Then
                p = CInt(x / razao)
                PB.Value = p
                PB.Refresh()

                Gauge1.CircularGauges("Default").Pointers("Default").Value = p
                Gauge1.NumericIndicators("NumericIndicator1").Value = x
                Gauge1.Refresh()

                Gauge2.LinearGauges("Default").Pointers("Default").Value = p
                Gauge2.Refresh()

                Gauge3.LinearGauges("Default").Pointers("Default").Value = p
                Gauge3.Refresh()
            End If
            rc = d4skip(db, 1)
        End While
        rc = d4close(db)

        ' The session is released only after the table is closed.
        rc = code4initUndo(cb)

        Finish = Microsoft.VisualBasic.DateAndTime.Timer()
        TotalTime = Microsoft.VisualBasic.DateAndTime.Timer() - Start

        Me.Label4.Text = "CODEBASE " & x & " registos em " & Round(TotalTime, 2) & " segundos"
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Only Gauge1 is reset; the other displays keep their last values.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        btnStop.Text = "Click"
        If t IsNot Nothing Then
            t.Abort()
        End If
        Gauge1.CircularGauges("Default").Pointers("Default").Value = 0
        Gauge1.NumericIndicators("NumericIndicator1").Value = 0
        Gauge1.Refresh()
    End Sub
End Class
