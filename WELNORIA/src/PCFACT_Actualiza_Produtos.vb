' Fetches a product table from a remote server over FTP and merges it into the local product file.
' The user picks a server profile, which fills host, port, login and wait time. xCriaTempFile
' writes a one-record request table naming the chosen family, and xSolicitaFicheiro uploads it,
' waits a set number of seconds, downloads the zipped reply and extracts PCFPR9R.dbf into mPath1.
' xUpdate then indexes that reply by PRODUTO and inserts or updates the matching PCFPRO records.
' xTestaLigação runs the same upload and download round trip with a test file; fReto is state that
' both FTP routines overwrite.
Imports Apollo.ApolloAPI
Imports System.IO
Imports System.Threading

Public Class PCFACT_Actualiza_Produtos
    Private myFtp As Rebex.Net.Ftp
    Private w_file As String
    ''' <summary>
    ''' Name of the reply table. xSolicitaFicheiro sets it to PCFPR9R.dbf and leaves it so;
    ''' xTestaLigação sets it to xxx.dbf and puts PCFPRX.dbf back on each path where it returns.
    ''' </summary>
    Dim fReto As String = "PCFPRX.dbf"
    ''' <summary>
    ''' Shared counter: seconds elapsed in the FTP wait loops, and reply records visited in xUpdate,
    ''' shown in Label2.
    ''' </summary>
    Public mCounter As Integer
    Dim mPorta As Integer
    Private Shared alarmCounter As Integer = 1
    Private Shared exitFlag As Boolean = False

    ''' <summary>
    ''' Form start-up: chooses a server profile from mContrib, loads the family list, then hides
    ''' both panels and sets the initial layout.
    ''' </summary>
    Private Sub PCFACT_Actualiza_Produtos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each known contributor maps to a profile index and a wait in seconds. The wait on the
        ' same line is assigned after CheckedIndex, so it replaces whatever wait the profile
        ' handler wrote.
        If mContrib = "502021535" Then sIPSel.CheckedIndex = 3 : sWaiting.Text = 95
        If mContrib = "502884347" Then sIPSel.CheckedIndex = 4 : sWaiting.Text = 20
        If mContrib = "502012595" Then sIPSel.CheckedIndex = 5 : sWaiting.Text = 15
        If mContrib = "501330704" Then sIPSel.CheckedIndex = 3 : sWaiting.Text = 95
        If mContrib = "500782482" Then sIPSel.CheckedIndex = 6 : sWaiting.Text = 95

        ' Any other contributor gets profile 3 with a 95-second wait, the same as the first case
        ' above.
        If mContrib <> "502021535" And mContrib <> "502884347" And mContrib <> "502012595" And mContrib <> "501330704" And mContrib <> "500782482" Then sIPSel.CheckedIndex = 3 : sWaiting.Text = 95

        ' The family table is opened shared and ordered by the PCFFAM1 tag, so the list shows
        ' families in that tag's order.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        sFam.MaxVisible = 8
        sx_GoTop()

        Dim i
        i = 0

        ' i is the row just added, so code and name go into columns 0 and 1 of that row.
        Do While sx_Eof() = 0

            sFam.AddRow()
            sFam.set_ItemText(i, 0, sx_GetString("F_CODE"))
            sFam.set_ItemText(i, 1, sx_GetString("F_NAME"))
            i = i + 1
            sx_Skip(1)

        Loop

        sx_Close()

        Label3.Text = ""
        Me.GroupBox1.Visible = False
        Me.GroupBox2.Visible = False
        Me.GroupBox2.Top = 200

        Me.Height = 480

        ' Selecting update type 0 lets sTipoUpdateSel_ValueChanged show btnStart and fill
        ' sFileName.
        sTipoUpdateSel.CheckedIndex = 0

    End Sub

    ''' <summary>
    ''' Request and download round trip. Returns True when the user declines to retry a failed
    ''' download; other exits return no value.
    ''' </summary>
    Public Function xSolicitaFicheiro()

        Dim mUser, mPass, w_cdx, mIP, mTransfer, mRetry, w_zipped, w_err As Object
        Dim remoteFile, zipFile As String

        ' Stale copies of the reply are deleted by bare name in the current directory, while the
        ' new reply is later saved and extracted under mPath1.
        w_zipped = "PCFPR9R.zip"
        fReto = "PCFPR9R.dbf"
        File.Delete(w_zipped)
        File.Delete(fReto)

        ' The request is built in the temp folder and uploaded under the bare remote name
        ' PCFPR9P.dbf.
        w_file = mTempFolder + "PCFPR9P"

        xCriaTempFile(w_file)

        remoteFile = w_file + ".dbf"
        zipFile = "PCFPR9P.dbf"

        mIP = Trim(sIP.Text)
        mUser = Trim(sUser.Text)
        mPass = Trim(sPass.Text)
        mPorta = Trim(sPorta.Text)

        ' Every runtime error jumps to errroFTP. Some messages there Resume Next, so for example a
        ' missing remote file during the deletes below does not stop the run.
        On Error GoTo errroFTP

' Retry point. Both the Yes answers below and the handler's Resume L0 come back here and reconnect
' with a fresh Ftp object.
L0:



        Me.View1.Visible = True
        w_cdx = mPath9 + "transmit.avi"
        If System.IO.File.Exists(w_cdx) Then
            Me.View1.Visible = True
            View1.AnimationSource = Infragistics.Win.Misc.CommonControls.AnimationType.AVIFile
            View1.FileName = w_cdx
            View1.Play()
        End If

        Dim myFtp As New Rebex.Net.Ftp

        myFtp.Connect(mIP, mPorta, Rebex.Net.SslMode.Explicit)
        myFtp.Login(mUser, mPass)
        ' The timeout is 150000 ms (150 s), long enough for the large reply download. Active mode
        ' and binary transfer are set before any file is moved.
        myFtp.Timeout = 150000
        myFtp.Passive = False
        myFtp.TransferType = Rebex.Net.FtpTransferType.Binary

        Label3.Text = "Eliminando pedidos anteriores ..."
        Label3.Refresh()

        ' Clears the previous request and replies on the server so an old reply is not downloaded
        ' as the new one. If a file is absent, the handler resumes at the next delete.
        myFtp.DeleteFile(zipFile)
        myFtp.DeleteFile(fReto)
        myFtp.DeleteFile(w_zipped)


        Label3.Text = "Submetendo o pedido ..."
        Label3.Refresh()

        ' A transfer count below 20 is treated as a failed upload.
        mTransfer = myFtp.PutFile(remoteFile, zipFile)

        If mTransfer < 20 Then
            myFtp.Disconnect()

            mRetry = MsgBox("Submissão do pedido falhou - tenta novamente?", MsgBoxStyle.YesNo)
            ' Yes restarts from L0 with a new connection; No hides the animation and leaves
            ' without a value.
            If mRetry = MsgBoxResult.Yes Then GoTo L0

            Me.View1.Visible = False

            Exit Function

        End If

        Label3.Text = "Pedido Submetido ..."
        Label3.Refresh()

        ' Fixed wait for the server to build the reply. The loop runs from 1 up to sWaiting, so a
        ' wait of 95 gives 94 one-second sleeps. It blocks the UI thread, which is why each label
        ' update is followed by Refresh.
        mCounter = 1

        Do While mCounter < sWaiting.Text

            mCounter = mCounter + 1

            Label3.Text = "Processando " + mCounter.ToString
            Label3.Refresh()
            Thread.Sleep(1000)


        Loop

        Label3.Text = "Transferindo os dados ..."
        Label3.Refresh()

        mTransfer = 0
        ' Downloads the zipped reply into mPath1, the folder xUpdate reads from.
        mTransfer = myFtp.GetFile(w_zipped, mPath1 & w_zipped)

        If mTransfer < 20 Then
            myFtp.Disconnect()

            mRetry = MsgBox("Transferência falhou - tenta novamente?", MsgBoxStyle.YesNo)
            If mRetry = MsgBoxResult.Yes Then GoTo L0

            Me.View1.Visible = False

            Return True

        End If


        ' Only the PCFPR9R.dbf entry is extracted, to mPath1, where xUpdate expects it.
        Dim x As New C1.C1Zip.C1ZipFile

        x.Open(mPath1 & w_zipped)
        x.Entries.Extract(fReto, mPath1 + fReto)
        x.Close()

        Label3.Text = "Transferência OK ..."
        Label3.Refresh()

        myFtp.Disconnect()
        Me.View1.Visible = False


' A successful run also falls into this block. With Err.Number 0 nothing is reported and only the
' final hide and Disconnect run.
errroFTP:

        If Err.Number = 0 Then
        ElseIf Err.Number = 5 Then


            ' Messages are matched by uppercased substring; InStr returns a position, so any
            ' nonzero match counts as true.
            w_err = Err.Description.ToUpper


            If InStr(w_err, "no such file or directory".ToUpper) Then Resume Next
            If InStr(w_err, "No such file".ToUpper) Then Resume Next
            If InStr(w_err, "deletion failed".ToUpper) Then Resume Next
            ' The server did not produce the reply. mTransfer is forced to 0 and execution resumes
            ' after the failing GetFile, so the "< 20" test that follows offers a retry.
            If InStr(w_err, "cannot find specified file".ToUpper) Then
                Label3.Text = ""
                MsgBox("Servidor de Pedidos não criou ficheiro de envio", MsgBoxStyle.Critical)
                mTransfer = 0
                Resume Next
            End If

            ' An unreachable server is only reported. Control then falls to the final cleanup with
            ' no retry.
            If InStr(w_err, "Nenhuma ligação pôde ser feita".ToUpper) Then
                MsgBox("Servidor de FTP não responde.", MsgBoxStyle.Critical)
            ElseIf InStr(w_err, "Cannot DELE".ToUpper) Then
                MsgBox("Elimina ficheiro não foi autorizado pelo servidor de FTP.", MsgBoxStyle.Critical)
                Resume Next
            ElseIf InStr(w_err, "Cannot STOR".ToUpper) Then
                MsgBox("Grava ficheiro não foi autorizado pelo servidor de FTP.", MsgBoxStyle.Critical)
                Resume Next
            ElseIf InStr(w_err, "Timeout exceeded".ToUpper) Then
                mRetry = MsgBox("Excedeu o timeout definido no programa - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Disconnect()
                If mRetry = MsgBoxResult.Yes Then Resume L0
            ElseIf InStr(w_err, "Uma tentativa de ligação falhou".ToUpper) Then
                mRetry = MsgBox("Falha de ligação - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Disconnect()
                If mRetry = MsgBoxResult.Yes Then Resume L0
            Else
                MsgBox(w_err)
            End If

        Else
            ' Errors other than number 5 are shown with their number and description.
            MsgBox("Erro não programado:" & Err.Number & " " & Err.Description, MsgBoxStyle.Critical)
        End If

        Me.View1.Visible = False
        myFtp.Disconnect()

    End Function

    ''' <summary>
    ''' Fills host, port 21, user, password (read from an environment variable) and wait seconds for
    ''' the chosen profile. Indexes outside 0 to 6 leave the fields as they are.
    ''' </summary>
    Private Sub sIPSel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sIPSel.ValueChanged

        If sIPSel.CheckedIndex = 0 Then
            sIP.Text = "192.168.1.107"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_1")
            sWaiting.Text = 30
        ElseIf sIPSel.CheckedIndex = 1 Then
            sIP.Text = "192.168.8.128"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_2")
            sWaiting.Text = 30
        ElseIf sIPSel.CheckedIndex = 2 Then
            sIP.Text = "192.168.0.5"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_3")
            sWaiting.Text = 45
        ElseIf sIPSel.CheckedIndex = 3 Then
            sIP.Text = "203.0.113.10"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_1")
            ' Profile 3 waits 75 seconds when no family is chosen and 20 when one is, since a
            ' single family gives a smaller reply.
            If Trim(sFam.EditText) = "" Then
                sWaiting.Text = 75
            Else
                sWaiting.Text = 20
            End If
        ElseIf sIPSel.CheckedIndex = 4 Then
            sIP.Text = "203.0.113.11"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_3")
            sWaiting.Text = 20
        ElseIf sIPSel.CheckedIndex = 5 Then
            sIP.Text = "203.0.113.12"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_1")
            sWaiting.Text = 30
        ElseIf sIPSel.CheckedIndex = 6 Then
            sIP.Text = "203.0.113.13"
            sPorta.Text = 21
            sUser.Text = "soltanor"
            sPass.Text = Environment.GetEnvironmentVariable("FTP_PASSWORD_3")
            sWaiting.Text = 30
        End If

    End Sub

    ''' <summary>
    ''' Builds the request table: a fresh FoxPro file with the reply's field layout and one record
    ''' that carries the family, date, time and operator.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)


        Dim t, x
        Dim k As Integer

        ' Old DBF and CDX files are removed first, so the create starts from an empty file.
        System.IO.File.Delete(w_file + ".DBF")
        System.IO.File.Delete(w_file + ".CDX")

        ' k is 25, which matches the number of sx_CreateField calls below.
        k = 25

        t = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, k)

        sx_CreateField("FAM", "C", 5, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("REFFORN", "C", 20, 0)
        sx_CreateField("GEN", "C", 20, 0)
        sx_CreateField("BARRAS", "C", 20, 0)
        sx_CreateField("STATUS", "C", 1, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("HORA", "C", 8, 0)
        sx_CreateField("DATA1", "D", 8, 0)
        sx_CreateField("HORA1", "C", 8, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("TERMID", "C", 2, 0)
        ' Prices are numeric fields, 12 wide with 5 decimals.
        sx_CreateField("P1", "N", 12, 5)
        sx_CreateField("P2", "N", 12, 5)
        sx_CreateField("P3", "N", 12, 5)
        sx_CreateField("P4", "N", 12, 5)
        sx_CreateField("P5", "N", 12, 5)
        sx_CreateField("P6", "N", 12, 5)
        sx_CreateField("PMC", "N", 12, 5)
        sx_CreateField("CABO", "C", 1, 0)
        sx_CreateField("IVA", "N", 5, 0)
        sx_CreateField("IVA_TP", "C", 1, 0)
        sx_CreateField("ECOVALOR", "N", 12, 5)
        sx_CreateField("PCM", "N", 12, 5)

        sx_CreateExec()
        sx_Close()

        ' The new table is reopened exclusively so the single request record can be appended and
        ' committed.
        x = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_AppendBlank()
        sx_PutString("FAM", sFam.EditText)
        ' The date and time are written as current-culture short strings.
        sx_PutDateString("DATA", Today.ToShortDateString)
        sx_PutString("HORA", Now.ToShortTimeString)
        sx_PutString("OPER", mOperID)
        sx_Commit()
        sx_Close()

    End Function

    ''' <summary>
    ''' Shows a file dialog starting at mPath1 with an .xls pattern, and returns True when the
    ''' dialog is not confirmed.
    ''' </summary>
    Public Function xSelectFile()


        Dim myFile As New OpenFileDialog()

        myFile.FileName = mPath1 + "*.xls"

        If myFile.ShowDialog() <> DialogResult.OK Then

            Return True

        End If


    End Function

    ''' <summary>
    ''' Merges the downloaded reply into PCFPRO. It first clears every P_FLAG, then copies fields
    ''' from each selected reply record, marking new records A and existing ones U, and finally
    ''' reports both counts.
    ''' </summary>
    Public Function xUpdate()


        ' atualiza o ficheiro de produtos com o .dbf recebido

        Me.GroupBox1.Visible = False
        Me.GroupBox2.Visible = True

        Dim w, i, m, mAdicionou, mActualizou, w_file, w_file1, u, v, x, a
        Dim mCod, pTab, xFam, mPos
        Dim mArea, r, s, t, y, z, mNome, mRefForn, mGen, mBarras, mEvalor, mPCM

        mActualizou = 0
        mAdicionou = 0

        mCounter = 0

        w_file = mPath1 + "PCFPR9R.DBF"
        w_file1 = mPath1 + "PCFPR9R.CDX"

        ' Blanking P_FLAG on every product, each under a record lock, means that after the run
        ' only records touched here carry A or U.
        mArea = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_GoTop()

        Do While sx_Eof() = 0
            sx_Rlock(sx_RecNo())
            sx_PutString("P_FLAG", Space(1))

            sx_Skip(1)
        Loop

        sx_CloseAll()

        ' The reply is opened exclusively to build the CDX tag TmpCdx1 on PRODUTO, so it can be
        ' sought and walked in product order.
        i = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        m = sx_RecCount()
        x = sx_IndexTag(w_file1, "TmpCdx1", "PRODUTO", 0, 0, "")
        sx_Close()


        ' The selected family is used as a product-code prefix; mPos is its length, and 0 means
        ' every product.
        xFam = Trim(sFam.EditText)

        mPos = Len(Trim(xFam))

        ' Both tables are open together; mArea and i are their work areas, and sx_Select switches
        ' between them.
        mArea = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        i = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        'vai para o produto selecionado .. ou para o início do ficheiro
        If mPos > 0 Then
            ' With a family chosen, the reply is positioned by seeking the family code; otherwise
            ' the walk starts at the first record.
            sx_Seek(xFam)
        Else
            sx_GoTop()
        End If


        Do While sx_Eof() = 0

            pTab = sx_GetString("PRODUTO")

            mCod = "n"

            ' Prefix test. With family "AB", mPos is 2, so product "AB123" matches because
            ' Mid("AB123", 1, 2) = "AB". With no family, any non-blank code matches.
            If mPos > 0 And Mid(pTab, 1, mPos) = xFam Then
                mCod = "s"
            End If

            If mPos = 0 And Len(Trim(pTab)) > 0 Then
                mCod = "s"
            End If

            If mCod = "s" Then

                mNome = sx_GetString("NOME")
                mRefForn = sx_GetString("REFFORN")
                mGen = sx_GetString("GEN")
                mBarras = sx_GetString("BARRAS")
                mStatus = sx_GetString("STATUS")

                r = sx_GetDouble("P1")
                s = sx_GetDouble("P2")
                t = sx_GetDouble("P3")
                u = sx_GetDouble("P4")
                v = sx_GetDouble("P5")
                w = sx_GetDouble("P6")
                x = sx_GetDouble("PMC")

                y = sx_GetDouble("IVA")
                z = sx_GetString("IVA_TP")

                mEvalor = sx_GetDouble("ECOVALOR")
                mPCM = sx_GetDouble("PCM")


                ' Switches to the product table and seeks the reply's code to decide between
                ' insert and update.
                sx_Select(mArea)

                sx_Seek(pTab)

                'adiciona novo

                If sx_Eof() Then
                    ' Not found: a blank record is appended and locked, then given the code, added
                    ' date and flag A.
                    sx_AppendBlank()
                    sx_Rlock(sx_RecNo())

                    sx_PutString("P_PRODUCT", pTab)
                    sx_PutDateString("P_ADDED", Today.ToShortDateString)

                    sx_PutString("P_FLAG", "A")

                    mAdicionou = mAdicionou + 1
                Else
                    ' Found: the record is locked, counted as updated, and gets today's date in
                    ' P_ADDED and flag U.
                    sx_Rlock(sx_RecNo())
                    mActualizou = mActualizou + 1
                    sx_PutDateString("P_ADDED", Today.ToShortDateString)
                    sx_PutString("P_FLAG", "U")

                End If

                sx_PutString("P_NAME", mNome)
                sx_PutString("P_REFFORN", mRefForn)
                sx_PutString("P_GEN", mGen)
                sx_PutString("P_BARRAS", mBarras)
                sx_PutString("P_STATUS", mStatus)

                sx_PutDouble("P_IVA", y)
                sx_PutString("P_IVA_TP", z)


                ' For this contributor only P1 and PMC are used. P_VEN2E and P_CUSTO both get PMC
                ' plus 10% (PMC 10 gives 11), P_VEN2 still comes from P2, and no eco value is
                ' written.
                If mContrib = "501330704" Then
                    sx_PutDouble("P_VEN1E", r)
                    sx_PutDouble("P_VEN2E", x * 1.1)
                    sx_PutDouble("P_VEN1", r * mEscEcu)
                    sx_PutDouble("P_VEN2", s * mEscEcu)
                    sx_PutDouble("P_CUSTO", x * 1.1)
                Else
                    ' Other contributors get all six prices copied as they are, plus each one
                    ' multiplied by mEscEcu.
                    sx_PutDouble("P_ECOVALOR", mEvalor)
                    sx_PutDouble("P_VEN1E", r)
                    sx_PutDouble("P_VEN2E", s)
                    sx_PutDouble("P_VEN3E", t)
                    sx_PutDouble("P_VEN4E", u)
                    sx_PutDouble("P_VEN5E", v)
                    sx_PutDouble("P_VEN6E", w)
                    sx_PutDouble("P_VEN1", r * mEscEcu)
                    sx_PutDouble("P_VEN2", s * mEscEcu)
                    sx_PutDouble("P_VEN3", t * mEscEcu)
                    sx_PutDouble("P_VEN4", u * mEscEcu)
                    sx_PutDouble("P_VEN5", v * mEscEcu)
                    sx_PutDouble("P_VEN6", w * mEscEcu)
                End If

                sx_PutString("P_MODO", "EUR")
                sx_PutString("P_MOEDA", "ESC")

                ' Returns to the reply area before skipping, so sx_Skip moves through the reply
                ' and not the product table.
                sx_Select(i)

            End If

            ' Counts every reply record visited, including records that did not match.
            mCounter = mCounter + 1
            Label2.Text = mCounter
            Label2.Refresh()
            sx_Skip(1)

            ' Uses the code read before the skip. The loop therefore stops after the first record
            ' outside the family, and stops after one pass with nothing written if the seek landed
            ' outside it.
            If mPos > 0 AndAlso Mid(pTab, 1, mPos) <> xFam Then
                Exit Do
            End If

        Loop

        sx_CloseAll()

        a = ""

        ' The message reports updates and additions separately, or says that nothing changed.
        If mActualizou > 0 And mAdicionou > 0 Then
            a = "Actualizou " & mActualizou & " registos" & Chr(13) + Chr(10) & " mais " & mAdicionou & " novos registos"
        ElseIf mActualizou > 0 And mAdicionou = 0 Then
            a = "Actualizou " & mActualizou & " registos"
        ElseIf mActualizou = 0 And mAdicionou > 0 Then
            a = "Adicionou " & mAdicionou & " novos registos"
        ElseIf mActualizou = 0 And mAdicionou = 0 Then
            a = "Não actualizou nem adicionou novos registos"
        End If

        MsgBox(a, MsgBoxStyle.Information)


        Return True

    End Function

    ''' <summary>
    ''' Connection test: uploads a request as xxx.dbf, waits 4 seconds, then downloads the same
    ''' remote name back over the local file. It uses a 15-second timeout, and each path puts
    ''' PCFPRX.dbf back into fReto.
    ''' </summary>
    Public Function xTestaLigação()

        Dim mUser, mPass, w_cdx, mIP, mTransfer, mRetry, w_err As Object
        Dim remoteFile, zipFile As String

        fReto = "xxx.dbf"
        w_file = mTempFolder + "xxx"

        xCriaTempFile(w_file)

        remoteFile = w_file + ".dbf"
        zipFile = "xxx.dbf"

        mIP = Trim(sIP.Text)
        mUser = Trim(sUser.Text)
        mPass = Trim(sPass.Text)
        mPorta = Trim(sPorta.Text)


        On Error GoTo errroFTP

L0:


        Me.View1.Visible = True
        w_cdx = mPath9 + "transmit.avi"
        If System.IO.File.Exists(w_cdx) Then
            Me.View1.Visible = True
            View1.AnimationSource = Infragistics.Win.Misc.CommonControls.AnimationType.AVIFile
            View1.FileName = w_cdx
            View1.Play()
        End If

        Dim myFtp As New Rebex.Net.Ftp

        myFtp.Connect(mIP, mPorta, Rebex.Net.SslMode.Explicit)
        myFtp.Login(mUser, mPass)

        myFtp.Timeout = 15000
        myFtp.Passive = False
        myFtp.TransferType = Rebex.Net.FtpTransferType.Binary

        mTransfer = myFtp.PutFile(remoteFile, zipFile)

        ' A failed upload is only reported. The Yes/No answer is not used, and the method returns
        ' True.
        If mTransfer < 20 Then
            myFtp.Disconnect()

            mRetry = MsgBox("Envio de ficheiro de teste falhou.", MsgBoxStyle.YesNo)
            fReto = "PCFPRX.dbf"

            Return True

        End If

        Label3.Text = "Enviou ficheiro de teste ..."
        Label3.Refresh()

        ' Fixed 4-second wait before the download, one second per loop pass.
        mCounter = 0

        Do While mCounter < 4

            mCounter = mCounter + 1

            Label3.Text = "Processando " + mCounter.ToString
            Label3.Refresh()
            Thread.Sleep(1000)


        Loop

        Label3.Text = "Descarregando o ficheiro de teste ..."

        ' The test passes when the file just uploaded can be read back under the same name.
        mTransfer = myFtp.GetFile(fReto, w_file + ".dbf")

        If mTransfer < 20 Then

            myFtp.Disconnect()
            Me.View1.Visible = False

            mRetry = MsgBox("Descarrega ficheiro de teste falhou.", MsgBoxStyle.YesNo)
            fReto = "PCFPRX.dbf"

            Return True

        End If

        myFtp.Disconnect()
        Me.View1.Visible = False
        fReto = "PCFPRX.dbf"

        Label3.Text = "Teste OK ..."
        Label3.Refresh()

        ' On success "Teste OK" stays for 3 seconds, then control falls through the handler with
        ' Err.Number 0 to the cleanup.
        Thread.Sleep(3000)
        Label3.Text = ""
        Label3.Refresh()

errroFTP:

        If Err.Number = 0 Then
        ElseIf Err.Number = 5 Then

            w_err = Err.Description.ToUpper

            If InStr(w_err, "no such file or directory".ToUpper) Then Resume Next
            ' A missing remote file here means the server has not yet created the file, so the
            ' message says so and execution resumes.
            If InStr(w_err, "No such file".ToUpper) Then
                MsgBox("Ficheiro ainda não foi criado pelo Query Server", MsgBoxStyle.Critical)
                Resume Next
            End If


            If InStr(w_err, "Nenhuma ligação pôde ser feita".ToUpper) Then
                MsgBox("Servidor de FTP não responde", MsgBoxStyle.Critical)
            ElseIf InStr(w_err, "Cannot DELE".ToUpper) Then
                MsgBox("Elimina ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            ElseIf InStr(w_err, "Cannot STOR".ToUpper) Then
                MsgBox("Grava ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            ElseIf InStr(w_err, "Timeout exceeded".ToUpper) Then
                mRetry = MsgBox("Ligação lenta - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Disconnect()
                If mRetry = MsgBoxResult.Yes Then Resume L0
                fReto = "PCFPRX.dbf"
                Exit Function
            ElseIf InStr(w_err, "Uma tentativa de ligação falhou".ToUpper) Then
                mRetry = MsgBox("Falha de ligação - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Disconnect()
                If mRetry = MsgBoxResult.Yes Then Resume L0
                fReto = "PCFPRX.dbf"
                Return True
            Else
                MsgBox(w_err)
            End If

        Else
            MsgBox("Erro não programado:" & Err.Number & " " & Err.Description, MsgBoxStyle.Critical)
        End If

        Me.View1.Visible = False
        myFtp.Disconnect()

        fReto = "PCFPRX.dbf"
        Return True

    End Function


    ''' <summary>
    ''' Runs the merge on the reply already downloaded into mPath1.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        xUpdate()

    End Sub

    ''' <summary>
    ''' Only update type 0 is implemented. It shows btnStart and points sFileName at the reply's
    ''' location.
    ''' </summary>
    Private Sub sTipoUpdateSel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTipoUpdateSel.ValueChanged

        If sTipoUpdateSel.CheckedIndex = 0 Then
            Me.btnStart.Visible = True
            sFileName.Text = mPath1 + "PCFPR9R"
        Else
            Me.btnStart.Visible = False
            sFileName.Text = "ainda não está implementado"
        End If

    End Sub

    Private Sub btnStart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart2.Click

        xSolicitaFicheiro()

    End Sub

    ''' <summary>
    ''' Choosing a family resets the wait to 30 seconds, and clearing it to 95, overriding the
    ''' profile's value.
    ''' </summary>
    Private Sub sFam_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sFam.SelChange

        If Trim(sFam.EditText) <> "" Then
            sWaiting.Text = 30
        Else
            sWaiting.Text = 95
        End If

    End Sub

    ''' <summary>
    ''' Shows the first panel and hides the second.
    ''' </summary>
    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click

        Me.GroupBox1.Visible = True
        Me.GroupBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the second panel and reselects update type 0, which refreshes the file name and shows
    ''' btnStart.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Me.GroupBox1.Visible = False
        Me.GroupBox2.Visible = True

        sTipoUpdateSel.CheckedIndex = 0


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click


        Me.GroupBox1.Visible = True
        Me.GroupBox2.Visible = False

        MsgBox("Imprime lista aqui")


    End Sub

    Private Sub btnConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigure.Click

        Me.GroupBox1.Visible = True
        Me.GroupBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the first panel and then runs the FTP connection test.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click

        Me.GroupBox1.Visible = True
        Me.GroupBox2.Visible = False

        xTestaLigação()

    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click

        Me.Dispose()

    End Sub

End Class
