' Prepares the activity form when it opens: it either reserves a new activity number and fills in
' defaults, or reads an existing activity record into the controls. The load handler fills the
' salesperson and status lists, then branches on mSubFunction. xSetActivity turns the three-letter
' type code into a subject, icon, times and plan flag, and it is reused by the type selector and
' by xLoadActivity. The client picker switches between a narrow code-first list and a wide
' name-first list, and the character positions read back from a chosen item depend on which list
' was built. Each table access begins with XUSE and ends with sx_Close.
Imports Infragistics.Win.UltraWinList
Imports System.Net.Mail
Imports Microsoft.VisualBasic.FileIO

Imports Infragistics.Win
Imports Apollo.ApolloAPI

Partial Public Class NORVALIA_CRM_Actividade_Tipo1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Always fills the salesperson and status lists first, so both branches below can set or
    ''' select entries in them.
    ''' </summary>
    Private Sub NORVALIA_CRM_Actividade_Tipo1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' mCliCode starts from zCliCode. xLoadActivity, the client picker and the AUS type path
        ' overwrite it later, and sDate_Enter writes it back into sCliCode.
        mCliCode = zCliCode

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"

        ' MaxVisible is set to the record count so the list is sized for every salesperson read
        ' from the table.
        sVend.MaxVisible = sx_RecCount()
        sx_GoTop()
        ' z is the index of the row just added, so the two set_ItemText calls always target the
        ' newest row.
        Dim z As Object = 0

        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.set_ItemText(z, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(z, 1, sx_GetString("A_NAME"))
            z += 1
            sx_Skip(1)
        Loop
        sx_Close()

        xLoadTiposActividade()

        ' The status rows are added in a fixed order, A to X at indexes 0 to 4. xLoadActivity
        ' selects them with SetSelection using those same indexes, so the order must not change.
        sStatus.AllHeaderCaptions = "Situação"
        sStatus.ColCount = 1
        sStatus.AddRow()
        sStatus.set_ItemText(0, 0, "A - Aberto")
        sStatus.AddRow()
        sStatus.set_ItemText(1, 0, "B - Pendente")
        sStatus.AddRow()
        sStatus.set_ItemText(2, 0, "C - Fechado")
        sStatus.AddRow()
        sStatus.set_ItemText(3, 0, "D - Adiado")
        sStatus.AddRow()
        sStatus.set_ItemText(4, 0, "X - Cancelado")

        ' The "A" branch prepares a blank activity with a newly reserved number. Any other value
        ' loads the record whose number is in mActivRec.
        If mSubFunction = "A" Then

            ' Each pass reads the counter from the first record, writes back the next number and
            ' commits, and only then checks whether an activity already uses that number. A number
            ' that is taken is skipped by looping, because the counter has already moved past it.
            Dim S4 As Boolean = True
            Do While S4 = True
                XUSE(fPCFCNF, "RW")
                sx_GoTop()
                sx_Rlock(sx_RecNo())
                Dim S6 As Object = sx_GetString("R_ACTIVNUM")
                Dim S7 As Object
                Dim S8 As Object
                ' With a blank three-character prefix the sequence starts at ACT00001. Otherwise,
                ' for "ACT00041" the digits 00041 give 41, 100001 + 41 = 100042, and characters 2
                ' to 6 give "00042", so S8 becomes "ACT00042". After 99999 the five digits read
                ' 00000.
                If Mid(S6, 1, 3) = Space(3) Then
                    S8 = "ACT00001"
                Else
                    S7 = CInt(Mid(S6, 4, 5))
                    S8 = Mid(S6, 1, 3) & Mid(100001 + S7, 2, 5)
                End If
                sx_PutString("R_ACTIVNUM", S8)
                sx_Commit()
                sx_Close()

                XUSE(fPCFMKT, "SHARE")
                sx_SetOrder(sx_TagArea("PCFMKT2"))
                ' The number is looked up in the activity table through the PCFMKT2 order. Only a
                ' number that is not found there becomes mActNumber and ends the loop.
                sx_Seek(S8)
                If sx_Eof() = True Then
                    mActNumber = S8
                    sx_Close()
                    S4 = False
                Else
                    sx_Close()
                End If
            Loop

            lNumber.Text = mActNumber

            ' Items are built as code, space, name, so in narrow mode sCliCode_AfterCloseUp finds
            ' the client code at the start of the item text.
            sCliCode.Items.Clear()
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()

            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
            sx_Close()

            sCliCode.MaxDropDownItems = 50
            sCliCode.DropDownListWidth = 400

            sActivNum.Text = mActNumber
            sDate.Text = Today
            ' The follow-up date defaults to 15 days after today, and the follow-up box starts
            ' ticked.
            sFollowUpDate.Text = DateAdd(DateInterval.Day, 15, Today)
            sFollowupInd.Checked = True
            sOrig.Text = mOperID

            ' "A - Aberto" is row 0 of sStatus, which matches the green "Aberto" text shown in
            ' xStatus for the open state.
            sStatus.EditText = "A - Aberto"
            mPointerP2 = 0
            xStatus.Text = "Aberto"
            sStatusDt.Text = Today

            xCliCode.Visible = False
            sLocal.Text = "00"
            ' The type the caller's tool chose (global mActivType: Telefonema -> TEL ...); the form's own field shadows it.
            sTypeAct.EditText = Lasernet1.mActivType
            ' This applies the subject, icon and default times for the type written just above.
            xSetActivity()
            Label3.Visible = False

            btnNext.Visible = False
            btnPrev.Visible = False
            btnSave.Visible = True

            ' Tab 3 stays hidden until a client has been chosen. sCliCode_AfterCloseUp and xPosCli
            ' make it visible again.
            Me.UltraTabControl1.Tabs(3).Visible = False

        Else

            ' In edit mode the client code is shown read-only in xCliCode, and the picker button
            ' is hidden.
            sActivNum.Text = mActNumber

            xCliCode.Visible = True
            CliControl.Visible = False
            sCliCode.ReadOnly = True

            sCliNm.Enabled = False

            mActRec = mActivRec
            xLoadActivity()

            ' These run after xLoadActivity because they depend on the mCliCode it reads from the
            ' record.
            xLoadClientData()
            xGetContactos()

        End If

    End Sub
    ''' <summary>
    ''' Derives defaults from the first three characters of sTypeAct: the subject from table PCFTAB,
    ''' an icon, and start/end times. Fixed-hour types get preset times with sPlano ticked. The
    ''' other types get the current time for both start and end, with sPlano cleared.
    ''' </summary>
    Public Function xSetActivity()

        ' The first five characters of the time of day give hours and minutes, so 14:37:05.12
        ' becomes "14:37".
        Dim mHora As Object = Mid(Now.TimeOfDay.ToString, 1, 5)
        mActivType = Mid(sTypeAct.EditText, 1, 3)

        If Len(Trim(mActivType)) > 0 Then

            XUSE(fPCFTAB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            sx_GoTop()

            ' Type entries are keyed by "K" plus the code, so TEL is looked up as "KTEL".
            sx_Seek("K" & mActivType)

            ' The subject is overwritten only when the type is found, so an unknown code leaves
            ' the existing subject as it is.
            If sx_Eof() = 0 Then
                sAssunto.Text = Trim(sx_GetString("T_DESCR"))
            End If
            sx_Close()

            ' AUS activities are tied to the internal client C00000, which must exist in NORVALIA.
            If mActivType = "AUS" Then

                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek("C00000")

                If sx_Eof() = 0 Then
                    sCliCode.Text = "C00000"
                    sCliNm.Text = sx_GetString("C_NAME")
                    sContact.Text = sx_GetString("C_CONTACT")
                    sx_Close()
                Else
                    sx_Close()
                    MsgBox("Falta definir Cliente Interno C00000", vbCritical)
                End If

            End If

            ' ASI, INS, MAN, REN and VIS use 09:00 to 12:00. AUS and FOR use 09:00 to 18:00. EML,
            ' PRO, REC and TEL use the current time.
            If mActivType = "ASI" Then

                PictureBox1.Image = My.Resources.Resources.User_Group_Labor

                sStart.Text = "09:00"
                sEnd.Text = "12:00"
                sPlano.Checked = True

            ElseIf mActivType = "AUS" Then

                PictureBox1.Image = My.Resources.Resources.Push_Pin_and_Note

                sStart.Text = "09:00"
                sEnd.Text = "18:00"
                sPlano.Checked = True

            ElseIf mActivType = "EML" Then

                PictureBox1.Image = My.Resources.Resources.Email

                sStart.Text = mHora
                sEnd.Text = mHora
                sPlano.Checked = False

            ElseIf mActivType = "FOR" Then

                PictureBox1.Image = My.Resources.Resources.Education

                sStart.Text = "09:00"
                sEnd.Text = "18:00"
                sPlano.Checked = True

            ElseIf mActivType = "INS" Then

                PictureBox1.Image = My.Resources.Resources.User_Group_Labor

                sStart.Text = "09:00"
                sEnd.Text = "12:00"
                sPlano.Checked = True

            ElseIf mActivType = "MAN" Then

                PictureBox1.Image = My.Resources.Resources.Toolbox

                sStart.Text = "09:00"
                sEnd.Text = "12:00"
                sPlano.Checked = True

            ElseIf mActivType = "PRO" Then

                PictureBox1.Image = My.Resources.Resources.Transaction

                sStart.Text = mHora
                sEnd.Text = mHora
                sPlano.Checked = False

            ElseIf mActivType = "REC" Then

                PictureBox1.Image = My.Resources.Resources.Thumbs_Down

                sStart.Text = mHora
                sEnd.Text = mHora
                sPlano.Checked = False

            ElseIf mActivType = "REN" Then

                PictureBox1.Image = My.Resources.Resources.User_Group

                sStart.Text = "09:00"
                sEnd.Text = "12:00"
                sPlano.Checked = True

            ElseIf mActivType = "TEL" Then

                PictureBox1.Image = My.Resources.Resources.Phone_Rotary

                sStart.Text = mHora
                sEnd.Text = mHora
                sPlano.Checked = False

            ElseIf mActivType = "VIS" Then

                PictureBox1.Image = My.Resources.Resources.House_2

                sStart.Text = "09:00"
                sEnd.Text = "12:00"
                sPlano.Checked = True

            Else

                ' Any code not listed above falls back to the generic icon and the current-time
                ' defaults.
                PictureBox1.Image = My.Resources.Resources.Telecommuter

                sStart.Text = mHora
                sEnd.Text = mHora
                sPlano.Checked = False

            End If

        Else

            ' With an empty type code, the header text is cleared and the generic defaults apply.
            xActivHeader.Text = ""

            PictureBox1.Image = My.Resources.Resources.Telecommuter

            sStart.Text = mHora
            sEnd.Text = mHora
            sPlano.Checked = False

        End If


    End Function

    ''' <summary>
    ''' Applies a type's defaults only while the subject is still empty. Once a subject exists,
    ''' changing the type just moves focus to the subject.
    ''' </summary>
    Private Sub sTypeAct_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTypeAct.SelChange

        If Len(Trim(sAssunto.Text)) = 0 Then

            XUSE(fPCFTAB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            sx_GoTop()

            sx_Seek("K" & Mid(sTypeAct.EditText, 1, 3))

            If sx_Eof() = 0 Then
                sAssunto.Text = Trim(sx_GetString("T_DESCR"))
            End If
            sx_Close()

            mActivType = Mid(sTypeAct.EditText, 1, 3)
            xSetActivity()

            ' For AUS, the internal client set by xSetActivity is loaded straight away and focus
            ' skips the client picker. Other types send the user to choose a client.
            If mActivType = "AUS" Then
                mCliCode = "C00000"
                xLoadClientData()
                xGetContactos()
                sDate.Focus()
            Else
                sCliCode.Focus()
            End If
        Else

            sAssunto.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Resolves the picked list item to a client record, shows its name and contacts, and then
    ''' replaces the item text with the bare code.
    ''' </summary>
    Private Sub sCliCode_AfterCloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCliCode.AfterCloseUp

        Dim mClinNum As Object

        ' In the narrow code-first list the code is the first eight characters. The wide list puts
        ' the name first, so the code is read from position 41.
        If sCliCode.Width = mWid1 Then
            mClinNum = Mid(Me.sCliCode.Value, 1, 8).ToUpper
        Else
            mClinNum = Mid(Me.sCliCode.Value, 41, 8).ToUpper
        End If

        If Trim(mClinNum) <> "" Then

            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(mClinNum)

            ' The code and name are taken from the record found by the seek, not from the item
            ' text, so the stored spelling is what ends up shown.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            sx_Close()

            sCliNm.Text = mCliName
            sCliNm.Refresh()

            xLoadClientData()
            xGetContactos()

            sCliCode.Value = mCliCode
            sCliCode.Refresh()

            sDate.Focus()

            ' Choosing a client is one of the two places that reveal tab 3.
            Me.UltraTabControl1.Tabs(3).Visible = True
            Me.UltraTabControl1.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Toggles the picker between the narrow width mWid1 and the wide width mWid2, moving the
    ''' button to match.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            ' -- rodar para Pesquisa a Direita
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
            ' Blanking the value with 43 spaces clears the previous code before a wide search.
            sCliCode.Value = Space(43)
        Else
            ' -- rodar para Pesquisa a Esquerda
            xPosCli()
            sDate.Focus()
        End If

        ' The list is rebuilt to match the new width: NORVALIA1 code-first for narrow mode, NORVALIA2
        ' name-first for wide mode. The order must match the positions read in
        ' sCliCode_AfterCloseUp.
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")

        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()

            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop

        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()

            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME") & sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop

        End If

        sx_Close()

    End Sub

    ''' <summary>
    ''' When the user moves on to the date, the picker shows the code held in mCliCode again, and
    ''' wide mode is collapsed back to narrow.
    ''' </summary>
    Private Sub sDate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDate.Enter

        sCliCode.Value = mCliCode

        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If

    End Sub

    ''' <summary>
    ''' Puts the button back at mLef, narrows the picker to mWid1 and reveals tab 3.
    ''' CliControl_Click and sDate_Enter both use it to leave wide mode.
    ''' </summary>
    Public Function xPosCli()

        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mStr1 As Object = Mid(Me.sCliCode.Value, 9, 35)

        Me.UltraTabControl1.Tabs(3).Visible = True
        Me.UltraTabControl1.Refresh()

    End Function

    ''' <summary>
    ''' Shows the follow-up date only while the follow-up box is ticked.
    ''' </summary>
    Private Sub sFollowUpInd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If sFollowupInd.Checked = True Then
            sFollowUpDate.Visible = True
        Else
            sFollowUpDate.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Copies the activity at record number mActRec into the controls, loads its notes, sets the
    ''' status display, and then calls xSetActivity for the icon only.
    ''' </summary>
    Public Function xLoadActivity()

        ' mLoadingActivity is set to True while the fields are being filled and back to False at
        ' the end.
        mLoadingActivity = True

        XUSE(fPCFMKT, "RW")
        sx_Go(CInt(mActRec))

        mCliCode = sx_GetString("K_CLIENT")
        xCliCode.Text = mCliCode

        sLocal.Text = sx_GetString("K_LOCAL")
        sCliNm.Text = sx_GetString("K_NAME")

        Dim mNumber As Object
        mNumber = sx_GetString("K_NUMBER")
        lNumber.Text = mNumber
        mActivType = sx_GetString("K_TYPE_ACT")
        sTypeAct.EditText = mActivType

        sDate.Text = xx_GetDateString("K_DATE")
        sStart.Text = sx_GetString("K_INICIO")
        sEnd.Text = sx_GetString("K_FIM")
        sAssunto.Text = sx_GetString("K_ASSUNTO")
        sContact.Text = sx_GetString("K_CONTACT")
        sVend.EditText = sx_GetString("K_VEND")

        Dim mCamp As Object
        mCamp = sx_GetString("K_CAMPANHA")

        ' A campaign code of 99999999 hides the campaign label. Any other code shows the code and
        ' the campaign name.
        If sx_GetString("K_CAMPANHA") = "99999999" Then
            Label3.Visible = False
        Else
            Label3.Text = "Campanha:" & vbNewLine & mCamp & vbNewLine & Trim(sx_GetString("K_CAMP_NM"))
        End If

        mStatus = sx_GetString("K_STATUS")
        sStatusDt.Text = xx_GetDateString("K_STAT_DT")
        sStatus.EditText = sx_GetString("K_STATUS")

        ' Yes/no flags are stored as "S" for yes. Any other value counts as no.
        If sx_GetString("K_FLUP_IND") = "S" Then
            sFollowUpInd.Checked = True
            sFollowUpDate.Text = xx_GetDateString("K_FOLLOW")
        Else
            sFollowUpInd.Checked = False
            sFollowUpDate.Visible = False
        End If

        sFollowUpDate.Text = xx_GetDateString("K_FOLLOW")
        sAssunto.Text = sx_GetString("K_ASSUNTO")
        sOrig.Text = sx_GetString("K_OPER")

        If sx_GetString("K_PLANO") = "S" Then
            sPlano.Checked = True
        Else
            sPlano.Checked = False
        End If

        Dim mVer1 As Object = sx_GetString("K_VER1")
        Dim mVer2 As Object = sx_GetString("K_VER2")
        Dim mVer3 As Object = sx_GetString("K_VER3")
        Dim mVer4 As Object = sx_GetString("K_VER4")
        Dim mVer5 As Object = sx_GetString("K_VER5")

        Dim mEquip1 As Object = sx_GetString("K_EQUIP1")
        Dim mEquip2 As Object = sx_GetString("K_EQUIP2")
        Dim mEquip3 As Object = sx_GetString("K_EQUIP3")
        Dim mEquip4 As Object = sx_GetString("K_EQUIP4")
        Dim mEquip5 As Object = sx_GetString("K_EQUIP5")
        Dim mEquip6 As Object = sx_GetString("K_EQUIP6")
        Dim mEquip7 As Object = sx_GetString("K_EQUIP7")
        Dim mEquip8 As Object = sx_GetString("K_EQUIP8")

        sx_Close()

        ' mNotesText is cleared before xGetNotes fills it. The trimmed text is both displayed and
        ' kept in mOrigNotes.
        mNotesText = ""
        xGetNotes("K", mActNumber)
        sNotes.Text = Trim(mNotesText)
        mOrigNotes = Trim(mNotesText)

        ' Each status letter maps to a caption, a colour and the matching sStatus row index from
        ' the load handler. An unrecognised letter leaves all three unchanged.
        If mStatus = "A" Then
            xStatus.Text = "Aberto"
            xStatus.Appearance.BackColor = Color.Green
            sStatus.SetSelection(0)
        ElseIf mStatus = "B" Then
            xStatus.Text = "Pendente"
            xStatus.Appearance.BackColor = Color.Yellow
            sStatus.SetSelection(1)
        ElseIf mStatus = "C" Then
            xStatus.Text = "Fechado"
            xStatus.Appearance.BackColor = Color.Red
            sStatus.SetSelection(2)
        ElseIf mStatus = "D" Then
            xStatus.Text = "Adiado"
            xStatus.Appearance.BackColor = Color.Yellow
            sStatus.SetSelection(3)
        ElseIf mStatus = "X" Then
            xStatus.Text = "Cancelado"
            xStatus.Appearance.BackColor = Color.Red
            sStatus.SetSelection(4)
        End If

        Dim xDescTipoactiv As Object

        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        ' If the type is not in the table, its description falls back to the bare code.
        sx_Seek("K" & mActivType)

        If sx_Eof() = 0 Then
            xDescTipoactiv = sx_GetString("T_DESCR")
            sx_Close()
        Else
            xDescTipoactiv = mActivType
            sx_Close()
        End If

        ' xSetActivity overwrites the subject, times and plan flag with type defaults, so the
        ' stored values are saved here and put back after it runs. Only its icon and header
        ' effects remain.
        Dim mKeepAssunto As Object = sAssunto.Text
        Dim mKeepStart As Object = sStart.Text
        Dim mKeepEnd As Object = sEnd.Text
        Dim mKeepPlano As Boolean = sPlano.Checked

        xSetActivity()

        sAssunto.Text = mKeepAssunto
        sStart.Text = mKeepStart
        sEnd.Text = mKeepEnd
        sPlano.Checked = mKeepPlano

        sNotes.BringToFront()

        mLoadingActivity = False

    End Function

End Class
