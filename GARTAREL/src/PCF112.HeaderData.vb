' Fills the document form from stored records. xLoadDocumentData opens the header table and goes
' to the record at Dranovik1.mPointer1. It copies that record's fields into controls and shared
' Dranovik1 state, then loads notes, totals, a margin pie chart and the line items from the
' movements table. xLoadClientData seeks the client by Dranovik1.mCliCode, which xLoadDocumentData
' sets from F_CLIENT, so the document load must run first. Each table is opened, read and closed
' within one method, so no table stays open between calls.
Imports Apollo.ApolloAPI

Partial Class PCF112
    Inherits System.Windows.Forms.Form

    Public Function xLoadDocumentData()

        ' Only type "$" documents get editable address fields with consumer defaults; the record
        ' values read below then replace the name and country texts.
        If Dranovik1.mDocTp = "$" Then
            sName.Enabled = True
            sAddr1.Enabled = True
            sAddr2.Enabled = True
            sCity.Enabled = True
            sPostal.Enabled = True
            sPtlNm.Enabled = True
            sCountry.Enabled = True
            sCountry.Text = "PORTUGAL"
            btnSaveCli.Visible = False
            btnCliObs.Visible = False
            sName.Text = "CONSUMIDOR FINAL"
        Else
            sName.Enabled = False
            sAddr1.Enabled = False
            sAddr2.Enabled = False
            sCity.Enabled = False
            sPostal.Enabled = False
            sPtlNm.Enabled = False
            sCountry.Enabled = False
        End If

        ' Plafond, internal plafond and date stay read-only for every document type.
        sPlafond.Enabled = False
        sPlafInt.Enabled = False
        sDate.Enabled = False

        '*****************************
        DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        '*****************************

        '*****************************
        sx_Go(Dranovik1.mPointer1)
        '*****************************

        Dranovik1.mCliCode = sx_GetString("F_CLIENT")
        ' The header name is kept in shared state and later written back to sName and sCompany, so
        ' the name field shows the stored header name.
        Dranovik1.mCliName = sx_GetString("F_NAME")
        sName.Text = sx_GetString("F_NAME")
        sSin.Text = sx_GetString("F_SIN")
        sAddr1.Text = sx_GetString("F_ADDR_1")
        sAddr2.Text = sx_GetString("F_ADDR_2")
        sCity.Text = sx_GetString("F_CITY")
        sPostal.Text = sx_GetString("F_POSTAL")
        sPtlNm.Text = sx_GetString("F_PTL_NM")
        sCountry.Text = sx_GetString("F_COUNTRY")
        Dranovik1.mNumber = sx_GetString("F_NUMBER")
        Dranovik1.mStatus = sx_GetString("F_STATUS")
        Dranovik1.mType = sx_GetString("F_TYPE")

        ' Chr(34) appends a double-quote character to the label.
        If Dranovik1.mType = "P" Then Label20.Text = "% Proforma" & Chr(34)

        sNumber.Text = Dranovik1.mNumber
        sCompany.Text = Dranovik1.mCliName

        sContact.Text = sx_GetString("F_CONTACT")

        ' xDate is a typed Date, filled by implicit conversion from the date string, so an
        ' unparsable value raises here.
        Dim xDate As Date
        xDate = xx_GetDateString("F_INV_DT")
        sDate.Text = xx_GetDateString("F_INV_DT")
        sRef.Text = sx_GetString("F_REF")
        ' Numeric values assigned to Text are converted to strings implicitly, using the current
        ' culture.
        sPrazo.Text = sx_GetDouble("F_DAYS_PP")
        sMethod.EditText = sx_GetString("F_METHOD")
        sVend.EditText = sx_GetString("F_VEND")
        sClass.EditText = sx_GetString("F_CLASS")
        sGroup.Text = sx_GetString("F_GROUP")
        sDown.Text = sx_GetDouble("F_DOWN")
        sDownX.Text = sx_GetString("F_DOWN_X")

        ' Any stock type other than "S", blank included, selects the second option.
        If sx_GetString("F_STOCK_TP") = "S" Then
            sStocks.CheckedIndex = 0
        Else
            sStocks.CheckedIndex = 1
        End If

        ' Keeps the raw stored code rather than the option index.
        mStocksOriginal = sx_GetString("F_STOCK_TP")
        sName.Text = Dranovik1.mCliName

        sMoeda.EditText = sx_GetString("F_MOEDA")

        ' Exchange-rate controls appear only when the currency is not exactly "EUR".
        If sMoeda.EditText = "EUR" Then
            sCambio.Visible = False
            lblCambio.Visible = False
            Label56.Visible = False
        Else
            sCambio.Visible = True
            lblCambio.Visible = True
            Label56.Visible = True
        End If

        sCambio.Text = sx_GetDouble("F_CAMBIO")

        sDept.EditText = sx_GetString("F_DEPT")

        sRegion.Text = sx_GetString("F_REGION")
        sProforma.Text = sx_GetDouble("F_PROFORMA")

        '**********************
        '* LOGISTICA          *
        '**********************
        sTransp.Text = sx_GetString("F_TRANSP")
        sLocCarg.Text = sx_GetString("F_CARG")
        sCargDt.Text = xx_GetDateString("F_CARG_DT")
        sCargHr.Text = sx_GetString("F_CARG_HR")
        sLocDecarg.Text = sx_GetString("F_DCARG")
        sDcargDt.Text = xx_GetDateString("F_DCARG_DT")
        sDCargHr.Text = sx_GetString("F_DCARG_HR")

        '**********************

        Dim mRecvdDt As Object
        Dim mPrevDt As Object

        sObs1.Text = sx_GetString("F_COMM_1")
        sObs2.Text = sx_GetString("F_COMM_2")
        sObs3.Text = sx_GetString("F_COMM_3")

        ' A blank stored date shows Dranovik1.xNodate. IIf evaluates both branches, so
        ' xx_GetDateString is called even when the field is blank.
        sPrevDt.Text = IIf(Trim(sx_GetString("F_PREV_DT")) = "", Dranovik1.xNodate, xx_GetDateString("F_PREV_DT"))
        sRecvdDt.Text = IIf(Trim(sx_GetString("F_RECVD_DT")) = "", Dranovik1.xNodate, xx_GetDateString("F_RECVD_DT"))


        ' Closed ("C") and bad-debt ("X") documents measure delay up to the recorded receipt date;
        ' any other status measures up to today.
        If Dranovik1.mStatus = "C" Or Dranovik1.mStatus = "X" Then
            mRecvdDt = IIf(Trim(sx_GetString("F_RECVD_DT")) = "", Dranovik1.mNodate, xx_GetDateString("F_RECVD_DT"))
            mPrevDt = IIf(Trim(sx_GetString("F_PREV_DT")) = "", Dranovik1.mNodate, xx_GetDateString("F_PREV_DT"))
        Else
            mRecvdDt = Today
            mPrevDt = IIf(Trim(sx_GetString("F_PREV_DT")) = "", Dranovik1.mNodate, xx_GetDateString("F_PREV_DT"))
        End If


        ' Profit excludes VAT and cost, e.g. 123 total, 23 VAT, 60 cost gives 40.
        Dranovik2.mLucro = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA") - sx_GetDouble("F_TOTCUS")

        Dim mRecvd As Object

        ' Outstanding amount, e.g. 123 total minus 100 received leaves 23, shown in sFalta.
        mRecvd = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")

        Dim mTotSem As Object

        mTotSem = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        ' Days from the expected date to the receipt date, e.g. expected on the 10th, measured on
        ' the 25th gives 15; an early receipt gives a negative count.
        sAtrazo.Text = DateDiff(DateInterval.Day, mPrevDt, mRecvdDt)

        sRecNum.Text = sx_GetString("F_RECNUM")

        ' "##0.00" forces at least one integer digit and two decimals, with culture-specific group
        ' separators.
        sTotCom.Text = Format(sx_GetDouble("F_TOTLIQ"), "###,###,##0.00")
        sTotIva.Text = Format(sx_GetDouble("F_IVA"), "###,###,##0.00")
        sTotSem.Text = Format(mTotSem, "###,###,##0.00")
        sTotCus.Text = Format(sx_GetDouble("F_TOTCUS"), "###,###,##0.00")
        sLucro.Text = Format(Dranovik2.mLucro, "###,###,##0.00")
        sRecvd.Text = Format(sx_GetDouble("F_RECVD"), "###,###,##0.00")
        sFalta.Text = Format(mRecvd, "###,###,##0.00")
        sMotivo.Text = sx_GetString("F_PED_MTV")

        sPedidoPor.Text = sx_GetString("F_PED_OPER")
        sDataPedido.Text = xx_GetDateString("F_PED_DT")
        sDataResolvido.Text = xx_GetDateString("F_RES_DT")
        sLocal.EditText = sx_GetString("F_LOCAL")

        sEntregaLocal.Text = sx_GetString("F_LOCAL")
        sEntregaAddr1.Text = sx_GetString("F_LADDR_1")
        sEntregaAddr2.Text = sx_GetString("F_LADDR_2")
        sEntregaCity.Text = sx_GetString("F_LCITY")
        sEntregaPostal.Text = sx_GetString("F_LPOSTAL")
        sEntregaPtlNm.Text = sx_GetString("F_LPTL_NM")
        sEntregaCountry.Text = sx_GetString("F_LCOUNTRY")
        sMotivoAnula.Text = sx_GetString("F_MOTIVO")

        sControlo.Text = sx_GetString("F_HASH_STR")

        ' The header table closes only after its last field is read; later steps use the values
        ' already copied.
        sx_Close()

        '************************
        '* PROCURA AS NOTAS     *
        '************************

        xGetNotes("F", Dranovik1.mNumber)
        ' mOrigNotes keeps the loaded text as a separate baseline copy of the notes.
        sNotes.Text = Dranovik1.mNotesText
        Dranovik1.mOrigNotes = Dranovik1.mNotesText

        Dranovik1.mMargem = 0
        ' Known status letters map to labels; any other code is shown as stored.
        If Dranovik1.mStatus = "A" Then
            lblStatus.Text = "Aberto"
        ElseIf Dranovik1.mStatus = "B" Then
            lblStatus.Text = "Pendente"
        ElseIf Dranovik1.mStatus = "C" Then
            lblStatus.Text = "Fechado"
        ElseIf Dranovik1.mStatus = "X" Then
            lblStatus.Text = "Má Cobrança"
        ElseIf Dranovik1.mStatus = "D" Then
            lblStatus.Text = "Anulado"
        Else
            lblStatus.Text = Dranovik1.mStatus
        End If

        ' mMargem is zeroed before the calculation and rounded to two decimals after it, so the
        ' label and chart use the rounded value.
        Dranovik1.xCalcDocCli(Dranovik1.mNumber)
        Dranovik1.mMargem = Dranovik1.Round(Dranovik1.mMargem, 2)

        TotLiq.Text = Format(Dranovik1.mTotLiq, "###,###,##0.00")
        Iva.Text = Format(Dranovik1.mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(Dranovik1.mTotComIva, "###,###,##0.00")
        Custo.Text = Format(Dranovik1.mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(Dranovik1.mTotLucro, "###,###,##0.00")
        Margem.Text = Format(Dranovik1.mMargem, "###0.00") & " %"

        Dranovik1.mMargem = Dranovik1.Round(Dranovik1.mMargem, 2)

        Dim PieValues As Double()
        Dim PieTitles As String()

        ' Two slices: 100 minus the margin as "Custo" and the margin as "Lucro", e.g. a margin of
        ' 32.5 gives 67.5 and 32.5; a margin outside 0–100 yields a negative slice.
        PieValues = New Double() {100 - Dranovik1.mMargem, Dranovik1.mMargem}
        Chart1.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        Chart1.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High

        Chart1.Series("Series1").LabelFormat = "###.##"
        Chart1.Series("Series1").ShowLabelAsValue = True

        Chart1.Legends("Default").Enabled = False

        PieTitles = New String() {"Custo", "Lucro"}
        Chart1.Series("Series1").Points.DataBindXY(PieTitles, PieValues)

        Chart1.DataBind()
        Chart1.Refresh()

        ' Clearing the table keeps a reload from appending to the previous lines.
        xTable2.Clear()

        '*****************************
        DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
        '*****************************

        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_SetDeleted(-1)

        sx_Seek("2" & Dranovik1.mNumber)


        ' Reading stops at the first record of another type or document, or at end of file, so
        ' this relies on the index keeping one document's lines together.
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = Dranovik1.mNumber And sx_Eof() = 0

            Dim xRow2 As DataRow

            xRow2 = xTable2.NewRow

            Dranovik1.mQuant = sx_GetDouble("A_QUANT")
            Dranovik1.mUnit = sx_GetDouble("A_UNIT")

            Dim mTotal As Object

            ' Line value is quantity times unit price with no discount applied, e.g. 3 × 12.50 =
            ' 37.50.
            mTotal = Dranovik1.mQuant * Dranovik1.mUnit

            xRow2.Item("Linha") = sx_GetString("A_LINHA")
            xRow2.Item("Produto") = sx_GetString("A_PRODUCT")
            xRow2.Item("Nome") = sx_GetString("A_DESC_1")
            ' "###,###,###" has no forced digit, so a zero quantity shows as empty text and
            ' fractional quantities are rounded to whole numbers.
            xRow2.Item("Quant") = Format(sx_GetDouble("A_QUANT"), "###,###,###")
            xRow2.Item("Valor") = Format(mTotal, "###,###,##0.00")

            xTable2.Rows.Add(xRow2)
            sx_Skip(1)
        Loop

        sx_Close()

        ' Binding happens once, after all rows are added.
        Grid2.DataSource = xTable2

        ' Tab index 3 is hidden only for type "G"; GroupBox2 is shown only for type "C".
        If Dranovik1.mType = "G" Then
            UltraTabControl1.Tabs(3).Visible = False
        Else
            UltraTabControl1.Tabs(3).Visible = True
        End If

        If Dranovik1.mType = "C" Then
            GroupBox2.Visible = True
        Else
            GroupBox2.Visible = False
        End If
        '******************************************************************************************

        Dim mFrmClo As Object
        Dim mMsg As Object


        DranovikX.XUSE(Dranovik1.fPCFCNF, "SHARE")

        sx_GoTop()

        ' R_FOR_CLO comes from the first configuration record; CDate raises if the text is not a
        ' valid date.
        mFrmClo = CDate(xx_GetDateString("R_FOR_CLO"))
        sx_Close()


        If Dranovik1.mStatus <> "A" Then
            If Mid(DTOS(xDate), 1, 4) = "2010" Then
            End If
        End If

        If xDate < mFrmClo Then
        End If

        If xDate < Dranovik1.mMthClo Then
        End If

        If Dranovik1.opOperLim = "S" And InStr("GT$", Dranovik1.mType) > 0 Then

        End If

        ' The payment-days field is hidden for type "$", matching the consumer setup above.
        If Dranovik1.mType = "$" Then
            sPrazo.Visible = False
        Else
            sPrazo.Visible = True
        End If

        ' The cancellation reason and its label appear only for status "D".
        If Dranovik1.mStatus = "D" Then
            sMotivoAnula.Visible = True
            Label2.Visible = True
        Else
            sMotivoAnula.Visible = False
            Label2.Visible = False

        End If

        If Trim(mMsg) <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Information)
        End If


    End Function

    '-----------------------------------------------------------------------------------------------------
    ' FUNÇÃO...: xLoadClientData
    ' VERSÃO...:
    ' DATA.....: 20.09.07
    ' OBJETIVO.: Carregar dados referntes ao Cliente (Faturação)
    ' PARAMETROS:
    ' RETORNOS.: 
    '------------------------------------------------------------------------------------------------------
    Public Function xLoadClientData()

        ' The client table is ordered by tag NORVALIA1 and sought by the client code set during
        ' the document load.
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_Seek(Dranovik1.mCliCode)

        Dim mAtencao As Object

        ' -1 is True, so fields are read only on a match; otherwise the controls keep their
        ' earlier values and mAtencao stays Nothing.
        If sx_Found = -1 Then

            Dranovik1.mCliCode = sx_GetString("C_CLIENT")
            Dranovik1.mCliName = sx_GetString("C_NAME")

            sPhone.Text = sx_GetString("C_PHONE1")
            sFax.Text = sx_GetString("C_PHONE2")
            ' The third phone field is read as the email and lowercased for display.
            sEmail.Text = sx_GetString("C_PHONE3").ToLower()
            sMovel.Text = sx_GetString("C_PHONE4")

            mAtencao = sx_GetString("C_WARN")
            Dranovik1.mNivel = sx_GetString("C_NIVEL")
            Dranovik1.mPlafMoe = sx_GetString("C_PLAF_MOE")

            Dranovik1.mPlafond = sx_GetDouble("C_PLAFOND")
            Dranovik1.mPlafInt = sx_GetDouble("C_PLAF_INT")
            Dranovik1.mPlafond2 = sx_GetDouble("C_PLAFOND2")
            Dranovik1.mPlafInt2 = sx_GetDouble("C_PLAF_IN2")

            ' The plafond is shown as whole units with a " €" suffix, whatever the value of
            ' mPlafMoe.
            sPlafond.Text = Format(Dranovik1.mPlafond, "###,###,##0") + " €"

            sPlafInt.Text = Format(Dranovik1.mPlafInt, "###,###,##0") + " €"

            ' The matched record number is kept in shared state so the client record can be found
            ' again.
            Dranovik1.mPointerP2 = sx_RecNo

        End If


        sx_Close()

        ' xLoadEndereços runs after the client table is closed.
        xLoadEndereços()

        ' Trim turns Nothing into an empty string, so when no client was found no warning box
        ' appears.
        If Trim(mAtencao) <> "" Then
            MsgBox(mAtencao, MsgBoxStyle.Information, Dranovik1.mSystemName)
        End If

    End Function

End Class
