' Event handlers for the quote item list: dragging a product from Grid2 onto Grid1 adds it as a
' new item line, moving the selection in Grid1 fills the detail panel, and menu buttons renumber
' lines or open related dialogs. DragOver stores the record number of Grid2's active row in
' mRecNo, and DragDrop then reads that product, the quote header at mPointer1 and the existing
' lines before appending. The handlers share form-level fields such as mNumber, mStatus, mUnit and
' mTaxaIva, so values one handler loads are what later steps write or show. Every handler that
' opens a table with XUSE closes it with sx_Close before returning, and item changes end with
' Get_PcfIte_Items reloading the grid.
Imports Lasernet.LasernetConstants
Imports Apollo.ApolloAPI
Imports System.Windows.Forms.Cursor
Imports System.Windows.Forms
Imports Infragistics.Excel
Partial Public Class PCFK23_ListItems
    Inherits System.Windows.Forms.Form

    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        ' This check uses mStatus as it was last loaded; it is reloaded from the header only
        ' further down.
        If mStatus <> "A" Then
            MsgBox("Orçamento encontra-se Fechado. Não pode adicionar itens", MsgBoxStyle.Information)
            Exit Sub
        End If

        XUSE(fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        ' The product comes from the record number that DragOver saved, not from where the drop
        ' landed.
        Dim mRef = sx_GetString("P_PRODUCT")
        Dim mDescr = sx_GetString("P_NAME")
        mUnit = sx_GetDouble("P_VEN1E")
        mCusto = sx_GetDouble("P_EPMC")
        Dim mTaxaIvaTp = sx_GetString("P_IVA_TP")
        mTaxaIva = sx_GetDouble("P_IVA")
        sx_Close()

        Dim mResp = MsgBox("Adiciona " + Trim(mRef) + " " + Trim(mDescr) + " ao Orçamento?", MsgBoxStyle.YesNo)
        If mResp = MsgBoxResult.Yes Then

            ' The header fields are copied into form state because the new line takes its quote
            ' number, client, currency, salesperson and date from them.
            XUSE(fPCFORC, "SHARE")
            sx_Go(mPointer1)
            mNumber = sx_GetString("K_ORCAM")
            mCliCode = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            mStatus = sx_GetString("K_STATUS")
            Dim mTotal = sx_GetDouble("K_TOTAL")
            mMoeda = sx_GetString("K_MOEDA")
            mVend = sx_GetDouble("K_VEND")
            Dim mHData = xx_GetDateString("K_ORC_DT")
            sx_Close()

            Dim mEnc, mEmb As Object
            Dim mTipo As Object
            Dim mLinha As Object = Space(3)

            XUSE(fPCFITE, "SHARE")
            sx_SetOrder(sx_TagArea("PCFITE1"))
            sx_Seek(mNumber)
            ' The scan keeps the last non-blank I_LINHA other than "999" in PCFITE1 order, while
            ' I_ORCAM still matches the quote.
            Do While (sx_GetString("I_ORCAM") = mNumber) And Not sx_Eof()
                If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                    mLinha = sx_GetString("I_LINHA")
                End If
                sx_Skip(1)
            Loop
            sx_Close()

            If Trim(mLinha) = "" Then
                mLinha = "002"
            Else
                ' Str puts a leading space before a positive number, so characters 3 to 5 give the
                ' last three digits. For example, "005" gives 5 + 1002 = 1007, then " 1007", then
                ' "007". With no lines yet, the first line is "002".
                mLinha = Str(Val(mLinha) + 1002)
                mLinha = Mid(mLinha, 3, 3)
            End If

            ' The dialog's result is not read here; whatever mUnit holds once it closes is what
            ' gets written.
            If mUnit = 0 Then
                Dim frm = New PCFK26_Inputbox
                frm.ShowDialog()

            End If

            XUSE(fPCFITE, "RW")
            ' The new record is locked, filled, committed and unlocked, and the grid is then
            ' reloaded so that it shows the line.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            ' A dragged product is a plain line: type "N", as PCFK24_AddItem writes a line that is no Produto Alternativo.
            sx_PutString("I_TYPE", "N")
            sx_PutString("I_ORCAM", mNumber)
            sx_PutString("I_CLIENT", mCliCode)
            sx_PutString("I_PRODUCT", mRef)
            sx_PutString("I_DESC_1", mDescr)
            sx_PutString("I_LINHA", mLinha)
            sx_PutDouble("I_PRAZOENT", mEnc)
            sx_PutDouble("I_QUANT", 1)
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_DESCT", 0)
            sx_PutDouble("I_DESCT2", 0)
            sx_PutDouble("I_DESCT3", 0)
            sx_PutDouble("I_DESCT4", 0)
            sx_PutDouble("I_IVA", mTaxaIva)
            sx_PutString("I_IVA_TP", mTaxaIvaTp)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_PutString("I_VEND", mVend)
            sx_PutString("I_MOEDA", mMoeda)
            sx_PutDouble("I_CAMBIO", 1)
            sx_PutString("I_TAXA", "C")
            sx_PutInteger("I_ROUND", 2)
            sx_PutDateString("I_DATE", mHData)
            sx_PutString("I_STATUS", "A")
            ' Only for this contributor number and product codes starting with "99" is I_KM
            ' written, as a single blank.
            If Trim(mContrib) = "502884347" Then
                If Mid(mRef, 1, 2) = "99" Then
                    Dim mKm = Space(1)
                    sx_PutString("I_KM", mKm)
                End If
            End If
            sx_Commit()
            sx_Unlock(sx_RecNo)
            sx_Close()
            Get_PcfIte_Items()
        End If
    End Sub
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        ' Each DragOver also overwrites mRecNo from Grid2's active row, so the most recent value
        ' is the one DragDrop uses.
        e.Effect = DragDropEffects.Copy
        Dim mRow = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(mRow).Cells("Recno").Text

    End Sub


    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' Each filter button stores its key in mFilter, which other code can still read, before
        ' calling xOpenProd.
        mFilter = "Fam"
        xOpenProd(mFilter)
    End Sub
    Private Sub btnNom_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProd(mFilter)

    End Sub
    Private Sub btnGen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProd(mFilter)
    End Sub

    Private Sub Grid1_AfterRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange
        ' Details are shown only when the grid has more than one row and is not being loaded. The
        ' last column holds the item's record number.
        If Grid1.Rows.Count > 1 And Not mLoadingGrid Then
            Dim mItem = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            xShowDetails(mItem)
        End If
    End Sub
    ''' <summary>
    ''' Loads the item at record mItem into form fields, calls xCalcItem, and shows the results.
    ''' mUnitAfterDiscount, mLiq, mIvaAmt and mValComIva are read here but not set in this method.
    ''' </summary>
    Function xShowDetails(ByVal mItem)
        XUSE(fPCFITE, "SHARE")
        sx_Go(mItem)
        mQuant = sx_GetDouble("I_QUANT")
        mUnit = sx_GetDouble("I_UNIT")
        mDesct1 = sx_GetDouble("I_DESCT")
        mDesct2 = sx_GetDouble("I_DESCT2")
        mDesct3 = sx_GetDouble("I_DESCT3")
        mDesct4 = sx_GetDouble("I_DESCT4")
        Dim mTaxaIvaTp = sx_GetString("I_IVA_TP")
        mTaxaIva = sx_GetDouble("I_IVA")
        mRound = sx_GetInteger("I_ROUND")
        mMoeda = sx_GetString("I_MOEDA")
        mCambio = sx_GetDouble("I_CAMBIO")
        Dim mCusto As Double = sx_GetDouble("I_CUSTO")
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxaIvaTp, mTaxaIva, mMoeda, mCambio)


        NicePanel5.HeaderText = Trim(sx_GetString("I_PRODUCT")) + " " + Trim(sx_GetString("I_DESC_1"))
        sQuant.Text = Format(sx_GetDouble("I_QUANT"), "###,##0")
        ' When mDec is 5, unit prices show five decimals. Otherwise they show two.
        If mDec = 5 Then
            sUnit.Text = Format(sx_GetDouble("I_UNIT"), "###,##0.00000")
            sPrc.Text = Format(mUnitAfterDiscount, "###,##0.00000")

        Else
            sUnit.Text = Format(sx_GetDouble("I_UNIT"), "##,###,##0.00")
            sPrc.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        Dim mDesct = sx_GetDouble("I_DESCT")
        Dim mItemDesct2 = sx_GetDouble("I_DESCT2")
        Dim mItemDesct3 = sx_GetDouble("I_DESCT3")
        Dim mItemDesct4 = sx_GetDouble("I_DESCT4")
        Dim mDDesct = ""

        ' Non-zero discounts are joined with "+". For example, 10 and 5 show "10.0+5.0". If only
        ' the second is set, the text is "5.0". If none are set, it shows "0%".
        If mDesct <> 0 Then mDDesct = Trim(Format(mDesct, "#0.0"))
        If mItemDesct2 <> 0 Then mDDesct = mDDesct + "+" + Trim(Format(mItemDesct2, "#0.0"))
        If mItemDesct3 <> 0 Then mDDesct = mDDesct + "+" + Trim(Format(mItemDesct3, "#0.0"))
        If mItemDesct4 <> 0 Then mDDesct = mDDesct + "+" + Trim(Format(mItemDesct4, "#0.0"))
        If Mid(mDDesct, 1, 1) = "+" Then mDDesct = Mid(mDDesct, 2)

        If Trim(mDDesct) = "" Then
            mDDesct = "0%"
        End If
        sDesct.Text = mDDesct

        sValor.Text = Format(mLiq, "##,###,##0.00")
        sIvaAmt.Text = Format(mIvaAmt, "##,###,##0.00")
        sTotal.Text = Format(mValComIva, "##,###,##0.00")
        sIVA.Text = mTaxaIva
        sCusto.Text = Format(mCusto, "##,###,##0.00")
        ' Profit uses the cost and quantity read back from their formatted text boxes, so it uses
        ' the rounded values. For example, a quantity of 1.5 shows as "2", and 2 is what gets
        ' multiplied.
        mLucro = mLiq - CDbl(sCusto.Text) * CDbl(sQuant.Text)
        sLucro.Text = Format(mLucro, "###,##0.00")
        ' The margin is profit as a percentage of mLiq. For example, mLiq 200 with profit 100
        ' gives 50.
        sMargem.Text = Format(mLucro / mLiq * 100, "###.#")
        sEncCli.Text = sx_GetString("I_ENCCLI")
        sEmb.Text = sx_GetString("I_EMBALA")
        sx_Close()
    End Function


    Private Sub m1Ajusta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Ajusta.Click
        Dim mForm = New PCFK30_Spreadsheet
        ' The grid is reloaded after the modal dialog closes, so it reflects the item table as it
        ' now stands.
        mForm.ShowDialog()
        Get_PcfIte_Items()
    End Sub
    Private Sub m1Refaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Recalc.Click
        ' Lines are renumbered in PCFITE5 order, starting from "000" and adding 2 each time:
        ' "002", "004", "006". This uses the same Str and Mid step as DragDrop.
        xCalcOrcCli(mNumber)
        Dim mLinha = "000"
        XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE5"))
        sx_Seek(mNumber)
        Do While (mNumber = sx_GetString("I_ORCAM")) And Not sx_Eof()
            mLinha = Str(Val(mLinha) + 1002)
            mLinha = Mid(mLinha, 3, 3)
            Dim mPointer = sx_RecNo()
            sx_Rlock(mPointer)
            sx_PutString("I_LINHA", mLinha)
            sx_Skip(1)
        Loop
        sx_Close()
        Get_PcfIte_Items()
    End Sub

    Private Sub PCFK23_ListItems_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Grid1 gets the focus each time the form is activated.
        Grid1.Focus()
    End Sub


    Private Sub m1Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Excel.Click
        Dim mForm = New PCFK31_Orçamento_Excel
        mForm.ShowDialog()
    End Sub

    Private Sub m1Stat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Stat.Click
        ' Focus highlighting is turned on and Grid1 is focused. mGridActive and mFunction record
        ' the "Situação" mode in form state; nothing in this file reads them.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Situação"
    End Sub

    Private Sub btnNewProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProd.Click
        Dim mForm = New PCFPRO_Novo
        ' The grid is not reloaded after a new product is created.
        mForm.ShowDialog()


    End Sub

End Class
