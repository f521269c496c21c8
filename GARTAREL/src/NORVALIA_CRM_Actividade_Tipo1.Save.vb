' Code behind a CRM activity form, split across a partial class. It fills client labels, a
' phone/email pick list and four contact slots from the NORVALIA table by seeking mCliCode. It
' steps through activity records in PCFMKT, writes status changes straight to an existing
' activity, opens a maps lookup of the client address, and validates and saves the activity. State
' shared across these methods is mActRec (the current PCFMKT record number), mCliCode, mStatus and
' mSubFunction, where "A" means a new activity not yet written. Each method opens a table with
' LasernetX.XUSE and closes it with sx_Close before another table is opened.
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinToolbars
Imports System.Text
Imports GARTAREL.Lasernet1
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid


Partial Public Class NORVALIA_CRM_Actividade_Tipo1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The client is found by mCliCode on the NORVALIA1 order. If it is not found, the labels and
    ''' phone list keep their previous contents. The table is closed in both cases.
    ''' </summary>
    Function xLoadClientData()


        LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Found() = True Then
            ' After a successful seek, mCliCode and mCliName are overwritten with the values
            ' stored on the found record.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            ' Put Client data on info labels
            Me.sName.Text = sx_GetString("C_NAME")
            Me.sSin.Text = sx_GetString("C_SIN")
            Me.sAddr1.Text = sx_GetString("C_ADDR_1")
            Me.sAddr2.Text = sx_GetString("C_ADDR_2")
            Me.sCity.Text = sx_GetString("C_CITY")
            Me.sPostal.Text = sx_GetString("C_POSTAL")
            Me.sPtlNm.Text = sx_GetString("C_PTL_NM")
            Me.sCountry.Text = sx_GetString("C_COUNTRY")
            Me.sPhone.Text = sx_GetString("C_PHONE1")
            Me.sFax.Text = sx_GetString("C_PHONE2")
            ' C_PHONE3 holds the e-mail address, so it is shown in lower case here and treated as
            ' an e-mail in xGetContactos.
            Me.sEmail.Text = sx_GetString("C_PHONE3").ToLower
            Me.sMovel.Text = sx_GetString("C_PHONE4")
            Me.sContact.Text = sx_GetString("C_CONTACT")
            ' The found client's record number is kept in mPointerP2 for later use.
            mPointerP2 = sx_RecNo()

            ' The list is rebuilt in a fixed order: phones and mobiles first, then C_PHONE3 and
            ' the three e-mail columns last. Blank or whitespace-only columns are skipped, so with
            ' only C_PHONE1 and C_EMAIL1 set the list has two entries.
            sPhones.Items.Clear()
            If Len(Trim(sx_GetString("C_PHONE1"))) > 0 Then sPhones.Items.Add(sx_GetString("C_PHONE1"))
            If Len(Trim(sx_GetString("C_PHONE2"))) > 0 Then sPhones.Items.Add(sx_GetString("C_PHONE2"))
            If Len(Trim(sx_GetString("C_PHONE4"))) > 0 Then sPhones.Items.Add(sx_GetString("C_PHONE4"))
            If Len(Trim(sx_GetString("C_TEL1"))) > 0 Then sPhones.Items.Add(sx_GetString("C_TEL1"))
            If Len(Trim(sx_GetString("C_TEL2"))) > 0 Then sPhones.Items.Add(sx_GetString("C_TEL2"))
            If Len(Trim(sx_GetString("C_TEL3"))) > 0 Then sPhones.Items.Add(sx_GetString("C_TEL3"))
            If Len(Trim(sx_GetString("C_TELMOV1"))) > 0 Then sPhones.Items.Add(sx_GetString("C_TELMOV1"))
            If Len(Trim(sx_GetString("C_TELMOV2"))) > 0 Then sPhones.Items.Add(sx_GetString("C_TELMOV2"))
            If Len(Trim(sx_GetString("C_TELMOV3"))) > 0 Then sPhones.Items.Add(sx_GetString("C_TELMOV3"))
            If Len(Trim(sx_GetString("C_PHONE3"))) > 0 Then sPhones.Items.Add(sx_GetString("C_PHONE3"))
            If Len(Trim(sx_GetString("C_EMAIL1"))) > 0 Then sPhones.Items.Add(sx_GetString("C_EMAIL1"))
            If Len(Trim(sx_GetString("C_EMAIL2"))) > 0 Then sPhones.Items.Add(sx_GetString("C_EMAIL2"))
            If Len(Trim(sx_GetString("C_EMAIL3"))) > 0 Then sPhones.Items.Add(sx_GetString("C_EMAIL3"))
        End If
        sx_Close()


    End Function
    ''' <summary>
    ''' Fills four contact slots from the client's record: slot 1 from the main columns (C_CONTACT,
    ''' C_PHONE3, C_DEPT, C_PHONE1, C_PHONE4), and slots 2 to 4 from the columns suffixed 1, 2 and
    ''' 3.
    ''' </summary>
    Function xGetContactos()
        Dim nArea = LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' nArea is made current before the seek so the fields are read from NORVALIA.
        sx_Select(nArea)
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            sNome1.Text = sx_GetString("C_CONTACT")
            sEmail1.Text = sx_GetString("C_PHONE3")
            sDept1.Text = sx_GetString("C_DEPT")
            sPhone1.Text = sx_GetString("C_PHONE1")
            sMobile1.Text = sx_GetString("C_PHONE4")
            sNome2.Text = sx_GetString("C_CONTACT1")
            sEmail2.Text = sx_GetString("C_EMAIL1")
            sDept2.Text = sx_GetString("C_DEPT1")
            sPhone2.Text = sx_GetString("C_TEL1")
            sMobile2.Text = sx_GetString("C_TELMOV1")
            sNome3.Text = sx_GetString("C_CONTACT2")
            sEmail3.Text = sx_GetString("C_EMAIL2")
            sDept3.Text = sx_GetString("C_DEPT2")
            sPhone3.Text = sx_GetString("C_TEL2")
            sMobile3.Text = sx_GetString("C_TELMOV2")
            sNome4.Text = sx_GetString("C_CONTACT3")
            sEmail4.Text = sx_GetString("C_EMAIL3")
            sDept4.Text = sx_GetString("C_DEPT3")
            sPhone4.Text = sx_GetString("C_TEL3")
            sMobile4.Text = sx_GetString("C_TELMOV3")
        Else
            ' When the seek ends past the last record, the slots keep their previous text and only
            ' this message is shown. The table is still closed below.
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()
    End Function

    ''' <summary>
    ''' Moves to the activity before mActRec in PCFMKT5 order. At the start of the file, mActRec and
    ''' the form are left unchanged.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim nArea = LasernetX.XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT5"))
        sx_Go(mActRec)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mActRec = sx_RecNo()

        ' The activity table is closed before the loaders run, because the client loaders open and
        ' close NORVALIA themselves.
        sx_Close()
        xLoadActivity()
        xLoadClientData()
        xGetContactos()
    End Sub

    ''' <summary>
    ''' Mirror of btnPrev_Click: skips one record forward and stops with a message at end of file.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Dim nArea = LasernetX.XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT5"))
        sx_Go(mActRec)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mActRec = sx_RecNo()
        sx_Close()

        xLoadActivity()
        xLoadClientData()
        xGetContactos()
    End Sub

    ''' <summary>
    ''' Picking a list entry prefills the subject. Entries containing "@" (the e-mail columns) give
    ''' "Email &lt;value&gt;", and any other entry gives "Telefonema &lt;value&gt;".
    ''' </summary>
    Private Sub sPhones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sPhones.Click
        Dim mtel As String = sPhones.Text
        If InStr(Trim(mtel), "@") > 0 Then
            sAssunto.Text = "Email " & mtel
        Else
            sAssunto.Text = "Telefonema " & mtel
        End If
        sAssunto.Refresh()

    End Sub

    ''' <summary>
    ''' mStatus is the first character of the selected text. For an existing activity, the new
    ''' status and the status date are committed at once. In add mode nothing is written until
    ''' btnSave_Click.
    ''' </summary>
    Private Sub sStatus_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sStatus.SelChange
        mStatus = Mid(sStatus.EditText, 1, 1)
        If mSubFunction <> "A" Then
            LasernetX.XUSE(fPCFMKT, "RW")
            sx_Go(mActRec)
            Dim wk = sx_GetString("K_STATUS")
            sx_PutString("K_STATUS", mStatus)
            sx_PutDateString("K_STAT_DT", sStatusDt.Text)
            sx_Commit()
            sx_Close()
        End If
        ' Each known code sets the caption, the colour and the list position. C (Fechado) and X
        ' (Cancelado) also hide btnSave, so a closed or cancelled activity can no longer be saved
        ' from the form. Any other first character leaves the display unchanged.
        If mStatus = "A" Then
            xStatus.Text = "Aberto"
            xStatus.Appearance.BackColor = Color.Green
            sStatus.SetSelection(0)
            btnSave.Visible = True
        ElseIf mStatus = "B" Then
            xStatus.Text = "Pendente"
            xStatus.Appearance.BackColor = Color.Yellow
            sStatus.SetSelection(1)
            btnSave.Visible = True
        ElseIf mStatus = "C" Then
            xStatus.Text = "Fechado"
            xStatus.Appearance.BackColor = Color.Red
            sStatus.SetSelection(2)
            btnSave.Visible = False
        ElseIf mStatus = "D" Then
            xStatus.Text = "Adiado"
            xStatus.Appearance.BackColor = Color.Yellow
            sStatus.SetSelection(3)
            btnSave.Visible = True
        ElseIf mStatus = "X" Then
            xStatus.Text = "Cancelado"
            xStatus.Appearance.BackColor = Color.Red
            sStatus.SetSelection(4)
            btnSave.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Writes only K_STAT_DT, and only for an existing activity. While mLoadingActivity is true the
    ''' empty branch is taken, so filling the date during a load does not rewrite the record.
    ''' </summary>
    Private Sub sStatusDt_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sStatusDt.Change
        If mSubFunction <> "A" Then
            If mLoadingActivity Then
            Else
                LasernetX.XUSE(fPCFMKT, "RW")
                sx_Go(mActRec)
                sx_PutDateString("K_STAT_DT", sStatusDt.Text)
                sx_Commit()
                sx_Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a query URL from the address fields and shows it in WebBrowser1. Each part is
    ''' trimmed, percent-escaped, and has its spaces turned into "+". Example: "Rua A", "Lisboa", an
    ''' empty sPtlNm and "PT" give ...?q=Rua+A,+Lisboa,+PT.
    ''' </summary>
    Function xGetGoogle()
        Dim stGoogleMaps As New StringBuilder("http://maps.google.com/maps?q=")
        Dim strSanitizedAddress As String

        ' Fields are tested untrimmed, so a field holding only spaces still adds a ",+" separator.
        ' The country is appended without a trailing separator. If the country is empty, the URL
        ' ends in ",+".
        If sAddr1.Text <> String.Empty Then
            strSanitizedAddress = System.Uri.EscapeDataString(Trim(sAddr1.Text)).Replace("%20", "+")
            stGoogleMaps.Append(strSanitizedAddress + "," + "+")
        End If

        If sCity.Text <> String.Empty Then
            strSanitizedAddress = System.Uri.EscapeDataString(Trim(sCity.Text)).Replace("%20", "+")
            stGoogleMaps.Append(strSanitizedAddress + "," + "+")

        End If
        If sPtlNm.Text <> String.Empty Then
            strSanitizedAddress = System.Uri.EscapeDataString(Trim(sPtlNm.Text)).Replace("%20", "+")
            stGoogleMaps.Append(strSanitizedAddress + "," + "+")

        End If
        If sCountry.Text <> String.Empty Then
            strSanitizedAddress = System.Uri.EscapeDataString(Trim(sCountry.Text)).Replace("%20", "+")
            stGoogleMaps.Append(strSanitizedAddress)

        End If
        Dim strURL As String = stGoogleMaps.ToString
        WebBrowser1.Navigate(strURL)

    End Function
    Private Sub btnMapa_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMapa.Click
        xGetGoogle()

    End Sub
    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim x = New PCFEML
        x.ShowDialog()
    End Sub
    ''' <summary>
    ''' All validation messages are collected into mMsg and shown together. Nothing is written when
    ''' any check fails.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        mMsg = ""
        If Len(Trim(Me.sLocal.Text)) = 0 Then
            mMsg = mMsg & "Código de Local tem de ser entrado" & vbCrLf

        End If

        If Len(Trim(Me.sTypeAct.EditText)) = 0 Then
            mMsg = mMsg & "Tipo de Actividade tem de ser entrado" & vbCrLf
        End If

        If Len(Trim(Me.sVend.EditText)) = 0 Then
            mMsg = mMsg & "Técnico tem de ser entrado" & vbCrLf
        End If
        ' Start/end ordering is enforced only when the first three characters of the activity type
        ' occur in the code list. For example, "MAN..." triggers the check. The test is a plain
        ' string comparison, so "14:00" against an end of "09:30" is rejected.
        If InStr("ASI_FOR_INS_MAN_REN_VIS", Mid(sTypeAct.EditText, 1, 3)) > 0 Then
            If sStart.Text >= sEnd.Text Then
                mMsg = mMsg & "Fim tem de ser posterior ao Início" & vbCrLf
            End If
        End If
        ' Checks that PCFALT holds at least one record for the seek key built from mCliCode.
        Dim nArea1 = LasernetX.XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode & "")
        If sx_Eof() = True Then
            mMsg = mMsg & "Local " & "" & " não existe para este Cliente"
        End If
        sx_Close()
        If Len(Trim(mMsg)) > 0 Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim mVer1, mVer2, mVer3, mVer4, mVer5, mEquip1, mEquip2, mEquip3, mEquip4, mEquip5, mEquip6, mEquip7, mEquip8
        ' A new activity copies the check (R_VER) and equipment (R_EQUIP) labels from the top
        ' record of PCFCNF2. These are read and the table closed before PCFMKT is opened.
        If mSubFunction = "A" Then
            Dim nArea = LasernetX.XUSE(fPCFCNF2, "RW")
            sx_GoTop()
            ' When R_VER1 is blank and mContrib equals one fixed value, a default set of labels is
            ' first written to that record, so the copy below picks them up.
            If Len(Trim(sx_GetString("R_VER1"))) = 0 And Trim(mContrib) = "509991777" Then
                sx_Rlock(sx_RecNo())
                sx_PutString("R_VER1", "Sanitização de Torneiras")
                sx_PutString("R_VER2", "Pressão de Alimentação")
                sx_PutString("R_VER3", "TDS Rede/Furo")
                sx_PutString("R_VER4", "TDS Aquathin")
                sx_PutString("R_EQUIP1", "Carb 12")
                sx_PutString("R_EQUIP2", "Carb 6")
                sx_PutString("R_EQUIP3", "ADI")
                sx_PutString("R_EQUIP4", "Membrana")
                sx_PutString("R_EQUIP5", "SED10")
                sx_PutString("R_EQUIP6", "100+SED")
                sx_Commit()
            End If
            mVer1 = sx_GetString("R_VER1")
            mVer2 = sx_GetString("R_VER2")
            mVer3 = sx_GetString("R_VER3")
            mVer4 = sx_GetString("R_VER4")
            mVer5 = sx_GetString("R_VER5")
            mEquip1 = sx_GetString("R_EQUIP1")
            mEquip2 = sx_GetString("R_EQUIP2")
            mEquip3 = sx_GetString("R_EQUIP3")
            mEquip4 = sx_GetString("R_EQUIP4")
            mEquip5 = sx_GetString("R_EQUIP5")
            mEquip6 = sx_GetString("R_EQUIP6")
            mEquip7 = sx_GetString("R_EQUIP7")
            mEquip8 = sx_GetString("R_EQUIP8")

            sx_Close()
        End If

        LasernetX.XUSE(fPCFMKT, "RW")
        ' Add mode appends a blank record, locks it, fills the identifying fields and stores its
        ' record number in mActRec. Later status edits and Prev/Next navigation then work from the
        ' new record. Edit mode locks the existing record at mActRec instead.
        If mSubFunction = "A" Then
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("K_CLIENT", Me.sCliCode.Text)
            sx_PutString("K_LOCAL", Me.sLocal.Text)
            sx_PutString("K_NAME", Me.sCliNm.Text)
            sx_PutString("K_NUMBER", Me.lNumber.Text)

            sx_PutString("K_CAMPANHA", "99999999")
            sx_PutString("K_CAMP_NM", "")
            mActRec = sx_RecNo()
        Else
            sx_Go(mActRec)
            sx_Rlock(sx_RecNo())
        End If
        ' From here the fields are written in both modes. K_DATE, K_PEDE_DT and K_ENTRY_DT all
        ' receive sDate.
        sx_PutDateString("K_DATE", sDate.Text)
        sx_PutString("K_INICIO", sStart.Text)
        sx_PutString("K_FIM", sEnd.Text)
        sx_PutDateString("K_PEDE_DT", Me.sDate.Text)
        sx_PutDateString("K_ENTRY_DT", Me.sDate.Text)
        sx_PutString("K_TYPE_ACT", Me.sTypeAct.EditText)
        sx_PutString("K_ASSUNTO", Me.sAssunto.Text)
        sx_PutString("K_CONTACT", Me.sContact.Text)
        sx_PutString("K_VEND", Me.sVend.EditText)

        ' With no follow-up, K_FLUP_IND is "N" and K_FOLLOW gets mNodate instead of the picker's
        ' date.
        If Me.sFollowupInd.Checked Then
            sx_PutString("K_FLUP_IND", "S")
            sx_PutDateString("K_FOLLOW", Me.sFollowUpDate.Text)
        Else
            sx_PutString("K_FLUP_IND", "N")
            sx_PutDateString("K_FOLLOW", mNodate)
        End If

        sx_PutString("K_STATUS", sStatus.EditText)
        sx_PutDateString("K_STAT_DT", sStatusDt.Text)
        sx_PutString("K_OPER", Me.sOrig.Text)
        If Me.sPlano.Checked Then
            sx_PutString("K_PLANO", "S")
        Else
            sx_PutString("K_PLANO", "N")
        End If
        ' The labels read from PCFCNF2 are stored only on new activities. Existing records keep
        ' the labels they were created with.
        If mSubFunction = "A" Then
            sx_PutString("K_VER1", mVer1)
            sx_PutString("K_VER2", mVer2)
            sx_PutString("K_VER3", mVer3)
            sx_PutString("K_VER4", mVer4)
            sx_PutString("K_VER5", mVer5)
            sx_PutString("K_EQUIP1", mEquip1)
            sx_PutString("K_EQUIP2", mEquip2)
            sx_PutString("K_EQUIP3", mEquip3)
            sx_PutString("K_EQUIP4", mEquip4)
            sx_PutString("K_EQUIP5", mEquip5)
            sx_PutString("K_EQUIP6", mEquip6)
            sx_PutString("K_EQUIP7", mEquip7)
            sx_PutString("K_EQUIP8", mEquip8)

        End If
        sx_Commit()

        sx_Close()
        ' Notes are saved separately under type "K" and the activity number, after the activity
        ' table is closed.
        LasernetX.xSaveNotes("K", lNumber.Text, Trim(Me.sNotes.Text))
        mSaved = True
        ' After an add, the form is disposed, so no further edits go through mActRec. After an
        ' edit, the form stays open on the same record.
        If mSubFunction = "A" Then
            MsgBox("Adicionou a Actividade nº " & lNumber.Text)
            Me.Dispose()
        Else

            MsgBox("Alterou a Actividade nº " & lNumber.Text)
        End If
    End Sub


End Class
