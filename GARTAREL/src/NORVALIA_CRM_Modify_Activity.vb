' Shows one marketing activity record for editing, lets the user step to the neighbouring records,
' and saves changes back to the same record. On load the form fills a fixed status list and a
' seller list. xGetActivity then reads the record at mActivRec, replaces the description with that
' activity's notes and calls xGetContactos to show up to four client contacts. Each routine opens
' the table it needs and closes it before the next routine opens another, and mActivRec carries
' the current record number between them. The contact buttons copy one contact into the activity
' and write that contact straight to the client record.
Imports Infragistics.Win.UltraWinEditors
Imports Apollo.ApolloAPI

Public Class NORVALIA_CRM_Modify_Activity
    ''' <summary>
    ''' Activity number as it was loaded; saving keys the notes on this value, not on the sNumber
    ''' text, even if that text was edited.
    ''' </summary>
    Dim mActivityNumber
    ''' <summary>
    ''' Dates read on load that the form never shows; save writes them back as read, so they stay
    ''' unchanged.
    ''' </summary>
    Dim mPedeDate, mEntryDate, mStatDate
    Private Sub NORVALIA_CRM_Modify_Activity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The status list is fixed at three codes, A, B and C, one row each, so MaxVisible matches
        ' the row count.
        sStat.AllHeaderCaptions = "Cód;Situação"
        sStat.MaxVisible = 3
        sStat.AddRow()
        sStat.ItemText(0, 0) = "A"
        sStat.ItemText(0, 1) = "Aberto"
        sStat.AddRow()
        sStat.ItemText(1, 0) = "B"
        sStat.ItemText(1, 1) = "Pendente"
        sStat.AddRow()
        sStat.ItemText(2, 0) = "C"
        sStat.ItemText(2, 1) = "Fechado"


        ' Adds one seller row per record of the seller table, and MaxVisible is set to the record
        ' count. mCount is both the counter and the row index, so the first record fills row 0; an
        ' empty table leaves the list with no rows.
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim mMax
        mMax = sx_RecCount()
        sVend.MaxVisible = mMax
        sx_GoTop()
        Dim mCount
        mCount = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(mCount, 0) = sx_GetString("A_CODE")
            sVend.ItemText(mCount, 1) = sx_GetString("A_NAME")
            mCount = mCount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        xGetActivity()

        sDescr.Focus()

    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes the form by disposing it, and nothing is saved.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Reloads every control from the record numbered mActivRec; Load, btnPrev and btnNext each
    ''' call it after mActivRec holds the wanted record.
    ''' </summary>
    Function xGetActivity()
        XUSE(fPCFMKT, "SHARE")
        sx_Go(mActivRec)

        ' mCliCode gets the full code here; xGetContactos later replaces it with the first 8
        ' characters.
        mCliCode = sx_GetString("K_CLIENT")
        sCliCode.Text = sx_GetString("K_CLIENT")
        sName.Text = sx_GetString("K_NAME")
        sCampanha.Text = sx_GetString("K_CAMPANHA")
        sCampName.Text = sx_GetString("K_CAMP_NM")
        sNumber.Text = sx_GetString("K_NUMBER")
        mActivityNumber = sx_GetString("K_NUMBER")
        sTypeAct.EditText = sx_GetString("K_TYPE_ACT")
        sDate.Text = xx_GetDateString("K_DATE")
        mPedeDate = xx_GetDateString("K_PEDE_DT")
        mEntryDate = xx_GetDateString("K_ENTRY_DT")
        sDescr.Text = sx_GetString("K_DESCR")
        sContact.Text = sx_GetString("K_CONTACT")
        sPhone.Text = sx_GetString("K_PHONE")
        sEmail.Text = sx_GetString("K_EMAIL")
        sStat.EditText = sx_GetString("K_STATUS")
        mStatDate = xx_GetDateString("K_STAT_DT")
        sFollowUpDate.Text = xx_GetDateString("K_FOLLOW")
        ' Only "S" checks the follow-up box; any other value, blank included, clears it, and save
        ' writes back "S" or "N".
        If sx_GetString("K_FLUP_IND") = "S" Then
            sFollowUpInd.Checked = True
        Else
            sFollowUpInd.Checked = False
        End If

        sVend.EditText = sx_GetString("K_VEND")

        sDt1.Text = xx_GetDateString("K_DT1")
        sTx1.Text = sx_GetString("K_TEXT1")

        sDt2.Text = xx_GetDateString("K_DT2")
        sTx2.Text = sx_GetString("K_TEXT2")

        sDt3.Text = xx_GetDateString("K_DT3")
        sTx3.Text = sx_GetString("K_TEXT3")

        sDt4.Text = xx_GetDateString("K_DT4")
        sTx4.Text = sx_GetString("K_TEXT4")

        sDt5.Text = xx_GetDateString("K_DT5")
        sTx5.Text = sx_GetString("K_TEXT5")

        sDt6.Text = xx_GetDateString("K_DT6")
        sTx6.Text = sx_GetString("K_TEXT6")

        ' The activity table is closed before the notes and contacts are read, which open tables
        ' of their own.
        sx_Close()

        xGetNotes("K", mActivityNumber)
        ' The description shown is the notes text for this activity number, replacing the K_DESCR
        ' value set above.
        sDescr.Text = mNotesText

        xGetContactos()

    End Function

    Function xGetContactos()

        Dim FileArea
        FileArea = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The client is looked up by the first 8 characters of the code on tag NORVALIA1. For
        ' example, "ABCD123456" is looked up as "ABCD1234", and a shorter code is used whole.
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(FileArea)
        sx_Seek(mCliCode)
        ' If no client matches, the error is shown and the contact fields keep whatever the
        ' previous record left in them.
        If sx_Eof() = 0 Then
            ' Contact 1 keeps its email in C_PHONE3 and its mobile in C_PHONE4, while contacts 2
            ' to 4 use numbered email, phone and mobile fields.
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
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()
    End Function


    ''' <summary>
    ''' Saving requires a non-blank seller code; a code of only spaces counts as blank. K_DATE
    ''' gets sDate, and K_PEDE_DT, K_ENTRY_DT and K_STAT_DT keep the dates loaded.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If Trim(sVend.EditText) = "" Then
            MsgBox("Código de Vendedor tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Opens the activity table for writing, goes to mActivRec and locks that record before
        ' every field is overwritten from the controls.
        XUSE(fPCFMKT, "RW")
        sx_Go(mActivRec)
        sx_Rlock(sx_RecNo)
        sx_PutString("K_CLIENT", sCliCode.Text)
        sx_PutString("K_NAME", sName.Text)
        sx_PutString("K_CAMPANHA", sCampanha.Text)
        sx_PutString("K_CAMP_NM", sCampName.Text)
        sx_PutString("K_NUMBER", sNumber.Text)
        sx_PutString("K_TYPE_ACT", sTypeAct.EditText)
        sx_PutDateString("K_DATE", sDate.Text)
        sx_PutDateString("K_PEDE_DT", mPedeDate)
        sx_PutDateString("K_ENTRY_DT", mEntryDate)
        sx_PutString("K_DESCR", sDescr.Text)
        sx_PutString("K_CONTACT", sContact.Text)
        sx_PutString("K_PHONE", sPhone.Text)
        sx_PutString("K_EMAIL", sEmail.Text)
        sx_PutString("K_STATUS", sStat.EditText)
        sx_PutDateString("K_STAT_DT", mStatDate)
        sx_PutDateString("K_FOLLOW", sFollowUpDate.Text)
        If sFollowUpInd.Checked Then
            sx_PutString("K_FLUP_IND", "S")
        Else
            sx_PutString("K_FLUP_IND", "N")
        End If
        sx_PutString("K_VEND", sVend.EditText)
        ' K_OPER gets mOper, which is not a control on this form.
        sx_PutString("K_OPER", mOper)

        sx_PutDateString("K_DT1", sDt1.Text)
        sx_PutString("K_TEXT1", sTx1.Text)

        sx_PutDateString("K_DT2", sDt2.Text)
        sx_PutString("K_TEXT2", sTx2.Text)

        sx_PutDateString("K_DT3", sDt3.Text)
        sx_PutString("K_TEXT3", sTx3.Text)

        sx_PutDateString("K_DT4", sDt4.Text)
        sx_PutString("K_TEXT4", sTx4.Text)

        sx_PutDateString("K_DT5", sDt5.Text)
        sx_PutString("K_TEXT5", sTx5.Text)

        sx_PutDateString("K_DT6", sDt6.Text)
        sx_PutString("K_TEXT6", sTx6.Text)

        sx_Close()

        MsgBox("Modificou a Actividade nº " & sNumber.Text)

        ' Notes are saved after the record is closed and the message shown, keyed by
        ' mActivityNumber. The text is trimmed here, while K_DESCR above got it untrimmed.
        xSaveNotes("K", mActivityNumber, Trim(sDescr.Text))
    End Sub

    ''' <summary>
    ''' Steps to the previous record in PCFMKT1 tag order, starting from mActivRec. At the start of
    ''' the file mActivRec is unchanged and the form keeps its values. Otherwise the new record
    ''' number is stored, the table closed and xGetActivity reloads from it.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click

        Dim FileArea
        FileArea = XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))

        sx_Go(mActivRec)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mActivRec = sx_RecNo()
        sx_Close()
        xGetActivity()

    End Sub

    ''' <summary>
    ''' Works like btnPrev_Click but steps forward; at the end of the file the current record stays
    ''' shown.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        Dim FileArea
        FileArea = XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))

        sx_Go(mActivRec)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mActivRec = sx_RecNo()
        sx_Close()
        xGetActivity()

    End Sub


    ''' <summary>
    ''' Puts contact 1 into the activity's contact, phone and email boxes, which are stored only
    ''' when Save is pressed. It also writes contact 1's five fields straight to the client record
    ''' found by the same 8-character key as xGetContactos, and commits that change.
    ''' </summary>
    Private Sub btn1_MouseEnterEvent(sender As Object, e As EventArgs)
        sContact.Text = sNome1.Text
        sPhone.Text = sPhone1.Text
        sEmail.Text = sEmail1.Text
        Dim FileArea
        FileArea = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(FileArea)
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            ' Email again goes to C_PHONE3 and mobile to C_PHONE4, matching how xGetContactos
            ' reads contact 1.
            sx_PutString("C_CONTACT", sNome1.Text)
            sx_PutString("C_PHONE3", sEmail1.Text)
            sx_PutString("C_DEPT", sDept1.Text)
            sx_PutString("C_PHONE1", sPhone1.Text)
            sx_PutString("C_PHONE4", sMobile1.Text)
            sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Does the same as btn1 for contact 2, using the client fields that end in 1.
    ''' </summary>
    Private Sub btn2_MouseEnterEvent(sender As Object, e As EventArgs)
        sContact.Text = sNome2.Text
        sPhone.Text = sPhone2.Text
        sEmail.Text = sEmail2.Text
        Dim FileArea
        FileArea = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(FileArea)
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            sx_PutString("C_CONTACT1", sNome2.Text)
            sx_PutString("C_EMAIL1", sEmail2.Text)
            sx_PutString("C_DEPT1", sDept2.Text)
            sx_PutString("C_TEL1", sPhone2.Text)
            sx_PutString("C_TELMOV1", sMobile2.Text)
            sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Does the same as btn1 for contact 3, using the client fields that end in 2.
    ''' </summary>
    Private Sub btn3_MouseEnterEvent(sender As Object, e As EventArgs)
        sContact.Text = sNome3.Text
        sPhone.Text = sPhone3.Text
        sEmail.Text = sEmail3.Text
        Dim FileArea
        FileArea = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(FileArea)
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            sx_PutString("C_CONTACT2", sNome3.Text)
            sx_PutString("C_EMAIL2", sEmail3.Text)
            sx_PutString("C_DEPT2", sDept3.Text)
            sx_PutString("C_TEL2", sPhone3.Text)
            sx_PutString("C_TELMOV2", sMobile3.Text)
            sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()

    End Sub
    ''' <summary>
    ''' Does the same as btn1 for contact 4, using the client fields that end in 3.
    ''' </summary>
    Private Sub btn4_MouseEnterEvent(sender As Object, e As EventArgs)
        sContact.Text = sNome4.Text
        sPhone.Text = sPhone4.Text
        sEmail.Text = sEmail4.Text
        Dim FileArea
        FileArea = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(FileArea)
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            sx_PutString("C_CONTACT3", sNome4.Text)
            sx_PutString("C_EMAIL3", sEmail4.Text)
            sx_PutString("C_DEPT3", sDept4.Text)
            sx_PutString("C_TEL3", sPhone4.Text)
            sx_PutString("C_TELMOV3", sMobile4.Text)
            sx_Commit()
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()
    End Sub

    Private Sub btn1_MouseEnterEvent_1(sender As Object, e As EventArgs)

    End Sub
End Class
