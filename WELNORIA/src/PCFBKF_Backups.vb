' Lets the user fetch zipped backups of the company's data from an FTP server over explicit TLS,
' or from a local folder, and restore chosen files from them. Listing fills Grid1 with the
' server's "BK_" files for mContrib. Download takes the single checked row's name into mFileId,
' saves that file under C:\L2000Temp\ and fills Grid2 with its zip entries; Restore then extracts
' the checked Grid2 entries. mFileId and mZipFile are the shared state linking these steps, so a
' download or disk load must come before a restore or a copy to disk. A separate test uploads and
' downloads a small table to check the connection.
Imports Rebex
Imports Rebex.Net
Imports C1.C1Zip
Imports C1.Win.C1FlexGrid
Imports WELNORIA.Lasernet1
Imports Apollo.ApolloAPI
Imports System.IO

Public Class PCFBKF_Backups
    ''' <summary>
    ''' Full local path of the downloaded zip, set to C:\L2000Temp\ plus mFileId by xLoadGrid2 and
    ''' xRestore; xBackupToDisk copies whatever it holds, so it stays empty until one of those has
    ''' run.
    ''' </summary>
    Private mZipFile As String = ""
    Private lCancel As Boolean = False
    Private lFinished As Boolean = False
    ''' <summary>
    ''' Remote folder used only by the connection test; listing and download name the Backups folder
    ''' directly.
    ''' </summary>
    Private mFolder As String = "/Backups"


    Private Shared myTimer As New Timer()
    Private mFtpSite = "ftp.storage.example"
    ' The backup server's account comes from the settings FTP_USER and FTP_PASSWORD, not from the code.
    Private mFtpUser = Environment.GetEnvironmentVariable("FTP_USER")
    Private mFtpPass = Environment.GetEnvironmentVariable("FTP_PASSWORD")
    ''' <summary>
    ''' Name of the chosen backup file, shared by download, disk load, grid loading and restore; it
    ''' is both the remote name under /Backups/ and the local name under C:\L2000Temp\.
    ''' </summary>
    Private mFileId As String = ""

    ''' <summary>
    ''' Both grids stay hidden until a listing or download shows them; the label receives the
    ''' six-step restore instructions built in mMsg.
    ''' </summary>
    Private Sub PCFBKF_Backups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Grid1.ExtendLastCol = True
        Grid1.Visible = False

        Grid2.ExtendLastCol = True
        Grid2.Visible = False

        mMsg = "Como recuperar toda a base de dados do Lasernet ou ficheiro individuais" & vbCrLf & vbCrLf
        mMsg &= "1) Utilize o botão Lista Backups para ver os ficheiros de backup que estão disponíveis no servidor de FTP." & vbCrLf & vbCrLf

        mMsg &= "2) Seleccione o ficheiro a partir do qual quer recuperar os dados (normalmente o mais recente) e em seguida carregue no botão Download. Atenção: só pode escolher um dos ficheiros" & vbCrLf & vbCrLf

        mMsg &= "3) O processo de Download demora uns minutos. Aguarde até o quadro «Ficheiros no Backup selecionado» ser preenchido com a lista de ficheiros." & vbCrLf & vbCrLf

        mMsg &= "4) Em «Ficheiros no Backup selecionado» carregue com o botão direito do rato e escolha «Seleccionar Todos» ou então marque os ficheiros que quer recuperar individualmente " & vbCrLf & vbCrLf

        mMsg &= "5) Faça clique em «Restore»" & vbCrLf & vbCrLf

        mMsg &= "6) A partir do Menu de Utilitários executar as opções «Indexação da Base de Dados» e «Cálculo de Valores» (nesta ordem)"

        Label3.Text = mMsg
    End Sub
    Private Sub btnRetorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetorna.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        xTestFtp()
    End Sub
    ''' <summary>
    ''' Round-trips a freshly built table through the server: builds it, uploads it to mFolder as
    ''' BCKPID.DBF, waits about three seconds, downloads it into mPath1 as BckpId.dbf and reports
    ''' the elapsed time. The result is Nothing on every path.
    ''' </summary>
    Public Function xTestFtp()
        Dim lHora = TimeValue(Now)
        Dim w_tempfile = mTempFolder & "BCKPID"
        xCriaTempFile(w_tempfile)
        ' xCriaTempFile writes its table as the given name plus ".DBF", which is the file uploaded
        ' here.
        Dim putFileName As String = w_tempfile & ".DBF"
        Dim putFileLaz As String = Trim(mFolder) & "/BCKPID.DBF"

        Dim Site = Trim(mFtpSite)
        Dim User = Trim(mFtpUser)
        Dim Pass = Trim(mFtpPass)
        Dim Port As Integer = 21

        ' From here any exception jumps to FTPError: its Resume LOGIN branches start again with a
        ' new Ftp object, and its Resume Next branches continue at the statement after the one
        ' that failed.
        On Error GoTo FTPError
LOGIN:
        Dim myFtp As Ftp = New Ftp
        myFtp.Connect(Site, Port, SslMode.Explicit)
        myFtp.Login(User, Pass)
        ' Timeout, passive mode and binary type are set after Connect and Login, so they apply to
        ' the transfers below.
        myFtp.Timeout = 15000
        myFtp.Passive = True ' em firewalls 
        myFtp.TransferType = FtpTransferType.Binary
        ' PutFile's result is the number of bytes sent; fewer than 20 is treated as a failed
        ' upload, and the method disconnects without a message.
        Dim lRes = myFtp.PutFile(putFileName, putFileLaz)
        If lRes < 20 Then
            myFtp.Disconnect()
            Return Nothing
        End If
        Dim c As Integer = 0
        ' Three one-second sleeps give a pause of about three seconds between upload and download.
        While c < 3
            c += 1
            System.Threading.Thread.Sleep(1000)
        End While

        Dim getFileName As String = putFileLaz
        ' putFileLaz is reused as the local target for the download.
        putFileLaz = mPath1 & "BckpId.dbf"
        lRes = myFtp.GetFile(getFileName, putFileLaz)
        If lRes < 20 Then
            MsgBox("Descarrega ficheiro de teste falhou.")
            myFtp.Disconnect()
            Return Nothing
        End If
        myFtp.Disconnect()

        MsgBox("Teste OK")
        Dim mHora2 = TimeValue(Now)
        ' DateDiff gives whole seconds between the two times of day; for 75 seconds,
        ' TimeSpan.ToString yields "00:01:15", which is the text shown.
        Dim aDuracao = TimeSpan.FromSeconds(DateDiff(DateInterval.Second, lHora, mHora2))

        Dim lDuracao = aDuracao.ToString
        MsgBox("Duração: " & lDuracao & " segundos")
        System.Threading.Thread.Sleep(3000)

        Exit Function

' Matching is done on upper-cased text, since both the patterns and Err.Description are
' upper-cased. "NO SUCH FILE OR DIRECTORY" is tested before "NO SUCH FILE" because the second is
' contained in the first: the longer message resumes silently, and only the shorter one shows the
' Query Server warning.
FTPError:
        If Err.Number = 0 Then
        ElseIf Err.Number = 5 Then ' Invalid procedure call or argument
            Dim mMsg = Err.Description.ToUpper
            If InStr(mMsg, "no such file or directory".ToUpper) Then
                Resume Next
            End If
            If InStr(mMsg, "No such file".ToUpper) Then
                MsgBox("Ficheiro ainda não foi criado pelo Query Server", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Nenhuma ligação pôde ser feita".ToUpper) Then
                MsgBox("Servidor de Backups não responde", MsgBoxStyle.Critical)
                Exit Function
            End If
            If InStr(mMsg, "Cannot DELE".ToUpper) Then
                MsgBox("Elimina ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Cannot STOR".ToUpper) Then
                MsgBox("Grava ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Timeout exceeded".ToUpper) Then
                ' For a timeout or a failed connection attempt the user may retry: the current Ftp
                ' object is disposed and Resume LOGIN creates and connects a new one, while No
                ' leaves the function.
                Dim xResp = MsgBox("Ligação lenta - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Dispose()
                If xResp = MsgBoxResult.Yes Then
                    Resume LOGIN
                Else
                    Exit Function
                End If
            End If
            If InStr(mMsg, "Uma tentativa de ligação falhou".ToUpper) Then
                Dim xResp = MsgBox("Falha de ligação - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Dispose()
                If xResp = MsgBoxResult.Yes Then
                    Resume LOGIN
                Else
                    Exit Function
                End If
            End If
            ' Any other message under error 5 is shown raw, in upper case.
            myFtp.Dispose()
            MsgBox(mMsg)
            Exit Function
        Else
            ' Errors with any other number show their code and description, then fall through to
            ' Disconnect.
            MsgBox("Erro não programado:" & Err.Number & " " & Err.Description, MsgBoxStyle.Critical)
        End If
        myFtp.Disconnect()
        Exit Function
    End Function

    ''' <summary>
    ''' Builds the test table. It deletes any old .DBF and .CDX with that base name, then creates
    ''' the table with DESCR (40 chars), DATA (date), HORA (8 chars) and OPER (4 chars) and closes
    ''' it. It then reopens the table exclusively and writes one record holding a description,
    ''' today's date, the current time and mOperID.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim nTipoTemp As Integer
        Dim mCriado As Integer

        ' File.Delete does not fail when the file is absent, so a first run needs no existing
        ' table.
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        nTipoTemp = 4
        'Cria  e abre a tabela temporária de BCKPID
        mCriado = CInt(sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, CShort(nTipoTemp)))
        sx_CreateField("DESCR", "C", 40, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("HORA", "C", 8, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateExec()
        sx_Close()

        'abre a tabela temporária
        mCriado = CInt(sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX))
        '1 append 
        sx_AppendBlank()

        sx_PutString("DESCR", "Teste de Ligação")
        sx_PutDateString("DATA", Date.Today().ToShortDateString())
        sx_PutString("HORA", Now.ToShortTimeString())
        sx_PutString("OPER", mOperID)
        sx_Commit()

        sx_Close()

    End Function

    ''' <summary>
    ''' Lists the entries of the zip at C:\L2000Temp\ plus mFileId in Grid2, one row each: a blank
    ''' column, an unchecked box, the entry name, the modification date and the uncompressed size.
    ''' Setting Rows.Count to 1 keeps only the header, so each load replaces the previous list. The
    ''' method also sets mZipFile, which xBackupToDisk copies.
    ''' </summary>
    Public Function xLoadGrid2()
        Grid2.Rows.Count = 1
        Dim nFiles As Integer = 0
        Dim item As String
        Dim zip As C1ZipFile = New C1ZipFile()
        mZipFile = "C:\L2000Temp\" & mFileId
        zip.Open(mZipFile)
        Dim entries As C1ZipEntryCollection = zip.Entries
        Dim entry As C1ZipEntry
        Grid2.Enabled = False
        For Each entry In entries
            Dim attr As IO.FileAttributes = entry.Attributes
            item = vbTab
            item &= False & vbTab
            item &= entry.FileName & vbTab
            item &= entry.Date.ToString("MM/dd/yy  HH:mm") & vbTab
            ' For 1234567 bytes this gives "1,234,567", using the current culture's group
            ' separator; 0 gives "0".
            item &= entry.SizeUncompressed.ToString("##,###,##0") & vbTab
            Grid2.AddItem(item)
        Next
        Grid2.Focus()
        Grid2.Enabled = True
        zip.Close()
    End Function

    ''' <summary>
    ''' Copies the last loaded zip into the folder typed in sDrives as BK_ plus the trimmed mContrib
    ''' plus .zip, overwriting any file of that name. xGetBackupFromDisk looks for this same name.
    ''' If the folder does not exist, it only warns.
    ''' </summary>
    Public Function xBackupToDisk()
        Dim mFrom = mZipFile
        Dim TDrive As String = Trim(sDrives.Text)
        If Directory.Exists(TDrive) Then
            Me.Cursor = Cursors.WaitCursor
            File.Copy(mFrom, Path.Combine(TDrive, "BK_" & Trim(mContrib) & ".zip"), True)
            Me.Cursor = Cursors.Default
        Else
            MsgBox("Directório " & TDrive & "  não existe", MsgBoxStyle.Critical)
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Downloads the one backup checked in Grid1. It returns False when there are no rows, when
    ''' none or more than one is checked, or when the server reports the file missing, and True
    ''' after a transfer. It returns Nothing on a short transfer or when the error handler leaves
    ''' with Exit Function; btnDownloadFile treats Nothing and False alike.
    ''' </summary>
    Public Function xGetBackupFromFTP()
        Dim nIndex = Grid1.Rows.Count - 1
        If nIndex < 1 Then
            MsgBox("Não existem ficheiros de Backup", MsgBoxStyle.Exclamation)
            Return False
        End If
        ' Scans rows 1 to nIndex, since row 0 is the header. mFileId is overwritten with each
        ' row's name until a checked row has been counted, so it ends on the first checked row.
        ' Example: row 1 unchecked, rows 2 and 3 checked gives mFileId from row 2 and a count of
        ' 2, which is rejected below.
        Dim i = 1
        Dim nTemResposta = 0
        While i <= nIndex
            Dim lTemResposta = Grid1.GetData(i, 1)
            If nTemResposta = 0 Then
                mFileId = Grid1.GetData(i, 2)
            End If

            If lTemResposta = True Then
                nTemResposta += 1
            End If
            i += 1
        End While
        If nTemResposta > 1 Then
            MsgBox("Seleccione apenas um ficheiro", MsgBoxStyle.Exclamation)
            Return False
        End If
        If nTemResposta = 0 Then
            MsgBox("Seleccione um ficheiro", MsgBoxStyle.Exclamation)
            Return False
        End If

        Grid2.Visible = True

        ' The connection values are read again here before connecting.
        mFtpSite = "ftp.storage.example"
        mFtpUser = Environment.GetEnvironmentVariable("FTP_USER")
        mFtpPass = Environment.GetEnvironmentVariable("FTP_PASSWORD")
        Dim getFileName As String = "/Backups/" & mFileId
        ' The local copy goes to C:\L2000Temp\ under the remote name, where xLoadGrid2 and
        ' xRestore look for it.
        Dim getFileLaz As String = "C:\L2000Temp\" & mFileId

        Dim Site = Trim(mFtpSite)
        Dim User = Trim(mFtpUser)
        Dim Pass = Trim(mFtpPass)
        Dim Port As Integer = 21

        On Error GoTo FTPError
LOGIN:
        Dim myFtp As Ftp = New Ftp
        myFtp.Connect(Site, Port, SslMode.Explicit)
        myFtp.Login(User, Pass)
        myFtp.Timeout = 15000
        myFtp.Passive = True ' em firewalls 
        myFtp.TransferType = FtpTransferType.Binary
        Me.Cursor = Cursors.WaitCursor
        Dim lRes = myFtp.GetFile(getFileName, getFileLaz)
        Me.Cursor = Cursors.Default
        ' Fewer than 20 bytes received returns Nothing, which btnDownloadFile treats as failure.
        If lRes < 20 Then

            myFtp.Disconnect()
            Return Nothing
        End If
        myFtp.Disconnect()
        Return True

' Same dispatch as in xTestFtp, except that a missing file shows a message and returns False
' instead of resuming.
FTPError:
        If Err.Number = 0 Then
        ElseIf Err.Number = 5 Then ' Invalid procedure call or argument
            Dim mMsg = Err.Description.ToUpper
            If InStr(mMsg, "no such file or directory".ToUpper) Then
                MsgBox("Ficheiro de Backup não existe no servidor", MsgBoxStyle.Critical)
                myFtp.Dispose()
                Return False
            End If
            If InStr(mMsg, "No such file".ToUpper) Then
                MsgBox("Ficheiro ainda não foi criado pelo Query Server", MsgBoxStyle.Critical)
                myFtp.Dispose()
                Return False
            End If
            If InStr(mMsg, "Nenhuma ligação pôde ser feita".ToUpper) Then
                MsgBox("Servidor de Backups não responde", MsgBoxStyle.Critical)
                Exit Function
            End If
            If InStr(mMsg, "Cannot DELE".ToUpper) Then
                MsgBox("Elimina ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Cannot STOR".ToUpper) Then
                MsgBox("Grava ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Timeout exceeded".ToUpper) Then
                Dim xResp = MsgBox("Ligação lenta - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Dispose()
                If xResp = MsgBoxResult.Yes Then
                    Resume LOGIN
                Else
                    Exit Function
                End If
            End If
            If InStr(mMsg, "Uma tentativa de ligação falhou".ToUpper) Then
                Dim xResp = MsgBox("Falha de ligação - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Dispose()
                If xResp = MsgBoxResult.Yes Then
                    Resume LOGIN
                Else
                    Exit Function
                End If
            End If
            myFtp.Dispose()
            MsgBox(mMsg)
            Exit Function
        Else
            MsgBox("Erro não programado:" & Err.Number & " " & Err.Description, MsgBoxStyle.Critical)
        End If
        myFtp.Disconnect()

    End Function

    ''' <summary>
    ''' Loads a backup from the folder in sDrives instead of the server. It copies BK_ plus the
    ''' trimmed mContrib plus .zip into C:\L2000Temp\ under the same name, sets mFileId to that name
    ''' and lists the entries through xLoadGrid2. It still requires at least one row in Grid1.
    ''' </summary>
    Public Function xGetBackupFromDisk()
        If Grid1.Rows.Count - 1 < 1 Then
            MsgBox("Não existem ficheiros de Backup", MsgBoxStyle.Exclamation)
            Exit Function
        End If


        Dim lFileFrom As String = Trim(sDrives.Text) & "\BK_" & Trim(mContrib) & ".zip"
        If Not File.Exists(lFileFrom) Then
            MsgBox("Ficheiro de Backup não existe", MsgBoxStyle.Critical, mSystemName)
            Exit Function
        End If

        Me.Cursor = Cursors.WaitCursor
        mFileId = "BK_" & Trim(mContrib) & ".zip"
        Dim mTempFile As String = "C:\L2000Temp\" & mFileId
        File.Copy(lFileFrom, mTempFile, True)
        Me.Cursor = Cursors.Default
        Call xLoadGrid2()

    End Function

    ''' <summary>
    ''' Checks column 1, the column xRestore reads, in every data row of Grid2 (rows 1 to Count-1,
    ''' skipping the header).
    ''' </summary>
    Private Sub SeleccionaTodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionaTodosToolStripMenuItem.Click

        Dim mCount As Integer = Grid2.Rows.Count - 1
        Dim i As Integer = 1
        While i <= mCount
            Me.Grid2.SetData(i, 1, True)
            i = i + 1
        End While
    End Sub
    Private Sub DeseleccionaTodasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeseleccionaTodasToolStripMenuItem.Click

        Dim mCount As Integer = Grid2.Rows.Count - 1
        Dim i As Integer = 1
        While i <= mCount
            Me.Grid2.SetData(i, 1, False)
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' Leaves only the header row.
    ''' </summary>
    Private Sub LimpaListaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpaListaToolStripMenuItem.Click
        Grid2.Rows.Count = 1
        Grid2.Refresh()
    End Sub

    ''' <summary>
    ''' Calls xRestore without the Grid1 check that btnRestore makes.
    ''' </summary>
    Private Sub RestauraFicheirosSeleccionadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call xRestore()
    End Sub

    ''' <summary>
    ''' Restore requires at least one listed backup in Grid1, then relies on the mFileId set by a
    ''' download or disk load.
    ''' </summary>
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click

        If Grid1.Rows.Count - 1 < 1 Then
            MsgBox("Não existem ficheiros de Backup", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        xRestore()
    End Sub
    ''' <summary>
    ''' After confirmation, opens the zip named by mFileId and extracts each checked Grid2 entry.
    ''' The entry name from column 2 serves as both the source entry and the destination path, so
    ''' files land relative to the current directory. Entries rejected by xDentroDaPasta are skipped
    ''' and not counted, and the final message reports how many were extracted.
    ''' </summary>
    Public Function xRestore()
        Dim zip As C1ZipFile = New C1ZipFile()
        mZipFile = "C:\L2000Temp\" & mFileId
        Dim mResp = MsgBox("Vai restaurar os ficheiros seleccionados a partir do ficheiro de backup " & mZipFile & vbCrLf & "Continua?", MsgBoxStyle.YesNo, mSystemName)
        If mResp = MsgBoxResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            zip.Open(mZipFile)
            Dim nIndex = Grid2.Rows.Count - 1
            Dim i = 1
            Dim nTemResposta = 0
            While i <= nIndex
                Dim lTemResposta = Grid2.GetData(i, 1)
                If lTemResposta = True Then
                    Dim lFicheiro = Grid2.GetData(i, 2)
                    If xDentroDaPasta(CStr(lFicheiro)) Then
                        zip.Entries.Extract(lFicheiro, lFicheiro)

                        nTemResposta += 1
                    End If
                End If
                i += 1
            End While
            zip.Close()
            Me.Cursor = Cursors.Default
            MsgBox(nTemResposta & " ficheiros restaurados", MsgBoxStyle.Exclamation, mSystemName)

        End If
    End Function

    ''' <summary>
    ''' Returns True only when sNome, resolved against the current directory, stays inside it. With
    ''' base C:\App\, "data\x.dbf" gives C:\App\data\x.dbf (True) and "..\x.dbf" gives C:\x.dbf
    ''' (False). The separator appended to the base makes C:\App2\x.dbf fail the prefix test. A
    ''' rooted sNome replaces the base in Path.Combine and passes only if it lies under the base.
    ''' </summary>
    Private Function xDentroDaPasta(ByVal sNome As String) As Boolean
        Dim sBase As String = Path.GetFullPath(Directory.GetCurrentDirectory())
        If Not sBase.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            sBase &= Path.DirectorySeparatorChar
        End If
        Dim sDestino As String = Path.GetFullPath(Path.Combine(sBase, sNome))
        Return sDestino.StartsWith(sBase, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Connects, changes into the Backups folder and lists it into Grid1, one row per matching
    ''' item: a blank column, an unchecked box, the name, the size and the modified date. Grid2 is
    ''' disabled until a download refills it. A warning is shown when no item matched.
    ''' </summary>
    Private Sub btnListFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListFiles.Click

        Dim Site = Trim(mFtpSite)
        Dim User = Trim(mFtpUser)
        Dim Pass = Trim(mFtpPass)
        Dim Port As Integer = 21
        Dim zFileName As String
        On Error GoTo FTPError
LOGIN:
        Dim myFtp As Ftp = New Ftp
        myFtp.Connect(Site, Port, SslMode.Explicit)
        myFtp.Login(User, Pass)
        myFtp.Timeout = 15000
        myFtp.Passive = True ' em firewalls 
        myFtp.TransferType = FtpTransferType.Binary
        myFtp.ChangeDirectory("Backups")
        Grid1.Visible = True
        Grid1.Rows.Count = 1
        Grid2.Enabled = False


        '.. Faz a Listagem 
        Dim line As String = ""

        Dim items As FtpItemCollection = myFtp.GetList()
        Dim item As FtpItem
        For Each item In items
            zFileName = item.Name
            ' Only items named BK_ followed by the trimmed mContrib are listed. Mid takes up to
            ' nine characters from position 4, so for BK_123456789.zip it yields 123456789, which
            ' must equal the trimmed mContrib exactly.
            If Mid(zFileName, 1, 3) = "BK_" And Mid(zFileName, 4, 9) = Trim(mContrib) Then
                line = vbTab
                line &= False & vbTab
                line &= item.Name & vbTab
                line &= item.Length.ToString() & vbTab
                line &= item.Modified.ToShortDateString
                Grid1.AddItem(line)
            End If
        Next
        Grid1.Focus()
        Grid1.Enabled = True
        myFtp.Disconnect()
        If Grid1.Rows.Count - 1 < 1 Then
            MsgBox("Não foram encontrados backups para esta empresa", MsgBoxStyle.Critical)
        End If
        Exit Sub


' Same dispatch as in xTestFtp; after a listing error, Resume Next continues with the following
' statement.
FTPError:
        If Err.Number = 0 Then
        ElseIf Err.Number = 5 Then ' Invalid procedure call or argument
            Dim mMsg = Err.Description.ToUpper
            If InStr(mMsg, "no such file or directory".ToUpper) Then
                Resume Next
            End If
            If InStr(mMsg, "No such file".ToUpper) Then
                MsgBox("Ficheiro ainda não foi criado pelo Query Server", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Nenhuma ligação pôde ser feita".ToUpper) Then
                MsgBox("Servidor de Backups não responde", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If InStr(mMsg, "Cannot DELE".ToUpper) Then
                MsgBox("Elimina ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Cannot STOR".ToUpper) Then
                MsgBox("Grava ficheiro não foi autorizado", MsgBoxStyle.Critical)
                Resume Next
            End If
            If InStr(mMsg, "Timeout exceeded".ToUpper) Then
                Dim xResp = MsgBox("Ligação lenta - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Dispose()
                If xResp = MsgBoxResult.Yes Then
                    Resume LOGIN
                Else
                    Exit Sub
                End If
            End If
            If InStr(mMsg, "Uma tentativa de ligação falhou".ToUpper) Then
                Dim xResp = MsgBox("Falha de ligação - tenta novamente?", MsgBoxStyle.YesNo)
                myFtp.Dispose()
                If xResp = MsgBoxResult.Yes Then
                    Resume LOGIN
                Else
                    Exit Sub
                End If
            End If
            myFtp.Dispose()
            MsgBox(mMsg)
            Exit Sub
        Else
            MsgBox("Erro não programado:" & Err.Number & " " & Err.Description, MsgBoxStyle.Critical)
        End If
        myFtp.Disconnect()

    End Sub

    ''' <summary>
    ''' Needs a listed backup, then downloads under a wait cursor. Only a True result goes on to
    ''' list the zip's entries in Grid2 and confirm the download; Nothing and False both stop here.
    ''' </summary>
    Private Sub btnDownloadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownloadFile.Click
        If Grid1.Rows.Count - 1 < 1 Then
            MsgBox("Não existem ficheiros de Backup", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim lOk = xGetBackupFromFTP()
        Me.Cursor = Cursors.Default
        If lOk Is Nothing OrElse Not CBool(lOk) Then
            Exit Sub
        End If
        xLoadGrid2()
        MsgBox("Download do ficheiro OK", MsgBoxStyle.Information, mSystemName)

    End Sub
End Class
