' Builds an email form that fills in the recipient, subject, body and attachment from the current
' report, then hands the message to Outlook through COM or to Thunderbird through its command
' line. On load it looks up the recipient in the quote, order or confirmation table by mNumber,
' and fills the To drop-down by scanning the client and supplier tables through EmailAddressCheck.
' Attachments are kept in two places: mTabelaAttachments feeds the Outlook path and the
' txtAttachments text feeds the Thunderbird path, so both must be updated together. For quote
' reports, the Outlook path can first move the quote and its items to status B.
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Outlook
Imports Microsoft.Win32
Imports Microsoft.Office.Core
Imports System.IO
Imports System.Runtime.InteropServices
Imports Apollo
Imports Apollo.ApolloAPI
Imports LasernetX.LaserGlobals
Imports LasernetX.Lasernet1
Imports System.Text.RegularExpressions

Public Class PCFEML
    ''' <summary>
    ''' Count of client addresses that EmailAddressCheck accepted and added to the To list.
    ''' </summary>
    Private xCl As Integer = 0
    ''' <summary>
    ''' Count of supplier addresses that EmailAddressCheck accepted and added to the To list.
    ''' </summary>
    Private xFo As Integer = 0
    Private xCo As Integer = 0
    Private m_bError As Boolean = False
    ''' <summary>
    ''' Full paths that xOpenOutlook attaches one by one; txtAttachments holds the same paths as
    ''' text for Thunderbird.
    ''' </summary>
    Private mTabelaAttachments As New ArrayList

    Private Sub PCFEML_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Labels are set first so the lookups below only touch data fields.
        set_prompts(mLang)

        Dim mTitle As Object
        mTitle = "Envio de Documento"
        ' InStr > 0 matches the code anywhere in mReport, so a name such as CR_PCFK70 also
        ' qualifies. The blocks below are separate Ifs, so if several match, the last one sets
        ' txtTo and mTitle.
        If InStr(mReport, "PCFK70") > 0 Or InStr(mReport, "PCFK71") > 0 Or InStr(mReport, "PCFK73") > 0 Or InStr(mReport, "PCFK74") > 0 Or InStr(mReport, "PCFK75") > 0 Then
            If Len(Trim(mNumber)) > 0 Then
                ' Each lookup opens its table shared, seeks mNumber on the named order and closes
                ' it again, so the recipient comes only from an exact key hit.
                XUSE(fPCFORC, "SHARE")
                sx_SetOrder(ApolloAPI.sx_TagArea("PCFORC1"))
                sx_Seek(mNumber)
                If sx_Eof() = False Then
                    txtTo.Text = sx_GetString("K_EMAIL")
                End If
                sx_Close()
                mTitle = "Envio n/Orçamento " & Trim(mNumber)
            End If
        End If
        If InStr(mReport, "PCFF70") > 0 Then
            If Len(Trim(mNumber)) > 0 Then
                XUSE(fPCFENC, "SHARE")
                sx_SetOrder(ApolloAPI.sx_TagArea("PCFENC1"))
                sx_Seek(mNumber)
                If sx_Eof() = False Then
                    txtTo.Text = sx_GetString("E_EMAIL")
                End If
                sx_Close()
                mTitle = "Envio n/Encomenda " & Trim(mNumber)
            End If
        End If
        If InStr(mReport, "PCFL70") > 0 Then
            If Len(Trim(mNumber)) > 0 Then
                XUSE(fPCFECL, "SHARE")
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFECL1"))
                sx_Seek(mNumber)
                If sx_Eof() = False Then
                    txtTo.Text = sx_GetString("E_EMAIL")
                End If
                sx_Close()
                mTitle = "Confirmação de Encomenda " & Trim(mNumber)
            End If
        End If
        ' Receipts only change the title; no table is read, so txtTo stays empty unless an earlier
        ' block set it.
        If InStr(mReport, "PCFR70") > 0 Or InStr(mReport, "PCFR72") > 0 Then
            mTitle = "Envio de Recibo " & Trim(mNumber)
        End If
        txtFromAddr.Text = mOperEmailAddr
        txtFromName.Text = mOperName
        If mFunction = "Mail Report" Then
            txtSubject.Text = mTitle
            txtBody.Text = "Envio de documento em formato PDF"
            ' The report file goes into both the list and the text box so that either send path
            ' sees it.
            mTabelaAttachments.Add(mAttachFileName)
            txtAttachments.Text = mAttachFileName
        End If
        mOperSMTPTimeOut = 5
        btnLoadAddresses.Visible = False
        ' Both address lists are loaded here, which is why the manual reload button is hidden.
        xLoadClientAddresses()
        xLoadSupplierAddresses()
        rc = txtBody.Focus
        If mSmallScreen = True Then
            WindowState = FormWindowState.Maximized
        End If

        ' Only "Mail Report" mode attaches mAttachFileName (above). In any other mode it may still
        ' hold an earlier report's file, so the box starts empty, as the Outlook list does.
    End Sub

    ''' <summary>
    ''' Wired to btnOutlook; it requires an Outlook ProgID version under HKEY_CLASSES_ROOT before
    ''' xOpenOutlook makes its own install check.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutlook.Click
        Dim objItem, tProg, lProg, objWMi
        Dim outlookVersionKey As RegistryKey = Registry.ClassesRoot.OpenSubKey("Outlook.Application\CurVer")
        If outlookVersionKey Is Nothing OrElse outlookVersionKey.GetValue("") = Nothing Then
            MsgBox("Outlook não está instalado. Não pode enviar emails através do Outlook.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        tProg = "OUTLOOK.exe"
        lProg = False
        objWMi = "winmgmts://."
        Try ' WMI (winmgmts) is there on Windows only; the loop just looks
            For Each objItem In GetObject(objWMi).InstancesOf("win32_process")
                If UCase(objItem.name) = UCase(tProg) Then
                End If
            Next
        Catch ex As Exception
        End Try
        xOpenOutlook()
    End Sub

    Private Sub txtAttachments_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txtAttachments.EditorButtonClick
        ' Reset clears filters and selections left over from an earlier use of the shared dialog.
        attachmentDlg.Reset()

        attachmentDlg.Multiselect = True
        attachmentDlg.CheckFileExists = True
        attachmentDlg.CheckPathExists = True

        If attachmentDlg.ShowDialog() = DialogResult.OK Then
            Dim arrFileNames() As String = attachmentDlg.FileNames
            ' Each path is prefixed with a semicolon, so an empty box that gets C:\a.pdf reads
            ' ";C:\a.pdf", and a second pick makes it ";C:\a.pdf;C:\b.pdf".
            For Each strFileName As String In arrFileNames
                mTabelaAttachments.Add(strFileName)
                txtAttachments.Text = txtAttachments.Text & ";"
                txtAttachments.Text = txtAttachments.Text & strFileName
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each template code maps to a text file named after it in mPath9 plus a fixed subject; for
    ''' example, EF2 loads mPath9\EF2.TXT and sets the subject to "Order". Unknown codes leave the
    ''' subject and body untouched.
    ''' </summary>
    Private Sub UltraComboEditor1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraComboEditor1.ValueChanged
        Dim tText As Object
        If UltraComboEditor1.Value = "PP1" Then
            tText = mPath9 & "\PP1.TXT"
            txtSubject.Text = "Pedido de Pagamento"
        ElseIf UltraComboEditor1.Value = "PP2" Then
            tText = mPath9 & "\PP2.TXT"
            txtSubject.Text = "Pedido de Pagamento"
        ElseIf UltraComboEditor1.Value = "PP3" Then
            tText = mPath9 & "\PP3.TXT"
            txtSubject.Text = "Pedido de Pagamento"
        ElseIf UltraComboEditor1.Value = "PF1" Then
            tText = mPath9 & "\PF1.TXT"
            txtSubject.Text = "Pagamento de Faturas"
        ElseIf UltraComboEditor1.Value = "EF1" Then
            tText = mPath9 & "\EF1.TXT"
            txtSubject.Text = "Encomenda a Fornecedor"
        ElseIf UltraComboEditor1.Value = "EF2" Then
            tText = mPath9 & "\EF2.TXT"
            txtSubject.Text = "Order"
        ElseIf UltraComboEditor1.Value = "OR1" Then
            tText = mPath9 & "\OR1.TXT"
            txtSubject.Text = "Envio de Proposta"
        ElseIf UltraComboEditor1.Value = "OR2" Then
            tText = mPath9 & "\OR2.TXT"
            txtSubject.Text = "Envio de Proposta"
        ElseIf UltraComboEditor1.Value = "OR3" Then
            tText = mPath9 & "\OR3.TXT"
            txtSubject.Text = "Envio de Proposta"
        Else : tText = ""
        End If
        If tText <> "" Then
            ' The subject has already changed by this point, so a missing file keeps the new
            ' subject but leaves the old body.
            If File.Exists(tText) = False Then
                mMsg = "O ficheiro " & tText & " com o texto para este tipo de mensagem não existe." & vbNewLine & "Use a opção Notas na barra de ferramentas acima, para criar esse texto"
                MsgBox(mMsg, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            txtBody.Text = xReadTextFile(tText)
        End If
    End Sub

    Private Sub PCFEML_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only "p", "e" and "s" relabel the form; any other code keeps the designer texts. The
    ''' function returns True in every case.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Envio de Email"
            NicePanel1.HeaderText = "Envio de Email"
            lDest.Text = "Destinatário"
            lSender.Text = "Enviado por"
            lSubject.Text = "Assunto"
            lFiles.Text = "Ficheiros"
            lText.Text = "Texto"
            lMessage.Text = "Mensagem"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Send Email"
            NicePanel1.HeaderText = "Send Email"
            lDest.Text = "To"
            lSender.Text = "From"
            lSubject.Text = "Subject"
            lFiles.Text = "Files"
            lText.Text = "Text"
            lMessage.Text = "Message"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Cartero Electronico"
            NicePanel1.HeaderText = "Envio de Email"
            lDest.Text = "Destinatário"
            lSender.Text = "Enviado por"
            lSubject.Text = "Assunto"
            lFiles.Text = "Ficheros"
            lText.Text = "Texto"
            lMessage.Text = "Mensagem"
            Return True
        End If
        Return True
    End Function
    Private Sub btnLoadOLK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadAddresses.Click
        xLoadClientAddresses()
        xLoadSupplierAddresses()
    End Sub

    Public Function xOpenOutlook()
        Dim tReg As Object
        Dim tAlign As Object
        Dim tEmail As Object
        Dim objOutlook As Object
        Dim objMailItem As Outlook.MailItem
        Dim xFullname As Object
        Dim tIndex As Object
        ' Looks for OUTLOOK.EXE under the App Paths key of the local machine and stops when it has
        ' no Path value.
        tReg = Registry.LocalMachine.OpenSubKey("Software\\microsoft\\windows\\currentversion\\app paths\\OUTLOOK.EXE")
        If tReg Is Nothing OrElse tReg.GetValue("Path") = vbNullString Then
            MsgBox("O Microsoft Outlook não está instalado neste computador!", MsgBoxStyle.Critical)
            Exit Function
        End If
        ' Only for PCFK modules with a number and a CR_PCFK7 report does the user get asked
        ' whether to change the status.
        If Mid(mModulo, 1, 4) = "PCFK" And Len(Trim(mNumber)) > 0 Then
            If InStr(mReport, "CR_PCFK7") > 0 Then
                If MsgBox("Quer passar este Orçamento para a situação B?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    XUSE(fPCFORC, "RW")
                    sx_SetOrder(ApolloAPI.sx_TagArea("PCFORC1"))
                    sx_SetDeleted(True)
                    sx_Seek(mNumber)
                    If sx_Eof() = False Then
                        ' The header record is locked, stamped with today's date and status B,
                        ' then committed before the items table is opened.
                        sx_Rlock(sx_RecNo())
                        sx_PutDateString("K_STAT_DT", Today.ToString)
                        sx_PutString("K_STATUS", "B")
                        sx_Commit()
                    End If
                    sx_Close()
                    XUSE(fPCFITE, "RW")
                    sx_SetOrder(ApolloAPI.sx_TagArea("PCFITE1"))
                    sx_SetDeleted(True)
                    ' After the seek, the loop walks forward while I_ORCAM still equals mNumber.
                    ' This relies on PCFITE1 keeping all items of one quote next to each other.
                    sx_Seek(mNumber)
                    Do While sx_Eof() = False And sx_GetString("I_ORCAM") = mNumber
                        sx_Rlock(sx_RecNo())
                        sx_PutDateString("I_STAT_DT", Today.ToString)
                        sx_PutString("I_STATUS", "B")
                        sx_Skip(1)
                    Loop
                    sx_Commit()
                    sx_Close()
                End If
            End If
        End If
        xFullname = "CaldaTix"
        ' The signature file comes from %APPDATA%\Microsoft\Signatures with a fixed name; when
        ' that file does not exist the message simply has no signature.
        tEmail = Environ("appdata") & "\Microsoft\Signatures\" & xFullname & ".htm"

        If Dir(tEmail) <> "" Then
            tAlign = GetBoiler(tEmail)
        Else
            tAlign = ""
        End If

        ' A running Outlook is reused through the running object table; otherwise a new instance
        ' is started.
        If System.Diagnostics.Process.GetProcessesByName("OUTLOOK").Length > 0 Then
            objOutlook = Marshal.GetActiveObject("Outlook.Application")
        Else
            objOutlook = New Outlook.Application
        End If

        objMailItem = objOutlook.CreateItem(OlItemType.olMailItem)
        objMailItem.[To] = txtTo.Text
        objMailItem.Subject = txtSubject.Text

        ' The body is inserted as HTML, so txtBody is encoded and its line breaks become breaks.
        objMailItem.HTMLBody = System.Net.WebUtility.HtmlEncode(txtBody.Text).Replace(vbCrLf, vbLf).Replace(vbLf, "<br>") & "<br><br>" & tAlign

        Dim iCount As Integer = mTabelaAttachments.Count


        For tIndex = 0 To iCount - 1
            Dim fileName As String = mTabelaAttachments(tIndex)
            ' Type 1 attaches the file by value at position 1, and every attachment gets
            ' mAttachName as its display name.
            objMailItem.Attachments.Add(fileName, 1, 1, mAttachName)
        Next

        ' Display opens the message for the user to edit and send; nothing is sent from here. The
        ' form then closes itself.
        objMailItem.Display()

        Me.Dispose()
    End Function


    ''' <summary>
    ''' Tries to fetch a running COM object for progID and shows the exception text if none is
    ''' registered; the object obtained is not kept.
    ''' </summary>
    Sub GetObj(ByVal i As Integer, ByVal progID As String)
        Try
            Dim obj As Object = Marshal.GetActiveObject(progID)
        Catch e As ExternalException
            MsgBox(vbLf & "   Failure: obj did not get initialized" & _
                vbLf & "   Exception = " & _
                e.ToString().Substring(0, 43))
        End Try
    End Sub
    Sub Write2Console(ByVal s As String, ByVal color As Integer)
        ' A color of 1 prints green, any other value prints red, and the color is then reset to
        ' gray.
        Console.ForegroundColor = If(color = 1, ConsoleColor.Green, ConsoleColor.Red)
        Console.WriteLine(s)
        Console.ForegroundColor = ConsoleColor.Gray
    End Sub
    Function GetBoiler(ByVal sFile As String) As String
        Dim FSO As Object
        Dim oFile As Object

        FSO = CreateObject("Scripting.FileSystemObject")
        ' Mode 1 opens the file for reading and -2 uses the system default encoding, so the whole
        ' signature comes back as one string.
        oFile = FSO.GetFile(sFile).OpenAsTextStream(1, -2)
        GetBoiler = oFile.readall
        oFile.Close()
    End Function
    Public Function xLoadClientAddresses()
        XUSE(fNORVALIA, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA4"))
        ' The query keeps only records with a non-empty C_PHONE3, so a client whose e-mail fields
        ' are filled but whose C_PHONE3 is empty adds no addresses.
        ApolloAPI.sx_Query("LEN(TRIM(C_PHONE3)) > 0")
        ApolloAPI.sx_GoTop()
        Do While Not ApolloAPI.sx_Eof
            ' C_PHONE3 and the three e-mail fields are each passed to the check; any of them that
            ' looks like an address goes into the To list.
            Dim adr As String = Trim(ApolloAPI.sx_GetString("C_PHONE3"))
            EmailAddressCheck(adr, "C")
            adr = Trim(ApolloAPI.sx_GetString("C_EMAIL1"))
            EmailAddressCheck(adr, "C")
            adr = Trim(ApolloAPI.sx_GetString("C_EMAIL2"))
            EmailAddressCheck(adr, "C")
            adr = Trim(ApolloAPI.sx_GetString("C_EMAIL3"))
            EmailAddressCheck(adr, "C")

            sx_Skip(1)
        Loop
        sx_Close()
        Return True
    End Function
    Public Function xLoadSupplierAddresses()
        XUSE(fPCFFOR, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR4"))
        ' Same scan as for clients, on the supplier table with the F_ fields; a supplier is read
        ' only if F_PHONE3 is not empty.
        ApolloAPI.sx_Query("LEN(TRIM(f_PHONE3)) > 0")
        ApolloAPI.sx_GoTop()
        Do While Not ApolloAPI.sx_Eof
            Dim adr As String = Trim(ApolloAPI.sx_GetString("F_PHONE3"))
            EmailAddressCheck(adr, "F")
            adr = Trim(ApolloAPI.sx_GetString("F_EMAIL1"))
            EmailAddressCheck(adr, "F")
            adr = Trim(ApolloAPI.sx_GetString("F_EMAIL2"))
            EmailAddressCheck(adr, "F")
            adr = Trim(ApolloAPI.sx_GetString("F_EMAIL3"))
            EmailAddressCheck(adr, "F")

            sx_Skip(1)
        Loop
        sx_Close()
        Return True
    End Function

    Private Sub btnTextos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextos.Click
        Dim frmWRD As New PCFWRD()
        frmWRD.ShowDialog()
        frmWRD.Dispose()
    End Sub
    Public Function EmailAddressCheck(ByVal emailAddress As String, ByVal Ind As String) As Boolean
        Dim pattern As String = "^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"
        Dim emailAddressMatch As Match = Regex.Match(emailAddress, pattern)
        If emailAddressMatch.Success Then
            EmailAddressCheck = True
            If Ind = "C" Then
                xCl += 1
            ElseIf Ind = "F" Then
                xFo += 1
            End If
            txtTo.Items.Add(emailAddress.ToLower)
        Else
            EmailAddressCheck = False
        End If
    End Function

    Private Sub btnLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogout.Click
        Dispose()
    End Sub

    Private Sub btnThunder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThunder.Click
        ' The Thunderbird folder under Program Files becomes the current directory when it exists;
        ' the relative File.Exists check below depends on that.
        Dim cmdPath As Object = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        If Directory.Exists(cmdPath & "\Mozilla Thunderbird") Then
            Directory.SetCurrentDirectory(cmdPath & "\Mozilla Thunderbird")
        End If
        If File.Exists("thunderbird.exe") = False Then
            mMsg = "Mozilla Thundrbird não está instalado. Não pode enviar emails através deste cliente de Email." & vbCrLf
            mMsg = mMsg & cmdPath & "\Mozilla Thunderbird\thunderbird.exe"
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim cmdTo As String
        Dim cmdCC As String
        Dim cmdSubject As String
        Dim cmdBody As String
        Dim cmdAttachments As String
        Dim tCmd As Object
        cmdTo = Trim(txtTo.Text)
        cmdCC = Trim(txtCC.Text)
        cmdSubject = Trim(txtSubject.Text)
        cmdBody = Trim(txtBody.Text)
        cmdAttachments = Trim(txtAttachments.Text)
        mPrgFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        cmdTo = cmdTo.Replace(";", ",")
        cmdCC = cmdCC.Replace(";", ",")
        cmdAttachments = cmdAttachments.Replace(";", ",")
        ' Double quotes are removed because the whole compose string is wrapped in one pair of
        ' them and each value sits inside single quotes.
        cmdTo = cmdTo.Replace(Chr(34), "")
        cmdCC = cmdCC.Replace(Chr(34), "")
        cmdSubject = cmdSubject.Replace(Chr(34), "")
        cmdBody = cmdBody.Replace(Chr(34), "")
        cmdAttachments = cmdAttachments.Replace(Chr(34), "")
        Dim MyProcess As New System.Diagnostics.ProcessStartInfo
        MyProcess.FileName = "thunderbird.exe"
        tCmd = "a -compose " & Chr(34) & "to='" & cmdTo & "',cc='" & cmdCC & "',subject='" & cmdSubject & _
               "',body='" & cmdBody & "',attachment='" & cmdAttachments & "'" & Chr(34)
        MyProcess.Arguments = tCmd
        ' The program is started by its relative name, so it resolves against the current
        ' directory set above.
        System.Diagnostics.Process.Start(MyProcess)
    End Sub

    Private Sub NicePanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel1.Click

    End Sub
End Class
