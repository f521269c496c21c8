' Edits one line of a stored document. On load it fills the pick lists and reads the record at
' mMovRec from the fPCFMov table into shared variables and controls. It then shows the prices
' before and after discount, with a second column divided by the exchange rate when the currency
' is not EUR. xGetItem must run before the VAT list is built, because the rates depend on the
' document date it reads. btnCalc recalculates from the screen without writing, while btnSave
' writes the edited fields under a record lock and then recalculates the same way. btnNext and
' btnPrev move mMovRec to the neighbouring line of the same document number and reload it through
' xGetItem.
Imports Apollo.ApolloAPI

Public Class PCF224_Modify
    ''' <summary>
    ''' Document date as text, set by xGetItem from A_DATE and parsed with DateValue in the load
    ''' handler to pick the VAT rates; it stays empty until xGetItem has run.
    ''' </summary>
    Dim mDocDt As String
    ''' <summary>
    ''' Quantity read from A_QUANT by xGetItem, kept alongside the shared mQuant.
    ''' </summary>
    Dim xQuant As Double
    ''' <summary>
    ''' Location code read from A_LOC by xGetItem and shown in sArm.
    ''' </summary>
    Dim xLoc As String
    ''' <summary>
    ''' Line text read from A_LINHA by xGetItem and shown in sLinha.
    ''' </summary>
    Dim xLinha As String
    ''' <summary>
    ''' Sign passed to xCalcItem: "-" when sIvaTp is checked, "+" otherwise; btnCalc sets it from
    ''' the checkbox, btnSave reads it back from the record.
    ''' </summary>
    Dim mIvaTp As String

    ''' <summary>
    ''' Builds the pick lists first and loads the current line next; the VAT list comes last because
    ''' it depends on mDocDt, which xGetItem fills.
    ''' </summary>
    Private Sub PCF224_Modify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NicePanel1.HeaderText = Trim(mNumber) & " - " & Trim(mCliName)

        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5
        Dim i As Integer
        ' Five fixed unit codes, each three characters wide, with the blank entry in row 0 as the
        ' default.
        Dim xUn(4) As String
        xUn(0) = "   "
        xUn(1) = "Mts"
        xUn(2) = "Km "
        xUn(3) = "Lts"
        xUn(4) = "Hr "
        For i = 0 To 4
            sUn.AddRow()
            sUn.ItemText(i, 0) = xUn(i)
        Next
        sUn.EditText = xUn(0)

        sEmbala.AllHeaderCaptions = "Embalagem"
        sEmbala.MaxVisible = 4
        Dim xEmbala(3) As String
        xEmbala(0) = "   "
        xEmbala(1) = "BOB"
        xEmbala(2) = "PEC"
        xEmbala(3) = "ROL"
        For i = 0 To 3
            sEmbala.AddRow()
            sEmbala.ItemText(i, 0) = xEmbala(i)
        Next
        sEmbala.EditText = xUn(0)

        ' Every fPCFArm record becomes a row, and all of them are visible because MaxVisible is
        ' the record count; the default mArmazemDefeito is replaced by the line's own A_LOC when
        ' xGetItem runs.
        xUse(fPCFArm, "SHARE")
        sArm.AllHeaderCaptions = "Cod;Armazém"
        sArm.MaxVisible = sx_RecCount()
        sx_GoTop()
        Dim m22 As Object
        m22 = 0
        ' sx_Eof returns 0 while records remain; m22 is the row index, starting at 0 in step with
        ' AddRow.
        Do While sx_Eof() = 0
            sArm.AddRow()
            sArm.ItemText(CInt(m22), 0) = sx_GetString("A_CODE")
            sArm.ItemText(CInt(m22), 1) = sx_GetString("A_NAME")
            m22 = m22 + 1
            sx_Skip(1)
        Loop
        sx_Close()
        sArm.EditText = mArmazemDefeito

        ' Same loop as the warehouse list, but the drop-down shows at most 10 rows at a time.
        xUse(fPCFObr, "SHARE")
        sObra.AllHeaderCaptions = "Cod;Nome"
        Dim m204 As Object = sx_RecCount()
        sObra.MaxVisible = 10

        sx_GoTop()
        m22 = 0
        Do While sx_Eof() = 0
            sObra.AddRow()
            sObra.ItemText(CInt(m22), 0) = sx_GetString("O_OBRA")
            sObra.ItemText(CInt(m22), 1) = sx_GetString("O_NAME")
            m22 = m22 + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Uses mDec decimals and the symbols mDecSym and mDecSep instead of the regional settings;
        ' the grouping symbol ends up as mDecSep because the second assignment wins.
        With sUnitSemDesconto
            .NumberDetectRegionalOptions = False
            .NumberDigitGroupingSymbol = "~"
            .NumberDecimalSymbol = mDecSym
            .NumberDigitGroupingSymbol = mDecSep
            .NumberOfDecimalDigits = mDec
        End With

        With sUnitComDesconto
            .NumberDetectRegionalOptions = False
            .NumberDigitGroupingSymbol = "~"
            .NumberDecimalSymbol = mDecSym
            .NumberDigitGroupingSymbol = mDecSep
            .NumberOfDecimalDigits = mDec
        End With

        With sCambio
            .NumberDetectRegionalOptions = False
            .NumberDigitGroupingSymbol = "~"
            .NumberDecimalSymbol = mDecSym
            .NumberDigitGroupingSymbol = mDecSep
            ' The exchange rate always shows 5 decimals, whatever mDec is.
            .NumberOfDecimalDigits = 5
        End With

        ' Must come before the VAT list: it sets mDocDt, mMoeda and the other shared values used
        ' from here on.
        xGetItem(mMovRec)

        sTaxaIva.AllHeaderCaptions = "Taxas de IVA"
        sTaxaIva.MaxVisible = 4
        Dim xTaxas(3) As String
        ' The rates depend on mUserCountry. For POR, a date on or after mIva6Changed and before
        ' mIva7Changed gets 21 as the top rate, and any other date gets 23. Any country code not
        ' listed gets four zero rows.
        If mUserCountry = "POR" Then
            ' DateValue raises an error if mDocDt is not a valid date, so this relies on xGetItem
            ' having read A_DATE.
            If DateValue(mDocDt) >= mIva6Changed And DateValue(mDocDt) < mIva7Changed Then
                xTaxas(0) = 0
                xTaxas(1) = 6
                xTaxas(2) = 13
                xTaxas(3) = 21
            Else
                xTaxas(0) = 0
                xTaxas(1) = 6
                xTaxas(2) = 13
                xTaxas(3) = 23
            End If
        ElseIf mUserCountry = "SPA" Then
            xTaxas(0) = 0
            xTaxas(1) = 7
            xTaxas(2) = 16
            xTaxas(3) = 20
        ElseIf mUserCountry = "MAD" Then
            xTaxas(0) = 0
            xTaxas(1) = 5
            xTaxas(2) = 13
            xTaxas(3) = 0
        Else
            xTaxas(0) = 0
            xTaxas(1) = 0
            xTaxas(2) = 0
            xTaxas(3) = 0
        End If

        For i = 0 To 3
            sTaxaIva.AddRow()
            sTaxaIva.ItemText(i, 0) = xTaxas(i)
        Next

        ' In view mode only the save button is hidden here; xGetItem disables the edit fields.
        If mFunction = "View Item" Then
            btnSave.Visible = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without writing anything, so edits not yet saved are dropped.
        MyBase.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' All numbers are parsed before the table is opened, so a blank or non-numeric entry makes
        ' CDbl throw before any record is locked or written.
        Dim xQuantVal As Double = CDbl(sQuant.Text)
        Dim xUnitVal As Double = CDbl(sUnitSemDesconto.Text)
        Dim xDesct1Val As Double = CDbl(sDesct1.Text)
        Dim xDesct2Val As Double = CDbl(sDesct2.Text)
        Dim xDesct3Val As Double = CDbl(sDesct3.Text)
        Dim xDesct4Val As Double = CDbl(sDesct4.Text)
        Dim xBonusVal As Double = CDbl(sBonus.Text)
        Dim xIvaVal As Double = CDbl(sTaxaIva.Text)
        ' Opened read-write. The record is locked before the puts, and the commit and then the
        ' close must follow in that order to store the changes and release the table.
        mMov = xUse(fPCFMOV, "RW")
        sx_Go(mMovRec)
        sx_Rlock(sx_RecNo())
        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        sx_PutDouble("A_QUANT", xQuantVal)
        sx_PutString("A_EMBALA", sEmbala.EditText)
        sx_PutDouble("A_UNIT", xUnitVal)
        sx_PutDouble("A_DESCT", xDesct1Val)
        sx_PutDouble("A_DESCT2", xDesct2Val)
        sx_PutDouble("A_DESCT3", xDesct3Val)
        sx_PutDouble("A_DESCT4", xDesct4Val)
        sx_PutDouble("A_BONUS", xBonusVal)
        sx_PutDouble("A_IVA", xIvaVal)
        ' Checked stores "-" and unchecked stores "+"; xGetItem maps them back to the checkbox the
        ' same way.
        If sIvaTp.Checked = True Then
            sx_PutString("A_IVA_TP", "-")
        Else
            sx_PutString("A_IVA_TP", "+")
        End If
        ' The VAT type is read back from the record so that the calculation below uses the saved
        ' value. btnCalc sets it from the current checkbox before calculating.
        mIvaTp = sx_GetString("A_IVA_TP")
        sx_PutString("A_LOC", sArm.EditText)
        sx_PutString("A_UN", sUn.EditText)
        sx_PutString("A_OBRA", sObra.EditText)
        sx_PutString("A_LINHA", sLinha.Text)
        sx_Commit()
        sx_Close()

        ' Recalculates from the screen values with the saved sign. The display below reads the
        ' results from mUnit, mUnitAfterDiscount, mDesctAmt and mLiq.
        xCalcItem(CDbl(sQuant.Text), CDbl(sUnitSemDesconto.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)

        'Atualiza Screen
        sUnitSemDesconto.Text = mUnit
        sUnitComDesconto.Text = mUnitAfterDiscount
        ' Unit prices show 2 or 5 decimals depending on mDec, while totals always show 2. For
        ' example, with mDec = 2, 1234.5 formats as 1,234.50 under a culture with comma grouping
        ' and a point decimal.
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        ' Net before discount is quantity times unit price, for example 3 × 10.00 = 30.00.
        sLiqSemDesc.Text = Format(CDbl(sQuant.Text) * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")

        ' The second column holds each amount divided by mCambio, for example a unit of 10 at
        ' mCambio 2 shows 5.00.
        If mMoeda <> "EUR" Then
            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format(CDbl(sQuant.Text) * mUnit / mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt / mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq / mCambio, "###,##0.00")
        End If

    End Sub

    ''' <summary>
    ''' Recalculates from the screen without touching the table; the sign comes straight from the
    ''' checkbox, and the display steps match btnSave.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        If sIvaTp.Checked = True Then mIvaTp = "-" Else mIvaTp = "+"
        xCalcItem(CDbl(sQuant.Text), CDbl(sUnitSemDesconto.Text), CDbl(sDesct1.Text), CDbl(sDesct2.Text), CDbl(sDesct3.Text), CDbl(sDesct4.Text), mIvaTp, CDbl(sTaxaIva.EditText), mMoeda, mCambio)

        'Atualiza Screen
        sUnitSemDesconto.Text = mUnit
        sUnitComDesconto.Text = mUnitAfterDiscount
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        sLiqSemDesc.Text = Format(CDbl(sQuant.Text) * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")

        If mMoeda <> "EUR" Then
            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format(CDbl(sQuant.Text) * mUnit / mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt / mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq / mCambio, "###,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Reads the record into shared variables and controls, recalculates it with xCalcItem, then
    ''' sets up the currency columns and the edit mode; the navigation buttons call it again after
    ''' changing mMovRec.
    ''' </summary>
    Public Function xGetItem(ByVal mMovRec As Object) As Object
        xUse(fPCFMov, "SHARE")
        sx_Go(CInt(mMovRec))
        ' The packaging list is shown only for lines whose A_CABO is "S".
        If sx_GetString("A_CABO") = "S" Then
            sEmbala.Visible = True
        Else
            sEmbala.Visible = False
        End If
        mNumber = sx_GetString("A_NUMBER")
        mCliCode = sx_GetString("A_CLIENT")
        mStatus = sx_GetString("A_STATUS")
        mQuant = sx_GetDouble("A_QUANT")
        xQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        Dim xIvaTp As Object = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
        mCambio = sx_GetDouble("A_CAMBIO")
        mDocDt = xx_GetDateString("A_DATE")

        xLoc = sx_GetString("A_LOC")

        Dim xBonus As Object = sx_GetDouble("A_BONUS")
        mType = sx_GetString("A_DOC_TP")

        ' Calculated from the stored values, with the sign taken from A_IVA_TP as stored.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, CStr(xIvaTp), mTaxaIva, mMoeda, mCambio)
        sProduct.Text = sx_GetString("A_PRODUCT")
        sDesc1.Text = sx_GetString("A_DESC_1")
        sDesc2.Text = sx_GetString("A_DESC_2")
        sDesc3.Text = sx_GetString("A_DESC_3")
        sDesc4.Text = sx_GetString("A_DESC_4")
        sQuant.Text = mQuant
        sEmbala.EditText = sx_GetString("A_EMBALA")
        ' Overwritten with mUnit once the record is closed.
        sUnitSemDesconto.Text = mOriginalUnitBeforeDiscount
        Label18.Text = mMoeda
        Label19.Text = mMoeda
        sCambio.Text = mCambio
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sBonus.Text = xBonus
        sTaxaIva.EditText = mTaxaIva
        sTaxaIva.Text = sx_GetDouble("A_IVA")
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sArm.EditText = xLoc
        sUn.EditText = sx_GetString("A_UN")
        sObra.EditText = sx_GetString("A_OBRA")
        xLinha = sx_GetString("A_LINHA")
        sLinha.Text = xLinha

        ' All field reads happen above this close; the code below uses only variables and
        ' controls.
        sx_Close()

        ' EUR lines hide the converted column and the exchange-rate box.
        If mMoeda = "EUR" Then
            Hdr2.Visible = False
            sUnitSem2.Visible = False
            sUnitCom2.Visible = False
            sLiqSemDesc2.Visible = False
            sDesconto2.Visible = False
            sLiqComDesc2.Visible = False
            Label16.Visible = False
            sCambio.Visible = False
        End If

        sUnitSemDesconto.Text = mUnit
        sUnitComDesconto.Text = mUnitAfterDiscount
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        sLiqSemDesc.Text = Format(CDbl(sQuant.Text) * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")
        ' The first column is labelled with the line's currency and the second with "Euros".
        If mMoeda = "EUR" Then
            Hdr1.Text = "Euros"
        Else
            Hdr1.Text = mMoeda
            Hdr2.Text = "Euros"

            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format(CDbl(sQuant.Text) * mUnit / mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt / mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq / mCambio, "###,##0.00")
        End If
        ' View mode disables every edit field and moves focus to Cancel; edit mode still locks the
        ' product and the discounted unit price, which comes from the calculation.
        If mFunction = "View Item" Then
            sProduct.Enabled = False
            sLinha.Enabled = False
            sDesc1.Enabled = False
            sDesc2.Enabled = False
            sDesc3.Enabled = False
            sDesc4.Enabled = False
            sQuant.Enabled = False
            sEmbala.Enabled = False
            sUnitSemDesconto.Enabled = False
            sUnitComDesconto.Enabled = False
            sCambio.Enabled = False
            sDesct1.Enabled = False
            sDesct2.Enabled = False
            sDesct3.Enabled = False
            sDesct4.Enabled = False
            sBonus.Enabled = False
            sTaxaIva.Enabled = False
            sIvaTp.Enabled = False
            sArm.Enabled = False
            sUn.Enabled = False
            sObra.Enabled = False
            btnCancel.Focus()
        Else
            sProduct.Enabled = False
            sUnitComDesconto.Enabled = False
        End If
    End Function

    ''' <summary>
    ''' Steps to the next line in PCFMOV5 order. It stops with a message at the end of the table or
    ''' when A_NUMBER changes, leaving mMovRec as it was. For example, from the last line of
    ''' document 100 the next record belongs to 101, so the form stays put.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        xUse(fPCFMov, "SHARE")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        sx_Go(mMovRec)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Documento")
            Exit Sub
        End If
        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Fim do Documento")
            Exit Sub
        End If
        ' Only the record number is kept, because the table is closed before xGetItem reopens it.
        mMovRec = sx_RecNo()

        sx_Close()
        xGetItem(mMovRec)
    End Sub

    ''' <summary>
    ''' Mirror of btnNext, stepping back one record and stopping at the start of the table or of the
    ''' document.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        xUse(fPCFMov, "SHARE")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        sx_Go(mMovRec)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Documento")
            Exit Sub
        End If
        If sx_GetString("A_NUMBER") <> mNumber Then
            sx_Close()
            MsgBox("Início do Documento")
            Exit Sub
        End If
        mMovRec = sx_RecNo()

        sx_Close()
        xGetItem(mMovRec)
    End Sub
End Class
