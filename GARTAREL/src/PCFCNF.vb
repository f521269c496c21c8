' Lets the user pick the folders for programs, data, user files, system files and reports, check
' them, and publish them as the shared mPath globals. On load, the form creates the local PCFDIR
' table with default paths if it is missing. It then fills each combo box with candidate folders
' and preselects the current mPath values. The Change button validates every chosen folder,
' rewrites the globals, and, for a permanent change, saves them to PCFDIR. It then reloads company
' data and sets mStatus to "OK", so the caller can tell a confirmed change from a cancel ("SAIR").
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFCNF
    Dim mOriginal_Path As String
    Public isMouseDownInNodeArea As Boolean = False

    Private Sub PCFCNF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults for the drive-mapping command that btnMap_Click assembles: the NET USE
        ' arguments, then the password, then the user name.
        TextBox1.Text = "USE F: \\fileserver.example\E /PERSISTENT:YES"
        TextBox2.Text = Environment.GetEnvironmentVariable("NET_PASSWORD") ' the share's password comes from the setting NET_PASSWORD
        TextBox3.Text = "utilizador"

        ' fPCFDIR has no extension. The existence check and the create call add ".DBF", while
        ' sx_Use later opens it by this bare name.
        fPCFDIR = mTempFolder & "PCFDIR"
        Dim mAliasName As Object
        ' Runs only on first use. When the table already exists, this block is skipped and the
        ' boxes below are preselected from whatever mPath values are already set.
        If Not File.Exists(fPCFDIR & ".DBF") Then
            mAliasName = "PCFDIR"
            Dim mNumFields As Integer = 9
            ' Builds a table of nine 60-character text fields and adds one blank record, which
            ' holds every path. xChangeDBLocation later rewrites that record via sx_GoTop.
            sx_CreateNew((fPCFDIR & ".DBF"), mAliasName, SDEFOX, mNumFields)
            sx_CreateField("D_PATH1", "C", 60, 0)
            sx_CreateField("D_PATH2", "C", 60, 0)
            sx_CreateField("D_PATH3", "C", 60, 0)
            sx_CreateField("D_PATH4", "C", 60, 0)
            sx_CreateField("D_PATH5", "C", 60, 0)
            sx_CreateField("D_PATH6", "C", 60, 0)
            sx_CreateField("D_PATH7", "C", 60, 0)
            sx_CreateField("D_PATH8", "C", 60, 0)
            sx_CreateField("D_PATH9", "C", 60, 0)
            sx_CreateExec()
            sx_AppendBlank()
            sx_PutString("D_PATH1", "F:\PCFFILES\DATA")
            sx_PutString("D_PATH2", "F:\PCFFILES\USER")
            sx_PutString("D_PATH3", "F:\PCFFILES\SYST")
            sx_PutString("D_PATH4", "F:\PCFFILES\CORR")
            sx_PutString("D_PATH5", "F:\PCFFILES\ACCT")
            sx_PutString("D_PATH6", "F:\PCFFILES\RECH")
            sx_PutString("D_PATH8", "C:\Program Files\Beldavel\LaserWin\Reports")
            sx_PutString("D_PATH9", "C:\Program Files\Beldavel\LaserWin")
            ' Each global gets a trailing backslash. D_PATH7 is never written, so Trim leaves it
            ' empty and mPath7 becomes just "\".
            mPath1 = Trim(sx_GetString("D_PATH1")) & "\"
            mPath2 = Trim(sx_GetString("D_PATH2")) & "\"
            mPath3 = Trim(sx_GetString("D_PATH3")) & "\"
            mPath4 = Trim(sx_GetString("D_PATH4")) & "\"
            mPath5 = Trim(sx_GetString("D_PATH5")) & "\"
            mPath6 = Trim(sx_GetString("D_PATH6")) & "\"
            mPath7 = Trim(sx_GetString("D_PATH7")) & "\"
            mPath8 = Trim(sx_GetString("D_PATH8")) & "\"
            mPath9 = Trim(sx_GetString("D_PATH9")) & "\"
            sx_Commit()
            sx_Close()
        End If

        ' The array has ten slots, but the loop below adds only indexes 0 to 8.
        Dim mProgList(9) As String
        mProgList(0) = "C:\Programas\Beldavel\LaserWin"
        mProgList(1) = "C:\Program Files\Beldavel\LaserWin"
        mProgList(2) = "C:\Archivos de Programa\Beldavel\LaserWin"
        mProgList(3) = "C:\Program Files (x86)\Beldavel\LaserWin"
        mProgList(4) = "F:\Programas\Beldavel\LaserWin"
        mProgList(5) = "F:\Program Files\Beldavel\LaserWin"
        mProgList(6) = "F:\Archivos de Programa\Beldavel\LaserWin"
        mProgList(7) = "F:\Program Files (x86)\Beldavel\LaserWin"
        mProgList(8) = "E:\AA2000\GARTAREL\BIN"
        txPath9.Items.Clear()
        Dim I As Integer
        For I = 0 To 8
            txPath9.Items.Add(mProgList(I))
        Next

        'DATA
        If mEnvironment = "Produção" And mContrib = "509884598" Then
            ' Used only when mEnvironment is "Produção" and mContrib matches one fixed value: just
            ' these three data folders are offered. Otherwise the sixteen in the Else branch are
            ' offered.
            Dim mDataList(3) As String
            mDataList(0) = "F:\PCFFILES\DATA"
            mDataList(1) = "F:\PCFFILES\PAPE"
            mDataList(2) = "C:\PCFFILES\DATA"
            txPath1.Items.Clear()

            For I = 0 To 2
                txPath1.Items.Add(mDataList(I))
            Next
        Else
            ' Nineteen slots are declared, but only indexes 0 to 15 are filled and added.
            Dim mDataList(18) As String
            mDataList(0) = "C:\PCFFILES\DATA"
            mDataList(1) = "D:\PCFFILES\DATA"
            mDataList(2) = "E:\PCFFILES\DATA"
            mDataList(3) = "F:\PCFFILES\DATA"
            mDataList(4) = "L:\PCFFILES\DATA"
            mDataList(5) = "K:\PCFFILES\DATA"
            mDataList(6) = "C:\PCFFILES\VALMEDEX"
            mDataList(7) = "C:\PCFFILES\MUSICA"
            mDataList(8) = "C:\PCFFILES\MEGA"
            mDataList(9) = "C:\PCFFILES\PRITERA"
            mDataList(10) = "C:\PCFFILES\DALDELIX"
            mDataList(11) = "C:\PCFFILES\PRIVOVEL"
            mDataList(12) = "C:\PCFFILES\BECA"
            mDataList(13) = "C:\PCFFILES\SENTIDO"
            mDataList(14) = "C:\PCFFILES\MIRAGEM"
            mDataList(15) = "C:\PCFFILES\SAVE"
            txPath1.Items.Clear()

            For I = 0 To 15
                txPath1.Items.Add(mDataList(I))
            Next
        End If

        'USER
        If mEnvironment = "Produção" And mContrib = "509884598" Then
            ' The same production/contributor test as the data list: only two user folders are
            ' offered here, against ten otherwise.
            Dim mUserList(2) As String
            mUserList(0) = "F:\PCFFILES\USER"
            mUserList(1) = "C:\PCFFILES\USER"
            txPath2.Items.Clear()

            For I = 0 To 1
                txPath2.Items.Add(mUserList(I))
            Next
        Else
            Dim mUserList(10) As String
            mUserList(0) = "C:\PCFFILES\USER"
            mUserList(1) = "D:\PCFFILES\USER"
            mUserList(2) = "E:\PCFFILES\USER"
            mUserList(3) = "F:\PCFFILES\USER"
            mUserList(4) = "G:\PCFFILES\USER"
            mUserList(5) = "H:\PCFFILES\USER"
            mUserList(6) = "I:\PCFFILES\USER"
            mUserList(7) = "J:\PCFFILES\USER"
            mUserList(8) = "K:\PCFFILES\USER"
            mUserList(9) = "L:\PCFFILES\USER"
            txPath2.Items.Clear()

            For I = 0 To 9
                txPath2.Items.Add(mUserList(I))
            Next
        End If

        'SYST
        If mEnvironment = "Produção" And mContrib = "509884598" Then
            ' The same production/contributor test again, giving two system folders instead of
            ' ten.
            Dim mSystList(2) As String
            mSystList(0) = "F:\PCFFILES\SYST"
            mSystList(1) = "C:\PCFFILES\SYST"
            txPath3.Items.Clear()

            For I = 0 To 1
                txPath3.Items.Add(mSystList(I))
            Next
        Else
            Dim mSystList(10) As String
            mSystList(0) = "C:\PCFFILES\SYST"
            mSystList(1) = "D:\PCFFILES\SYST"
            mSystList(2) = "E:\PCFFILES\SYST"
            mSystList(3) = "F:\PCFFILES\SYST"
            mSystList(4) = "G:\PCFFILES\SYST"
            mSystList(5) = "H:\PCFFILES\SYST"
            mSystList(6) = "I:\PCFFILES\SYST"
            mSystList(7) = "J:\PCFFILES\SYST"
            mSystList(8) = "K:\PCFFILES\SYST"
            mSystList(9) = "L:\PCFFILES\SYST"
            txPath3.Items.Clear()

            For I = 0 To 9
                txPath3.Items.Add(mSystList(I))
            Next
        End If

        'REPORTS
        Dim mRepoList(10) As String
        mRepoList(0) = "C:\Programas\Beldavel\LaserWin\Reports"
        mRepoList(1) = "C:\Program Files\Beldavel\LaserWin\Reports"
        mRepoList(2) = "C:\Archivos de Programa\Beldavel\LaserWin\Reports"
        mRepoList(3) = "C:\Program Files (x86)\Beldavel\LaserWin\Reports"
        mRepoList(4) = "F:\Programas\Beldavel\LaserWin\Reports"
        mRepoList(5) = "F:\Program Files\Beldavel\LaserWin\Reports"
        mRepoList(6) = "F:\Archivos de Programa\Beldavel\LaserWin\Reports"
        mRepoList(7) = "F:\Program Files (x86)\Beldavel\LaserWin\Reports"
        mRepoList(8) = "E:\AA2000\GARTAREL\REPORTS"
        mRepoList(9) = "E:\AA2000 Program\REPORTS"
        txPath8.Items.Clear()

        For I = 0 To 9
            txPath8.Items.Add(mRepoList(I))
        Next

        ' Preselects the folder without its trailing backslash. For example, "F:\PCFFILES\DATA\"
        ' has length 17, so Mid takes the first 16 characters, giving "F:\PCFFILES\DATA". A blank
        ' mPath1 leaves the box empty. mPath4 to mPath7 have no box here.
        If Trim(mPath1) <> "" Then
            txPath1.Text = Mid(mPath1, 1, Len(Trim(mPath1)) - 1)
        End If

        If Trim(mPath2) <> "" Then
            txPath2.Text = Mid(mPath2, 1, Len(Trim(mPath2)) - 1)
        End If

        If Trim(mPath3) <> "" Then
            txPath3.Text = Mid(mPath3, 1, Len(Trim(mPath3)) - 1)
        End If

        If Trim(mPath8) <> "" Then
            txPath8.Text = Mid(mPath8, 1, Len(Trim(mPath8)) - 1)
        End If

        If Trim(mPath9) <> "" Then
            txPath9.Text = Mid(mPath9, 1, Len(Trim(mPath9)) - 1)
        End If

    End Sub
    ''' <summary>
    ''' modo is "Perm" or "Temp". Checks run in a fixed order: program, data, user, system and
    ''' reports folders, then PCFCNF.DBF inside the data folder. The first failure shows a message
    ''' and returns before any global is touched, and the form stays open.
    ''' </summary>
    Private Sub xChangeDBLocation(ByVal modo)
        Dim sPath9
        sPath9 = Trim(txPath9.Text)
        If Not Directory.Exists(sPath9) Then
            mMsg = "Directório de Programas não existe!" & vbCrLf & sPath9
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim sPath1 As String
        Dim sPath8
        sPath1 = Trim(txPath1.Text)
        If Not Directory.Exists(sPath1) Then
            mMsg = "Directório da Base de Dados não existe!" + vbCrLf + sPath1

            'SÓ PALHAÇADA...
            If Mid(sPath1, 1, 2).ToUpper = "F:" Then
                mMsg += vbCrLf + "(Verifique se o NET USE está activo)"
            End If

            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim sPath2 As String
        sPath2 = Trim(txPath2.Text)
        If Not Directory.Exists(sPath2) Then
            mMsg = "Directório de Ficheiros do Utilizador não existe!" + vbCrLf + sPath2
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim sPath3 As String
        sPath3 = Trim(txPath3.Text)
        If Not Directory.Exists(sPath3) Then
            mMsg = "Directório de Ficheiros do Sistema não existe!" + vbCrLf + sPath3
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        sPath8 = Trim(txPath8.Text)
        If Not Directory.Exists(sPath8) Then
            mMsg = "Directório de Mapas do Crystal Reports não existe!" & vbCrLf & sPath8
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The data folder must already hold the configuration table, because fPCFCNF is pointed at
        ' it further down.
        If Not File.Exists(Trim(txPath1.Text) & "\PCFCNF.DBF") Then
            mMsg = "Ficheiro de Configuração não existe!"
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' From here on, the globals are overwritten. Each box value gets exactly one trailing
        ' backslash.
        mPointer = 0
        mPath1 = sPath1 & "\"
        mPath2 = sPath2 & "\"
        mPath3 = sPath3 & "\"
        ' mPath4 and mPath6 have no box. They are kept, but normalised: trailing backslashes are
        ' stripped and one is added back, so "F:\PCFFILES\CORR\\" becomes "F:\PCFFILES\CORR\".
        Dim sPath4 As String = Trim(mPath4).TrimEnd("\"c)
        mPath4 = sPath4 & "\"
        Dim sPath6 As String = Trim(mPath6).TrimEnd("\"c)
        mPath6 = sPath6 & "\"
        mPath8 = sPath8 & "\"
        mPath9 = sPath9 & "\"
        ' xSetPath runs after every mPath is rebuilt, so it sees the new values.
        xSetPath()

        ' A permanent change rewrites the first, and only, PCFDIR record opened exclusively.
        ' D_PATH5, D_PATH7 and the in-memory mPath5 and mPath7 are left as they were.
        If modo = "Perm" Then
            mMsg = "ATENÇÃO: Vai tornar estas localizações permanentes" & vbCrLf & fPCFDIR
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            sx_PutString("D_PATH1", sPath1)
            sx_PutString("D_PATH2", sPath2)
            sx_PutString("D_PATH3", sPath3)
            sx_PutString("D_PATH4", sPath4)
            sx_PutString("D_PATH6", sPath6)
            sx_PutString("D_PATH8", sPath8)
            sx_PutString("D_PATH9", sPath9)
            sx_Commit()
            sx_Close()
        Else
            ' A temporary change affects only the globals for this session. The next load of
            ' PCFDIR still gives the saved paths.
            mMsg = "ATENÇÃO: Alteração Temporaria"
            MsgBox(mMsg + vbCrLf, MsgBoxStyle.Information)
        End If

        ' Company data is reloaded from the new data folder before the invoice format is chosen,
        ' because the choice reads mContrib.
        fPCFCNF = mPath1 & "\PCFCNF"
        xLoadCompanyData()

        ' The invoice format is "2" or "3" for two fixed contributor values and "1" for any other,
        ' including a blank mContrib.
        If Trim(mContrib) = "502884347" Then
            mFormatoFatura = "2"
        ElseIf Trim(mContrib) = "501402926" Then
            mFormatoFatura = "3"
        Else
            mFormatoFatura = "1"
        End If

        mStatus = "OK"
        ' Disposing closes the form. The caller reads mStatus to learn the outcome.
        Me.Dispose()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' "SAIR" tells the caller nothing was changed.
        mStatus = "SAIR"
        Me.Dispose()
    End Sub
    Private Sub btnPerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerm.Click
        ' The checkbox alone decides whether the new paths are saved to PCFDIR.
        If Check1.Checked = True Then
            xChangeDBLocation("Perm")
        Else
            xChangeDBLocation("Temp")
        End If

        ' This runs whatever the validation result. If validation failed, mPath1 still holds its
        ' earlier value, so the logo comes from the previous data folder. An existing copy in the
        ' temp folder is overwritten.
        If File.Exists(mPath1 & "Logo.jpg") Then
            File.Copy(mPath1 & "Logo.jpg", mTempFolder + "Logo.jpg", True)
        End If

    End Sub
    Private Sub PCFCNF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form without setting mStatus, so it keeps whatever value it had
        ' before.
        If (e.KeyCode = Keys.Escape) Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' "p", "e" and "s" select the captions. Any other code leaves the designer texts unchanged.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Base de Dados"
            btnPerm.Text = "Altera"
            btnCancel.Text = "Desiste"
            Check1.Text = "Alteração Permanente"
            lProgs.Text = "Localização dos Programas"
            lData.Text = "Base de Dados"
            lSyst.Text = "Ficheiros do Sistema"
            lMaps.Text = "Mapas do Crystal Reports"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Data Base"
            btnPerm.Text = "Change"
            btnCancel.Text = "Cancel"
            Check1.Text = "Permanent Change"
            lProgs.Text = "Application Directory"
            lData.Text = "Database"
            lSyst.Text = "System Files"
            lMaps.Text = "Crystal Reports Directory"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Base de Datos"
            btnPerm.Text = "Alterar"
            btnCancel.Text = "Cancelar"
            Check1.Text = "Alteracion Permanente"
            lProgs.Text = "Localizacion de los Programas"
            lData.Text = "Base de Datos"
            lSyst.Text = "Ficheros del Sistema"
            lMaps.Text = "Listados del Crystal Reports"
        End If
    End Function

    ''' <summary>
    ''' Runs NET with the three boxes joined as "&lt;command&gt; &lt;password&gt;
    ''' /USER:&lt;name&gt;", showing the full command line in a message box first.
    ''' </summary>
    Private Sub btnMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMap.Click
        Dim myStartInfo As New System.Diagnostics.ProcessStartInfo
        myStartInfo.FileName = "NET"
        Dim mArg
        Dim mTag As Object

        mArg = Trim(TextBox1.Text) & " " & Trim(TextBox2.Text) & " /USER:" & Trim(TextBox3.Text)
        MsgBox("NET " & mArg)
        myStartInfo.Arguments = mArg
        myStartInfo.WindowStyle = ProcessWindowStyle.Normal
        System.Diagnostics.Process.Start(myStartInfo)
        ' Process.Start does not wait for NET to finish. The one-second pause is all the time the
        ' mapping gets before F:\ is checked.
        Threading.Thread.Sleep(1000)

        ' Only drive F: is checked, whatever drive letter is typed in TextBox1.
        If Not Directory.Exists("F:\") Then
            mMsg = "F: não está acessível" & vbCrLf & mTag
            MsgBox(mMsg, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub NicePanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel1.Click

    End Sub
End Class
