' Sends text messages for the current operator through an SMS gateway COM object and keeps a log
' of them in the PCFSMS xBase table. Every table access follows the same pattern: XUSE opens the
' table, sx_ calls work on that current table, and sx_Close closes it. No table stays open between
' handlers. On load, the form reads the gateway account, creates the table if it is missing, and
' fills Grid1 through xGetSMS, which the send and clear paths call again. The delete, view and
' cost menu items only set mGridActive and mFunction; the work is done later, when Grid1 is
' double-clicked.
Imports System.Math
Imports Microsoft.Win32
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Imports FarPoint.Win.Spread
Imports SMS_COMAPILib
Public Class PCFSYS_SMS
    ''' <summary>
    ''' The gateway account is held here for the whole form, and every Authenticate call uses it. If
    ''' a setting is absent, its field is an empty string rather than Nothing.
    ''' </summary>
    Private mSMSApi As String
    Private mSMSConta As String
    Private mSMSPassword As String
    Private Sub PCFSYS_SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The send panel starts hidden. btnAdd_Click, NovoSMSToolStripMenuItem1_Click and the view
        ' path of Grid1_DoubleClick show it again.
        NicePanel2.Visible = False
        ' The gateway account comes from the settings SMS_API_ID, SMS_USER and SMS_PASSWORD.
        mSMSApi = If(Environment.GetEnvironmentVariable("SMS_API_ID"), "")
        mSMSConta = If(Environment.GetEnvironmentVariable("SMS_USER"), "")
        mSMSPassword = If(Environment.GetEnvironmentVariable("SMS_PASSWORD"), "")
        sPhone.Text = ""
        sName.Text = ""
        sAssunto.Text = ""
        sTexto.Text = ""
        ' Setting the value raises rbcLI_CheckedChanged when the value changes, and that handler
        ' fills sClient with the client list.
        rbCli.Checked = True
        ' The log table is created here, before xGetSMS opens it, so a first run gets an empty
        ' grid and no failure.
        If IO.File.Exists(mPath1 & "PCFSMS.DBF") = False Then xCreatePCFSMS()
        xGetSMS()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds Grid1 from the records of the operator in mOper. It seeks that operator in the
    ''' PCFSMS1 order and reads forward until S_OPER changes or the table ends. This relies on that
    ''' order grouping records by operator.
    ''' </summary>
    Private Sub xGetSMS()
        Dim miLog As Object
        Dim X As Integer
        Dim mLin As String
        miLog = True
        ' Keeping one row leaves the header row in place and drops all previous data rows.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.ShowCursor = False
        XUSE(fPCFSMS, "SHARE")
        sx_SetOrder(sx_TagArea("PCFSMS1"))
        sx_Seek(mOper)
        X = 0
        Do While sx_GetString("S_OPER") = mOper And sx_Eof() = 0
            mLin = ""
            ' The row begins with a tab, so the first grid column stays empty and the data starts
            ' in the second column.
            mLin = mLin & vbTab
            mLin = mLin & sx_GetString("S_OPER") & vbTab
            mLin = mLin & xx_GetDateString("S_DATE") & vbTab
            mLin = mLin & sx_GetString("S_TIME") & vbTab
            mLin = mLin & sx_GetString("S_CLIENT") & vbTab
            mLin = mLin & sx_GetString("S_NUMERO") & vbTab
            mLin = mLin & sx_GetString("S_NAME") & vbTab
            mLin = mLin & sx_GetString("S_ASSUNTO") & vbTab
            mLin = mLin & sx_GetString("S_TEXTO") & vbTab
            mLin = mLin & sx_GetDouble("S_CUSTO") & vbTab
            mLin = mLin & sx_GetString("S_SMSID") & vbTab
            ' The record number goes in the last column. Grid1_DoubleClick reads it from
            ' Cols.Count - 1 to return to this record, so it must stay the last field.
            mLin = mLin & sx_RecNo()
            Grid1.AddItem(mLin)
            sx_Skip(1)
            X += 1
        Loop
        sx_Close()
        mLin = ""
        Grid1.Refresh()
        miLog = False
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        NicePanel2.HeaderText = "Novo SMS"
        NicePanel2.Visible = True
        ' For the first known contributor, the password field is filled every time. For the second
        ' one, it is filled only for the three listed operators; anyone else gets an empty field,
        ' which btnSend_Click then rejects. Every other contributor sees only the account message.
        If mContrib = "502012595" Then
            sPassword.Text = "<SENDER_PASSWORD_1>"
        ElseIf mContrib = "502884347" Then
            If mOper = "OPRA" Or mOper = "OPRB" Or mOper = "OPRC" Then
                sPassword.Text = "<SENDER_PASSWORD_2>"
            End If
        Else
            MsgBox("Para enviar mensagens é necessário criar uma conta Clickatel", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        NicePanel2.Visible = False
    End Sub

    ''' <summary>
    ''' The checks run in order: password, then the required phone, name and subject fields. Only
    ''' after all of them pass does the handler contact the gateway, log the message and refresh the
    ''' grid. The message text itself is not required.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim msmApi As SMS
        Dim resp As Object
        Dim mPos1 As Object
        Dim mPos2 As Object
        Dim mCharge As Object
        Dim mVal As Object
        If Len(Trim(sPassword.Text)) = 0 Then
            MsgBox("Palavra Passe é necessária", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        Else
            If mContrib = "502012595" Then
                If Trim(sPassword.Text) <> "<SENDER_PASSWORD_1>" Then
                    MsgBox("Palavra passe inválida", MsgBoxStyle.Critical, mSystemName)
                    Exit Sub
                End If
            ElseIf mContrib = "502884347" Then
                If Trim(sPassword.Text) <> "<SENDER_PASSWORD_2>" Then
                    MsgBox("Palavra passe inválida", MsgBoxStyle.Critical, mSystemName)
                    Exit Sub
                End If
            Else
                MsgBox("Para enviar mensagens é necessário criar uma conta Clickatel", MsgBoxStyle.Critical, mSystemName)
                Exit Sub
            End If
        End If
        If Len(Trim(sPhone.Text)) = 0 Then
            MsgBox("O número de telemóvel tem de ser introduzido", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        ElseIf Len(Trim(sName.Text)) = 0 Then
            MsgBox("O nome do contacto tem de ser introduzido", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        ElseIf Len(Trim(sAssunto.Text)) = 0 Then
            MsgBox("O assunto tem de ser introduzido", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If
        msmApi = New SMS
        ' The final True argument is passed to every gateway call in this form.
        msmApi.Authenticate(mSMSApi, mSMSConta, mSMSPassword, True)
        msmApi.smsFROM = "Beldavel"
        ' The number is trimmed and then prefixed with 351. For example, a phone entry " 912345678
        ' " is sent as "351912345678".
        resp = msmApi.SendMsg(True, Trim(sTexto.Text), "351" & Trim(sPhone.Text))
        ' A reply that starts with "ERR" means the send failed. Any other reply is treated as
        ' accepted.
        If Mid(resp, 1, 3) <> "ERR" Then
            ' The first four characters are dropped and the rest is trimmed, giving the id stored
            ' in S_SMSID. For example, "ID: abc123" becomes "abc123".
            resp = Trim(Mid(resp, 5, 50))
            mCharge = msmApi.GetMsgCharge(True, resp)
            mPos1 = InStr(mCharge, "charge: ", CompareMethod.Binary) + 8
            mPos2 = InStr(mCharge, " status: ", CompareMethod.Binary)
            ' The charge text is read between "charge: " and " status: ", and that number (point as
            ' decimal, whatever the culture) is multiplied by 0.044 to get the stored cost. For example,
            ' "charge: 1.5 status: ..." gives 1.5 × 0.044 = 0.066. A reply with no charge (an error)
            ' leaves the cost at 0, and the cost menu can ask for it again by the id.
            If mPos2 > mPos1 Then mVal = Val(Mid(mCharge, mPos1, mPos2 - mPos1)) * 0.044
        Else
            ' After a failed send, the id is left empty and a fixed cost is stored instead. A
            ' number starting with 93 gets 0.088, and any other number gets 0.066.
            resp = ""
            If Mid(sPhone.Text, 1, 2) = "93" Then
                mVal = 0.088
            Else
                mVal = 0.066
            End If
        End If
        XUSE(fPCFSMS, "RW")
        ' The blank record is appended and locked before its fields are written, and sx_Commit
        ' saves them before the table is closed.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("S_OPER", mOper)
        ' The date is written with the machine's short date format, and the time as the TimeOfDay
        ' string.
        sx_PutDateString("S_DATE", Now.ToShortDateString)
        sx_PutString("S_TIME", Now.TimeOfDay.ToString)
        sx_PutString("S_CONTA", mSMSConta)
        sx_PutString("S_CLIENT", Trim(sClient.Text))
        sx_PutString("S_NAME", Trim(sName.Text))
        sx_PutString("S_NUMERO", Trim(sPhone.Text))
        sx_PutString("S_ASSUNTO", Trim(sAssunto.Text))
        sx_PutString("S_TEXTO", Trim(sTexto.Text))
        sx_PutDouble("S_CUSTO", mVal)
        sx_PutString("S_SMSID", resp)
        sx_Commit()
        sx_Close()
        ' The grid is reloaded after the table is closed, so the new record appears at once.
        ' sTexto is not cleared here, unlike the other inputs.
        xGetSMS()
        NicePanel2.Visible = False
        sPhone.Text = ""
        sAssunto.Text = ""
        sName.Text = ""
        sClient.Value = ""
        MsgBox("Enviou SMS")
    End Sub

    ''' <summary>
    ''' None of the four radio handlers tests Checked, so each one also runs when its button is
    ''' unchecked. sClient's label and list then come from whichever handler ran last.
    ''' </summary>
    Private Sub rbcLI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCli.CheckedChanged
        Label5.Text = "Cliente"
        sClient.Enabled = True
        sClient.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Each item is the code and name joined by one space. sClient_AfterCloseUp later cuts
            ' the code back out by its fixed length.
            sClient.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()
        sClient.MaxDropDownItems = 50
    End Sub

    ''' <summary>
    ''' Vendor codes are read as four characters, so this list shows fewer rows at a time than the
    ''' client and supplier lists.
    ''' </summary>
    Private Sub rbVend_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVend.CheckedChanged
        Label5.Text = "Vendedor"
        sClient.Enabled = True
        sClient.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sClient.Items.Add(sx_GetString("A_CODE") & " " & sx_GetString("A_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()
        sClient.MaxDropDownItems = 10
    End Sub

    Private Sub rbForn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbForn.CheckedChanged
        Label5.Text = "Fornecedor"
        sClient.Enabled = True
        sClient.Items.Clear()
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sClient.Items.Add(sx_GetString("F_SUPPLIER") & " " & sx_GetString("F_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()
        sClient.MaxDropDownItems = 50
    End Sub

    Private Sub rbOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOther.CheckedChanged
        Label5.Text = "Outro"
        ' With this option the contact is not taken from a table; name and phone are typed in
        ' directly.
        sClient.Enabled = False
    End Sub

    ''' <summary>
    ''' Cuts the chosen item down to its code and puts the code back into sClient, then fills name
    ''' and phone from the matching record. In VB, True equals -1, so the first test holds when the
    ''' vendor option is checked: "0012 Name" keeps "0012". Clients and suppliers keep 8 characters.
    ''' </summary>
    Private Sub sClient_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles sClient.AfterCloseUp
        Dim Code As Object
        If rbVend.Checked = -1 Then
            Code = Mid(sClient.Value, 1, 4)
        Else
            Code = Mid(sClient.Value, 1, 8)
        End If
        sClient.Value = Code
        If rbCli.Checked Then
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(Code)
            ' If the seek finds no record, the name and phone fields keep whatever they held
            ' before.
            If sx_Eof() = 0 Then
                sName.Text = sx_GetString("C_NAME")
                sPhone.Text = sx_GetString("C_PHONE1")
            End If
            sx_Close()
            sName.Refresh()
            sPhone.Refresh()
            sAssunto.Focus()
        ElseIf rbForn.Checked Then
            XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_Seek(Code)
            If sx_Eof() = 0 Then
                sName.Text = sx_GetString("F_NAME")
                sPhone.Text = sx_GetString("F_PHONE1")
            End If
            sx_Close()
            sName.Refresh()
            sPhone.Refresh()
            sAssunto.Focus()
        ElseIf rbVend.Checked Then
            XUSE(fPCFVEN, "SHARE")
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_Seek(Code)
            If sx_Eof() = 0 Then
                sName.Text = sx_GetString("A_NAME")
                sPhone.Text = sx_GetString("A_PHONE1")
            End If
            sx_Close()
            sName.Refresh()
            sPhone.Refresh()
            sAssunto.Focus()
        Else
            sName.Refresh()
            sPhone.Refresh()
            sName.Focus()
        End If
    End Sub

    Private Sub VerificaSaldoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificaSaldoToolStripMenuItem.Click
        Dim msmApi As SMS
        Dim mVal1 As Object
        Dim mVal2 As Object
        msmApi = New SMS
        msmApi.Authenticate(mSMSApi, mSMSConta, mSMSPassword, True)
        ' The balance is divided by 1000, and the two figures come from dividing it by 1.5 and by
        ' 2. For example, 6000 gives 6, then CInt(4) = 4 and CInt(3) = 3, and the message reads
        ' "between 3 and 4".
        mBalance = (msmApi.QueryBalance()) / 1000
        mVal1 = CInt(mBalance / 1.5)
        mVal2 = CInt(mBalance / 2)
        mMsg = "O saldo da sua conta permite enviar entre " & mVal2 & " e " & mVal1 & " mensagens de texto Nacionais"
        MsgBox(mMsg)
    End Sub

    Private Sub VerificaNúmeroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificaNúmeroToolStripMenuItem.Click
        Dim msmApi As SMS
        Dim failNumbers As Object
        msmApi = New SMS
        msmApi.Authenticate(mSMSApi, mSMSConta, mSMSPassword, True)
        ' The same 351 prefix as in btnSend_Click is used, and the gateway's reply is shown next
        ' to the typed number.
        failNumbers = msmApi.QueryCoverage("351" & Trim(sPhone.Text))
        MsgBox(Trim(sPhone.Text) & " " & failNumbers, MsgBoxStyle.Information)
    End Sub

    Private Sub LimpaListaDeSMSsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimpaListaDeSMSsToolStripMenuItem.Click
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, mSystemName) = vbYes Then
            ' The table is opened exclusively because sx_Zap empties the whole table, not just the
            ' current operator's rows. The grid is reloaded afterwards.
            XUSE(fPCFSMS, "EXCLUSIVE")
            sx_Zap()
            sx_Close()
            xGetSMS()
        End If
    End Sub

    ''' <summary>
    ''' Both this button and ImprimeToolStripMenuItem_Click go through xPrint, so print behaviour
    ''' lives in one place.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xPrint()
    End Sub

    ''' <summary>
    ''' Unlike btnAdd_Click, the panel opens only for the contributors and operators that get a
    ''' password. For anyone else, nothing is shown, or only the account message.
    ''' </summary>
    Private Sub NovoSMSToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovoSMSToolStripMenuItem1.Click
        If mContrib = "502012595" Then
            NicePanel2.HeaderText = "Novo SMS"
            NicePanel2.Visible = True
            sPassword.Text = "<SENDER_PASSWORD_1>"
        ElseIf mContrib = "502884347" Then
            If mOper = "OPRA" Or mOper = "OPRB" Or mOper = "OPRC" Then
                NicePanel2.HeaderText = "Novo SMS"
                NicePanel2.Visible = True
                sPassword.Text = "<SENDER_PASSWORD_2>"
            End If
        Else
            MsgBox("Para enviar mensagens é necessário criar uma conta Clickatel", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub EliminaSMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaSMSToolStripMenuItem.Click
        ' The grid is highlighted and focused so the user can pick a row; the chosen action runs
        ' on the next double-click. miCustoSMS_Click and miVisualiza_Click follow the same pattern
        ' with other mFunction values.
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Elimina"
    End Sub

    ''' <summary>
    ''' Acts only after one of the three menu items has set mGridActive, and it chooses the action
    ''' by mFunction. It finds the record through the record number kept in the grid's last column.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        Dim mRecNo As Object
        ' This local mOper hides the form-level operator variable within this handler.
        Dim mOper As Object
        Dim mDate As Object
        Dim mTime As Object
        Dim mClient As Object
        Dim mPhone As Object
        Dim mName As Object
        Dim mAssunto As Object
        Dim mText As Object
        Dim mCusto As Object
        Dim mID As Object
        If mGridActive Then
            mRecNo = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mFunction = "Elimina" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, mSystemName) = vbYes Then
                    XUSE(fPCFSMS, "RW")
                    ' The record is deleted but the grid is not reloaded here, so the row stays
                    ' visible until xGetSMS runs again.
                    sx_Go(mRecNo)
                    sx_Delete()
                    sx_Close()
                End If
            End If
            If mFunction = "View" Then
                XUSE(fPCFSMS, "SHARE")
                sx_Go(mRecNo)
                mOper = sx_GetString("S_OPER")
                mDate = xx_GetDateString("S_DATE")
                mTime = sx_GetString("S_TIME")
                mClient = sx_GetString("S_CLIENT")
                mPhone = sx_GetString("S_NUMERO")
                mName = sx_GetString("S_NAME")
                mAssunto = sx_GetString("S_ASSUNTO")
                ' The stored text is padded with spaces and cut to 160 characters. For example, a
                ' 20-character text is shown with 140 trailing spaces.
                mText = Mid(sx_GetString("S_TEXTO") & Space(160), 1, 160)
                mCusto = sx_GetDouble("S_CUSTO")
                mID = sx_GetString("S_SMSID")
                sx_Close()
                NicePanel2.HeaderText = "Visualiza SMS"
                sClient.Text = mClient
                sPhone.Text = mPhone
                sName.Text = mName
                sAssunto.Text = mAssunto
                sTexto.Text = mText
                NicePanel2.Visible = True
            End If
            If mFunction = "Custo" Then
                XUSE(fPCFSMS, "RW")
                sx_Go(mRecNo)
                mID = sx_GetString("S_SMSID")
                sx_Close()
                ' Only an id that is present and does not start with "ERR" is sent to the gateway.
                ' Records saved after a failed send have an empty id and go straight to "Custo
                ' desconhecido".
                If Len(Trim(mID)) > 0 And Strings.Mid(mID, 1, 3) <> "ERR" Then
                    Dim msmApi As SMS
                    Dim result As Object
                    Dim mPos1 As Object
                    Dim mPos2 As Object
                    Dim mVal As Object
                    msmApi = New SMS
                    msmApi.Authenticate(mSMSApi, mSMSConta, mSMSPassword, True)
                    result = msmApi.GetMsgCharge(True, mID)
                    mPos1 = InStr(result, "charge: ", CompareMethod.Binary) + 8
                    mPos2 = InStr(result, " status: ", CompareMethod.Binary)
                    ' The parsing and the 0.044 factor are the same as in btnSend_Click, so a
                    ' change to one must be made in both. A reply with no charge (an error) leaves
                    ' the cost unknown.
                    If mPos2 > mPos1 Then
                        mVal = Val(Strings.Mid(result, mPos1, mPos2 - mPos1)) * 0.044
                        MsgBox("Custo:" & mVal, MsgBoxStyle.Information)
                    Else
                        MsgBox("Custo desconhecido", MsgBoxStyle.Critical, mSystemName)
                    End If
                Else
                    MsgBox("Custo desconhecido", MsgBoxStyle.Critical, mSystemName)
                End If
            End If
        End If
    End Sub

    Private Sub miCustoSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCustoSMS.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Custo"
    End Sub

    Private Sub miVisualiza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miVisualiza.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "View"
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        xPrint()
    End Sub

    Function xPrint()
        MsgBox("Imprime lista de SMSs ainda não está implementado", MsgBoxStyle.Critical)
    End Function
End Class
