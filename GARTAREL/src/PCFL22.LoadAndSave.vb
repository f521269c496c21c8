' Loads one order header, its line items and the client's master record into the form, fills the
' pick lists, and writes edits back on save. Load fills the pick lists first, then runs
' xLoadEncData, which sets mCliCode and mNumber from the header at mPointer1, and then
' xLoadClientData, which looks the client up by mCliCode. Save writes the header, recalculates
' totals with xCalcEncCli, saves the notes if they changed, and then copies the shared fields onto
' every line item with the same order number. Each table is used as XUSE, position, read or write,
' then sx_Close, on the current work area, so these calls must not interleave.
Imports Apollo.ApolloAPI

Partial Public Class PCFL22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters: the pick lists are filled before xLoadEncData sets their
    ''' EditText, and xLoadEncData must run before xLoadClientData because it sets mCliCode; the
    ''' header caption uses mCliName, which the client load sets.
    ''' </summary>
    Private Sub PCFL22_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()

        ' These column names must exist before xLoadEncData adds rows, because it addresses the
        ' row cells by them.
        dataTable2.Columns.Add("Produto")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Quant")
        dataTable2.Columns.Add("Valor")

        XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Método"
        ' MaxVisible equals the record count so the whole method list shows; i counts rows because
        ' set_ItemText addresses the row that AddRow just created by its index.
        sMethod.MaxVisible = sx_RecCount()
        sx_GoTop()
        Dim i = 0
        ' sx_Eof returns 0 while a record is current, so the loop walks the whole table from the
        ' top.
        Do While sx_Eof() = 0

            sMethod.AddRow()

            sMethod.set_ItemText(i, 0, sx_GetString("C_CODE"))
            sMethod.set_ItemText(i, 1, sx_GetString("C_NAME"))

            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        sMoeda.AllHeaderCaptions = "Moeda"
        sMoeda.MaxVisible = 2
        ' Only these two currencies are offered; EUR is the default until xLoadEncData overwrites
        ' it with the stored E_MOEDA.
        Dim Moedas As String() = {"EUR", "USD"}
        For i = 0 To 1

            sMoeda.AddRow()

            sMoeda.set_ItemText(i, 0, Moedas(i))
        Next
        sMoeda.EditText = Moedas(0)

        ' The exchange rate starts hidden, matching the EUR default; sMoeda_ValueChanged shows it
        ' for any other currency.
        sCambio.Visible = False
        lblCambio.Visible = False

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        sResp.AllHeaderCaptions = "Cod;Responsável"
        sPedeOp.AllHeaderCaptions = "Cod;Pedido por"
        sAuthOp.AllHeaderCaptions = "Cod;Autorizado por"

        ' One pass over the operator table fills four lists with identical code/name rows, so row
        ' i means the same operator in each list.
        Dim nRecords = sx_RecCount()

        sVend.MaxVisible = nRecords
        sResp.MaxVisible = nRecords
        sPedeOp.MaxVisible = nRecords
        sAuthOp.MaxVisible = nRecords

        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0

            sVend.AddRow()
            sVend.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(i, 1, sx_GetString("A_NAME"))

            sResp.AddRow()
            sResp.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sResp.set_ItemText(i, 1, sx_GetString("A_NAME"))

            sPedeOp.AddRow()
            sPedeOp.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sPedeOp.set_ItemText(i, 1, sx_GetString("A_NAME"))

            sAuthOp.AddRow()
            sAuthOp.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sAuthOp.set_ItemText(i, 1, sx_GetString("A_NAME"))

            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = mDecSym
        sCambio.NumberDigitGroupingSymbol = mDecSep
        ' The exchange rate uses mDecSym instead of regional settings and shows 5 decimal places.
        sCambio.NumberOfDecimalDigits = 5

        xLoadEncData()
        xLoadClientData()

        NicePanel1.HeaderText = "Encomenda " & mNumber & " - " & Trim(mCliName)

        ' Without "S" in mAutorizaRentabilidades the form is locked through xProtect, saving is
        ' disabled and the margin chart is hidden.
        If mAutorizaRentabilidades <> "S" Then
            xProtect()
            btnSave.Enabled = False
            Chart1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Seek on PCFALT1 lands on the first address of mCliCode, and the loop stops at the first
    ''' record of another client or at the end. It therefore relies on the index keeping one
    ''' client's addresses together. At most 20 rows are visible: 35 addresses give 20, 3 give 3.
    ''' </summary>
    Public Function xLoadEndereços()
        ' Load calls this twice, from xLoadEncData and from xLoadClientData, so clearing first
        ' keeps the rows from doubling.
        sLocal.Clear()
        sLocal.AllHeaderCaptions = "Cod;Local"
        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode)
        Dim i = 0
        Do While sx_GetString("A_CLIENT") = mCliCode And sx_Eof() = 0
            sLocal.AddRow()
            sLocal.set_ItemText(i, 0, sx_GetString("A_LOCAL"))
            sLocal.set_ItemText(i, 1, sx_GetString("A_ADDR_1"))
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()
        sLocal.MaxVisible = IIf(i > 20, 20, i)
    End Function
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim d, MsgResult
        MsgResult = MsgBox("Tem a certeza que quer guardar as alterações?", MsgBoxStyle.YesNo)
        If MsgResult = MsgBoxResult.Yes Then
            ' When mContrib equals this fixed value, a customer order reference longer than 15
            ' characters is rejected before anything is written.
            If Trim(mContrib) = "502884347" And
                Len(Trim(sEncCli.Text)) > 15 Then
                MsgBox("Encomenda de cliente pode ter um máximo de 15 caracteres", MsgBoxStyle.Critical)
                Exit Sub
            End If
            XUSE(fPCFECL, "RW")
            ' The header record at mPointer1 is locked before writing, and the Finally block
            ' unlocks and closes the table even if a put throws.
            sx_Go(mPointer1)
            sx_Rlock(sx_RecNo)
            Try
            sx_PutString("E_CLIENT", mCliCode)
            sx_PutString("E_NUMBER", mNumber)
            sx_PutString("E_NAME", mCliName)
            sx_PutString("E_SIN", sSin.Text)
            sx_PutDateString("E_DATE", sDate.Text)
            sx_PutString("E_ENCNUM", sEncCli.Text)
            sx_PutString("E_CONTACT", sContact.Text)
            sx_PutString("E_REF", sRef.Text)
            sx_PutDouble("E_DAYS_PP", sPrazoPag.Text)
            sx_PutString("E_METHOD", sMethod.EditText)
            sx_PutString("E_MOEDA", sMoeda.EditText)
            sx_PutDouble("E_CAMBIO", sCambio.Text)
            sx_PutDateString("E_PREVISTA", sPrevista.Text)
            ' The dates are converted from text, and E_PRAZO stores the days between them: an
            ' expected date 14 days after the order date gives 14, and an earlier one gives a
            ' negative number.
            Dim Fim As Date = sPrevista.Text
            Dim Inicio As Date = sDate.Text

            d = DateDiff(DateInterval.Day, Inicio, Fim)
            sx_PutDouble("E_PRAZO", d)
            sx_PutString("E_VEND", sVend.EditText)
            sx_PutString("E_RESP", sResp.EditText)
            sx_PutString("E_PEDE_OP", sPedeOp.EditText)
            sx_PutDateString("E_PEDE_DT", sPedeDt.Text)
            sx_PutString("E_AUTO_OP", sAuthOp.EditText)
            sx_PutDateString("E_AUTO_DT", sAuthDt.Text)
            sx_PutString("E_TAXA", "C")        'Calculo de Iva por cliente
            sx_PutDouble("E_ROUND", 2)          '2 decimais
            sx_PutString("E_OBS_1", sObs1.Text)         'Observações
            sx_PutString("E_OBS_2", sObs2.Text)         'Observações
            sx_PutString("E_OBS_3", sObs3.Text)         'Observações
            ' An empty local or "00" means the client's own address is saved under local "00"; any
            ' other local saves the delivery address fields.
            If Len(Trim(sEntregaLocal.Text)) = 0 Or sEntregaLocal.Text = "00" Then
                sx_PutString("E_LOCAL", "00")
                sx_PutString("E_ADDR_1", sAddr1.Text)
                sx_PutString("E_ADDR_2", sAddr2.Text)
                sx_PutString("E_CITY", sCity.Text)
                sx_PutString("E_POSTAL", sPostal.Text)
                sx_PutString("E_PTL_NM", sPtlNm.Text)
                sx_PutString("E_COUNTRY", sCountry.Text)
            Else
                sx_PutString("E_LOCAL", sEntregaLocal.Text)
                sx_PutString("E_ADDR_1", sEntregaAddr1.Text)
                sx_PutString("E_ADDR_2", sEntregaAddr2.Text)
                sx_PutString("E_CITY", sEntregaCity.Text)
                sx_PutString("E_POSTAL", sEntregaPostal.Text)
                sx_PutString("E_PTL_NM", sEntregaPtlNm.Text)
                sx_PutString("E_COUNTRY", sEntregaCountry.Text)

            End If
            sx_Commit()
            Finally
            sx_Unlock(sx_RecNo)
            sx_Close()
            End Try
            ' Totals are recalculated only after the header is committed and closed, so they see
            ' the saved values.
            xCalcEncCli(mNumber)
            'Notas
            If mOrigNotes <> Trim(sNotes.Text) Then xSaveNotes("N", mNumber, Trim(sNotes.Text))

            'TABELA SEGUNDA
            XUSE(fPCFICL, "RW")
            ' Walks every line item whose I_NUMBER matches this order through the PCFICL5 index,
            ' applying the same local rule as the header, and commits each record before moving
            ' on.
            sx_SetOrder(sx_TagArea("PCFICL5"))
            sx_SetDeleted(-1)
            sx_Seek(mNumber)
            Do While sx_Eof() = 0 And sx_GetString("I_NUMBER") = mNumber
                If Len(Trim(sEntregaLocal.Text)) = 0 Or sEntregaLocal.Text = "00" Then
                    sx_PutString("I_LOCAL", "00")
                Else
                    sx_PutString("I_LOCAL", sEntregaLocal.Text)
                End If
                sx_PutDateString("I_DATE", sDate.Text)
                sx_PutDateString("I_PREVISTA", sPrevista.Text)
                sx_PutString("I_VEND", sVend.EditText)
                sx_PutString("I_MOEDA", sMoeda.EditText)
                sx_PutDouble("I_CAMBIO", sCambio.Text)
                sx_PutString("I_ENCNUM", sEncCli.Text)
                sx_Commit()
                sx_Skip(1)
            Loop
            sx_Close()
        End If
    End Sub

    Private Sub Toolbar1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) _
        Handles Toolbar1.ToolClick
        ' "Retorna" closes the form; every other key is handed to xToolBar1Click together with
        ' this form.
        If e.Tool.Key = "Retorna" Then
            Dispose()
            Exit Sub
        End If
        Dim ToolResult
        xToolBar1Click(Toolbar1, e.Tool.Key, ToolResult, Me)
    End Sub

    Private Sub sMoeda_ValueChanged(sender As Object, e As EventArgs) Handles sMoeda.SelChange
        ' EUR forces the rate to 1 and hides it; any other currency shows the field and keeps its
        ' current value.
        If sMoeda.Text = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            sCambio.Text = 1
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
        End If
    End Sub

    ''
    ''xLoadEncdata
    ''
    Public Function xLoadEncData()
        Dim erroMsg

        If Trim(erroMsg) <> "" Then
            MsgBox(erroMsg, MsgBoxStyle.Information)
        End If

        XUSE(fPCFECL, "SHARE")
        ' Reads the header at mPointer1 and sets mCliCode and mNumber, which the client load, the
        ' notes and the save all use later.
        sx_Go(mPointer1)
        sNumber.Text = sx_GetString("E_NUMBER")
        mCliCode = sx_GetString("E_CLIENT")
        sCompany.Text = sx_GetString("E_NAME")
        mNumber = sx_GetString("E_NUMBER")
        sContact.Text = sx_GetString("E_CONTACT")
        sDate.Text = xx_GetDateString("E_DATE")
        sPrevista.Text = xx_GetDateString("E_PREVISTA")
        ' The delivery term in days is worked out the same way save derives E_PRAZO.
        Dim Fim As Date = sPrevista.Text
        Dim Inicio As Date = sDate.Text
        Dim d
        d = DateDiff(DateInterval.Day, Inicio, Fim)
        sPrazoEnt.Text = d
        sEncCli.Text = sx_GetString("E_ENCNUM")
        sRef.Text = sx_GetString("E_REF")
        sMoeda.EditText = sx_GetString("E_MOEDA")
        sCambio.Text = sx_GetDouble("E_CAMBIO")
        sPrazoPag.Text = sx_GetDouble("E_DAYS_PP")
        sMethod.EditText = sx_GetString("E_METHOD")
        sVend.EditText = sx_GetString("E_VEND")
        sResp.EditText = sx_GetString("E_RESP")
        mStatus = sx_GetString("E_STATUS")
        sPedeOp.EditText = sx_GetString("E_PEDE_OP")
        sPedeDt.Text = xx_GetDateString("E_PEDE_DT")
        sAuthOp.EditText = sx_GetString("E_AUTO_OP")
        sAuthDt.Text = xx_GetDateString("E_AUTO_DT")
        sObs1.Text = sx_GetString("E_OBS_1")
        sObs2.Text = sx_GetString("E_OBS_2")
        sObs3.Text = sx_GetString("E_OBS_3")
        sLocal.Text = sx_GetString("E_LOCAL")
        ' sLocal and sEntregaLocal both take E_LOCAL.
        sEntregaLocal.Text = sx_GetString("E_LOCAL")
        sEntregaAddr1.Text = sx_GetString("E_ADDR_1")
        sEntregaAddr2.Text = sx_GetString("E_ADDR_2")
        sEntregaCity.Text = sx_GetString("E_CITY")
        sEntregaPostal.Text = sx_GetString("E_POSTAL")
        sEntregaPtlNm.Text = sx_GetString("E_PTL_NM")
        sEntregaCountry.Text = sx_GetString("E_COUNTRY")
        sx_Close()

        'NOTAS
        xGetNotes("N", mNumber)
        ' xGetNotes fills mNotesText.
        sNotes.Text = mNotesText

        ' xCalcEncCli fills mTotLiq, mTotIva, mTotComIva, mTotCusto, mTotLucro and mMargem, which
        ' are formatted below.
        xCalcEncCli(mNumber)
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"
        'Set up Chart1
        mMargem = Round(mMargem, 2)
        ' The chart splits 100 into cost and margin: a margin of 23.456 is rounded to 23.46,
        ' giving 76.54 and 23.46. The rounding happens after Margem.Text has been formatted.
        Dim data As Double() = New Double(1) {100 - mMargem, mMargem}

        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True
        Chart1.Legends("Default").Enabled = False

        Dim ArrayLabels As String() = New String(1) {"Custo", "Lucro"}

        Chart1.Series("Series1").Points.DataBindXY(ArrayLabels, data)
        Chart1.DataBind()
        Chart1.Refresh()

        'Segunda Tabela do Grid
        Dim Row As DataRow

        ' Clearing first keeps a reload from duplicating the grid lines.
        dataTable2.Clear()
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_SetDeleted(-1)
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 And sx_GetString("I_NUMBER") = mNumber
            Row = dataTable2.NewRow()
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")

            ' A line's value is quantity times unit price, so 3 × 12.5 shows as 37.50; the
            ' quantity itself is formatted without decimals.
            Dim LinhaValor = mQuant * mUnit
            Row("Produto") = sx_GetString("I_PRODUCT")
            Row("Nome") = sx_GetString("I_DESC_1")
            Row("Quant") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            Row("Valor") = Format(LinhaValor, "###,###,##0.00")

            dataTable2.Rows.Add(Row)

            sx_Skip(1)
        Loop
        sx_Close()
        xLoadEndereços()
        ' The grid is bound only after every row has been added.
        Grid2.DataSource = dataTable2
    End Function
    ''
    ''xLoadClientData
    ''
    Public Function xLoadClientData()
        ' Seeks mCliCode on NORVALIA1. If the client is not found, the fields keep their values,
        ' erroMsg stays empty and no message appears. If found, the C_WARN text is shown as
        ' information after the table is closed, and mPointerP2 keeps the client's record number.
        Dim erroMsg
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Found() = True Then
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            sName.Text = sx_GetString("C_NAME")
            sSin.Text = sx_GetString("C_SIN")
            sAddr1.Text = sx_GetString("C_ADDR_1")
            sAddr2.Text = sx_GetString("C_ADDR_2")
            sCity.Text = sx_GetString("C_CITY")
            sPostal.Text = sx_GetString("C_POSTAL")
            sPtlNm.Text = sx_GetString("C_PTL_NM")
            sCountry.Text = sx_GetString("C_COUNTRY")
            sPhone.Text = sx_GetString("C_PHONE1")
            sFax.Text = sx_GetString("C_PHONE2")
            ' The e-mail address is read from C_PHONE3 and shown in lower case.
            sEmail.Text = sx_GetString("C_PHONE3").ToLower()
            sMovel.Text = sx_GetString("C_PHONE4")
            erroMsg = sx_GetString("C_WARN")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
            mNivel = sx_GetString("C_NIVEL")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            ' The credit limits are shown in euros with no decimals.
            sPlafond.Text = Format(mPlafond, "###,###,##0") & " €"
            sPlafInt.Text = Format(mPlafInt, "###,###,##0") & " €"
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()

        xLoadEndereços()

        If Trim(erroMsg) <> "" Then
            MsgBox(erroMsg, MsgBoxStyle.Information, mSystemName)
        End If
    End Function

End Class
