' Shows one quote header record and lets the user edit it, with its client data, totals, a
' cost/profit chart and an item grid. On load, the record at mPointer1 in fPCFORC supplies
' mCliCode, mCliName, mNumber and mStatus. Four lookup lists are then filled from fPCFVEN,
' fPCFDPT, fPCFOBR and fPCFOPE. xLoadOrcData and then xLoadClientData fill the fields, so the
' client master's address and phone values replace those read from the quote. The form opens
' locked through xProtect; the Edit button unlocks it unless the status is "C". Save writes the
' header back and copies the shared fields to the quote's item rows.
Imports GARTAREL.DranovikX
Imports GARTAREL.Dranovik1
Imports GARTAREL.Dranovik4


Partial Public Class PCFK22_OrcHdr_Mod
    Inherits Form

    Private Sub PCFK22_OrcHdr_Mod_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The grid columns are added only here, once; xLoadOrcData only clears rows, so it can run
        ' again (for example from btnPrev) without duplicating columns.
        xSetTooltips()
        dataTable2.Columns.Add("Produto")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Quant")
        dataTable2.Columns.Add("Valor")


        ' The current quote record is read only to capture the key values that every later load
        ' and save call depends on.
        XUSE(fPCFORC, "SHARE")
        sx_Go(CInt(mPointer1))
        mCliCode = sx_GetString("K_CLIENT")
        mCliName = sx_GetString("K_NAME")
        mNumber = sx_GetString("K_ORCAM")
        mStatus = sx_GetString("K_STATUS")
        sx_Close()

        NicePanel2.HeaderText = Trim(mCliCode) & " - " & Trim(mCliName)

        ' i counts the combo rows being filled, while j holds a table's record count, used to size
        ' the visible list.
        Dim i, j
        sMoeda.AllHeaderCaptions = "Moeda"
        sMoeda.MaxVisible = 2
        Dim cRows(2) As String
        cRows(0) = "EUR"
        cRows(1) = "USD"
        For k As Integer = 0 To 1
            sMoeda.AddRow()
            sMoeda.ItemText(k, 0) = cRows(k)
        Next
        ' EUR is preselected, so the exchange-rate field and its label start hidden, matching the
        ' EUR branch of sMoeda_ValueChanged.
        sMoeda.EditText = cRows(0)
        sCambio.Visible = False
        lblCambio.Visible = False

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        ' MaxVisible is set to the record count, so every vendor shows without scrolling; each
        ' row's index comes from i, which follows the order of the reading loop.
        j = sx_RecCount()
        sVend.MaxVisible = j
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(i, 0) = sx_GetString("A_CODE")
            sVend.ItemText(i, 1) = sx_GetString("A_NAME")
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        j = sx_RecCount()
        sDept.MaxVisible = j
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(i, 0) = sx_GetString("A_CODE")
            sDept.ItemText(i, 1) = sx_GetString("A_NAME")
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()


        XUSE(fPCFOBR, "SHARE")
        sObra.AllHeaderCaptions = "Cod;Nome"
        j = sx_RecCount()
        sObra.MaxVisible = 10
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            sObra.AddRow()
            sObra.ItemText(i, 0) = sx_GetString("O_OBRA")
            sObra.ItemText(i, 1) = sx_GetString("O_NAME")
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFOPE, "SHARE")
        sOper.AllHeaderCaptions = "Cod;Operador"
        j = sx_RecCount()
        sOper.MaxVisible = j
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            sOper.AddRow()
            sOper.ItemText(i, 0) = sx_GetString("O_CODE")
            sOper.ItemText(i, 1) = sx_GetString("O_NAME")
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' The exchange rate uses the application's own decimal symbol instead of the regional
        ' settings and shows 5 decimal places.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        sCambio.NumberOfDecimalDigits = 5

        ' Order matters: xLoadOrcData fills the fields from the quote first, xLoadClientData then
        ' overwrites address, phone and e-mail from the client master, and xProtect locks the
        ' result.
        xLoadOrcData()
        xLoadClientData()
        xProtect()
        btnEdita.Visible = True
        btnSave.Visible = False

        Cursor = Cursors.Default

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' If the user declines, nothing is written; the form just returns to locked view mode, and
        ' the edited values stay on screen until the next reload.
        If MsgBox("Tem a certeza que quer guardas as alterações?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            xProtect()
            btnEdita.Visible = True
            btnSave.Visible = False
            Exit Sub
        End If

        ' The record is locked before the fields are written and unlocked only after sx_Commit,
        ' and the table is closed at the end.
        XUSE(fPCFORC, "RW")
        sx_Go(CInt(mPointer1))
        sx_Rlock(sx_RecNo())
        sx_PutString("K_NAME", mCliName)
        sx_PutDateString("K_ORC_DT", sDate.Text)
        sx_PutDateString("K_PEDE_DT", sPedido.Text)
        sx_PutString("K_CONTACT", sContact.Text)
        sx_PutString("K_REF", sRef.Text)
        sx_PutDouble("K_DAYS_PP", sPrazo.Text)
        sx_PutDouble("K_VALID", sValid.Text)
        sx_PutDouble("K_PRAZOENT", sPrazoEnt.Text)
        sx_PutString("K_COMM_1", sObs1.Text)
        sx_PutString("K_COMM_2", sObs2.Text)
        sx_PutString("K_COMM_3", sObs3.Text)

        sx_PutString("K_ADDR_1", sAddr1.Text)
        sx_PutString("K_ADDR_2", sAddr2.Text)
        sx_PutString("K_CITY", sCity.Text)
        sx_PutString("K_POSTAL", sPostal.Text)
        sx_PutString("K_PTL_NM", sPtlNm.Text)
        sx_PutString("K_COUNTRY", sCountry.Text)

        sx_PutString("K_MOEDA", sMoeda.EditText)
        sx_PutDouble("K_CAMBIO", sCambio.Text)

        sx_PutDouble("K_PRAZO", sPrazo.Text)
        sx_PutString("K_VEND", sVend.EditText)
        sx_PutString("K_DEPT", sDept.EditText)
        sx_PutString("K_OBRA", sObra.EditText)
        ' These values are fixed on every save, so each save sets the status back to "A" with
        ' today as the status date.
        sx_PutString("K_TAXA", "C")
        sx_PutDouble("K_ROUND", 2)
        sx_PutString("K_STATUS", "A")
        sx_PutDateString("K_STAT_DT", Today)

        sx_PutString("K_EMAIL", LCase(sEmail.Text))
        sx_PutString("K_MOVEL", sMovel.Text)
        sx_PutString("K_PHONE", sPhone.Text)
        sx_PutString("K_FAX", sFax.Text)

        ' Unchecked is stored as a single space and checked as "S", which is the same test
        ' xLoadOrcData uses to set the checkbox again.
        If sEmailSt.Checked = False Then
            sx_PutString("K_ML_ST", Space(1))
        Else
            sx_PutString("K_ML_ST", "S")
        End If
        sx_PutDateString("K_ML_DATE", sEmailDt.Text)
        sx_PutString("K_ML_HOUR", sEmailHr.Text)
        sx_PutString("K_ML_OPER", sOper.EditText)
        sx_PutString("K_ML_EMAIL", sEmailAddr.Text)

        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        ' The date, currency, rate, vendor and obra are copied to every item of this quote, so the
        ' items stay consistent with the header.
        XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_SetDeleted(-1)
        sx_Seek(mNumber)
        ' The loop relies on the PCFITE1 order keeping a quote's items together after the seek,
        ' and it stops at the first row whose I_ORCAM differs.
        Do While sx_Eof() = 0 And sx_GetString("I_ORCAM") = mNumber
            sx_PutDateString("I_DATE", sDate.Text)
            sx_PutString("I_MOEDA", sMoeda.EditText)
            sx_PutDouble("I_CAMBIO", sCambio.Text)
            sx_PutString("I_VEND", sVend.EditText)
            sx_PutString("I_OBRA", sObra.EditText)
            sx_Skip(1)
        Loop
        sx_Close()

        ' Notes are saved only when the trimmed text differs from mOrigNotes.
        If mOrigNotes <> Trim(sNotes.Text) Then
            xSaveNotes("O", mNumber, Trim(sNotes.Text))
        End If

        xProtect()
        btnEdita.Visible = True
        btnSave.Visible = False

    End Sub

    Private Sub Toolbar1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs)

        Dim nome As Object
        Dim frm As Object

        ' "Retorna" closes the form; any other tool key goes to xToolBar1Click with this form.
        If e.Tool.Key = "Retorna" Then
            Me.Dispose()
        Else
            xToolBar1Click(nome, e.Tool.Key, frm, Me)
        End If
    End Sub

    Private Sub sMoeda_ValueChanged(sender As Object, e As EventArgs) Handles sMoeda.SelChange
        ' With EUR the rate is hidden and forced to 1; any other currency shows the rate so it can
        ' be entered.
        If sMoeda.Text = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            sCambio.Text = 1
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Uses mCliCode to find the client; when no match is found, the fields keep the values
    ''' xLoadOrcData put in them.
    ''' </summary>
    Public Function xLoadClientData()

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Found() = -1 Then
            ' A found record replaces mCliCode and mCliName with the master's values and stores
            ' its record number in mPointerP2.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            sSin.Text = sx_GetString("C_SIN")
            sAddr1.Text = sx_GetString("C_ADDR_1")
            sAddr2.Text = sx_GetString("C_ADDR_2")
            sCity.Text = sx_GetString("C_CITY")
            sPostal.Text = sx_GetString("C_POSTAL")
            sPtlNm.Text = sx_GetString("C_PTL_NM")
            sCountry.Text = sx_GetString("C_COUNTRY")
            sPhone.Text = sx_GetString("C_PHONE1")
            sFax.Text = sx_GetString("C_PHONE2")
            sEmail.Text = sx_GetString("C_PHONE3")
            sMovel.Text = sx_GetString("C_PHONE4")
            mWarning = sx_GetString("C_WARN")
            If Trim(mWarning) <> "" Then
                MsgBox(mWarning, MsgBoxStyle.Information)
            End If
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
            ' The credit limits are shown rounded to whole units with digit grouping and a euro
            ' sign; 12345.6 becomes "12,346 €" in a locale that uses commas for grouping.
            sPlafond.Text = Format(mPlafond, "###,###,##0") & " €"
            sPlafInt.Text = Format(mPlafInt, "###,###,##0") & " €"
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()
    End Function

    ''' <summary>
    ''' Expects mPointer1 and mNumber to be set already; it fills the header fields, the totals, the
    ''' chart and the item grid for that quote.
    ''' </summary>
    Public Function xLoadOrcData()
        Dim lTotal

        xCalcOrcCli(mNumber)
        XUSE(fPCFORC, "SHARE")
        sx_Go(CInt(mPointer1))

        sNumber.Text = mNumber
        sCompany.Text = mCliName
        sName.Text = mCliName
        sDate.Text = xx_GetDateString("K_ORC_DT")
        sPedido.Text = xx_GetDateString("K_PEDE_DT")
        sValid.Text = sx_GetDouble("K_VALID")
        sPrazoEnt.Text = sx_GetDouble("K_PRAZOENT")
        ' The due dates are the quote date plus a whole number of days, because Int drops
        ' fractions; a validity of 30.7 gives 30 days after the quote date.
        sValidDt.Text = DateAdd(DateInterval.Day, Int(sValid.Text), DateValue(sDate.Text))
        sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(sDate.Text))
        sContact.Text = sx_GetString("K_CONTACT")
        sEmail.Text = sx_GetString("K_EMAIL")
        sPhone.Text = sx_GetString("K_PHONE")
        sFax.Text = sx_GetString("K_FAX")
        sPrazo.Text = sx_GetDouble("K_DAYS_PP")
        sVend.EditText = sx_GetString("K_VEND")
        sDept.EditText = sx_GetString("K_DEPT")
        sObra.EditText = sx_GetString("K_OBRA")
        sRef.Text = sx_GetString("K_REF")
        sObs1.Text = sx_GetString("K_COMM_1")
        sObs2.Text = sx_GetString("K_COMM_2")
        sObs3.Text = sx_GetString("K_COMM_3")
        sCambio.Text = sx_GetDouble("K_CAMBIO")
        sMoeda.EditText = sx_GetString("K_MOEDA")
        sAddr1.Text = sx_GetString("K_ADDR_1")
        sAddr2.Text = sx_GetString("K_ADDR_2")
        sCity.Text = sx_GetString("K_CITY")
        sPostal.Text = sx_GetString("K_POSTAL")
        sPtlNm.Text = sx_GetString("K_PTL_NM")
        sCountry.Text = sx_GetString("K_COUNTRY")

        sMovel.Text = sx_GetString("K_MOVEL")

        ' Only a single space counts as not sent; any other stored value checks the box.
        If sx_GetString("K_ML_ST") = Space(1) Then
            sEmailSt.Checked = False
        Else
            sEmailSt.Checked = True
        End If

        sEmailDt.Text = xx_GetDateString("K_ML_DATE")
        sEmailHr.Text = sx_GetString("K_ML_HOUR")
        sOper.EditText = sx_GetString("K_ML_OPER")
        sEmailAddr.Text = sx_GetString("K_ML_EMAIL")

        sx_Close()

        xGetNotes("O", mNumber)
        sNotes.Text = mNotesText

        xCalcOrcCli(mNumber)

        ' The totals come from the shared values set by xCalcOrcCli for mNumber.
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"

        ' The label shows the margin before it is rounded, while the chart gets the rounded value;
        ' a margin of 23.456 becomes the points 76.54 (Custo) and 23.46 (Lucro), which sum to 100.
        mMargem = Round(mMargem, 2)

        Dim dRawData(1) As Double
        dRawData(0) = 100 - mMargem
        dRawData(1) = mMargem


        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True
        Chart1.Legends("Default").Enabled = False
        Dim serie() As String = {"Custo", "Lucro"}
        Chart1.Series("Series1").Points.DataBindXY(serie, dRawData)
        Chart1.DataBind()
        Chart1.Refresh()

        dataTable2.Clear()


        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_SetDeleted(-1)
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 And sx_GetString("I_ORCAM") = mNumber
            ' Each row's value is quantity times unit price; 3 at 12.5 gives "37.50".
            Dim row As DataRow = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            lTotal = mQuant * mUnit
            row("Produto") = sx_GetString("I_PRODUCT")
            row("Nome") = sx_GetString("I_DESC_1")
            ' With a pattern made only of "#", a quantity of zero formats as an empty string, so
            ' that cell appears blank.
            row("Quant") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            row("Valor") = Format(lTotal, "###,###,##0.00")
            dataTable2.Rows.Add(row)
            sx_Skip(1)
        Loop
        sx_Close()

        Grid2.DataSource = dataTable2

        sCompany.Locked = True
        sSin.Locked = True
        sName.Locked = True

        sContact.Focus()

    End Function

    ''' <summary>
    ''' A quote with status "C" is closed and cannot be edited; otherwise the buttons swap and
    ''' xOpenEdit unlocks the fields.
    ''' </summary>
    Private Sub btnModify_Click(sender As Object, e As EventArgs) Handles btnEdita.Click
        If mStatus = "C" Then
            MsgBox("Orçamento Fechado. Não pode ser editado", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        btnSave.Visible = True
        btnEdita.Visible = False
        xOpenEdit()
    End Sub

    ''' <summary>
    ''' Steps one record back from mPointer1 in the table's current order; at the beginning a
    ''' message is shown, and mPointer1 and the displayed quote stay unchanged.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click

        XUSE(fPCFORC, "SHARE")
        sx_Go(CInt(mPointer1))
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Início do Ficheiro", vbInformation)
            Exit Sub
        End If
        mCliCode = sx_GetString("K_CLIENT")
        mCliName = sx_GetString("K_NAME")
        mNumber = sx_GetString("K_ORCAM")
        mStatus = sx_GetString("K_STATUS")
        ' The new record number becomes mPointer1, so the reloads that follow and any later Save
        ' or Prev act on this quote.
        mPointer1 = sx_RecNo()
        sx_Close()
        xGetNotes("O", mNumber)
        sNotes.Text = mNotesText

        NicePanel2.HeaderText = Trim(mCliCode) & " - " & Trim(mCliName)

        xLoadOrcData()
        xLoadClientData()
        xProtect()
        btnEdita.Visible = True
        btnSave.Visible = False

    End Sub

End Class
