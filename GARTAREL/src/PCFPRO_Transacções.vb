' Shows the movement history of one product: each movement record becomes a grid row with its
' input, output and a running stock balance, and activating a row fills a read-only detail panel
' for that movement. Load reads the product at record mPointerP2, builds the table's columns once
' and calls xShowTrans. The Next/Prev buttons move mPointerP2 through the product file and call
' xShowTrans again, and the two filter checkboxes also rebuild the list. Each data access opens
' its areas with XUSE and closes them before returning, and xShowTrans closes its areas before it
' sets the active row, which fires the detail handler. Net, VAT and total values are read from
' mLiq, mIvaAmt, mValComIva and mUnitAfterDiscount after each xCalcItem call.
Imports Apollo.ApolloAPI
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Dranovik1
Imports DranovikX
Imports Dranovik4
Imports DranovikZ

Partial Public Class PCFPRO_Transacções
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are cleared and refilled on each refresh, but the columns are added only once in Load.
    ''' The column names must match those used by InitializeLayout, InitializeRow and
    ''' AfterRowActivate, which reads "Recno".
    ''' </summary>
    Dim dataTable1 As New System.Data.DataTable("Transacções")
    ''' <summary>
    ''' The product's initial stock, read from P_STK_INI. It is the starting value of the running
    ''' Stock column, and Next/Prev reload it before each refresh.
    ''' </summary>
    Dim mStkIni As Double


    Private Sub PCFPRO_Transacções_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call set_prompts(mLang)

        ' Columns are added here and not in xShowTrans, because Clear only removes rows; adding
        ' them on every refresh would fail on duplicate names.
        dataTable1.Columns.Add("Doc")
        dataTable1.Columns.Add("Tipo")
        dataTable1.Columns.Add("Cliente/Forn")
        dataTable1.Columns.Add("Nome")
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Documento")
        dataTable1.Columns.Add("Arm")
        dataTable1.Columns.Add("Entrada")
        dataTable1.Columns.Add("Saída")
        dataTable1.Columns.Add("Stock")
        dataTable1.Columns.Add("Valor")
        dataTable1.Columns.Add("Recno")

        ' Positions the product file by record number mPointerP2 instead of a key seek, reads the
        ' code, name and initial stock, then closes the area before xShowTrans opens its own.
        Call XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mStkIni = sx_GetDouble("P_STK_INI")
        sx_Close()
        NicePanel0.HeaderText = xLang("Transacções ", "Transactions ", "Transacciones", "???") & Trim(mProduct) & " - " & Trim(mProdName)

        ' "final" makes xShowTrans move the active row near the end of a long list.
        Call xShowTrans("final")

        Call xProtect()
        ' The price and cost fields show mDec decimals.
        sUnit.NumberOfDecimalDigits = mDec
        sCusto.NumberOfDecimalDigits = mDec
        sCustoTot.NumberOfDecimalDigits = mDec

        If (mSmallScreen) Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds the grid for mProduct by walking its movement records in PCFMOV3 order and keeping
    ''' a running stock balance that starts at mStkIni. Only records with A_STOCK_TP "S" change the
    ''' balance. Example: initial 10, a supplier invoice (type 1) of 5 gives 15, a client sale (type
    ''' 2) of 3 gives 12, and a client credit note (type 2, "C") of 1 gives 13. It also sums net
    ''' value and cost over client sales to show an average margin.
    ''' </summary>
    Function xShowTrans(ByVal xPos As String)
        Dim vDoc, vDocRec, vDocTp, vDocStkTp, vClient, vClientName, vNumber, vDate, vDocDate, vBon1
        Dim vItem, vLoc, vQuant, vEnt, vSai, vStkUpd, vVal, vMargem As Object, vTst, vTot
        Dim mArea, mCliArea, mForArea, mRec As Object, mCusto As Double
        Dim rw As System.Data.DataRow

        Cursor.Current = Cursors.WaitCursor
        dataTable1.Clear()
        ' Movement, client and supplier areas are all opened up front. The lookups below switch
        ' between them with sx_Select, and sx_CloseAll at the end releases all three.
        mArea = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        mCliArea = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mForArea = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        ' The balance starts again from the initial stock on every rebuild, so toggling a filter
        ' gives the same starting point.
        vStkUpd = mStkIni

        sx_Select(mArea)
        sx_Seek(mProduct)
        Dim vMar As Object = 0
        vTst = 0
        mRec = 0
        ' Relies on the PCFMOV3 order keeping a product's records together after the seek. The
        ' loop stops at the first record with another A_PRODUCT or at end of file.
        While sx_GetString("A_PRODUCT") = mProduct And Not sx_Eof()
            vDocStkTp = sx_GetString("A_STOCK_TP")
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            ' Skipped records do not touch the balance. With inputs-only checked, type 2 and 3
            ' movements are left out, so Stock becomes the initial stock plus inputs only. The
            ' stock-only filter skips "N" records, which never change the balance anyway.
            If (sSoComStock.Checked = True And vDocStkTp = "N") _
                            Or (sSoEntradas.Checked = True And mType <> "0" And mType <> "1") _
                            Then GoTo nxt_A
            vClient = sx_GetString("A_CLIENT")
            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            vBon1 = sx_GetDouble("A_BONUS1")
            ' vDocDate holds the A_IVA_TP flag here and goes in xCalcItem's seventh position, the
            ' same position where AfterRowActivate passes A_IVA_TP.
            vDocDate = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetInteger("A_IVA")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            ' Must run before the row is built, because the Valor cell and the margin sum read
            ' mValComIva and mLiq after this call.
            Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, vDocDate, mTaxaIva, mMoeda, mCambio)

            ' Types "0" and "1" count as inbound, so InStr("01", "1") returns 2. Because InStr
            ' returns 1 for an empty search string, an empty A_TYPE also takes this branch.
            If InStr("01", mType) > 0 Then
                ' The quantity is read again from the record so the stock arithmetic uses the
                ' stored value, not the variable that was passed to xCalcItem.
                mQuant = sx_GetDouble("A_QUANT")
                ' A credit note reverses the direction. An inbound credit note lowers stock and
                ' shows as an output.
                If mDocTp = "C" Then
                    If vDocStkTp = "S" Then vStkUpd = vStkUpd - mQuant
                    vEnt = 0
                    vSai = mQuant
                Else
                    If vDocStkTp = "S" Then vStkUpd = vStkUpd + mQuant
                    vEnt = mQuant
                    vSai = 0
                End If
                If mType = "0" Then
                    vClientName = xLang("Ajustamento de Stocks - Entrada", "Stock Adjustment - In", "Ajustamento de stocks", "???")
                Else
                    ' Supplier names come from the supplier area. A code that is not found gives a
                    ' blank name, not an error.
                    Call sx_Select(mForArea)
                    Call sx_Seek(vClient)
                    If Not sx_Eof() Then
                        vClientName = sx_GetString("F_NAME")
                    Else
                        vClientName = ""
                    End If
                End If
            Else
                mQuant = sx_GetDouble("A_QUANT")
                ' Outbound credit notes put stock back, so they show as an input and add to the
                ' balance.
                If mDocTp = "C" Then
                    If vDocStkTp = "S" Then vStkUpd = vStkUpd + mQuant
                    vEnt = mQuant
                    vSai = 0
                Else
                    If vDocStkTp = "S" Then vStkUpd = vStkUpd - mQuant
                    vEnt = 0
                    vSai = mQuant
                End If
                If mType = "3" Then
                    vClientName = xLang("Ajustamento de Stocks - Saída", "Stock Adjustment - Out", "Ajustamento de stocks", "???")
                Else
                    ' Client code 99999999 gets a fixed cash-sale label and no client lookup.
                    If vClient = "99999999" Then
                        vClientName = xLang("Fatura - F.R.", "Cash Sale", "Venta al Contado", "???")
                    Else
                        Call sx_Select(mCliArea)
                        Call sx_Seek(vClient)
                        If Not sx_Eof() Then
                            vClientName = sx_GetString("C_NAME")
                        Else
                            vClientName = ""
                        End If
                    End If
                End If
            End If
            ' The lookups above left another area selected. The movement area must be selected
            ' again before the date, number, location and record number are read for the row.
            Call sx_Select(mArea)
            rw = dataTable1.NewRow()
            rw("Doc") = mDocTp
            rw("Tipo") = mType
            rw("Cliente/Forn") = vClient
            rw("Nome") = vClientName
            rw("Data") = xx_GetDateString("A_DATE")
            rw("Documento") = sx_GetString("A_NUMBER")
            rw("Arm") = sx_GetString("A_LOC")
            ' The format has no zero digit, so a quantity of 0 shows as an empty cell. Stock uses
            ' "##0", so a zero balance still shows as 0.
            rw("Entrada") = Format(vEnt, "###,###,###")
            rw("Saída") = Format(vSai, "###,###,###")
            rw("Stock") = Format(vStkUpd, "###,###,##0")
            rw("Valor") = Format(mValComIva, "###,###,##0.00")
            ' The record number lets AfterRowActivate go straight back to this movement with
            ' sx_Go.
            rw("Recno") = sx_RecNo()
            dataTable1.Rows.Add(rw)
            ' Only client sales whose document type is F, $ or G feed the margin. Net value adds
            ' to vTst, and quantity times A_CUSTOS adds to vTot.
            If mType = "2" And InStr("F$G", mDocTp) > 0 Then
                vTst = vTst + mLiq
                mCusto = sx_GetDouble("A_CUSTOS")
                vTot = vTot + (mQuant * mCusto)
            End If
' Filtered records jump here, so they still advance the cursor and the loop cannot stall.
nxt_A:
            sx_Skip(1)
        End While
        ' Closes all areas before the grid is bound and the row is activated, because
        ' AfterRowActivate opens the movement file itself and ends with sx_CloseAll.
        Call sx_CloseAll()

        ' The vTst > 0 guard avoids division by zero. Example: net 200 and cost 150 give (50 *
        ' 100) / 200 = 25 %. With no qualifying sales, such as under the inputs-only filter, the
        ' label is hidden.
        If vTst > 0 Then
            sMargemMedia.Visible = True
            vMar = (((vTst - vTot) * 100) / vTst)
            sMargemMedia.Text = Format(vMar, "##,###.#") & " %"
        Else
            sMargemMedia.Visible = False
        End If
        UltraGrid1.DataSource = dataTable1

        ' Activating a row fires AfterRowActivate, which fills the detail panel for that movement.
        If UltraGrid1.Rows.Count > 0 Then
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If
        If xPos = "final" Then
            vDoc = UltraGrid1.Rows.Count
            ' Lists longer than 20 rows move the active row toward the end. With 30 rows, Rows(15)
            ' becomes active, so the latest movements are in view.
            If vDoc > 20 Then
                Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow
                row = UltraGrid1.Rows(vDoc - 15)
                UltraGrid1.ActiveRow = row

            End If


        End If
        Cursor.Current = Cursors.Default
        Return True
    End Function


    ''' <summary>
    ''' Moves to the next product in the order chosen by mSeqP, then rebuilds the list. At end of
    ''' file mPointerP2 and the list stay as they were.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Call XUSE(fPCFPRO, "SHARE")
        ' Values 1 to 3 pick the PCFPRO1 to PCFPRO3 tags. Any other value leaves the order XUSE
        ' set, so "next" follows that order.
        Select Case mSeqP
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        ' Steps one record from the current product's position in the chosen order.
        sx_Go(mPointerP2)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox(xLang("Fim do Ficheiro", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mStkIni = sx_GetDouble("P_STK_INI")
        ' Stores the new position so that the next Next or Prev press continues from this product.
        mPointerP2 = sx_RecNo()
        sx_Close()
        ' Empties the detail panel so the previous product's movement does not stay on screen
        ' until a row is activated.
        Call xClearData()
        NicePanel0.HeaderText = xLang("Produto", "Product", "Producto", "???") & " " & Trim(mProduct) & " - " & Trim(mProdName)

        Call xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Mirrors btnNext but steps backwards and stops at the beginning of the file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Call XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox(xLang("Início do Ficheiro", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")
        mStkIni = sx_GetDouble("P_STK_INI")
        mPointerP2 = sx_RecNo()
        sx_Close()
        Call xClearData()
        NicePanel0.HeaderText = xLang("Produto", "Product", "Producto", "???") & " " & Trim(mProduct) & " - " & Trim(mProdName)
        Call xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Disposing closes the form.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Call Dispose()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' The form is disposed once the product card, opened modally, closes (under Mono a
        ' ShowDialog that follows a modal form's Dispose returns at once).
        Dim mPro As New PCFPRO_Ficha_Produto
        mPro.ShowDialog()
        Call Dispose()
    End Sub

    ''' <summary>
    ''' Each filter change rebuilds the whole list from the file, so the running balance is
    ''' recalculated under the new filter.
    ''' </summary>
    Private Sub sSoComStock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSoComStock.CheckedChanged
        Call xShowTrans("final")
    End Sub

    Private Sub sSoEntradas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSoEntradas.CheckedChanged
        Call xShowTrans("final")
    End Sub

    ''' <summary>
    ''' Fills the read-only detail panel for the activated grid row. It jumps to the movement by its
    ''' stored record number, names the document from its type and document code, recomputes the
    ''' values through xCalcItem, then closes all areas.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        Dim mArea
        Dim vDocName, vDiscPct
        If UltraGrid1.Rows.Count > 0 Then
            ' An empty grid leaves the panel as it is. This happens after a filter removes every
            ' row.
            mMovRec = UltraGrid1.ActiveRow.Cells("Recno").Value
        Else : Exit Sub
        End If

        mArea = XUSE(fPCFMOV, "SHARE")
        sx_Go(mMovRec)
        mType = sx_GetString("A_TYPE")
        mDocTp = sx_GetString("A_DOC_TP")
        ' Document names come from the pair of type (client "2" or supplier "1") and document
        ' code. Adjustments "A" are paired with types "0" and "3".
        If mType = "2" And mDocTp = "G" Then
            vDocName = xLang("GUIA DE REMESSA DE CLIENTE", "CLIENT SHIPPING DOCUMENTS", "ALBARRAN DE CLIENTE", "???")
        ElseIf mType = "1" And mDocTp = "G" Then
            vDocName = xLang("GUIA DE REMESSA DE FORNECEDOR", "SUPPLIER SHIPPING DOCUMENTS", "ALBARRAN DE PROVEDOR", "???")
        ElseIf mType = "2" And mDocTp = "F" Then
            vDocName = xLang("FATURA DE CLIENTE", "CLIENT INVOICE", "Fatura DE CLIENTE", "???")

        ElseIf mType = "1" And mDocTp = "F" Then
            vDocName = xLang("FATURA DE FORNECEDOR", "SUPPLIER INVOICE", "Fatura DE PROVEDOR", "???")
        ElseIf mType = "2" And mDocTp = "C" Then
            vDocName = xLang("NOTA DE CRÉDITO DE CLIENTE", "CLIENT CREDIT NOTE", "NOTA DE CREDITO DE CLIENTE", "???")
        ElseIf mType = "1" And mDocTp = "C" Then
            vDocName = xLang("NOTA DE CRÉDITO DE FORNECEDOR", "SUPPLIER CREDIT NOTE", "NOTA DE CREDITO DE PROVEDOR", "???")
        ElseIf mType = "2" And mDocTp = "D" Then
            vDocName = xLang("NOTA DE DÉBITO DE CLIENTE", "CLIENT DEBIT NOTE", "NOTA DE DEBITO DE CLIENTE", "???")
        ElseIf mType = "1" And mDocTp = "D" Then
            vDocName = xLang("NOTA DE DÉBITO DE FORNECEDOR", "SUPPLIER DEBIT NOTE", "NOTA DE DEBITO DE PROVEDOR", "???")

        ElseIf mDocTp = "$" Then
            vDocName = xLang("FATURA", "CASH SALE", "VENTA AL CONTADO", "???")
        ElseIf mDocTp = "X" Then
            vDocName = xLang("CREDITO", "CASH SALE CREDIT", "CREDITO DE VENTA AL CONTADO", "???")

        ElseIf mType = "2" And mDocTp = "T" Then
            vDocName = xLang("GUIA DE TRANSPORTE DE CLIENTE", "CLIENT SHIPPING DOCS", "GUIA DE TRANSPUERTE DE CLIENTE", "???")
        ElseIf mType = "1" And mDocTp = "T" Then
            vDocName = xLang("GUIA DE TRANSPORTE DE FORNECEDOR", "SUPPLIER SHIPPING DOCS", "GUIA DE TRANSPUERTE DE PROVEDOR", "???")
        ElseIf mType = "0" And mDocTp = "A" Then
            vDocName = xLang("AJUSTAMENTO DE ENTRADA", "INPUT STOCK ADJUSTMENT", "AJUSTAMIENTO DE ENTRADA", "???")
        ElseIf mType = "3" And mDocTp = "A" Then
            vDocName = xLang("AJUSTAMENTO DE SAIDA", "OUTPUT STOCK ADJUSTMENT", "AJUSTAMIENTO DE SALIDA", "???")

        Else
            vDocName = xLang("TIPO DE DOCUMENTO INVALIDO", "INVALID DOC TYPE", "TIPO INVALIDO", "???")
        End If

        ' The two cost labels change meaning by direction: associated costs and total cost for
        ' inbound, cost price and profit for outbound. Other types keep the previous labels.
        Select Case mType
            Case "0", "1"
                lCusto1.Text = "Custos Associados"
                lCusto2.Text = "Custo Total"
            Case "2", "3"
                lCusto1.Text = "Preço de Custo"
                lCusto2.Text = "Lucro"
        End Select


        mQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        Dim vBon1 = sx_GetDouble("A_BONUS1")
        Dim vDocStkTp = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetInteger("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
        mCambio = sx_GetDouble("A_CAMBIO")
        mCusto = sx_GetDouble("A_CUSTOS")
        ' A_IVA_TP goes in the same argument position as in xShowTrans, so the panel's totals
        ' match the grid's Valor.
        Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, vDocStkTp, mTaxaIva, mMoeda, mCambio)

        sProduct.Text = sx_GetString("A_PRODUCT")
        sDescr1.Text = sx_GetString("A_DESC_1")
        sDescr2.Text = sx_GetString("A_DESC_2")
        sDescr3.Text = sx_GetString("A_DESC_3")
        sDescr4.Text = sx_GetString("A_DESC_4")
        sClient.Text = sx_GetString("A_CLIENT")
        ' The client name field is only cleared here. No client or supplier lookup fills it.
        sCliName.Text = ""
        sQuant.Text = mQuant
        sUn.Text = sx_GetString("A_UN")
        sUnit.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sBonus.Text = vBon1
        lDocName.Text = vDocName
        sNumber.Text = sx_GetString("A_NUMBER")
        sDate.Text = xx_GetDateString("A_DATE")
        sDocDate.Text = xx_GetDateString("A_DATE_DOC")
        sVend.Text = sx_GetString("A_VEND")
        sArm.Text = sx_GetString("A_LOC")
        sMoeda.Text = sx_GetString("A_MOEDA")
        sCambio.Text = sx_GetDouble("A_CAMBIO")
        sTaxaIva.EditText = mTaxaIva
        ' A_IVA_TP set to "-" ticks the VAT-included box.
        sIvaTp.Checked = IIf(sx_GetString("A_IVA_TP") = "-", True, False)
        sEncNum.Text = sx_GetString("A_ENCNUM")
        lStockTp.Text = IIf(sx_GetString("A_STOCK_TP") = "S", xLang("ACTUALIZA STOCKS", "UPDATES STOCKS", "ACTUALIZA STOCKS", "???"), xLang("NÃO ACTUALIZA STOCKS", "NO STOCKS UPDATE", "NO ACTUALIZA STOCKS", "???"))
        sCabo.Checked = IIf(sx_GetString("A_CABO") = "S", True, False)
        sCusto.Text = mCusto

        ' Inbound lines show unit price after discount plus cost. Outbound lines show unit price
        ' after discount minus cost, the line's profit.
        Select Case mType
            Case "0", "1"
                sCustoTot.Text = (mUnitAfterDiscount + mCusto)
                lMarMedia.Visible = False
                sMarMedia.Visible = False
            Case "2", "3"
                sCustoTot.Text = (mUnitAfterDiscount - mCusto)
                ' A per-line margin is shown only for client F, $ or G documents with a non-zero
                ' discounted price. Example: price 12 and cost 9 give (3 * 100) / 12 = 25 %.
                If mType = "2" And InStr("F$G", mDocTp) > 0 And mUnitAfterDiscount <> 0 Then
                    lMarMedia.Visible = True
                    sMarMedia.Visible = True
                    Dim vMargem = (((mUnitAfterDiscount - mCusto) * 100) / mUnitAfterDiscount)
                    sMarMedia.Text = Format(vMargem, "##,###.#") & " %"
                Else
                    lMarMedia.Visible = False
                    sMarMedia.Visible = False
                End If
            ' Any type other than 0 to 3 is shown in a message box, and the cost-total and margin
            ' fields keep their previous values.
            Case Else : MsgBox(mType)
        End Select

        ' Totals are rounded to 2 decimals for display, whatever mDec is.
        sLiquido.Text = Round(mLiq, 2)
        sTotIva.Text = Round(mIvaAmt, 2)
        sTotal.Text = Round(mValComIva, 2)

        Call sx_CloseAll()
    End Sub

    ''' <summary>
    ''' Highlights rows whose Tipo is "1".
    ''' </summary>
    Private Sub UltraGrid1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles UltraGrid1.InitializeRow
        If e.Row.Cells("Tipo").Value = "1" Then
            e.Row.Appearance.BackColor = Color.BlanchedAlmond
        End If
    End Sub


    ''' <summary>
    ''' Makes the detail panel read-only. Text fields are Locked, and the VAT rate, VAT-included and
    ''' cable boxes are disabled instead.
    ''' </summary>
    Function xProtect()
        sProduct.Locked = True
        sDescr1.Locked = True
        sDescr2.Locked = True
        sDescr3.Locked = True
        sDescr4.Locked = True
        sClient.Locked = True
        sCliName.Locked = True
        sQuant.Locked = True
        sUn.Locked = True
        sUnit.Locked = True
        sDesct1.Locked = True
        sDesct2.Locked = True
        sDesct3.Locked = True
        sDesct4.Locked = True
        sBonus.Locked = True
        sNumber.Locked = True
        sDate.Locked = True
        sDocDate.Locked = True
        sVend.Locked = True
        sArm.Locked = True
        sMoeda.Locked = True
        sCambio.Locked = True
        sTaxaIva.Enabled = False
        sIvaTp.Enabled = False
        sEncNum.Locked = True
        sCabo.Enabled = False
        sCusto.Locked = True
        sCustoTot.Locked = True
        sLiquido.Locked = True
        sTotIva.Locked = True
        sTotal.Locked = True
        sMargemMedia.Locked = True
        sMarMedia.Locked = True

        Return True
    End Function


    ''' <summary>
    ''' Applied each time the grid is bound. The column names must match those built in Load.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        Dim bnd As Infragistics.Win.UltraWinGrid.UltraGridBand
        Dim col As Infragistics.Win.UltraWinGrid.UltraGridColumn

        With e.Layout.Bands(0)
            ' Tints the running-balance column so it stands apart from the per-movement
            ' quantities.
            col = .Columns("Stock")
            col.CellAppearance.BackColor = Color.LightGoldenrodYellow
        End With

        UltraGrid1.DisplayLayout.Bands(0).Columns("Doc").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("Tipo").Width = 35
        UltraGrid1.DisplayLayout.Bands(0).Columns("Cliente/Forn").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Nome").Width = 300
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Documento").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Arm").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("Entrada").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("Saída").Width = 70
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stock").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Valor").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70

        ' Right-aligns the numeric columns, which are stored as formatted strings.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Entrada").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Saída").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Stock").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

    End Sub

    ''' <summary>
    ''' Escape closes the form the same way the return button does.
    ''' </summary>
    Private Sub PCFPRO_Transacções_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Call Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Resets the detail panel to blanks and zeros. Used when switching product so the previous
    ''' movement does not linger.
    ''' </summary>
    Function xClearData()
        sProduct.Text = ""
        sDescr1.Text = ""
        sDescr2.Text = ""
        sDescr3.Text = ""
        sDescr4.Text = ""
        sClient.Text = ""
        sCliName.Text = ""
        sQuant.Text = 0
        sUn.Text = ""
        sUnit.Text = 0
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sBonus.Text = 0
        lDocName.Text = ""
        sNumber.Text = ""
        sDate.Text = ""
        sDocDate.Text = ""
        sVend.Text = ""
        sArm.Text = ""
        sMoeda.Text = ""
        sCambio.Text = 0
        sTaxaIva.Text = 0
        sIvaTp.Checked = False
        sEncNum.Text = ""
        lStockTp.Text = ""
        sCabo.Checked = False
        sCusto.Text = 0
        sCustoTot.Text = 0

        sLiquido.Text = 0
        sTotIva.Text = 0
        sTotal.Text = 0

        Return True
    End Function

    ''' <summary>
    ''' Sets captions for "p", "e" and "s". Any other language code keeps the captions already on
    ''' the controls.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        Select Case mLang
            Case "p"
                Me.Text = "Dranovik 2000 - Transacções"

                lProd.Text = "Produto"
                lDescr.Text = "Descrição"
                lQuant.Text = "Quantidade"
                lUn.Text = "Unidades"
                lUnit.Text = "Preço Unitário"
                lDesct.Text = "Descontos"
                lClient.Text = "Cliente"
                lNumber.Text = "Documento"
                lDate.Text = "Data"
                lDocDt.Text = "Data do Documento"
                lVend.Text = "Vendedor"
                lArm.Text = "Armazém"
                lMoeda.Text = "Moeda"
                lTaxaIva.Text = "Taxa de IVA"
                sIvaTp.Text = "IVA Incluido"
                lEncnum.Text = "Nº de Encomenda"
                sCabo.Text = "Produto tipo Cabo"

                lTotSem.Text = "Total sem IVA"
                lTotIva.Text = "Total de IVA"
                lTotCom.Text = "Total com IVA"
                sSoComStock.Text = "Mostra só as que actualizam Stocks"
                sSoEntradas.Text = "Mostra só as Entradas"
                btnFicha.Text = "Ficha"
                btnReturn.Text = "Retorna"

            Case "e"
                Me.Text = "Dranovik 2000 - Transactions"

                lProd.Text = "Product"
                lDescr.Text = "Description"
                lQuant.Text = "Quantity"
                lUn.Text = "Units"
                lUnit.Text = "Unit Price"
                lDesct.Text = "Discounts"
                lClient.Text = "Client"
                lNumber.Text = "Document"
                lDate.Text = "Date"
                lDocDt.Text = "Document Date"
                lVend.Text = "Salesperson"
                lArm.Text = "Warehouse"
                lMoeda.Text = "Currency"
                lTaxaIva.Text = "VAT Tax"
                sIvaTp.Text = "Price with VAT"
                lEncnum.Text = "Order Nr"
                sCabo.Text = "Product type Cable"

                lTotSem.Text = "Total w/o VAT"
                lTotIva.Text = "VAT Total"
                lTotCom.Text = "Total with VAT"
                sSoComStock.Text = "Show stock updates only"
                sSoEntradas.Text = "Show inputs only"
                btnFicha.Text = "Details"
                btnReturn.Text = "Return"
            Case "s"
                Me.Text = "Dranovik 2000 - Transacciones"

                lProd.Text = "Producto"
                lDescr.Text = "Descricion"
                lQuant.Text = "Quantidade"
                lUn.Text = "Unidades"
                lUnit.Text = "Precio Unitario"
                lDesct.Text = "Discuentos"
                lClient.Text = "Cliente"
                lNumber.Text = "Documento"
                lDate.Text = "Fecha"
                lDocDt.Text = "Fecha del Documento"
                lVend.Text = "Vendedor"
                lArm.Text = "Almacen"
                lMoeda.Text = "Moneda"
                lTaxaIva.Text = "Taxa de IVA"
                sIvaTp.Text = "IVA Incluso"
                lEncnum.Text = "N. de Pedido"
                sCabo.Text = "Producto tipo Cabo"

                lTotSem.Text = "Total sin IVA"
                lTotIva.Text = "Total de IVA"
                lTotCom.Text = "Total con IVA"
                sSoComStock.Text = "Muestra solo las que actualizan Stocks"
                sSoEntradas.Text = "Mostra solo las Entradas"
                btnFicha.Text = "Detales"
                btnReturn.Text = "Retorna"
        End Select
        Return True
    End Function

    Private Sub miOrcam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOrcam.Click
        ' Same pattern as btnFicha: this form is disposed once the other screen, opened modally, closes.
        Dim mPro As New PCFPRO_Orçamentos
        mPro.ShowDialog()
        Call Dispose()
    End Sub
End Class
