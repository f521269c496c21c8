' Starts the program: sets the Portuguese culture, runs xInicializa to read the data paths from
' the start table PCFDIR and check the system files and report layouts, and then shows the login
' form. xPrimeiraLista picks the first list the operator may open. xDispatch opens whichever list
' code is in m_next_prg and disposes of the list it replaces. Both check codes through xPermitido
' against the operator's tab rights. mLista and mCodigo hold the open list and its code, so
' xDispatch can tell when the request is for the list already shown.
Imports System.IO
Imports Apollo.ApolloAPI

' Arranque do GARTAREL (feito no modelo do Login6 do WELNORIA): a preparação da sessão, o login
' (PCFSYS_Login) e a abertura da lista pedida em m_next_prg pelo navegador das listas.
Module GARTAREL_Start

    ''' <summary>
    ''' The order matters: xPrimeiraLista falls back to the first code in this array that xPermitido
    ''' allows.
    ''' </summary>
    Private ReadOnly mListas() As String = {"PCF180", "PCFL80", "PCFK80", "PCF580", "PCF590", "PCF280", "PCFF80", "PCF780", "PCF770", "PCFS80"}
    ''' <summary>
    ''' Both are empty until xDispatch opens a list, then always refer to the most recently opened
    ''' one.
    ''' </summary>
    Private mLista As Form, mCodigo As String

    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        Threading.Thread.CurrentThread.CurrentUICulture = Threading.Thread.CurrentThread.CurrentCulture
        ' The login form is shown only when xInicializa returns True.
        If xInicializa() Then Application.Run(New PCFSYS_Login)
    End Sub

    ' Como o xInicializa do Login6; False quando o utilizador escolhe Sair.
    Public Function xInicializa() As Boolean
        mLang = "p"
        sx_SetCentury(-1) ' ano com 4 digitos
        sx_SetDateFormat(2)
        sx_CommitLevel(2)
        mVersion = Application.ProductVersion
        mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        ' Production only when the installed folder exists and the development bin folder does
        ' not; otherwise every path is forced to the development drive.
        If Directory.Exists(mPrgFolder + "\Beldavel\LaserWin") And Not Directory.Exists("E:\AA2000\GARTAREL\BIN") Then
            mEnvironment = "Produção"
            mHelpFile = mPrgFolder + "\Beldavel\LaserWin\FlashHelp\l2000.htm"
        Else
            mEnvironment = "Desenvolvimento"
            mPrgFolder = "E:\AA2000 PROGRAM"
            mHelpFile = "E:\AA2000 Program\Help\!SSL!\FlashHelp\l2000.htm"
        End If
        mTempFolder = "C:\L2000Temp\"
        If Not Directory.Exists(mTempFolder) Then Directory.CreateDirectory(mTempFolder)
        fPCFDIR = mTempFolder & "PCFDIR"

        ' Checked once the dialogs below have run; any value other than OK makes xInicializa
        ' return False.
        mStatus = "OK"
        If Not File.Exists(fPCFDIR & ".DBF") Then
            MsgBox("Ficheiro de arranque PCFDIR.DBF não existe.", MsgBoxStyle.Critical, mSystemName)
            Call (New PCFLOG_Database_Question).ShowDialog()
        Else
            ' Only the first record is read, and each path gets a trailing backslash, so an empty
            ' field becomes "\".
            sx_Use(fPCFDIR, "PCFDIR", OPEN_READONLY, SDEFOX)
            sx_GoTop()
            mPath1 = Trim(sx_GetString("D_PATH1")) & "\"
            mPath2 = Trim(sx_GetString("D_PATH2")) & "\"
            mPath3 = Trim(sx_GetString("D_PATH3")) & "\"
            mPath4 = Trim(sx_GetString("D_PATH4")) & "\"
            mPath5 = Trim(sx_GetString("D_PATH5")) & "\"
            mPath6 = Trim(sx_GetString("D_PATH6")) & "\"
            mPath7 = Trim(sx_GetString("D_PATH7")) & "\"
            mPath8 = Trim(sx_GetString("D_PATH8")) & "\"
            mPath9 = Trim(sx_GetString("D_PATH9")) & "\"
            sx_Close()
            If Not Directory.Exists(mPath1) Then
                Call (New PCFLOG_Database_Question).ShowDialog()
            ElseIf Not Directory.Exists(mPath3) Or Not Directory.Exists(mPath8) Then
                m_last_prg = "pcfdrv"
                Call (New PCFCNF).ShowDialog()
            End If
        End If
        If mStatus <> "OK" Then Return False
        m_last_prg = ""
        ' A missing or empty user path is taken from the system path: "F:\DATA\SYST\" becomes
        ' "F:\DATA\USER\".
        If Not Directory.Exists(mPath2) Or Trim(mPath2) = "\" Then mPath2 = Replace(mPath3.ToUpper, "SYST", "USER")
        ' Must run after every mPath is final, because fPCFOPE is tested next.
        xSetPath()

        If Not File.Exists(fPCFOPE & ".DBF") Then
            MsgBox("Localização de Ficheiros do Systema inválida. Corriga, por favor", MsgBoxStyle.Exclamation)
            m_last_prg = "pcfdrv"
            Call (New PCFCNF).ShowDialog()
            ' If the file is still missing after the dialog, the program ends at once.
            If Not File.Exists(fPCFOPE & ".DBF") Then End
        End If
        If mPath7 = "\" Then
            ' Drops the last five characters of mPath1: "E:\DATA\SYST\" (13 characters) gives
            ' "E:\DATA\" and then "E:\DATA\DOCS\".
            mPath7 = Mid(mPath1, 1, Len(mPath1) - 5) + "DOCS\"
            Directory.CreateDirectory(mPath7)
        End If
        If Not File.Exists(mPath8 + "CR_PCFL32.RPT") Then
            MsgBox("Localização de Mapas do Crystal Reports inválida. Corriga, por favor", MsgBoxStyle.Exclamation)
            m_last_prg = "pcfdrv"
            Call (New PCFCNF).ShowDialog()
            If Not File.Exists(mPath8 + "CR_PCFL32.RPT") Then End
        End If

        xLoadCompanyData()
        ' The logo is copied over any older copy in the temp folder.
        If File.Exists(mPath1 + "Logo.jpg") Then File.Copy(mPath1 + "Logo.jpg", mTempFolder + "Logo.jpg", True)
        If Not File.Exists(mPath1 & "PCFTIP.DBF") Then xCreatePCFTIP()
        If Not File.Exists(mPath1 & "PCFMSG.DBF") Then xCreatePCFMSG()
        xTestApplicationsInstalled()
        Return True
    End Function

    ' A lista pode ser aberta: é uma das dez e o seu separador não está vedado ("AD") ao operador.
    Public Function xPermitido(ByVal code As String) As Boolean
        ' PCF580 and PCF590 share mTab4, and PCF780 and PCF770 share mTab8; any code outside the
        ' ten falls through to False.
        Select Case code
            Case "PCF180" : Return mTab1 <> "AD"
            Case "PCFL80" : Return mTab2 <> "AD"
            Case "PCFK80" : Return mTab3 <> "AD"
            Case "PCF580", "PCF590" : Return mTab4 <> "AD"
            Case "PCF280" : Return mTab6 <> "AD"
            Case "PCFF80" : Return mTab7 <> "AD"
            Case "PCF780", "PCF770" : Return mTab8 <> "AD"
            Case "PCFS80" : Return mTab10 <> "AD"
        End Select
        Return False
    End Function

    ' A primeira lista: a última usada pelo operador (PCFOPP.O_GARTAREL), senão a Faturação.
    Public Function xPrimeiraLista() As String
        Dim code As String = Trim(m_next_prg)
        ' An empty or unknown request opens the invoicing list PCF180.
        If Array.IndexOf(mListas, code) < 0 Then code = "PCF180"
        mOperType = "Standard"
        If Not xPermitido(code) Then
            mOperType = "Limitado"
            ' Array.Find returns the first allowed code in mListas order, or Nothing when the
            ' operator may open none, and then the program ends.
            code = Array.Find(mListas, AddressOf xPermitido)
            If code Is Nothing Then
                MsgBox("Não tem acesso a nenhum módulo deste programa!", MsgBoxStyle.Critical)
                End
            End If
            MsgBox("Acesso limitado.", MsgBoxStyle.Information)
        End If
        Return code
    End Function

    ' Abre a lista pedida em m_next_prg e fecha a anterior (o Timer1_Tick do Login6).
    ' Devolve False quando já não há lista aberta nem pedida.
    Public Function xDispatch() As Boolean
        ' Mono: um diálogo que se fecha com Dispose deixa desactivados os forms por baixo
        Dim l = Application.OpenForms.Cast(Of Form)().ToList()
        For i = 0 To l.Count - 1
            ' A disabled form is enabled again unless a later form in OpenForms is still a visible
            ' modal dialog.
            If Not l(i).Enabled AndAlso Not l.Skip(i + 1).Any(Function(m) m.Modal AndAlso m.Visible) Then l(i).Enabled = True
        Next
        Dim code As String = Trim(m_next_prg)
        ' A request for the list already open and alive is dropped rather than reopened.
        If code = mCodigo AndAlso Not mLista.IsDisposed Then m_next_prg = "" : code = ""
        ' A request for a list the operator may not open is dropped without a message.
        If code <> "" And Not xPermitido(code) Then m_next_prg = "" : code = ""
        If code <> "" Then
            Dim old As Form = mLista
            ' Cleared before Show, so a Load handler can place a new request.
            m_next_prg = ""
            Select Case code
                Case "PCF180" : F180 = New PCF180_Lista : mLista = F180
                Case "PCFL80" : FL80 = New PCFL80_Lista : mLista = FL80
                Case "PCFK80" : FK80 = New PCFK80_Lista : mLista = FK80
                Case "PCF580" : F580 = New PCF580_Lista : mLista = F580
                Case "PCF590" : F590 = New PCF590_Lista : mLista = F590
                Case "PCF280" : F280 = New PCF280_Lista : mLista = F280
                Case "PCFF80" : FF80 = New PCFF80_Lista : mLista = FF80
                Case "PCF780" : F780 = New PCF780_Lista : mLista = F780
                Case "PCF770" : F770 = New PCF770_Lista : mLista = F770
                Case "PCFS80" : FS80 = New PCFS80_Lista_Transacções : mLista = FS80
            End Select
            mCodigo = code
            mLista.Show()
            ' If Load asked for this same list, the request is cleared so the list does not
            ' reopen.
            If Trim(m_next_prg) = code Then m_next_prg = "" ' o próprio grupo, escolhido no Load
            ' The old list is disposed only after the new one is shown, so some list form stays
            ' open throughout.
            If Not old Is Nothing Then old.Dispose()
        End If
        ' Stays True while a request is pending or any visible form other than the login remains.
        Return m_next_prg <> "" OrElse Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible And Not TypeOf f Is PCFSYS_Login)
    End Function
End Module
