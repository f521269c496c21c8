' Lets the user browse product records from the shared PCFPRO table and ask a remote FTP server
' for a live stock breakdown of the current product. Load and the Next and Previous buttons move
' the shared record pointer mPointerP2 and call xLoadProd, which fills the product fields and
' resets the results through xClear. Sending builds a one-record DBF request with xCriaTempFile
' and uploads it as PCFPR1.dbf. After a wait it downloads the reply PCFPR2.dbf over the same local
' file, and xShow reads that file into the stock fields and the bobbin grid. The w_file field ties
' these steps together, so they must run in that order.
Imports VB = Microsoft.VisualBasic
Imports Microsoft
Imports Infragistics
Imports System.IO
Imports Apollo


Public Class PCFPRO_Consulta_Stocks_Ftp
    ''' <summary>
    ''' Created anew on each send attempt, including retries, and also used by the error handler to
    ''' disconnect or dispose.
    ''' </summary>
    Dim myFtp As Rebex.Net.Ftp
    ''' <summary>
    ''' Path of the local temp table, without its extension. It is set in btnUpload_Click and read
    ''' later by xShow, so xShow depends on a send having run first.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Backs Grid1. Its four columns are added once in Load, and its rows are rebuilt by xShow and
    ''' emptied by xClear.
    ''' </summary>
    Dim dataTable1 As New DataTable("Bobines")

    Shared myTimer As New System.Windows.Forms.Timer
    Public mCounter As Integer
    ''' <summary>
    ''' Parsed from sPorta on each send. If parsing fails, the send stops before any connection is
    ''' made.
    ''' </summary>
    Private mPorta As Integer
    ' Declare our global counter.
    Shared alarmCounter As Integer = 1
    Shared exitFlag As Boolean = False
    Private Sub PCFPRO_Consulta_Stocks_Ftp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The columns must exist before xLoadProd calls xClear, which binds this table to the
        ' grid.
        dataTable1.Columns.Add("Res")
        dataTable1.Columns.Add("Matricula")
        dataTable1.Columns.Add("Emb")
        dataTable1.Columns.Add("Quant")

        xLoadProd()
        ' Each listed mContrib value maps to one of the presets 3 to 6, and any other value gets
        ' preset 3.
        If mContrib = "502021535" Then
            sIPSel.CheckedIndex = 3
        ElseIf mContrib = "502884347" Then
            sIPSel.CheckedIndex = 4
        ElseIf mContrib = "502012595" Then
            sIPSel.CheckedIndex = 5
        ElseIf mContrib = "500782482" Then
            sIPSel.CheckedIndex = 6
        Else
            sIPSel.CheckedIndex = 3
        End If
        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the request table from scratch. The old DBF and CDX files are removed first so
    ''' sx_CreateNew starts from an empty table, and then 23 fields are declared, matching mcols.
    ''' xShow reads STOCK, P1 to P6, NOMERET, MATRICULA, EMBALA, RES and QUANT from the reply by
    ''' these same names.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim mtext As String
        Dim mtext1 As String
        Dim mret As Object
        Dim mcols As Integer

        Dim retcode As Object
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")
        mcols = 23
        retcode = ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, CShort(mcols))
        ApolloAPI.sx_CreateField("STATUS", "C", 1, 0)
        ApolloAPI.sx_CreateField("TIPO", "C", 2, 0)
        ApolloAPI.sx_CreateField("PRODUTO", "C", 12, 0)
        ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        ApolloAPI.sx_CreateField("REFFORN", "C", 20, 0)
        ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        ApolloAPI.sx_CreateField("HORA", "C", 8, 0)
        ApolloAPI.sx_CreateField("DATA1", "D", 8, 0)
        ApolloAPI.sx_CreateField("HORA1", "C", 8, 0)
        ApolloAPI.sx_CreateField("OPER", "C", 4, 0)
        ApolloAPI.sx_CreateField("TERMID", "C", 2, 0)
        ApolloAPI.sx_CreateField("NOMERET", "C", 40, 0)
        ApolloAPI.sx_CreateField("STOCK", "N", 18, 2)

        ApolloAPI.sx_CreateField("P1", "N", 12, 5)
        ApolloAPI.sx_CreateField("P2", "N", 12, 5)
        ApolloAPI.sx_CreateField("P3", "N", 12, 5)
        ApolloAPI.sx_CreateField("P4", "N", 12, 5)
        ApolloAPI.sx_CreateField("P5", "N", 12, 5)
        ApolloAPI.sx_CreateField("P6", "N", 12, 5)

        ApolloAPI.sx_CreateField("MATRICULA", "C", 20, 0)
        ApolloAPI.sx_CreateField("EMBALA", "C", 3, 0)
        ApolloAPI.sx_CreateField("RES", "C", 1, 0)
        ApolloAPI.sx_CreateField("QUANT", "N", 18, 2)

        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()
        ' The new table is reopened exclusively and a single request row is appended, holding
        ' status A, type C1, the product shown on screen, today's date and time, and the operator.
        ' All other fields stay blank.
        retcode = ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ApolloAPI.sx_AppendBlank()
        ApolloAPI.sx_PutString("STATUS", "A")
        ApolloAPI.sx_PutString("TIPO", "C1")
        ApolloAPI.sx_PutString("PRODUTO", sProduct1.Text)
        ApolloAPI.sx_PutString("NOME", sProdNm1.Text)
        ApolloAPI.sx_PutString("REFFORN", sRefForn.Text)
        ApolloAPI.sx_PutDateString("DATA", DateAndTime.Today.ToShortDateString)
        ApolloAPI.sx_PutString("HORA", DateAndTime.Now.ToShortTimeString)
        ApolloAPI.sx_PutString("OPER", mOperID)
        ApolloAPI.sx_Commit()
        ApolloAPI.sx_Close()

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Closing the form simply disposes it.
        Me.Dispose()
    End Sub
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim mstr As String
        Dim file_copiado As String
        Dim loc_ficheiro As String
        Dim loc_ficheiro1 As String
        Dim mfile As String
        Dim mhost As String
        Dim muser As String
        Dim mpass As String
        Dim mret As Object
        Dim mcontato As Object
        Dim mMsg As String
        'CARREGAR DADOS DO FICHEIRO PARA ENVIO 
        'MOVER PARA PASTA TEMPORÁRIA 
        w_file = mTempFolder & "PCFPR1"
        xCriaTempFile(w_file)
        Dim mfile_local As String = w_file & ".dbf"
        Dim mfile_ftp As String = "PCFPR1.dbf"
        Dim mfileseg As String = "PCFPR2.dbf"
        Dim mrest As String
        ' The path has no folder, so this deletes PCFPR2.dbf from the process working directory,
        ' not from the temp folder.
        System.IO.File.Delete(mfileseg)
        mhost = Trim(sIP.Text)
        muser = Trim(sUser.Text)
        mpass = Trim(sPass.Text)
        ' The request file is already built by this point; an invalid port only skips the network
        ' part.
        If Not Integer.TryParse(Trim(sPorta.Text), mPorta) Then
            MsgBox("Porta inválida", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' From here on, any runtime error jumps to L1. L1 may resume at the next statement,
        ' restart at S5, or stop.
        On Error GoTo L1
' Retry point. Each retry restarts the animation, opens a new connection and uploads the request
' file again without rebuilding it.
S5:
        View1.Visible = True
        Dim mSound As String
        mSound = mPath9 & "transmit.avi"
        If System.IO.File.Exists(mSound) Then
            View1.Visible = True
            View1.AnimationSource = Infragistics.Win.Misc.CommonControls.AnimationType.AVI
            View1.FileName = mSound
            View1.Play()
        End If
        myFtp = New Rebex.Net.Ftp
        ' Connects with explicit TLS on the preset port. The 15-second timeout is set only after
        ' login, so it applies to the delete, upload and download calls.
        myFtp.Connect(mhost, mPorta, Rebex.Net.SslMode.Explicit)              ' Connect to server. 
        myFtp.Login(muser, mpass)
        myFtp.Timeout = 15000
        myFtp.Passive = False

        'ELIMINA FICHEIROS ANTERIORES
        Me.Label3.Text = "Eliminando pedidos anteriores ..."
        ' This handler blocks the UI thread during the FTP calls and the Sleep calls, so each
        ' status change is followed by Refresh to repaint the label.
        Me.Label3.Refresh()
        ' The remote request and reply are removed first so a stale PCFPR2.dbf from an earlier run
        ' is not downloaded. If either file is missing, the "No such file" branch in L1 resumes at
        ' the next statement.
        myFtp.DeleteFile(mfile_ftp)
        myFtp.DeleteFile(mfileseg)
        Me.Label3.Text = "Submetendo o pedido ..."
        Me.Label3.Refresh()
        mret = myFtp.PutFile(mfile_local, mfile_ftp)
        ' A transfer result below 20 counts as failure. The user can retry from S5; otherwise the
        ' animation is hidden and the method returns.
        If mret < 20 Then
            myFtp.Disconnect()
            mcontato = MsgBox("Submissão do pedido falhou - tenta novamente?", MsgBoxStyle.YesNo)
            If mcontato = MsgBoxResult.Yes Then
                GoTo S5
            End If
            View1.Visible = False
            Return
        End If
        Me.Label3.Text = "Pedido Submetido ..."
        Me.Label3.Refresh()
        mCounter = 0
        ' A fixed wait of four one-second steps, about 4 seconds, gives the server time to produce
        ' PCFPR2.dbf. The code does not check whether the file exists yet.
        While mCounter < 4
            mCounter = mCounter + 1
            Me.Label3.Text = "Processando " & mCounter.ToString
            Me.Label3.Refresh()
            System.Threading.Thread.Sleep(1000)
        End While
        Me.Label3.Text = "Transferindo os dados ..."
        mret = 0
        ' The reply is written over the local request file, so w_file now holds the server's
        ' answer, which xShow reads.
        mret = myFtp.GetFile(mfileseg, w_file & ".dbf")
        If mret < 20 Then
            myFtp.Disconnect()
            mcontato = MsgBox("Transferência falhou - tenta novamente?", MsgBoxStyle.YesNo)
            If mcontato = MsgBoxResult.Yes Then
                GoTo S5
            End If
            View1.Visible = False
            Return
        End If
        Me.Label3.Text = "Transferência OK ..."
        Me.Label3.Refresh()
        myFtp.Disconnect()
        Me.Label3.Text = "Informação transmitida com sucesso"
        Me.Label3.Refresh()
        View1.Visible = False
        xShow()
        Exit Sub
' Error 5 messages are matched by substring. Missing-file messages and refused DELE or STOR resume
' at the next statement. "No connection could be made" disposes the client and stops. Timeouts and
' failed connection attempts dispose the client and offer a restart at S5. Any other message or
' error number is shown, and then the connection is closed.
L1:
        ' Err.Number 0 means no error is pending, so the handler leaves without cleanup.
        If Err.Number = 0 Then
            Exit Sub
        ElseIf Err.Number = 5 Then
            mMsg = Err.Description
            If InStr(mMsg, "no such file or directory") Then
                Resume Next
            End If
            If InStr(mMsg, "No such file") Then
                Resume Next
            End If
            If InStr(mMsg, "Nenhuma ligação pôde ser feita") Then
                MsgBox("Servidor de FTP não responde", MsgBoxStyle.Critical)
                View1.Visible = False
                myFtp.Dispose()
                Exit Sub
            End If
            If InStr(mMsg, "Cannot DELE") Then
                MsgBox("Elimina ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If

            If InStr(mMsg, "Cannot STOR") Then
                MsgBox("Grava ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If

            If InStr(mMsg, "Timeout exceeded") Then
                myFtp.Dispose()
                mcontato = MsgBox("Ligação lenta - tenta novamente?", MsgBoxStyle.YesNo)
                If mcontato = MsgBoxResult.Yes Then
                    Resume S5
                Else
                    View1.Visible = False
                    Exit Sub
                End If
            End If
            If InStr(mMsg, "Uma tentativa de ligação falhou") Then
                myFtp.Dispose()
                mcontato = MsgBox("Falha de ligação - tenta novamente?", MsgBoxStyle.YesNo)
                If mcontato = MsgBoxResult.Yes Then
                    Resume S5
                Else
                    View1.Visible = False
                    Exit Sub
                End If
            End If
            MsgBox(mMsg)
        Else
            MsgBox("Erro não programado:" & Err.Number & " " & Err.Description, MsgBoxStyle.Critical)
        End If
        View1.Visible = False
        myFtp.Disconnect()
    End Sub
    ''' <summary>
    ''' Opens PCFPRO shared and applies the index tag chosen by mSeqP; values other than 1 to 3 keep
    ''' the default order. It then goes to mPointerP2 and steps one record forward. At end of file
    ''' the pointer is kept and only a message is shown; otherwise the new record number is stored
    ''' and xLoadProd reloads the screen.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim mret As Object
        mret = XUSE(fPCFPRO, "SHARE")
        mret = Nothing
        Select Case mSeqP
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO3"))
        End Select
        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(1)
        If ApolloAPI.sx_Eof() Then
            ApolloAPI.sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Return
        End If
        mPointerP2 = ApolloAPI.sx_RecNo
        ApolloAPI.sx_Close()
        Call xLoadProd()
    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click, but steps back one record and checks for beginning of file. It also
    ''' clears the status label first.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim mret As Object
        Me.Label3.Text = ""
        mret = XUSE(fPCFPRO, "SHARE")
        mret = Nothing
        Select Case mSeqP
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO3"))
        End Select
        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(-1)
        If ApolloAPI.sx_Bof() Then
            ApolloAPI.sx_Close()
            MsgBox(xLang("Início do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Return
        End If
        mPointerP2 = ApolloAPI.sx_RecNo
        ApolloAPI.sx_Close()
        Call xLoadProd()
    End Sub

    ''' <summary>
    ''' Reads the record at mPointerP2 by record number, so the index order used for navigation does
    ''' not change which row is shown. The product code and name go to the fields on both tabs. The
    ''' results are cleared because they belonged to the previous product.
    ''' </summary>
    Function xLoadProd()
        Dim mTipoOrd As String
        Me.Label3.Text = ""
        Dim mret As Object
        mret = XUSE(fPCFPRO, "SHARE")
        mret = Nothing
        ApolloAPI.sx_Go(mPointerP2)
        sProduct1.Text = ApolloAPI.sx_GetString("P_PRODUCT")
        sProdNm1.Text = ApolloAPI.sx_GetString("P_NAME")
        sRefForn.Text = ApolloAPI.sx_GetString("P_REF")
        sRefGen.Text = ApolloAPI.sx_GetString("P_REF_GEN")
        sProduct2.Text = ApolloAPI.sx_GetString("P_PRODUCT")
        sProdNm2.Text = ApolloAPI.sx_GetString("P_NAME")
        mTipoOrd = ApolloAPI.sx_GetString("P_CABO")
        ApolloAPI.sx_Close()
        Call xClear()
        ' Tab 1 is shown only when P_CABO is not exactly one space.
        If mTipoOrd = Space(1) Then
            Me.UltraTab1.Tabs(1).Visible = False
        Else
            Me.UltraTab1.Tabs(1).Visible = True
        End If
    End Function
    ''' <summary>
    ''' Empties the grid and resets every stock, period and total field on both tabs to 0, so values
    ''' from a previous reply are not shown against a new product.
    ''' </summary>
    Function xClear()
        dataTable1.Clear()
        Grid1.DataSource = dataTable1
        sStkAct.Text = 0
        sVen1E.Text = 0
        sVen2E.Text = 0
        sVen3E.Text = 0
        sVen4E.Text = 0
        sVen5E.Text = 0
        sVen6E.Text = 0
        sStkAct2.Text = 0
        sVen1E2.Text = 0
        sVen2E2.Text = 0
        sVen3E2.Text = 0
        sVen4E2.Text = 0
        sVen5E2.Text = 0
        sVen6E2.Text = 0
        sTotBob.Text = 0
        sTotPec.Text = 0
        sTotRol.Text = 0

    End Function
    ''' <summary>
    ''' The reply's first record carries the product, the returned name, the stock and P1 to P6,
    ''' which are copied to both tabs. Each following record becomes one grid row. Quantities are
    ''' summed by EMBALA: B into bobbins, P into pieces, and any other code into rolls. For example,
    ''' rows B 120, P 30, R 5 and B 80 give totals of 200, 30 and 5.
    ''' </summary>
    Function xShow()
        Dim tobin As Object = 0
        Dim topec As Object = 0
        Dim torol As Object = 0
        System.Threading.Thread.Sleep(1000)
        Dim retcode As Object
        retcode = ApolloAPI.sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        Dim mProduct As Object = ApolloAPI.sx_GetString("PRODUTO")
        Dim mProdNm As Object = ApolloAPI.sx_GetString("NOMERET")
        sStkAct.Text = ApolloAPI.sx_GetDouble("STOCK")
        sVen1E.Text = ApolloAPI.sx_GetDouble("P1")
        sVen2E.Text = ApolloAPI.sx_GetDouble("P2")
        sVen3E.Text = ApolloAPI.sx_GetDouble("P3")
        sVen4E.Text = ApolloAPI.sx_GetDouble("P4")
        sVen5E.Text = ApolloAPI.sx_GetDouble("P5")
        sVen6E.Text = ApolloAPI.sx_GetDouble("P6")
        sStkAct2.Text = VB.Format(ApolloAPI.sx_GetDouble("STOCK"), "####.##0")
        sVen1E2.Text = ApolloAPI.sx_GetDouble("P1")
        sVen2E2.Text = ApolloAPI.sx_GetDouble("P2")
        sVen3E2.Text = ApolloAPI.sx_GetDouble("P3")
        sVen4E2.Text = ApolloAPI.sx_GetDouble("P4")
        sVen5E2.Text = ApolloAPI.sx_GetDouble("P5")
        sVen6E2.Text = ApolloAPI.sx_GetDouble("P6")
        ' Skipping past the header record means the loop below sees only detail rows.
        ApolloAPI.sx_Skip(1)
        dataTable1.Clear()
        ' sx_Eof returns 0 while records remain.
        Do While ApolloAPI.sx_Eof() = 0
            Dim mEmbala As Object = Trim(ApolloAPI.sx_GetString("EMBALA"))
            If mEmbala = "B" Then
                tobin = tobin + ApolloAPI.sx_GetDouble("QUANT")
            ElseIf mEmbala = "P" Then
                topec = topec + ApolloAPI.sx_GetDouble("QUANT")
            Else
                torol = torol + ApolloAPI.sx_GetDouble("QUANT")
            End If
            Dim dr As DataRow = dataTable1.NewRow()
            dr("Res") = xx_GetDateString("RES")
            dr("Matricula") = ApolloAPI.sx_GetString("MATRICULA")
            dr("Emb") = ApolloAPI.sx_GetString("EMBALA")
            dr("Quant") = ApolloAPI.sx_GetDouble("QUANT")
            dataTable1.Rows.Add(dr)
            ApolloAPI.sx_Skip(1)

        Loop
        Dim mret As Object
        mret = ApolloAPI.sx_Close()

        ' The format rounds to whole numbers with group separators. For example, 12345.6 becomes
        ' 12,346 in a culture that groups with commas.
        sTotBob.Text = VB.Format(tobin, "####,##0")
        sTotPec.Text = VB.Format(topec, "####,##0")
        sTotRol.Text = VB.Format(torol, "####,##0")
        Grid1.DataSource = dataTable1
        ' Compares the reply with the product on screen. A different product code gives the first
        ' warning, and the name is checked only when the codes match.
        If Trim(mProduct) <> Trim(sProduct2.Text) Then
            MsgBox("Atenção: Produto enviado não é o mesmo!!!", MsgBoxStyle.Exclamation)
        ElseIf Trim(mProdNm) <> Trim(sProdNm2.Text) Then
            MsgBox("Atenção: nomes não coincidem!" & vbCrLf & Trim(sProdNm2.Text) & vbCrLf & Trim(mProdNm), MsgBoxStyle.Exclamation)
        End If
    End Function

    ''' <summary>
    ''' Fills host, port, user and password for the chosen preset. Passwords come from the
    ''' environment variables FTP_PASSWORD_1 to FTP_PASSWORD_3. Indices outside 0 to 6 leave the
    ''' fields unchanged.
    ''' </summary>
    Private Sub sIPSel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sIPSel.ValueChanged
        If sIPSel.CheckedIndex = 0 Then
            sIP.Text = "192.168.1.107"
            sPorta.Text = 21
            sUser.Text = "ftpuser"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_1")
        ElseIf sIPSel.CheckedIndex = 1 Then
            sIP.Text = "192.168.8.128"
            sPorta.Text = 22
            sUser.Text = "ftpuser"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_2")
        ElseIf sIPSel.CheckedIndex = 2 Then
            sIP.Text = "192.168.0.5"
            sPorta.Text = 21
            sUser.Text = "ftpuser"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_3")
        ElseIf sIPSel.CheckedIndex = 3 Then
            sIP.Text = "203.0.113.10"
            sPorta.Text = 21
            sUser.Text = "ftpuser"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_1")
        ElseIf sIPSel.CheckedIndex = 4 Then
            sIP.Text = "203.0.113.11"
            sPorta.Text = 22
            sUser.Text = "ftpuser"

            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_2")
        ElseIf sIPSel.CheckedIndex = 5 Then
            sIP.Text = "203.0.113.12"
            sPorta.Text = 21
            sUser.Text = "ftpuser"

            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_3")
        ElseIf sIPSel.CheckedIndex = 6 Then
            sIP.Text = "203.0.113.13"
            sPorta.Text = 21
            sUser.Text = "ftpuser"

            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_3")
        End If
    End Sub

    Private Sub UltraTab1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTab1.SelectedTabChanged
        ' Tabs 0 and 1 show navigation and Send. Tab 2 hides them and shows Save instead. Any
        ' other index changes nothing.
        If UltraTab1.SelectedTab.Index = 0 Then
            btnNext.Visible = True
            btnPrev.Visible = True
            btnSend.Visible = True
            btnSave.Visible = False

        ElseIf UltraTab1.SelectedTab.Index = 1 Then
            btnNext.Visible = True
            btnPrev.Visible = True
            btnSend.Visible = True
            btnSave.Visible = False

        ElseIf UltraTab1.SelectedTab.Index = 2 Then
            btnNext.Visible = False
            btnPrev.Visible = False
            btnSend.Visible = False
            btnSave.Visible = True

        End If
    End Sub
End Class
