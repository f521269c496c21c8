' Prices one product line of a quote and shows the price history behind it. Double-clicking a row
' in Grid1 sets mRecno, and xLoadSelectedProduct then reads that product record, fills price boxes
' P1–P6, the unit price, the discounts and the cost, and runs xCalcItem to fill the totals.
' xCalcItemDoOrc recomputes the same totals from whatever is currently typed. xUltPrices loads
' earlier prices into DT4 for Grid4, and clicking a Grid4 row compares that price with U1–U6 in
' tooltips. Form fields such as mRecno, mLiq, mGross and mUnitAfterDiscount carry values between
' these steps, so the order of calls matters.
Imports System.Math
Imports System.Data
Imports System.Data.SqlClient
Imports Interop
Imports PureComponents.Pdf
Imports System.Net.Mail
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Documents.Excel
Imports System.Data.OleDb
Imports PureComponents.EntrySet

Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

#Region "OLD Events"

#Region "Selected Item"
    ''' <summary>
    ''' Picks the tax rate by date, passes the text fields to xCalcItem, then fills gross (quantity
    ''' × unit), net (mLiq), discount (gross − net) and profit (net − cost × quantity). For example,
    ''' quantity 10, unit 5, mLiq 40 and cost 3 give 50.00, 40.00, 10.00 and 10.00.
    ''' </summary>
    Public Function xCalcItemDoOrc() As Object

        ' The comparison is strict, so the rate is still 21 on the mIva7Changed date itself.
        If Today > mIva7Changed Then

            mTaxaIva = 23

        Else

            mTaxaIva = 21

        End If

        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, _
                  mTaxaIva, mMoeda, mCambio)

        sComDesc.Text = Format(mLiq, "###,##0.00")
        ' This multiplies the text boxes directly through VB's implicit conversion, so quantity,
        ' unit and cost must hold numbers here.
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        ' The discount is taken from the already formatted strings, so it works on values rounded
        ' to two decimals.
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - sCusto.Text * sQuant.Text, "###,##0.00")

        ' An mDec of 5 shows five decimals, and any other value shows two; xCalcDescontos reads
        ' sUnitCom, so this precision feeds the tooltips.
        If mDec = 5 Then

            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")

        Else

            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")

        End If


        ' This must run after sUnitCom is set, because the tooltips are derived from it.
        xCalcDescontos()

    End Function
#End Region

#Region "Previous Prices"
    ''' <summary>
    ''' A client is needed unless sTodos is checked. When sCli2 is blank, the quote's client code is
    ''' copied into it; when both are blank, a warning is shown and nothing loads.
    ''' </summary>
    Private Sub btnUltPreços_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPreços.Click

        If Not sTodos.Checked And Len(Trim(sCli2.Value)) = 0 Then

            If Len(Trim(sOrcCliCode.Value)) = 0 Then

                MsgBox("Seleccione primeiro um Cliente", MsgBoxStyle.Critical)
                Exit Sub

            End If

            sCli2.Value = sOrcCliCode.Value
            xUltPrices()

        Else

            xUltPrices()

        End If

    End Sub

    ''' <summary>
    ''' Loads earlier entries for mSelectedProduct, filtered by the sGr, sEnc, sOrc and sTodos flags
    ''' and the client. Rows are copied only when the loader reports a count above zero. The
    ''' function returns True either way.
    ''' </summary>
    Public Function xUltPrices()

        w_file2 = mTempFolder & "F0000PRC"

        If xLoadUltimosPreços(sGr.Checked, sEnc.Checked, sOrc.Checked, sTodos.Checked, _
                              sCli2.Text, sOrcCliCode.Value, mSelectedProduct) > 0 Then

            ' The table is cleared before it is refilled, so repeated lookups don't pile up rows.
            DT4.Clear()


            ' The temp table stays open exclusively until sx_Close, and every sx_ call in the loop
            ' acts on it.
            mTmp = sx_Use(w_file2, "Temp", OPEN_EXCLUSIVE, SDEFOX)

            sx_GoTop()

            While sx_Eof() = 0

                Dim DR4 As DataRow = DT4.NewRow
                DR4("Nome") = sx_GetString("NOME")
                DR4("Data") = xx_GetDateString("DATA")
                DR4("Docum") = sx_GetString("DOCUM")
                DR4("Quant") = sx_GetDouble("QUANT")

                ' For this mContrib value, prices are multiplied by 1000 for display; Grid4_Click
                ' divides by the same factor, so the two must change together.
                If Trim(mContrib) = "500000000" Then

                    DR4("Preço") = sx_GetDouble("PREÇO") * 1000

                Else

                    DR4("Preço") = sx_GetDouble("PREÇO")

                End If

                DR4("Código") = sx_GetString("CODIGO")
                ' The record number is kept so that a click on the row can set mRecno.
                DR4("Recno") = sx_RecNo()
                DT4.Rows.Add(DR4)
                sx_Skip(1)

            End While

            sx_Close()

            Grid4.DataSource = DT4

            ' This sorts column index 1 descending by default, which depends on DT4's column
            ' order.
            Grid4.DisplayLayout.Bands(0).Columns(1).SortIndicator = SortIndicator.Descending
            Grid4.DisplayLayout.Bands(0).Columns(1).InitialSortDirection = SortDirection.Descending

            Grid4.Refresh()

            Grid4.Focus()

        Else

            MsgBox("Não existem entradas para este Cliente/Produto", MsgBoxStyle.Exclamation)

        End If

        Return True

    End Function

    ''' <summary>
    ''' Eight spaces trim to empty, so btnUltPreços_Click treats sCli2 as blank. Checking the box
    ''' loads every client's history at once; unchecking it empties the grid and U1–U6 so that no
    ''' stale values remain.
    ''' </summary>
    Private Sub sTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTodos.CheckedChanged

        sCli2.Text = Space(8)

        If sTodos.Checked Then

            sCli2.Text = Space(8)
            sCli2.Enabled = False
            xUltPrices()

        Else

            sCli2.Enabled = True
            DT4.Clear()
            Grid4.DataSource = DT4
            Grid4.Refresh()
            U1.Text = "" : U2.Text = "" : U3.Text = "" : U4.Text = "" : U5.Text = "" : U6.Text = ""

        End If

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick


        ' Without an active row there is nothing to load.
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mr As Object = Grid1.ActiveRow.Index

        sProduct.Text = Grid1.Rows(mr).Cells("Produto").Text
        mRecno = Grid1.Rows(mr).Cells("Recno").Text

        xLoadSelectedProduct()

    End Sub

    ''' <summary>
    ''' Reads the record at mRecno from fPCFPRO, so mRecno must already be set. The table is closed
    ''' before any control is updated.
    ''' </summary>
    Public Function xLoadSelectedProduct()

        XUSE(fPCFPRO, "SHARE")

        sx_Go(mRecno)

        mProduct = sx_GetString("P_PRODUCT")
        mProdNm = sx_GetString("P_NAME")

        Dim mCusto As Object
        mCusto = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim mKm As String = sx_GetString("P_CABO")
        Dim mWarn As Object = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        mRefForn = sx_GetString("P_REF")
        sx_Close()

        ' The exchange rate is reset to 1 for every product loaded.
        mCambio = 1

        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6

        ' mDesct1–mDesct4 are read right after this call to fill the discount boxes.
        xDescon("C", mOrcCliCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = mProdNm
        sUnit.Text = mUnit
        ' Quantity starts at 0, so the gross and net totals show 0 until a quantity is entered.
        sQuant.Text = 0

        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4

        sCusto.Text = mCusto

        mLiq = sQuant.Text * mUnit

        If mKm = "S" Then sKm.Visible = True

        Dim MostraPreço As Object
        MostraPreço = mUnit

        If Trim(mWarn) <> "" Then MsgBox(mWarn)

        NicePanel1.Focus()
        sQuant.Focus()

        mLiq = sQuant.Text * mUnit

        If mContrib = "500000000" Then

            sKm.Checked = True

        End If

        ' The P_IVA value read above is overwritten here by the date rule.
        If Today > mIva7Changed Then

            mTaxaIva = 23

        Else

            mTaxaIva = 21

        End If

        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, _
                  mTaxaIva, mMoeda, mCambio)

        Dim MostraIVA As Object = mValComIva

        ' If gross is nonzero, the global discount is 100 minus net as a percentage of gross.
        ' Otherwise the discounts are compounded on a base of 100: 10 then 5 gives 100→90→85.5, a
        ' global discount of 14.5. A later discount applies only when the one before it is
        ' nonzero. mGross and mLiq are then reset to 0.
        If mGross <> 0 Then
            sDesctGlob.Text = Math.Round(100 - (Math.Round((mLiq * 100 / mGross), 2)), 2)
        Else
            mGross = 100

            mLiq = mGross * (100 - mDesct1) / 100

            If mDesct2 <> 0 Then
                mLiq = mLiq * (100 - mDesct2) / 100

                If mDesct3 <> 0 Then
                    mLiq = mLiq * (100 - mDesct3) / 100

                    If mDesct4 <> 0 Then
                        mLiq = mLiq * (100 - mDesct4) / 100
                    End If
                End If
            End If
            sDesctGlob.Text = Math.Round(100 - (Math.Round((mLiq * 100 / mGross), 2)), 2)
            mGross = 0
            mLiq = 0

        End If

        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - sCusto.Text * sQuant.Text, "###,##0.00")

        If mDec = 5 Then

            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")

        Else

            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")

        End If

        xCalcDescontos()

        If mEnvironment = "Produção" Then

            xLoadStocksFabrica()

        Else

            xLoadStocksFabrica()

        End If

    End Function

    ''' <summary>
    ''' Undoes the ×1000 display scaling from xUltPrices and stores the clicked price as mUnitLiq.
    ''' It then fills U1–U6 and refreshes their tooltips.
    ''' </summary>
    Private Sub Grid4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Grid4.Click

        If Grid4.Rows.Count > 0 AndAlso Grid4.ActiveRow IsNot Nothing Then

            Dim mRow As Object = Grid4.ActiveRow.Index

            If mRow >= 0 Then

                Dim mDiv As Object
                If Trim(mContrib) = "500000000" Then

                    mDiv = 1000

                Else

                    mDiv = 1

                End If

                mUnitLiq = Grid4.Rows(mRow).Cells("Preço").Text / mDiv
                mRecno = Grid4.Rows(mRow).Cells("Recno").Text
                U1.Text = mUnit1 : U2.Text = mUnit2 : U3.Text = mUnit3 : U4.Text = mUnit4 : U5.Text = mUnit5 : U6.Text = mUnit6

                xCalcUltPrcDescontos()

            End If

        End If

    End Sub
#End Region

#End Region

#Region "Functions"
    ''' <summary>
    ''' Each P1–P6 tooltip shows how far the net unit price falls below that catalog price, rounded
    ''' to two decimals with a percent sign. P1 = 100 and sUnitCom = 85 give "15%". A zero or
    ''' unparsable price shows "0.0".
    ''' </summary>
    Public Function xCalcDescontos()

        Dim MostraDescontoCatalogo As Object
        Dim MostraDescontoCatalogo2 As Object
        Dim MostraDescontoCatalogo3 As Object
        Dim MostraDescontoCatalogo4 As Object
        Dim MostraDescontoCatalogo5 As Object
        Dim MostraDescontoCatalogo6 As Object

        MostraDescontoCatalogo = IIf(xNum(P1.Text) > 0, Round(100 - (xNum(sUnitCom.Text) * 100 / (xNum(P1.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo2 = IIf(xNum(P2.Text) > 0, Round(100 - (xNum(sUnitCom.Text) * 100 / (xNum(P2.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo3 = IIf(xNum(P3.Text) > 0, Round(100 - (xNum(sUnitCom.Text) * 100 / (xNum(P3.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo4 = IIf(xNum(P4.Text) > 0, Round(100 - (xNum(sUnitCom.Text) * 100 / (xNum(P4.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo5 = IIf(xNum(P5.Text) > 0, Round(100 - (xNum(sUnitCom.Text) * 100 / (xNum(P5.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo6 = IIf(xNum(P6.Text) > 0, Round(100 - (xNum(sUnitCom.Text) * 100 / (xNum(P6.Text))), 2) & "%", "0.0")

        ToolTip1.SetToolTip(P1, MostraDescontoCatalogo)
        ToolTip1.SetToolTip(P2, MostraDescontoCatalogo2)
        ToolTip1.SetToolTip(P3, MostraDescontoCatalogo3)
        ToolTip1.SetToolTip(P4, MostraDescontoCatalogo4)
        ToolTip1.SetToolTip(P5, MostraDescontoCatalogo5)
        ToolTip1.SetToolTip(P6, MostraDescontoCatalogo6)

    End Function

    ''' <summary>
    ''' Works the same way as xCalcDescontos, but measures the clicked history price mUnitLiq
    ''' against U1–U6.
    ''' </summary>
    Public Function xCalcUltPrcDescontos()

        Dim MostraDescontoCatalogo As Object
        Dim MostraDescontoCatalogo2 As Object
        Dim MostraDescontoCatalogo3 As Object
        Dim MostraDescontoCatalogo4 As Object
        Dim MostraDescontoCatalogo5 As Object
        Dim MostraDescontoCatalogo6 As Object

        MostraDescontoCatalogo = IIf(xNum(U1.Text) > 0, Round(100 - (xNum(mUnitLiq) * 100 / (xNum(U1.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo2 = IIf(xNum(U2.Text) > 0, Round(100 - (xNum(mUnitLiq) * 100 / (xNum(U2.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo3 = IIf(xNum(U3.Text) > 0, Round(100 - (xNum(mUnitLiq) * 100 / (xNum(U3.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo4 = IIf(xNum(U4.Text) > 0, Round(100 - (xNum(mUnitLiq) * 100 / (xNum(U4.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo5 = IIf(xNum(U5.Text) > 0, Round(100 - (xNum(mUnitLiq) * 100 / (xNum(U5.Text))), 2) & "%", "0.0")
        MostraDescontoCatalogo6 = IIf(xNum(U6.Text) > 0, Round(100 - (xNum(mUnitLiq) * 100 / (xNum(U6.Text))), 2) & "%", "0.0")

        ToolTip1.SetToolTip(U1, MostraDescontoCatalogo)
        ToolTip1.SetToolTip(U2, MostraDescontoCatalogo2)
        ToolTip1.SetToolTip(U3, MostraDescontoCatalogo3)
        ToolTip1.SetToolTip(U4, MostraDescontoCatalogo4)
        ToolTip1.SetToolTip(U5, MostraDescontoCatalogo5)
        ToolTip1.SetToolTip(U6, MostraDescontoCatalogo6)

    End Function

    Private Sub btnCalcItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcItem.Click

        xCalcItemDoOrc()

    End Sub

    ''' <summary>
    ''' Parses with the current culture and any number style, and returns 0 on failure instead of
    ''' throwing. Blank boxes therefore count as zero here, unlike in the direct text arithmetic
    ''' elsewhere.
    ''' </summary>
    Private Function xNum(ByVal s As String) As Double
        Dim d As Double
        If Double.TryParse(s, System.Globalization.NumberStyles.Any, System.Globalization.CultureInfo.CurrentCulture, d) Then Return d
        Return 0
    End Function

#End Region

End Class
