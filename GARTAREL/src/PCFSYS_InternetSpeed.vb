' Measures FTP upload and download speed against the backup server and stores the results for this
' terminal. The button handler calls xSpeedTest, which checks for an Internet connection, has
' xCreateTestFile build a local file of the size the operator chose, uploads it, downloads it back
' over the same path and times each transfer. During each transfer FtpProgress drives the progress
' bar and the gauge selected by the shared phase field mFase. After the test, the handler writes
' UpSpeed and DownSpeed into the PCFTER row for mTermId.
Option Strict Off
Option Explicit On

Imports Dundas.Gauges.WinControl
Imports Apollo.ApolloAPI
Imports System.IO
Imports Rebex.Net

Public Class PCFSYS_InternetSpeed

    ''' <summary>
    ''' mFase is "Up" during the upload and "Down" during the download, and tells FtpProgress which
    ''' gauge to animate.
    ''' </summary>
    Dim mTestFile, mFase As String
    Dim mTestSize As Double
    Dim UpSpeed, DownSpeed As Double

    Dim myFtp As New Rebex.Net.Ftp
    Private Shared myTimer As New Timer()
    Private Sub PCFSYS_InternetSpeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label3.Text = "Esta opção cria um ficheiro com o tamanho indicado pelo Operador e depois faz upload desse ficheiro para o site da Beldavel" & vbCrLf & vbCrLf & "Em seguida o ficheiro é transferido do site da Beldavel de volta para o PC do Operador." & vbCrLf & vbCrLf & "Esta opção permite avaliar a velocidade de upload e download que se vai conseguir quando se executa o backup / restore de ficheiros via FTP (ver Utilitários do sistema)"

        ' The download gauge runs from 0 to 2000 and the upload gauge from 0 to 1500, so measured
        ' values above these limits are beyond the end of the dial.
        Dim s1 As CircularScale = Me.sDownloadGauge.CircularGauges("Default").Scales("Default")
        s1.Width = 10
        s1.Minimum = 0
        s1.Maximum = 2000
        s1.FillGradientType = GradientType.DiagonalLeft
        s1.FillGradientEndColor = Color.Green
        s1.FillColor = Color.Black
        s1.ShadowOffset = 2
        s1.BorderWidth = 1
        s1.BorderStyle = GaugeDashStyle.Solid
        s1.BorderColor = Color.Red

        Dim s2 As CircularScale = Me.sUploadGauge.CircularGauges("Default").Scales("Default")
        s2.Width = 10
        s2.Minimum = 0
        s2.Maximum = 1500
        s2.FillGradientType = GradientType.DiagonalLeft
        s2.FillGradientEndColor = Color.Green
        s2.FillColor = Color.Black
        s2.ShadowOffset = 2
        s2.BorderWidth = 1
        s2.BorderStyle = GaugeDashStyle.Solid
        s2.BorderColor = Color.Red

        Timer1.Interval = 100
        Timer1.Enabled = False
        ' The 1000K size is preselected, so a test can run without the operator choosing a size.
        s1000K.Checked = True

    End Sub

    Public Function xSpeedTest()
        ' Make a Web request to google
        Dim Request As System.Net.WebRequest = System.Net.WebRequest.Create(New Uri("http://www.google.com/"))
        ' If the connectivity probe fails, the method returns False and btnTest_Click leaves
        ' before touching the table.
        Try
            Request.GetResponse.Close()
            Request = Nothing
        Catch ex As Exception
            Request = Nothing
            MsgBox("Ligação à Internet não parece estar disponível", MsgBoxStyle.Critical, mSystemName)
            Return False
        End Try

        Dim mStartTime, mEndTime As Integer
        Dim bw As Integer
        Dim mins As Double
        Dim downMins

        mTestFile = mTempFolder & "SpeedTest.txt"

        ' Make a test file
        xCreateTestFile()

        ' ..get the file size
        Dim fi As New FileInfo(mTestFile)
        mTestSize = fi.Length

        pb1.Minimum = 0
        ' The bar counts kilobytes and the maximum is rounded up by one, so FtpProgress never sets
        ' a value above it. For example, 1,024,050 bytes gives a maximum of 1001, and the largest
        ' rounded progress is 1000.
        pb1.Maximum = Int(mTestSize / 1024) + 1

        ' Calculate Upload
        mFase = "Up"
        Timer1.Enabled = True
        ' There is no Catch, so an FTP error goes past the Finally block to the caller and Return
        ' True is not reached.
        Try

        Dim cf As String = mTestFile
        Dim uri As String = (Trim("/Backups/") & "SpeedTest.txt")

        Dim Port = 21
        Dim Host = "ftp.backupserver.example"
        ' The account is the backup server's, from the settings FTP_USER and FTP_PASSWORD.
        Dim username = Environment.GetEnvironmentVariable("FTP_USER")
        Dim pass = Environment.GetEnvironmentVariable("FTP_PASSWORD")


        ' Each phase connects and logs in again, because the session is disconnected after the
        ' upload.
        myFtp.Connect(Host, Port, SslMode.Explicit)
        myFtp.Login(username, pass)
        myFtp.Timeout = 15000
        myFtp.Passive = True
        myFtp.TransferType = FtpTransferType.Binary
        AddHandler myFtp.TransferProgressChanged, AddressOf FtpProgress

        mStartTime = System.Environment.TickCount
        Dim beforeProgress = myFtp.PutFile(cf, uri)
        mEndTime = System.Environment.TickCount

        ' file size
        Dim myFile As New System.IO.FileInfo(mTestFile)
        Dim speedTestFileSize As Integer = myFile.Length
        ' bw holds elapsed milliseconds and mins holds seconds. The speed is bytes per second
        ' divided by 1024. For example, 1,024,000 bytes in 2000 ms gives 512,000 / 1024 = 500.
        bw = mEndTime - mStartTime
        mins = bw / 1000
        UpSpeed = Math.Round(((speedTestFileSize / mins) / 1024), 0)

        ' Stops timer
        Timer1.Enabled = False

        lUp.Text = Str(mins) + " Seg"
        sUpload.Text = UpSpeed & " MBytes/seg"

        ' This replaces the random values FtpProgress showed during the transfer with the measured
        ' result.
        Me.sUploadGauge.CircularGauges("Default").Pointers("Default").Value = UpSpeed
        Me.sUploadGauge.NumericIndicators("NumericIndicator1").Value = UpSpeed
        Me.sUploadGauge.Refresh()
        myFtp.Disconnect()


        ' Calculate Download
        mFase = "Down"
        Timer1.Enabled = True

        AddHandler myFtp.TransferProgressChanged, AddressOf FtpProgress

        myFtp.Connect(Host, Port, SslMode.Explicit)
        myFtp.Login(username, pass)
        myFtp.Timeout = 15000
        myFtp.Passive = True
        myFtp.TransferType = FtpTransferType.Binary

        mStartTime = System.Environment.TickCount
        ' The download writes over the local test file. The size used below is still the one read
        ' after the upload.
        Dim afterProgress = myFtp.GetFile(uri, cf)
        mEndTime = System.Environment.TickCount
        myFtp.Disconnect()

        bw = mEndTime - mStartTime
        downMins = bw / 1000
        DownSpeed = Math.Round(((speedTestFileSize / downMins) / 1024), 0)

        sDownload.Text = DownSpeed & " MBytes/seg"
        lDown.Text = Str(downMins) + " Seg"

        ' Stops timer
        Timer1.Enabled = False

        ' Update speed gauge
        Me.sDownloadGauge.CircularGauges("Default").Pointers("Default").Value = DownSpeed
        Me.sDownloadGauge.NumericIndicators("NumericIndicator1").Value = DownSpeed
        Me.sDownloadGauge.Refresh()
        Finally
            ' The Finally block stops the timer and disconnects on both success and failure. Any
            ' error from Disconnect is swallowed, since the session may already be closed.
            Timer1.Enabled = False
            Try
                myFtp.Disconnect()
            Catch
            End Try
        End Try
        Return True
    End Function

    ''' <summary>
    ''' This runs on each transfer progress event. DoEvents keeps the form responsive while the
    ''' transfer blocks the UI thread.
    ''' </summary>
    Public Sub FtpProgress(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressChangedEventArgs)
        Dim UserStop As Object
        Application.DoEvents()

        If UserStop = True Then
            myFtp.Disconnect()
            Exit Sub
        End If
        Dim sCurrent
        ' Bytes transferred are converted to whole kilobytes, matching the progress bar scale set
        ' in xSpeedTest.
        sCurrent = Math.Round(e.BytesTransferred / 1024, 0)

        If sCurrent > 0 Then
            pb1.Value = sCurrent
            pb1.Refresh()
        End If

        ' Update pseudo speed dials
        Dim rnd As New System.Random
        ' Until a phase finishes, the gauges show random values from 0 to 999 rather than a real
        ' rate.
        If mFase = "Up" Then
            Me.sUploadGauge.CircularGauges("Default").Pointers("Default").Value = rnd.Next(0, 1000)
            Me.sUploadGauge.NumericIndicators("NumericIndicator1").Value = rnd.Next(0, 1000)
        Else
            Me.sDownloadGauge.CircularGauges("Default").Pointers("Default").Value = rnd.Next(0, 1000)
            Me.sDownloadGauge.NumericIndicators("NumericIndicator1").Value = rnd.Next(0, 1000)
        End If

    End Sub

    ''' <summary>
    ''' Builds the test file by repeatedly appending one fixed text line. The target size comes from
    ''' the first checked size option; with none checked the target is 0, and one line is still
    ''' written.
    ''' </summary>
    Public Function xCreateTestFile()
        Dim mFile As String
        Dim fi As FileInfo
        Dim mCurTotal, mFileSize As Int32
        mFile = mTestFile

        ' Create the string to write
        fi = New FileInfo(mFile)
        mCurTotal = 0

        If s100K.Checked = True Then
            mFileSize = 100 * 1024
        ElseIf s250K.Checked = True Then
            mFileSize = 250 * 1024
        ElseIf s500K.Checked = True Then
            mFileSize = 500 * 1024
        ElseIf s1000K.Checked = True Then
            mFileSize = 1000 * 1024
        ElseIf s5000K.Checked = True Then
            mFileSize = 5000 * 1024
        End If


        Dim sw As StreamWriter = File.CreateText(mFile)
        ' The loop keeps adding the length read from fi after each flush, until the running total
        ' passes mFileSize.
        While mCurTotal <= mFileSize
            ' add a line of text to the file
            sw.WriteLine("L2000 teste 0123456789abcdefghijklmnopqrstuvwxyz")
            sw.Flush()
            mCurTotal = mCurTotal + fi.Length
        End While
        sw.Close()
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it.
        MyBase.Dispose()
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        ' The table is updated only after a test returns True.
        If Not xSpeedTest() Then Exit Sub

        ' Actualiza ..PCFTER
        Dim mQuery = "T_TERMID = '" & mTermId & "'"

        xUSE(fPCFTER, "RW")
        sx_GoTop()
        ' This is a linear scan over the table for the row whose T_TERMID equals mTermId.
        While sx_Eof() = False
            If sx_GetString("T_TERMID") = mTermId Then
                sx_PutDouble("T_UPLOAD", UpSpeed)
                sx_PutDouble("T_DOWNLOAD", DownSpeed)

                sx_Commit()

                ' Moving past the last record makes sx_Eof true, so the loop ends after the first
                ' matching row is updated and committed.
                sx_GoBottom()
                sx_Skip(1)
            Else
                sx_Skip(1)
            End If
        End While
        sx_Close()

    End Sub
End Class
