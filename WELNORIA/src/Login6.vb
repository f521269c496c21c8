' Runs the utilities login: on load it finds the installation and data folders, reads the data
' paths from the startup table and checks the files the program needs. It then checks the operator
' code and password against the operator table. After a successful login it opens the operator's
' start screen. A 400 ms timer then watches the shared m_next_prg value to open the next screen
' and dispose the previous one, and it hides the login form. Disposing the login form ends the
' whole application, which is how both EXIT and the SAIR status quit.
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class Login6

    Public Sub New()
        MyBase.New()
        ' The runtime license keys are set before InitializeComponent, so the components it
        ' creates are already licensed.
        PureComponents.Navigator.Licensing.RunTimeLicenseKey = "YOUR-NAVIGATOR-RUNTIME-LICENSE-KEY"
        PureComponents.EntrySet.Licensing.RunTimeLicenseKey = "YOUR-ENTRYSET-RUNTIME-LICENSE-KEY"
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private mOperOK As String
    Private mPassOK As String

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; the default Login6
    ''' instance becomes the main form of the message loop.
    ''' </summary>
    <STAThread()>
    Public Shared Sub Main()
        Application.Run(My.Forms.Login6)
    End Sub

    ''' <summary>
    ''' Disposing the login form ends the program, so every Call Dispose() on this form acts as a
    ''' full exit.
    ''' </summary>
    Private Sub Login6_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        Call System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub Login6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' xInicializa resolves paths and clears the fields; Label3 is set again below, so
        ' "Utilitários e Manutenção" overrides the text xInicializa writes.
        Call xInicializa()
        Call LasernetX.xTestApplicationsInstalled()
        xSetTooltips()
        Label3.Text = "Utilitários e Manutenção"
        Dim aux
        If mEnvironment = "Desenvolvimento" Then
            aux = "E:\AA2000\WELNORIA\bin\x86\Release\WELNORIA.exe"
        Else
            aux = mPrgFolder + "\Beldavel\LaserWin\WELNORIA.exe"
        End If
        ' The window title names Lasernet when the installed executable exists, otherwise
        ' LaserWin; mVersion is the same in both cases.
        If File.Exists(aux) Then
            Dim fName = File.GetLastWriteTime(aux).ToShortDateString
            Text = "Lasernet Versão 7.3.3 (07 Jul 2025)"
            mVersion = "Ver 7.3.3 (07 Jul 2025)"
        Else
            Dim fName As String = CDate("07/07/2025")
            Text = "LaserWin Versão 7.3.3 (07 Jul 2025)"
            mVersion = "Ver 7.3.3 (07 Jul 2025)"
        End If

        ' força que todo o ecran seja limpo
        sOper.Text = ""
        ' The lengths match the 4-character operator key and the 8-character password that xPass
        ' encodes.
        sOper.MaxLength = 4
        sPass.Text = ""
        sPass.PasswordChar = "*"
        sPass.MaxLength = 8
        sOper.Focus()
    End Sub

    Private Sub Login6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' While mEnters is "on", Enter behaves like Tab and moves focus to the next field.
        If Asc(e.KeyChar) = Keys.Enter And mEnters = "on" Then
            SendKeys.Send(vbTab)
        End If
    End Sub

    Private Sub sOper_Enter(sender As Object, e As System.EventArgs) Handles sOper.Enter
        ' A SAIR status set elsewhere closes the application as soon as the operator field gets
        ' focus again.
        If mStatus = "SAIR" Then
            Call Dispose()
        End If
        mEnters = "on"
    End Sub

    Private Sub sOper_Leave(sender As Object, e As System.EventArgs) Handles sOper.Leave
        ' Reset first, so any exit below leaves the password check blocked until a lookup
        ' succeeds.
        mOperOK = "n"
        If sOper.Text = "" Then
            MsgBox("Código de Operador tem de ser entrado")
            sOper.Focus()
            Exit Sub
        End If

        ' Typing EXIT as the operator code quits through the Disposed handler.
        If sOper.Text = "EXIT" Then
            m_next_prg = "EXIT"
            Call Dispose()
            Exit Sub
        End If

        ' OPERADOR ESPECIAL
        If Trim(sOper.Text) = "«»" Then
            mOper = "CCS"
            mOperID = "0000"
            mOperName = "Operador Especial"
            mOperPass = "12345678"
            mOperEmailAddr = ""
            mOperSMTPServer = ""
            mOperSMTPUser = ""
            mOperSMTPPass = ""
            opMaster = "S"
            opCobra = "S"
            opPag = "S"
            opPrint = "S"
            opRent = "S"
            opCre = "S"
            opCli = "S"
            opFor = "S"
            opPro = "S"
            opGestBob = "S"
            opStocksNegativos = "S"
            opVendasAbaixoPVM = "S"
            opViewCC_e_Info = "S"
            opGestDescontos = "S"
            opControloEncomendas = "S"
            opOperLim = "N" : opRecalc = "S" : opParame = "S" : opUtil = "S" : opOpers = "S"
            opBloqMes = "S" : opManutPrc = "S" : opInvent = "S" : opTransfCont = "S" : opFactAuto = "S"

            mOperSMTPPort = 25
            mOperSMTPTimeOut = 5

            mOperOK = "n"
            Exit Sub

        End If

        '  Vers Visual Basic
        Dim w_oper As String = Mid(sOper.Text & Space(4), 1, 4)
        Dim z = XUSE(fPCFOPE, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Seek(w_oper)
        If sx_Found() Then
            mOper = sx_GetString("O_OPER")
            mOperID = sx_GetString("O_OPER_ID")
            mOperName = sx_GetString("O_NAME")
            ' The stored password is padded to 8 characters so it compares equal to the
            ' 8-character result of xPass.
            mOperPass = Mid(Trim(sx_GetString("O_PASS")) & Space(8), 1, 8)
            mOperEmailAddr = Trim(sx_GetString("O_ML_ADDR"))
            mOperSMTPServer = Trim(sx_GetString("O_ML_SMTP"))
            mOperSMTPUser = Trim(sx_GetString("O_ML_USER"))
            mOperSMTPPass = Trim(sx_GetString("O_ML_PASS"))
            ' Master rights are granted only when O_MASTER holds exactly "XX"; the other rights
            ' are copied from the record as they are.
            If sx_GetString("O_MASTER") = "XX" Then
                opMaster = "S"
            Else
                opMaster = "N"
            End If
            opCobra = sx_GetString("O_AUTH_COB")
            opPag = sx_GetString("O_AUTH_PAG")
            opPrint = sx_GetString("O_AUTH_PRT")
            opRent = sx_GetString("O_AUTH_REN")
            opCre = sx_GetString("O_AUTH_CRE")
            opCli = sx_GetString("O_AUTH_CLI")
            opFor = sx_GetString("O_AUTH_FOR")
            opPro = sx_GetString("O_AUTH_PRO")
            opGestBob = sx_GetString("O_AUTH_BOB")
            opStocksNegativos = sx_GetString("O_AUTH_STK")
            opVendasAbaixoPVM = sx_GetString("O_AUTH_PVM")
            opViewCC_e_Info = sx_GetString("O_AUTH_CCC")
            opGestDescontos = sx_GetString("O_AUTH_DES")
            opControloEncomendas = sx_GetString("O_AUTH_ENC")
            opOperLim = sx_GetString("O_OPER_LIM")
            opRecalc = sx_GetString("O_PCF0O4")
            opParame = sx_GetString("WELNORIA1")
            opUtil = sx_GetString("WELNORIA2")
            opOpers = sx_GetString("WELNORIA4")
            opBloqMes = sx_GetString("WELNORIA7")
            opManutPrc = sx_GetString("O_PCF0M1")
            opInvent = sx_GetString("O_PCF0M2")
            opTransfCont = sx_GetString("O_PCF0M4")
            opFactAuto = sx_GetString("O_PCF0M6")

            mOperSMTPPort = 25
            mOperSMTPTimeOut = 5

            ' The table is closed before leaving, so the password step can reopen tables without
            ' this one still held exclusively.
            Call sx_Close()
            mOperOK = "s"
            Exit Sub
        Else
            ' A failed seek rebuilds the index before closing, so the next attempt searches a
            ' fresh index.
            Call sx_Reindex()
            Call sx_Close()
            mMsg = xLang("Código de Operador inválido",
                         "Operator code invalid",
                         "Codigo de Operador invalido", "???")
            MsgBox(mMsg, MsgBoxStyle.Critical)
            sOper.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub sPass_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles sPass.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            w_password = ""
            ' The typed password is padded to 8 characters and encoded; xPass leaves its result in
            ' w_password, which is compared with the stored one.
            xPass(Mid(Trim(sPass.Text) & Space(8), 1, 8))
            ' Both the encoded password and a successful operator lookup are required.
            If mOperPass = w_password And mOperOK = "s" Then
                Cursor = System.Windows.Forms.Cursors.WaitCursor
                ' The per-operator start-program table is created on first use if it does not
                ' exist in the system folder.
                If Not File.Exists(mPath3 + "PCFOPP.DBF") Then
                    Call Lasernet2.xCreatePCFOPP()
                End If

                Dim z = XUSE(fPCFOPP, "RW")
                sx_SetOrder(sx_TagArea("PCFOPP"))
                sx_Seek(mOper)
                ' An operator with no PCFOPP record starts at the utilities menu.
                If Not sx_Eof() Then
                    m_next_prg = Trim(sx_GetString("O_WELNORIA"))
                Else
                    m_next_prg = "PCFMNU"
                End If
                Call sx_Close()
                Call Lasernet2.xDefineAcessos()
                mLast = "" ' a "" para poder-se voltar a abrir a janela do PCFMNU

                mOperType = "Standard"
                ' Each target form opens only when its access tab is not "AD". A blank target also
                ' opens the menu. Any other value, including a target blocked by "AD", marks the
                ' session as Limitado and opens the log list.
                If m_next_prg = "PCFOPE" And mTab1 <> "AD" Then
                    FOPE = New PCFOPE_Lista
                    FOPE.Show()
                ElseIf m_next_prg = "PCFLOG" And mTab2 <> "AD" Then
                    FLOG = New PCFLOG_Lista
                    FLOG.Show()
                ElseIf m_next_prg = "PCFMNU" And mTab3 <> "AD" Then
                    FMNU = New PCFMNU_Menu_de_Utilitarios
                    FMNU.Show()
                ElseIf m_next_prg = "PCFINV" Then
                    FIVL = New PCFIVL_Lista
                    FIVL.Show()
                ElseIf Trim(m_next_prg) = "" Then
                    FMNU = New PCFMNU_Menu_de_Utilitarios
                    FMNU.Show()
                Else
                    mOperType = "Limitado"
                    MsgBox("Acesso limitado.", MsgBoxStyle.Information)
                    FLOG = New PCFLOG_Lista
                    FLOG.Show()
                End If

                ' Setting "xxx" makes the next timer tick restore the cursor and hide the login
                ' form, leaving the opened screen in front.
                InitializeTimer()
                m_next_prg = "xxx"
                Exit Sub

            Else
                mMsg = xLang("Palavra Passe inválida",
                             "Invalid password",
                             "Senha de acesso invalida", "???")
                MsgBox(mMsg, MsgBoxStyle.Critical)
                sOper.Focus()
                mEnters = "on"
                Exit Sub
            End If
        End If
    End Sub

    Public Function xSetTooltips()
        Const minstrOper As String = "Entre o Código de Operador que normalmente utiliza para" & vbCrLf & _
                                     "aceder às outras versões do Lasernet 2000. Caso tenha" & vbCrLf & _
                                     "dificuldades na utilização desse código, adicione um" & vbCrLf & _
                                     "novo operador através da versão DOS. Se continuar com" & vbCrLf & _
                                     "dificuldades, por favor contacte a Beldavel, Lda." & vbCrLf & _
                                     "Use operador EXIT para abandonar este ecrã"
        Const minstrPass As String = "Entre a palavra passe associada com o seu código de Operador." & vbCrLf & _
                                     "Caso não conheça qual a palavra passe que lhe foi atribuida" & vbCrLf & _
                                     "contacte o administrador do seu sistema Lasernet. Atenção:" & vbCrLf & _
                                     "estas palavras passe são internas do Lasernet, nada tendo" & vbCrLf & _
                                     "a ver com as palavras passe do Windows"

        ' The operator tooltip also tells the user that EXIT leaves this screen.
        ToolTip1.SetToolTip(sOper, minstrOper)
        ToolTip1.SetToolTip(sPass, minstrPass)
    End Function

    Public Function xInicializa()
        Label5.Visible = False
        ' Century and date format are set before any table is opened, so date fields read later
        ' follow them.
        mLang = "p" ' número do no array Langs
        sx_SetCentury(-1) ' ano com 4 digitos
        sx_SetDateFormat(2)
        sx_CommitLevel(2)
        mVersion = Application.ProductVersion

        mPrgFolder = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ProgramFiles)
        ' Production is chosen only when the installed program folder exists and the development
        ' folder does not; a machine with both runs as development.
        If Directory.Exists(mPrgFolder + "\Beldavel\LaserWin") And _
           Not Directory.Exists("E:\AA2000\GARTAREL\BIN") Then
            ' pasta de produção = Program Files\Beldavel\LaserWin 
            ' mData folder = progfiles\Beldavel\LaserWin\L2000DATA
            ' mTemp folder = c:\L2000TEMP
            mEnvironment = "Produção"
            mHelpFile = mPrgFolder + "\Beldavel\LaserWin\FlashHelp\l2000.htm"
            mTempFolder = "C:\L2000Temp\"
        Else
            ' pasta de Desenvolvimento = Program Files\Visual Studio 2010\WELNORIA\bin
            ' mData folder = e:\AA2000 Program\Visual Studio 2010\WELNORIA\bin
            ' mTemp foldar = c:\L2000TEMP
            mEnvironment = "Desenvolvimento"
            mPrgFolder = "E:\AA2000 PROGRAM"
            mHelpFile = "E:\AA2000 Program\Help\!SSL!\FlashHelp\l2000.htm"
            mTempFolder = "C:\L2000Temp\"
        End If

        ' The temp folder holds the startup table and a copy of the logo, so it is created if
        ' absent.
        If Not Directory.Exists(mTempFolder) Then
            Call Directory.CreateDirectory(mTempFolder)
        End If

        fPCFDIR = mTempFolder & "\PCFDIR"

        ' With no startup table, the database question dialog must leave mStatus at "OK" for
        ' initialisation to go on.
        If Not File.Exists(fPCFDIR & ".DBF") Then
            MsgBox("Ficheiro de arranque PCFDIR.DBF não existe.", MsgBoxStyle.Critical, mSystemName)
            mStatus = "OK"
            Call (New PCFLOG_Database_Question).ShowDialog()
            If mStatus <> "OK" Then Exit Function
        Else
            rc = sx_Use(fPCFDIR, "PCFDIR", OPEN_READONLY, SDEFOX)
            Call sx_GoTop()
            ' Every path gets a trailing backslash even when the field is blank, so a blank field
            ' becomes "\"; later checks test for exactly that value.
            mPath1 = Trim(sx_GetString("D_PATH1")) & "\"
            mPath2 = Trim(sx_GetString("D_PATH2")) & "\"
            mPath3 = Trim(sx_GetString("D_PATH3")) & "\"
            mPath4 = Trim(sx_GetString("D_PATH4")) & "\"
            mPath5 = Trim(sx_GetString("D_PATH5")) & "\"
            mPath6 = Trim(sx_GetString("D_PATH6")) & "\"
            mPath7 = Trim(sx_GetString("D_PATH7")) & "\"
            mPath8 = Trim(sx_GetString("D_PATH8")) & "\"
            mPath9 = Trim(sx_GetString("D_PATH9")) & "\"

            Call sx_Close()
            ' The first command-line argument replaces the data path, upper-cased, e.g. "c:\data"
            ' becomes "C:\DATA\".
            If My.Application.CommandLineArgs.Count > 0 Then
                mPath1 = Trim(My.Application.CommandLineArgs(0).ToUpper) & "\"
            End If
            If Directory.Exists(mPath1) Then
                ' If the system or reports folder is missing, the location dialog is opened;
                ' m_last_prg "pcfdrv" tells it which caller to serve.
                If Directory.Exists(mPath3) And Directory.Exists(mPath8) Then
                    If mEnvironment = "Desenvolvimento" Then
                        MsgBox("Ficheiros em:" & vbCrLf & mPath9 & vbCrLf & mPath1 & vbCrLf & mPath3 & vbCrLf & mPath8, MsgBoxStyle.Information)
                    End If
                Else
                    m_last_prg = "pcfdrv"
                    Call (New PCFCNF).ShowDialog()
                End If
            Else
                ' An unreachable F: drive gets its own warning before the database question
                ' dialog.
                If Mid(mPath1, 1, 2).ToUpper = "F:" Then
                    If Not IO.Directory.Exists("F:\") Then
                        Call MsgBox("Drive F: não está acessível. Verifique a ligação através do NET USE", MsgBoxStyle.Exclamation, mSystemName)
                    End If
                End If
                mStatus = "OK"
                Call (New PCFLOG_Database_Question).ShowDialog()
                If mStatus <> "OK" Then Exit Function
            End If
        End If
        m_last_prg = ""
        ' xSetPath builds the table file names from the final paths, so it must run after the
        ' command-line override.
        Call xSetPath()

        ' A missing or blank user folder is derived from the system folder by swapping SYST for
        ' USER, e.g. "F:\L2000SYST\" becomes "F:\L2000USER\".
        If Not Directory.Exists(mPath2) Or Trim(mPath2) = "\" Then
            mPath2 = mPath3
            mPath2 = Replace(mPath2.ToUpper, "SYST", "USER")
        End If

        ' The operator table must exist; after one chance to fix the location in the dialog, the
        ' program ends if it is still missing.
        If Not File.Exists(fPCFOPE & ".DBF") Then
            ' localização inválida
            Call MsgBox("Localização de Ficheiros do Systema inválida. Corriga, por favor", MsgBoxStyle.Exclamation)
            m_last_prg = "pcfdrv"
            Call (New PCFCNF).ShowDialog()
            If Not File.Exists(fPCFOPE & ".DBF") Then End
        End If

        ' A blank documents path is derived from mPath1 by dropping its last 5 characters, e.g.
        ' "F:\L2000DATA\" (13 chars) keeps "F:\L2000" and becomes "F:\L2000DOCS\".
        If mPath7 = "\" Then
            mPath7 = Mid(mPath1, 1, Len(mPath1) - 5) + "DOCS\"
            Call Directory.CreateDirectory(mPath7)
        End If
        ' The report files are checked the same way: one try in the location dialog, then the
        ' program ends.
        If Not File.Exists(mPath8 + "CR_PCFL32.RPT") Then
            ' localização inválida
            Call MsgBox("Localização de Mapas do Crystal Reports inválida. Corriga, por favor", MsgBoxStyle.Exclamation)
            m_last_prg = "pcfdrv"
            Call (New PCFCNF).ShowDialog()
            If Not File.Exists(mPath8 + "CR_PCFL32.RPT") Then End
        End If

        Call xLoadCompanyData()
        ' The logo is copied into the temp folder, overwriting any earlier copy.
        If File.Exists(mPath1 + "Logo.jpg") Then File.Copy(mPath1 + "Logo.jpg", mTempFolder + "Logo.jpg", True)
        If Not File.Exists(mPath1 & "PCFTIP.DBF") Then
            Call xCreatePCFTIP()
        End If
        If Not File.Exists(mPath1 & "PCFMSG.DBF") Then
            Call xCreatePCFMSG()
        End If
        xSetTooltips()
        Label3.Text = "Utilitários"

        ' força que todo o ecran seja limpo
        sOper.Text = ""
        sOper.MaxLength = 4
        sPass.Text = ""
        sPass.PasswordChar = "*"
        sPass.MaxLength = 8
        sOper.Focus()
    End Function

    Private Sub InitializeTimer()
        Dim count As Object = 0
        ' The timer starts only after a successful login; each tick serves the m_next_prg requests
        ' that the other screens set.
        Timer1.Interval = 400
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim last, start
        ' Mono: um diálogo que se fecha com Dispose deixa desactivados os forms por baixo
        Dim l = Application.OpenForms.Cast(Of Form)().ToList()
        ' A disabled form is re-enabled unless a visible modal form opened after it is still
        ' showing, so a live dialog keeps its owner blocked.
        For i = 0 To l.Count - 1
            If Not l(i).Enabled AndAlso Not l.Skip(i + 1).Any(Function(m) m.Modal AndAlso m.Visible) Then l(i).Enabled = True
        Next

        ' Each request opens a new form and clears m_next_prg so it runs only once. mLast, read
        ' before the new form opens, names the screen to dispose afterwards.
        If m_next_prg = "PCFOPE" Then
            last = mLast
            FOPE = New PCFOPE_Lista : FOPE.Show()
            m_next_prg = ""
            start = True
        ElseIf m_next_prg = "PCFLOG" Then
            last = mLast
            FLOG = New PCFLOG_Lista : FLOG.Show()
            m_next_prg = ""
            start = True
        ElseIf m_next_prg = "PCFMNU" Then
            last = mLast
            FMNU = New PCFMNU_Menu_de_Utilitarios : FMNU.Show()
            m_next_prg = ""
            start = True
        ElseIf m_next_prg = "PCFINV" Then
            last = mLast
            FIVL = New PCFIVL_Lista : FIVL.Show()
            m_next_prg = ""
            start = True
        ElseIf m_next_prg = "xxx" Then
            Me.Cursor = Cursors.Default
            Me.Hide()
        Else
            start = False
        End If

        ' The previous screen is disposed after the new one is shown, so an open form remains
        ' throughout the switch.
        If start = True Then
            If Trim(last) = "OPE" Then
                FOPE.Dispose()
            ElseIf Trim(last) = "LOG" Then
                FLOG.Dispose()
            ElseIf Trim(last) = "MNU" Then
                FMNU.Dispose()
            ElseIf Trim(last) = "INV" Then
                FIVL.Dispose()
            End If
            start = False
        End If
    End Sub


End Class
