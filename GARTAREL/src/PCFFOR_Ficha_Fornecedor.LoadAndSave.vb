' Shows one supplier record from the fPCFFOR table in a form, read-only at first, and lets the
' user step through records, unlock the fields and write them back. On load, four lookup grids are
' filled from their own tables, then xLoadSupplierDataToScreen fills every box from the record at
' mPointerP2 and xProtect locks them. Previous and Next move mPointerP2 in the index order picked
' by mSeqP and reload the screen. Edit calls xOpenEdit, and Save validates the boxes, writes the
' record under a lock, stores the notes if they changed and locks the form again. Each handler
' opens a table with XUSE, works on it through sx_ calls and closes it before another table is
' opened.
Imports Apollo.ApolloAPI
Partial Public Class PCFFOR_Ficha_Fornecedor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. Each lookup grid gets its header captions, a visible-row
    ''' count equal to the table's record count, and one row per record, read from the top until
    ''' sx_Eof() turns non-zero. An empty table leaves its grid with no rows. The supplier record is
    ''' loaded only after all four lookup tables are closed, and the form ends in view mode with
    ''' Edit shown and Save hidden.
    ''' </summary>
    Private Sub PCFFOR_Ficha_Fornecedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        set_prompts(mLang)

        Call XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        sType.MaxVisible = sx_RecCount()
        Call sx_GoTop()

        ' i is the index of the row just added by AddRow, so ItemText(i, …) writes into that new
        ' row: column 0 gets the code and column 1 the name.
        Dim i As Integer = 0
        Do While sx_Eof() = 0
            sType.AddRow()

            sType.ItemText(i, 0) = sx_GetString("T_CODE")
            sType.ItemText(i, 1) = sx_GetString("T_NAME")

            i += 1
            Call sx_Skip(1)

        Loop

        ' Closed before the next XUSE; every table in this form is opened and closed as a pair.
        Call sx_Close()

        Call XUSE(fPCFREG, "SHARE")

        sRegion.AllHeaderCaptions = "Cod;Região"

        sRegion.MaxVisible = sx_RecCount()
        Call sx_GoTop()

        ' Reset because row indexes start again at 0 in each grid.
        i = 0
        Do While sx_Eof() = 0

            sRegion.AddRow()

            sRegion.ItemText(i, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(i, 1) = sx_GetString("R_NAME")

            i += 1
            Call sx_Skip(1)

        Loop
        Call sx_Close()

        Call XUSE(fPCFVEN, "SHARE")

        sVend.AllHeaderCaptions = "Cod;Vendedor"

        sVend.MaxVisible = sx_RecCount()
        Call sx_GoTop()
        i = 0
        Do While sx_Eof() = 0

            sVend.AddRow()

            sVend.ItemText(i, 0) = sx_GetString("A_CODE")
            sVend.ItemText(i, 1) = sx_GetString("A_NAME")

            i += 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        Call XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Método"

        sMethod.MaxVisible = sx_RecCount()
        Call sx_GoTop()

        i = 0
        Do While sx_Eof() = 0

            sMethod.AddRow()

            sMethod.ItemText(i, 0) = sx_GetString("C_CODE")
            sMethod.ItemText(i, 1) = sx_GetString("C_NAME")

            i += 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()


        ' mPointerP2 is a record number (Previous and Next set it from sx_RecNo), so this shows
        ' the record at that position.
        Call xLoadSupplierDataToScreen(mPointerP2)

        Call xProtect()

        btnEdita.Visible = True
        btnSave.Visible = False

        ' small screen management
        If mSmallScreen = True Then WindowState = FormWindowState.Maximized

    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click

        ' Closes the form without writing anything; edits that were not saved are lost.
        Dispose()

    End Sub
    ''' <summary>
    ''' Fills every box on the form from the supplier record numbered mPointerP2 and keeps its code
    ''' in zFornCode. Both the notes load here and the notes save in btnSave_Click use zFornCode as
    ''' their key. No value is returned, and callers ignore the result.
    ''' </summary>
    Public Function xLoadSupplierDataToScreen(ByVal mPointerP2 As Object)

        Call XUSE(fPCFFOR, "SHARE")

        Call sx_Go(mPointerP2)

        zFornCode = sx_GetString("F_SUPPLIER")

        Dim zFornNm = sx_GetString("F_NAME")

        ' Both parts are trimmed so padding in the stored fields does not show: code "A1  " and
        ' name "Loja " give "Fornecedor A1-Loja".
        lblFormTitle.Text = "Fornecedor " & Trim(zFornCode) & "-" & Trim(zFornNm)

        sFornCode.Text = sx_GetString("F_SUPPLIER")
        sFornNm.Text = sx_GetString("F_NAME")
        sContact.Text = sx_GetString("F_CONTACT")
        sSin.Text = sx_GetString("F_SIN")
        sAddr1.Text = sx_GetString("F_ADDR_1")
        sAddr2.Text = sx_GetString("F_ADDR_2")
        sCity.Text = sx_GetString("F_CITY")
        sPostal.Text = sx_GetString("F_POSTAL")
        sPtlNm.Text = sx_GetString("F_PTL_NM")
        sCountry.Text = sx_GetString("F_COUNTRY")
        sPhone.Text = sx_GetString("F_PHONE1")
        sFax.Text = sx_GetString("F_PHONE2")
        sEmail.Text = sx_GetString("F_PHONE3")

        Dim zAux = sx_GetString("F_STATUS")
        ' Only "A" selects the first option; any other code, such as "C" or "X", selects the
        ' second.
        If sx_GetString("F_STATUS") = "A" Then
            sStatus.CheckedIndex = 0
        Else
            sStatus.CheckedIndex = 1
        End If

        sEntryDt.Text = xx_GetDateString("F_ADDED")
        sType.Text = sx_GetString("F_TYPE")
        sClass.Text = sx_GetString("F_CLASS")
        sRegion.Text = sx_GetString("F_REGION")
        sNivel.Text = sx_GetString("F_NIVEL")
        sGrupo.Text = sx_GetString("F_GRUPO")
        sConta.Text = sx_GetString("F_CCNUM")
        sVend.EditText = sx_GetString("F_VEND")
        sPrazo.Text = sx_GetInteger("F_DAYS_PP")
        sMethod.EditText = sx_GetString("F_METHOD")
        ' Shown with one decimal: 5 becomes "5.0" and 12.34 becomes "12.3".
        sDesct.Text = Format(sx_GetDouble("F_DESCT_PP"), "#0.0")
        sObs.Text = sx_GetString("F_WARN")

        ' Contact 1 reads the same F_CONTACT, F_PHONE3 and F_PHONE1 fields as the header boxes
        ' above. This is why btnSave_Click reconciles the two copies before writing.
        sNome1.Text = sx_GetString("F_CONTACT")
        sEmail1.Text = sx_GetString("F_PHONE3")
        sDept1.Text = sx_GetString("F_DEPT")
        sPhone1.Text = sx_GetString("F_PHONE1")
        sMobile1.Text = sx_GetString("F_PHONE4")

        sNome2.Text = sx_GetString("F_CONTACT1")
        sEmail2.Text = sx_GetString("F_EMAIL1")
        sDept2.Text = sx_GetString("F_DEPT1")
        sPhone2.Text = sx_GetString("F_TEL1")
        sMobile2.Text = sx_GetString("F_TELMOV1")

        sNome3.Text = sx_GetString("F_CONTACT2")
        sEmail3.Text = sx_GetString("F_EMAIL2")
        sDept3.Text = sx_GetString("F_DEPT2")
        sPhone3.Text = sx_GetString("F_TEL2")
        sMobile3.Text = sx_GetString("F_TELMOV2")

        sNome4.Text = sx_GetString("F_CONTACT3")
        sEmail4.Text = sx_GetString("F_EMAIL3")
        sDept4.Text = sx_GetString("F_DEPT3")
        sPhone4.Text = sx_GetString("F_TEL3")
        sMobile4.Text = sx_GetString("F_TELMOV3")

        ' The table is closed before xGetNotes runs. The notes are looked up by the type letter
        ' "F" and zFornCode, and their text is then taken from mNotesText.
        Call sx_Close()

        Call xGetNotes("F", zFornCode)

        sNotes.Text = mNotesText

        sFornNm.Focus()


    End Function

    ''' <summary>
    ''' Moves to the previous supplier in the index order chosen by mSeqP: 1, 2 or 3 selects
    ''' PCFFOR1, PCFFOR2 or PCFFOR3, and any other value leaves the order as XUSE set it. Edits that
    ''' were not saved are dropped by the reload, and the form returns to view mode.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click

        Call XUSE(fPCFFOR, "SHARE")

        Select Case mSeqP

            Case 1
                Call sx_SetOrder(sx_TagArea("PCFFOR1"))

            Case 2
                Call sx_SetOrder(sx_TagArea("PCFFOR2"))

            Case 3
                Call sx_SetOrder(sx_TagArea("PCFFOR3"))

        End Select

        ' The order is set before positioning, so the skip that follows moves one place in that
        ' order.
        Call sx_Go(mPointerP2)

        Call sx_Skip(-1)

        ' At the first record the skip reaches the start. The table is closed, a message is shown,
        ' and mPointerP2 and the screen stay as they were.
        If sx_Bof() Then
            Call sx_Close()

            MsgBox("Início do Ficheiro", vbInformation)
            Exit Sub
        End If

        ' Kept as the current record for later loads, edits and saves.
        mPointerP2 = sx_RecNo()

        Call sx_Close()

        Call xLoadSupplierDataToScreen(mPointerP2)

        Call xProtect()

        btnEdita.Visible = True
        btnSave.Visible = False
    End Sub

    ''' <summary>
    ''' Works like btnPrev_Click but moves one record forward; past the last record it shows the
    ''' end-of-file message and changes nothing.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        Call XUSE(fPCFFOR, "SHARE")

        Select Case mSeqP
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFFOR1"))

            Case 2
                Call sx_SetOrder(sx_TagArea("PCFFOR2"))

            Case 3
                Call sx_SetOrder(sx_TagArea("PCFFOR3"))

        End Select

        Call sx_Go(mPointerP2)

        Call sx_Skip(1)

        If sx_Eof() Then
            Call sx_Close()

            MsgBox("Fim do Ficheiro", vbInformation)
            Exit Sub
        End If

        mPointerP2 = sx_RecNo()

        Call sx_Close()

        Call xLoadSupplierDataToScreen(mPointerP2)

        Call xProtect()

        btnEdita.Visible = True
        btnSave.Visible = False
    End Sub

    ''' <summary>
    ''' Puts the form into view mode. Text boxes are locked, while the status, type, region, vendor
    ''' and method selectors are disabled. Callers pair it with showing Edit and hiding Save.
    ''' </summary>
    Public Function xProtect()

        sFornCode.Locked = True
        sFornNm.Locked = True
        sContact.Locked = True
        sSin.Locked = True
        sAddr1.Locked = True
        sAddr2.Locked = True
        sCity.Locked = True
        sPostal.Locked = True
        sPtlNm.Locked = True
        sCountry.Locked = True
        sPhone.Locked = True
        sFax.Locked = True
        sEmail.Locked = True
        sStatus.Enabled = False
        sEntryDt.Locked = True
        sType.Enabled = False
        sClass.Locked = True
        sRegion.Enabled = False
        sNivel.Locked = True
        sGrupo.Locked = True
        sConta.Locked = True
        sVend.Enabled = False
        sPrazo.Locked = True
        sMethod.Enabled = False
        sDesct.Locked = True
        sObs.Locked = True
        sNotes.Locked = True

        sNome1.Locked = True
        sEmail1.Locked = True
        sDept1.Locked = True
        sPhone1.Locked = True
        sMobile1.Locked = True

        sNome2.Locked = True
        sEmail2.Locked = True
        sDept2.Locked = True
        sPhone2.Locked = True
        sMobile2.Locked = True

        sNome3.Locked = True
        sEmail3.Locked = True
        sDept3.Locked = True
        sPhone3.Locked = True
        sMobile3.Locked = True

        sNome4.Locked = True
        sEmail4.Locked = True
        sDept4.Locked = True
        sPhone4.Locked = True
        sMobile4.Locked = True

    End Function
    ''' <summary>
    ''' Puts the form into edit mode, the mirror of xProtect, except that sFornCode stays locked.
    ''' The supplier code is never changed here, and btnSave_Click never writes F_SUPPLIER.
    ''' </summary>
    Public Function xOpenEdit()

        sFornCode.Locked = True
        sFornNm.Locked = False
        sContact.Locked = False
        sSin.Locked = False
        sAddr1.Locked = False
        sAddr2.Locked = False
        sCity.Locked = False
        sPostal.Locked = False
        sPtlNm.Locked = False
        sCountry.Locked = False
        sPhone.Locked = False
        sFax.Locked = False
        sEmail.Locked = False
        sStatus.Enabled = True
        sEntryDt.Locked = False
        sType.Enabled = True
        sClass.Locked = False
        sRegion.Enabled = True
        sNivel.Locked = False
        sGrupo.Locked = False
        sConta.Locked = False
        sVend.Enabled = True
        sPrazo.Locked = False
        sMethod.Enabled = True
        sDesct.Locked = False
        sObs.Locked = False
        sNotes.Locked = False

        sNome1.Locked = False
        sEmail1.Locked = False
        sDept1.Locked = False
        sPhone1.Locked = False
        sMobile1.Locked = False

        sNome2.Locked = False
        sEmail2.Locked = False
        sDept2.Locked = False
        sPhone2.Locked = False
        sMobile2.Locked = False

        sNome3.Locked = False
        sEmail3.Locked = False
        sDept3.Locked = False
        sPhone3.Locked = False
        sMobile3.Locked = False

        sNome4.Locked = False
        sEmail4.Locked = False
        sDept4.Locked = False
        sPhone4.Locked = False
        sMobile4.Locked = False

        sFornNm.Focus()

    End Function

    ''' <summary>
    ''' Reads F_STATUS from the stored record, not from the screen, so a status that was changed but
    ''' not saved does not count. Code "C" blocks editing; btnSave_Click writes only "A" or "X", so
    ''' this form never sets "C" itself.
    ''' </summary>
    Private Sub btnEdita_Click(sender As Object, e As EventArgs) Handles btnEdita.Click

        Dim zCode As Object

        Call XUSE(fPCFFOR, "SHARE")
        Call sx_Go(mPointerP2)
        zCode = sx_GetString("F_STATUS")
        Call sx_Close()

        If zCode = "C" Then
            MsgBox("Fornecedor Fechado. Não pode ser editado", vbExclamation)
            Exit Sub
        End If

        btnSave.Visible = True
        btnEdita.Visible = False

        Call xOpenEdit()

    End Sub
    ''' <summary>
    ''' The checks below build up mMsg. If any of them fails, the messages are shown and nothing is written.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Starts empty so that messages from an earlier failed save are not shown again.
        mMsg = ""
        If Len(Trim(sFornNm.Text)) = 0 Then

            mMsg = mMsg & "Nome do Cliente tem de ser entrado" & vbCrLf
        End If

        If Len(Trim(sCountry.Text)) = 0 Then
            mMsg = mMsg & "País tem de ser entrado" & vbCrLf
        End If

        ' Spaces are checked after trimming, so leading or trailing blanks pass but an inner one
        ' fails: " 12345 " passes and "123 45" fails.
        If Len(Trim(sSin.Text)) > 0 Then

            If InStr(Trim(sSin.Text), Space(1)) > 0 Then
                mMsg = mMsg & "Nº de Contribuinte não pode conter espaços" & vbCrLf
            End If
        End If

        ' An empty box fails this check too, since IsNumeric returns False for an empty string.
        If Not IsNumeric(sPrazo.Text) Then
            mMsg = mMsg & "Prazo tem de ser numérico" & vbCrLf
        End If

        If Len(mMsg) > 0 Then
            MsgBox(mMsg, vbExclamation)
            Exit Sub
        End If

        ' Opened for writing only after all checks pass, so a failed validation leaves the table
        ' untouched.
        Call XUSE(fPCFFOR, "RW")

        Call sx_Go(mPointerP2)

        ' The record is locked before it is read for the contact comparison below, and it stays
        ' locked until after the commit.
        Call sx_Rlock(sx_RecNo())

        ' The header's contact, e-mail and phone and contact 1's name, e-mail and phone are the same
        ' fields. A contact 1 box that differs from the stored value is copied into the header's box,
        ' else the header's into it, so a change made in either is the one stored.
        If Trim(sNome1.Text) <> Trim(sx_GetString("F_CONTACT")) Then sContact.Text = sNome1.Text Else sNome1.Text = sContact.Text
        If Trim(sEmail1.Text) <> Trim(sx_GetString("F_PHONE3")) Then sEmail.Text = sEmail1.Text Else sEmail1.Text = sEmail.Text
        If Trim(sPhone1.Text) <> Trim(sx_GetString("F_PHONE1")) Then sPhone.Text = sPhone1.Text Else sPhone1.Text = sPhone.Text

        Call sx_PutString("F_NAME", sFornNm.Text)
        Call sx_PutString("F_CONTACT", sContact.Text)
        Call sx_PutString("F_SIN", sSin.Text)
        Call sx_PutString("F_ADDR_1", sAddr1.Text)
        Call sx_PutString("F_ADDR_2", sAddr2.Text)
        Call sx_PutString("F_CITY", sCity.Text)
        Call sx_PutString("F_POSTAL", sPostal.Text)
        Call sx_PutString("F_PTL_NM", sPtlNm.Text)
        Call sx_PutString("F_COUNTRY", sCountry.Text)
        Call sx_PutString("F_PHONE1", sPhone.Text)
        Call sx_PutString("F_PHONE2", sFax.Text)
        Call sx_PutString("F_PHONE3", sEmail.Text)

        ' Option 0 writes "A" and option 1 writes "X", even for a record that was loaded with
        ' another code.
        If sStatus.CheckedIndex = 0 Then
            Call sx_PutString("F_STATUS", "A")
        Else
            Call sx_PutString("F_STATUS", "X")
        End If

        Call sx_PutDateString("F_ADDED", sEntryDt.Text)
        Call sx_PutString("F_TYPE", sType.EditText)
        Call sx_PutString("F_CLASS", sClass.Text)
        Call sx_PutString("F_REGION", sRegion.EditText)
        Call sx_PutString("F_NIVEL", sNivel.Text)
        Call sx_PutString("F_GRUPO", sGrupo.Text)
        Call sx_PutString("F_CCNUM", sConta.Text)
        Call sx_PutString("F_VEND", sVend.EditText)
        Call sx_PutInteger("F_DAYS_PP", sPrazo.Text)
        Call sx_PutString("F_METHOD", sMethod.EditText)
        Call sx_PutDouble("F_DESCT_PP", sDesct.Text)
        Call sx_PutString("F_WARN", sObs.Text)


        ' F_CONTACT, F_PHONE3 and F_PHONE1 were already written from the header fields above.
        ' Contact 1 writes them again with the same values, made equal before the writes.
        Call sx_PutString("F_CONTACT", sNome1.Text)
        Call sx_PutString("F_PHONE3", sEmail1.Text)
        Call sx_PutString("F_DEPT", sDept1.Text)
        Call sx_PutString("F_PHONE1", sPhone1.Text)
        Call sx_PutString("F_PHONE4", sMobile1.Text)

        Call sx_PutString("F_CONTACT1", sNome2.Text)
        Call sx_PutString("F_EMAIL1", sEmail2.Text)
        Call sx_PutString("F_DEPT1", sDept2.Text)
        Call sx_PutString("F_TEL1", sPhone2.Text)
        Call sx_PutString("F_TELMOV1", sMobile2.Text)

        Call sx_PutString("F_CONTACT2", sNome3.Text)
        Call sx_PutString("F_EMAIL2", sEmail3.Text)
        Call sx_PutString("F_DEPT2", sDept3.Text)
        Call sx_PutString("F_TEL2", sPhone3.Text)
        Call sx_PutString("F_TELMOV2", sMobile3.Text)

        Call sx_PutString("F_CONTACT3", sNome4.Text)
        Call sx_PutString("F_EMAIL3", sEmail4.Text)
        Call sx_PutString("F_DEPT3", sDept4.Text)
        Call sx_PutString("F_TEL3", sPhone4.Text)
        Call sx_PutString("F_TELMOV3", sMobile4.Text)

        ' Writes F_WARN a second time, with the same sObs text as above.
        Call sx_PutString("F_WARN", sObs.Text)

        ' The record stays locked until after the commit; only then is it released and the table
        ' closed.
        Call sx_Commit()

        Call sx_Unlock(sx_RecNo())

        Call sx_Close()

        ' Notes are compared and saved trimmed, and only when they differ from mOrigNotes. They
        ' are written after the table is closed, by xSaveNotes, under the same "F" and zFornCode
        ' key used when loading.
        If mOrigNotes <> Trim(sNotes.Text) Then
            Call xSaveNotes("F", zFornCode, Trim(sNotes.Text))

        End If

        ' Returns the form to view mode with the saved values still on screen; the record is not
        ' reloaded.
        Call xProtect()

        btnEdita.Visible = True
        btnSave.Visible = False

    End Sub
End Class
