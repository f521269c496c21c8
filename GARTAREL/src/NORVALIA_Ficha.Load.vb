' Shows one customer record from the NORVALIA file on a form, read-only at first, and lets the
' user page through customers and switch the form into edit mode. On load, five lookup lists
' (department, type, region, seller, payment method) are filled from their own tables. Then the
' customer at record number mPointerP2 is copied into the controls, and xProtect locks them. The
' Previous and Next buttons move mPointerP2 and repeat that load-and-lock step. The Edit button
' calls xOpenEdit, which unlocks most fields unless the status kept in mCliStatus is "C".
Imports Apollo
Imports Infragistics.Win
Partial Public Class NORVALIA_Ficha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The five lookup blocks follow one pattern: open the table shared, set the two column
    ''' captions, size the list to the record count, then copy code and name from each record. Each
    ''' table is closed before the next one opens, so at most one of them is open at a time. The
    ''' lists are filled before the customer is loaded, so the lookups are already populated when
    ''' the customer's codes go into their EditText.
    ''' </summary>
    Private Sub NORVALIA_Ficha_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' i is late-bound. It counts the rows added so far, so it is always the index of the row
        ' AddRow has just appended. With three departments, the rows written are 0, 1 and 2.
        Dim i, mRecCount As Object

        set_prompts(mLang)
        DranovikX.XUSE(fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod" & ";" & "Dept"
        mRecCount = ApolloAPI.sx_RecCount
        ' MaxVisible takes the table's record count. With 12 department records, it is set to 12.
        sDept.MaxVisible = mRecCount
        ApolloAPI.sx_GoTop()
        i = 0
        ' The loop starts at the first record and advances one record per pass until end-of-file.
        ' An empty table adds no rows.
        Do Until ApolloAPI.sx_Eof
            sDept.AddRow()
            sDept.set_ItemText(i, 0, ApolloAPI.sx_GetString("A_CODE"))
            sDept.set_ItemText(i, 1, ApolloAPI.sx_GetString("A_NAME"))
            i = i + 1
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()

        DranovikX.XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod" & ";" & "Tipo"
        mRecCount = ApolloAPI.sx_RecCount
        sType.MaxVisible = mRecCount
        ApolloAPI.sx_GoTop()
        i = 0
        Do Until ApolloAPI.sx_Eof
            sType.AddRow()
            sType.set_ItemText(i, 0, ApolloAPI.sx_GetString("T_CODE"))
            sType.set_ItemText(i, 1, ApolloAPI.sx_GetString("T_NAME"))
            i = i + 1
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()

        DranovikX.XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod" & ";" & "Região"
        mRecCount = ApolloAPI.sx_RecCount
        sRegion.MaxVisible = mRecCount
        ApolloAPI.sx_GoTop()
        i = 0
        Do Until ApolloAPI.sx_Eof
            sRegion.AddRow()
            sRegion.set_ItemText(i, 0, ApolloAPI.sx_GetString("R_CODE"))
            sRegion.set_ItemText(i, 1, ApolloAPI.sx_GetString("R_NAME"))
            i = i + 1
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()


        ' The seller table is read with the same field names, A_CODE and A_NAME, as the department
        ' table.
        DranovikX.XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod" & ";" & "Vendedor"
        mRecCount = ApolloAPI.sx_RecCount
        sVend.MaxVisible = mRecCount
        ApolloAPI.sx_GoTop()
        i = 0
        Do Until ApolloAPI.sx_Eof
            sVend.AddRow()
            sVend.set_ItemText(i, 0, ApolloAPI.sx_GetString("A_CODE"))
            sVend.set_ItemText(i, 1, ApolloAPI.sx_GetString("A_NAME"))
            i = i + 1
            ApolloAPI.sx_Skip(1)
        Loop
        ApolloAPI.sx_Close()


        DranovikX.XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod" & ";" & "Método"
        ' The record count goes straight to MaxVisible here, without passing through mRecCount.
        sMethod.MaxVisible = ApolloAPI.sx_RecCount
        ApolloAPI.sx_GoTop()
        i = 0
        Do Until ApolloAPI.sx_Eof
            sMethod.AddRow()
            sMethod.set_ItemText(i, 0, ApolloAPI.sx_GetString("C_CODE"))
            sMethod.set_ItemText(i, 1, ApolloAPI.sx_GetString("C_NAME"))
            i = i + 1
            ApolloAPI.sx_Skip(1)
        Loop

        ApolloAPI.sx_Close()
        ' The customer is loaded only after the lookup tables are closed. Then the form starts in
        ' view mode: fields locked, Edit shown, Save hidden.
        xLoadClientDataToScreen(mPointerP2)
        xProtect()
        btnEdita.Visible = True
        btnSave.Visible = False
        ' On small screens the form is maximized.
        If mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it. Nothing entered on it is saved here.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The parameter mPointerP2 is a physical record number and is used with sx_Go, so the result
    ''' does not depend on any index order. zCliCode and mCliStatus are not local, so their values
    ''' outlive this call: btnEdita_Click reads mCliStatus, and zCliCode is passed on to the notes
    ''' lookup below.
    ''' </summary>
    Public Function xLoadClientDataToScreen(ByVal mPointerP2)
        Dim zCliNm

        DranovikX.XUSE(fNORVALIA, "SHARE")
        ApolloAPI.sx_Go(mPointerP2)
        zCliCode = ApolloAPI.sx_GetString("C_CLIENT")
        zCliNm = ApolloAPI.sx_GetString("C_NAME")
        ' The panel header joins the trimmed code and name. Code "0042  " with name "Silva "
        ' becomes "Cliente 0042-Silva".
        NicePanel3.HeaderText = "Cliente " & Trim(zCliCode) & "-" & Trim(zCliNm)
        sCliCode.Text = ApolloAPI.sx_GetString("C_CLIENT")
        sCliNm.Text = ApolloAPI.sx_GetString("C_NAME")
        sContact.Text = ApolloAPI.sx_GetString("C_CONTACT")
        sSin.Text = ApolloAPI.sx_GetString("C_SIN")
        sAddr1.Text = ApolloAPI.sx_GetString("C_ADDR_1")
        sAddr2.Text = ApolloAPI.sx_GetString("C_ADDR_2")
        sCity.Text = ApolloAPI.sx_GetString("C_CITY")
        sPostal.Text = ApolloAPI.sx_GetString("C_POSTAL")
        sPtlNm.Text = ApolloAPI.sx_GetString("C_PTL_NM")
        sCountry.Text = ApolloAPI.sx_GetString("C_COUNTRY")
        sPhone.Text = ApolloAPI.sx_GetString("C_PHONE1")
        sFax.Text = ApolloAPI.sx_GetString("C_PHONE2")
        sEmail.Text = ApolloAPI.sx_GetString("C_PHONE3")
        mCliStatus = ApolloAPI.sx_GetString("C_STATUS")
        ' Only "A" selects option 0. Every other status, including "C" and blank, selects option
        ' 1.
        If ApolloAPI.sx_GetString("C_STATUS") = "A" Then
            sStatus.CheckedIndex = 0
        Else
            sStatus.CheckedIndex = 1
        End If
        sEntryDt.Text = xx_GetDateString("C_ADDED")
        sType.EditText = ApolloAPI.sx_GetString("C_TYPE")
        sClass.Text = ApolloAPI.sx_GetString("C_CLASS")
        sRegion.EditText = ApolloAPI.sx_GetString("C_REGION")
        sDept.EditText = ApolloAPI.sx_GetString("C_DPT")

        sNivel.Text = ApolloAPI.sx_GetString("C_NIVEL")
        sGrupo.Text = ApolloAPI.sx_GetString("C_GRUPO")
        sConta.Text = ApolloAPI.sx_GetString("C_CCNUM")
        sVend.EditText = ApolloAPI.sx_GetString("C_VEND")
        ' The integer day count reaches the text box as plain digits. For example, 30 becomes
        ' "30".
        sPrazo.Text = CInt(ApolloAPI.sx_GetInteger("C_DAYS_PP"))
        sPrazo2.Text = CInt(ApolloAPI.sx_GetInteger("C_DAYS_PP2"))
        sMethod.EditText = ApolloAPI.sx_GetString("C_METHOD")
        ' The "#0.0" format always shows one decimal: 2.5 gives "2.5", and 0 gives "0.0".
        sDesct.Text = Format((ApolloAPI.sx_GetDouble("C_DESCT_PP")), "#0.0")
        sNumCred.Text = ApolloAPI.sx_GetString("C_CCNUM")
        sNumCred2.Text = ApolloAPI.sx_GetString("C_CCNUM2")
        sPlafond.Text = Format((ApolloAPI.sx_GetDouble("C_PLAFOND")), "##,###,##0.00")
        sPlafInt.Text = Format((ApolloAPI.sx_GetDouble("C_PLAF_INT")), "##,###,##0.00")
        ' The total is the sum of the two stored limits, not a stored field. With 1500 and 250.5
        ' it shows "1,750.50" in a culture that groups with commas.
        sPlafTot.Text = Format((ApolloAPI.sx_GetDouble("C_PLAFOND") + ApolloAPI.sx_GetDouble("C_PLAF_INT")), "##,###,##0.00")
        sPlafond2.Text = Format((ApolloAPI.sx_GetDouble("C_PLAFOND2")), "##,###,##0.00")
        sPlafInt2.Text = Format((ApolloAPI.sx_GetDouble("C_PLAF_IN2")), "##,###,##0.00")
        sPlafTot2.Text = Format((ApolloAPI.sx_GetDouble("C_PLAFOND2") + ApolloAPI.sx_GetDouble("C_PLAF_IN2")), "##,###,##0.00")
        sObs.Text = ApolloAPI.sx_GetString("C_WARN")
        ' The first contact row reuses the main contact, phone and C_PHONE3 fields. Rows 2 to 4
        ' below read their own numbered fields.
        sNome1.Text = ApolloAPI.sx_GetString("C_CONTACT")
        sEmail1.Text = ApolloAPI.sx_GetString("C_PHONE3")
        sDept1.Text = ApolloAPI.sx_GetString("C_DEPT")
        sPhone1.Text = ApolloAPI.sx_GetString("C_PHONE1")
        sMobile1.Text = ApolloAPI.sx_GetString("C_PHONE4")

        sNome2.Text = ApolloAPI.sx_GetString("C_CONTACT1")
        sEmail2.Text = ApolloAPI.sx_GetString("C_EMAIL1")
        sDept2.Text = ApolloAPI.sx_GetString("C_DEPT1")
        sPhone2.Text = ApolloAPI.sx_GetString("C_TEL1")
        sMobile2.Text = ApolloAPI.sx_GetString("C_TELMOV1")

        sNome3.Text = ApolloAPI.sx_GetString("C_CONTACT2")
        sEmail3.Text = ApolloAPI.sx_GetString("C_EMAIL2")
        sDept3.Text = ApolloAPI.sx_GetString("C_DEPT2")
        sPhone3.Text = ApolloAPI.sx_GetString("C_TEL2")
        sMobile3.Text = ApolloAPI.sx_GetString("C_TELMOV2")

        sNome4.Text = ApolloAPI.sx_GetString("C_CONTACT3")
        sEmail4.Text = ApolloAPI.sx_GetString("C_EMAIL3")
        sDept4.Text = ApolloAPI.sx_GetString("C_DEPT3")
        sPhone4.Text = ApolloAPI.sx_GetString("C_TEL3")
        sMobile4.Text = ApolloAPI.sx_GetString("C_TELMOV3")
        ' The customer file is closed before the notes are fetched, so the notes call runs with
        ' that file closed.
        ApolloAPI.sx_Close()

        DranovikX.xGetNotes("C", zCliCode)
        ' sNotes gets whatever mNotesText holds once xGetNotes has been called with the customer
        ' code.
        sNotes.Text = mNotesText
        WebBrowser1.Navigate("about:blank")
        sCliNm.Focus()
    End Function


    ''' <summary>
    ''' Steps to the previous customer in the order chosen by mSeqP. 1 to 3 pick index tags NORVALIA1
    ''' to NORVALIA3. Any other value leaves the file in the order it opened with.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click


        DranovikX.XUSE(fNORVALIA, "SHARE")

        Select Case mSeqP
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA3"))
        End Select

        ' The walk starts from the customer currently shown and steps back one record in the order
        ' just chosen.
        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(-1)
        ' At the start of the file, mPointerP2 is left as it was, so the same customer stays on
        ' screen.
        If ApolloAPI.sx_Bof Then
            ApolloAPI.sx_Close()
            MsgBox("Início do Ficheiro", vbInformation)
            Exit Sub
        End If
        ' The record number must be read before the close, because the reload reopens the file and
        ' goes there by number.
        mPointerP2 = ApolloAPI.sx_RecNo()
        ApolloAPI.sx_Close()
        xLoadClientDataToScreen(mPointerP2)
        xProtect()
        btnEdita.Visible = True
        btnSave.Visible = False

    End Sub

    ''' <summary>
    ''' Steps to the next customer, using the same mSeqP tag choice as btnPrev_Click. At end-of-file
    ''' it keeps the current customer and shows a message.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click


        DranovikX.XUSE(fNORVALIA, "SHARE")

        Select Case mSeqP
            Case 1
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
            Case 2
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA2"))
            Case 3
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA3"))
        End Select

        ApolloAPI.sx_Go(mPointerP2)
        ApolloAPI.sx_Skip(1)
        ' Moving past the last record sets Eof. The file is closed before the message, and the
        ' screen is not refreshed.
        If ApolloAPI.sx_Eof Then
            ApolloAPI.sx_Close()
            MsgBox("Fim do Ficheiro", vbInformation)
            Exit Sub
        End If

        ' The new position is saved in mPointerP2, so later Prev/Next clicks start from it.
        mPointerP2 = ApolloAPI.sx_RecNo()
        ApolloAPI.sx_Close()
        xLoadClientDataToScreen(mPointerP2)
        xProtect()
        btnEdita.Visible = True
        btnSave.Visible = False

    End Sub

    ''' <summary>
    ''' Puts the form into view mode. Text boxes are made read-only through Locked, and the list
    ''' controls through Enabled. In this mode sMethod stays enabled, sObs stays editable and sNotes
    ''' stays enabled. The total, credit-number and second-limit boxes are not touched.
    ''' </summary>
    Public Function xProtect()
        sCliCode.Locked = True
        sCliNm.Locked = True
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
        sDept.Enabled = False
        sNivel.Locked = True
        sGrupo.Locked = True
        sConta.Locked = True
        sVend.Enabled = False
        sPrazo.Locked = True
        sPrazo2.Locked = True
        sMethod.Enabled = True
        sDesct.Locked = True
        sPlafond.Locked = True
        sPlafInt.Locked = True
        sObs.Locked = False
        sNotes.Enabled = True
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
    ''' Switches to edit mode, mostly by reversing xProtect. sCliCode and sSin stay locked. sObs is
    ''' locked and sNotes disabled while editing. The first contact's name, email, phone and mobile
    ''' are not touched here, so they keep the locked state xProtect gave them. Only sDept1 in that
    ''' row opens.
    ''' </summary>
    Public Function xOpenEdit()

        sCliCode.Locked = True
        sCliNm.Locked = False
        sContact.Locked = False
        sSin.Locked = True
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
        sDept.Enabled = True
        sNivel.Locked = False
        sGrupo.Locked = False
        sConta.Locked = False

        sVend.Enabled = True
        sPrazo.Locked = False
        sPrazo2.Locked = False
        sMethod.Enabled = True
        sDesct.Locked = False
        sPlafond.Locked = False
        sPlafInt.Locked = False
        sObs.Locked = True
        sNotes.Enabled = False

        sDept1.Locked = False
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
        ' Focus goes to the customer name, the first editable field.
        sCliNm.Focus()


    End Function

    Private Sub btnEdita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdita.Click

        ' mCliStatus holds the status read by the last customer load. A "C" customer cannot enter
        ' edit mode, and the buttons stay as they are.
        If mCliStatus = "C" Then
            MsgBox("Cliente Fechado. Não pode ser editado", vbExclamation)
            Exit Sub
        End If
        ' Save and Edit swap visibility, so only one of them shows at a time. xProtect and the
        ' navigation handlers swap them back.
        btnSave.Visible = True
        btnEdita.Visible = False
        xOpenEdit()


    End Sub

End Class
