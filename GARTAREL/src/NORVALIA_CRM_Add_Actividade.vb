''' <summary>
''' New-activity form. Opening it reserves the next activity number; Save appends one PCFMKT record;
''' Cancel steps the stored counter back while it still holds this form's number.
''' </summary>
Public Class NORVALIA_CRM_Add_Actividade

    ''' <summary>
    ''' Runs in three stages: reserves an activity number, fills the lookup combos (activity types,
    ''' clients, status, salespeople), then sets field defaults. The reserved number is written to
    ''' the counter and committed before any table is read, so other forms that open at the same
    ''' time read the already-advanced value.
    ''' </summary>
    Private Sub NORVALIA_CRM_Add_Actividade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mX, mY As Object
        Dim mNumber As Object
        Dim mActNumber As Object
        Dim mFound As Boolean = True
        ' Keeps reserving until it finds a number that no PCFMKT record uses. Each pass advances
        ' and commits the counter, so any number skipped over stays consumed.
        While mFound = True
            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            sx_Rlock(sx_RecNo())
            mX = sx_GetString("R_ACTIVNUM")
            ' A blank three-character prefix means the counter was never set, so numbering starts
            ' at ACT00001.
            If Mid(mX, 1, 3) = Space(3) Then
                mNumber = "ACT" & "00001"
            Else
                ' Traced example: ACT00041 gives mY = 41, and 100001 + 41 = 100042. Taking five
                ' characters from position 2 yields 00042, so the new number is ACT00042 with its
                ' leading zeros kept.
                mY = CInt(Mid(mX, 4, 5))
                mNumber = Mid(mX, 1, 3) & Mid(100001 + mY, 2, 5)
            End If
            sx_PutString("R_ACTIVNUM", mNumber)
            sx_Commit()
            sx_Close()
            XUSE(fPCFMKT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMKT2"))
            ' Looks up the candidate in the PCFMKT2 order. Reaching end of file means no record
            ' carries it, so it becomes the form's number and the loop stops.
            sx_Seek(mNumber)
            If sx_Eof = -1 Then
                mActNumber = mNumber
                sx_Close()
                mFound = False
            Else
                sx_Close()
            End If
        End While
        xLoadTiposActividade()
        '' Load dos Clientes para a Combo
        sCliCode.Items.Clear()
        ' Each combo item is the client code followed by a space and the name. The close-up
        ' handler later cuts the code back out of this text.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        sCliCode.MaxDropDownItems = 50
        sCliCode.DropDownListWidth = 400
        '' Carrega Combo de Situacao
        sStat.AllHeaderCaptions = "Cód;Situação"
        sStat.MaxVisible = 3
        ' The status rows are fixed as A, B and C, and new activities default to A.
        sStat.AddRow()
        sStat.ItemText(0, 0) = "A"
        sStat.ItemText(0, 1) = "Aberto"
        sStat.AddRow()
        sStat.ItemText(1, 0) = "B"
        sStat.ItemText(1, 1) = "Pendente"
        sStat.AddRow()
        sStat.ItemText(2, 0) = "C"
        sStat.ItemText(2, 1) = "Fechado"
        '' Carrega Combo de Vendedor
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim mCount As Object
        ' The dropdown is sized to show every salesperson record at once.
        mCount = sx_RecCount()
        sVend.MaxVisible = mCount
        sx_GoTop()
        Dim mRecs As Object = 0
        While sx_Eof = 0
            sVend.AddRow()
            ' mRecs is the row index and is kept in step with AddRow, so each record lands in the
            ' row just added.
            sVend.ItemText(mRecs, 0) = sx_GetString("A_CODE")
            sVend.ItemText(mRecs, 1) = sx_GetString("A_NAME")
            mRecs = mRecs + 1
            sx_Skip(1)
        End While
        sx_Close()
        '' Inicialização de alguns campos
        sDate.Text = Today
        sFollowUpDate.Text = DateAdd(DateInterval.Day, 15, Today)
        sDt1.Text = Today
        sDt2.Text = Today
        sDt3.Text = Today
        sDt4.Text = Today
        sDt5.Text = Today
        sDt6.Text = Today
        sNumber.Text = mActNumber
        ' The salesperson defaults to the value held in mOper, which Save also writes as K_OPER.
        sVend.EditText = mOper
        sDate.Text = Today
        sFollowUpDate.Text = DateAdd(DateInterval.Day, 15, Today)
        sStat.EditText = "A"
        sFollowUpInd.Checked = True
        ' The campaign field starts filled, so the first Save check passes unless the user clears
        ' it.
        sCampanha.Text = "99999999"
        sCliCode.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The three checks run in order and stop at the first empty field. Nothing is written to
        ' PCFMKT until all of them pass.
        If Trim(sCampanha.Text) = "" Then
            MsgBox("Nº de Campanha tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(sCampName.Text) = "" Then
            MsgBox("Nome de Campanha tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(sVend.EditText) = "" Then
            MsgBox("Código de Vendedor tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        XUSE(fPCFMKT, "RW")
        ' Appends a blank record and locks it, then fills every field before closing the table.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("K_CLIENT", sCliCode.Text)
        sx_PutString("K_NAME", sName.Text)
        sx_PutString("K_CAMPANHA", sCampanha.Text)
        sx_PutString("K_CAMP_NM", sCampName.Text)
        sx_PutString("K_NUMBER", sNumber.Text)
        sx_PutString("K_TYPE_ACT", sTypeAct.EditText)
        ' K_DATE, K_PEDE_DT, K_ENTRY_DT and K_STAT_DT all take the same activity date from sDate.
        sx_PutDateString("K_DATE", sDate.Text)
        sx_PutDateString("K_PEDE_DT", sDate.Text)
        sx_PutDateString("K_ENTRY_DT", sDate.Text)
        sx_PutString("K_DESCR", sDescr.Text)
        sx_PutString("K_CONTACT", sContact.Text)
        sx_PutString("K_STATUS", sStat.EditText)
        sx_PutDateString("K_STAT_DT", sDate.Text)
        sx_PutDateString("K_FOLLOW", sFollowUpDate.Text)
        ' The follow-up flag is stored as S or N.
        If sFollowUpInd.Checked Then
            sx_PutString("K_FLUP_IND", "S")
        Else
            sx_PutString("K_FLUP_IND", "N")
        End If
        sx_PutString("K_VEND", sVend.EditText)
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
        ' Disabling Save after the append stops a second click from adding another record with the
        ' same number.
        btnSave.Enabled = False
        MsgBox("Adicionou a Actividade nº " & sNumber.Text)
        ' The notes are saved under type K and the activity number, and only after the PCFMKT
        ' record is closed.
        xSaveNotes("K", sNumber.Text, Trim(sNotes.Text))
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo())
        ' The counter is reread here rather than taken from the form, so a number reserved by
        ' another form since Load is detected.
        Dim mX = sx_GetString("R_ACTIVNUM")
        Dim mY = CInt(Mid(mX, 4, 5))
        ' Steps the counter back by exactly one. For example, ACT00042 gives 100041, which becomes
        ' ACT00041, only while the counter still holds the number this form reserved.
        Dim mNumber = Mid(mX, 1, 3) & Mid(100000 + mY - 1, 2, 5)
        If Trim(mX) = Trim(sNumber.Text) Then
            sx_PutString("R_ACTIVNUM", mNumber)
        End If
        sx_Close()
        ' The form is disposed whether or not the counter was changed.
        Me.Dispose()
    End Sub

    ' Carrega a Combo dos Tipos de Actividades
    Public Function xLoadTiposActividade()
        ' Seeks the first row of table K in the PCFTAB1 order and reads rows until the table code
        ' changes or the file ends, so only activity types are listed.
        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        Dim mSearch = 8
        sx_GoTop()
        sx_Seek("K")
        Dim mCount As Object
        Dim mRecs As Object = 0
        ' Clearing the list first lets this be called again after the table editor closes without
        ' duplicating rows.
        sTypeAct.Clear()
        While sx_GetString("T_TABELA") = "K" And sx_Eof = 0
            sTypeAct.AddRow()
            sTypeAct.ItemText(mRecs, 0) = sx_GetString("T_CODE")
            sTypeAct.ItemText(mRecs, 1) = sx_GetString("T_DESCR")
            mRecs = mRecs + 1
            sx_Skip(1)
        End While
        sx_Close()
    End Function

    Private Sub sCliCode_AfterCloseUp1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCliCode.AfterCloseUp
        Dim mSelect = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The first eight characters of the chosen item are taken as the client code. The combo
        ' text is later replaced by that code alone.
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(mSelect)
        sx_Seek(mCliCode)
        If sx_Eof = 0 Then
            mCliName = sx_GetString("C_NAME")
        Else
            ' An unknown code shows ??? as the name instead of stopping.
            mCliName = "???"
        End If
        sx_Close()
        ' Contacts are loaded before the combo text is cut down to the code. Both read the same
        ' first eight characters, so they find the same client.
        xGetContactos()
        sCliCode.Text = mCliCode
        sName.Text = mCliName
        sName.Refresh()
        sTypeAct.Focus()
    End Sub

    Private Sub btnTabTipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTabTipos.Click
        ' mTabela tells the table editor which table to edit, so it must be set before ShowDialog.
        ' The types are reloaded afterwards so any edits show at once.
        mTabela = "K"
        Dim oTab As New PCFTAB_Tabelas
        oTab.ShowDialog()
        xLoadTiposActividade()
    End Sub

    Public Function xGetContactos()
        ' Fills the four contact slots from the client record. A missing client shows an error and
        ' leaves the slots unchanged.
        Dim mSelect = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(mSelect)
        sx_Seek(mCliCode)
        If sx_Eof = 0 Then
            sNome1.Text = sx_GetString("C_CONTACT")      'contacto1
            ' Slot 1 keeps its email in C_PHONE3, whereas slots 2 to 4 use C_EMAIL1 to C_EMAIL3.
            ' btn1 writes back to that same field.
            sEmail1.Text = sx_GetString("C_PHONE3")      'email1
            sDept1.Text = sx_GetString("C_DEPT")         'departamento1
            sPhone1.Text = sx_GetString("C_PHONE1")      'telefone1
            sMobile1.Text = sx_GetString("C_PHONE4")    'movel1
            sNome2.Text = sx_GetString("C_CONTACT1")     'contacto2
            sEmail2.Text = sx_GetString("C_EMAIL1")      'email2
            sDept2.Text = sx_GetString("C_DEPT1")        'departamento2
            sPhone2.Text = sx_GetString("C_TEL1")        'telefone2
            sMobile2.Text = sx_GetString("C_TELMOV1")    'movel2
            sNome3.Text = sx_GetString("C_CONTACT2")     'contacto3
            sEmail3.Text = sx_GetString("C_EMAIL2")      'email3
            sDept3.Text = sx_GetString("C_DEPT2")        'departamento3 
            sPhone3.Text = sx_GetString("C_TEL2")        'telefone3
            sMobile3.Text = sx_GetString("C_TELMOV2")      'movel3
            sNome4.Text = sx_GetString("C_CONTACT3")     'contacto4
            sEmail4.Text = sx_GetString("C_EMAIL3")      'email4
            sDept4.Text = sx_GetString("C_DEPT3")        'departamento4
            sPhone4.Text = sx_GetString("C_TEL3")        'telefone4
            sMobile4.Text = sx_GetString("C_TELMOV3")       'movel4
        Else
            MsgBox("Erro: não encontra Cliente", MsgBoxStyle.Critical)
        End If
        sx_Close()
    End Function

    Private Sub btn1_ClickEvent(sender As System.Object, e As System.EventArgs)
        ' Copies slot 1 into the activity's contact fields. It then writes the slot's values,
        ' which the user may have edited, back to the client record, opened read-write and
        ' committed.
        sContact.Text = sNome1.Text
        sPhone.Text = sPhone1.Text
        sEmail.Text = sEmail1.Text
        Dim mSelect = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(mSelect)
        sx_Seek(mCliCode)
        If sx_Eof = 0 Then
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
    ''' Works the same way as the slot 1 handler, but for slot 2, using the C_CONTACT1 to C_TELMOV1
    ''' fields.
    ''' </summary>
    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs)
        sContact.Text = sNome2.Text
        sPhone.Text = sPhone2.Text
        sEmail.Text = sEmail2.Text
        Dim mSelect = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(mSelect)
        sx_Seek(mCliCode)
        If sx_Eof = 0 Then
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
    ''' Works the same way for slot 3, using the fields ending in 2.
    ''' </summary>
    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs)
        sContact.Text = sNome3.Text
        sPhone.Text = sPhone3.Text
        sEmail.Text = sEmail3.Text
        Dim mSelect = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(mSelect)
        sx_Seek(mCliCode)
        If sx_Eof = 0 Then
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
    ''' Works the same way for slot 4, using the fields ending in 3.
    ''' </summary>
    Private Sub btn4_ClickEvent(sender As System.Object, e As System.EventArgs)
        sContact.Text = sNome4.Text
        sPhone.Text = sPhone4.Text
        sEmail.Text = sEmail4.Text
        Dim mSelect = XUSE(fNORVALIA, "RW")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mCliCode = Mid(sCliCode.Text, 1, 8)
        sx_Select(mSelect)
        sx_Seek(mCliCode)
        If sx_Eof = 0 Then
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


End Class
