' Event handlers for the PCF122 form: double-clicking a Grid2 row fills the line fields from the
' product table and from the fPCFBOB record in that row, and the check button copies an existing
' invoice line into the credit-note fields. Each lookup opens a table with XUSE in SHARE mode,
' sets an order or record, reads fields and closes it before the next table is opened. Grid1
' column widths and price formats depend on mDec.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Apollo.ApolloAPI
Partial Public Class PCF122
    Inherits System.Windows.Forms.Form

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Grid2.DoubleClick

        Dim mRow, mRecNo, mWarn, mDummy
        If Grid2.ActiveRow Is Nothing Then Exit Sub
        mRow = Grid2.ActiveRow.Index
        ' The Recno cell text is later passed to sx_Go on fPCFBOB, so Grid2 must hold record
        ' numbers of that table.
        mRecNo = Grid2.Rows(mRow).Cells("Recno").Text
        mDummy = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' The seek uses mSelectedProduct, not the clicked row, so a product must already be
        ' selected.
        sx_Seek(mSelectedProduct)
        If sx_Eof = 0 Then
            mProduct = sx_GetString("P_PRODUCT")
            Dim mName As Object = sx_GetString("P_NAME")
            mPmc = sx_GetDouble("P_EPMC")
            mTaxaIva = sx_GetDouble("P_IVA")
            mUnit = sx_GetDouble("P_VEN1E")
            mUnit2 = sx_GetDouble("P_VEN2E")
            mUnit3 = sx_GetDouble("P_VEN3E")
            mUnit4 = sx_GetDouble("P_VEN4E")
            mUnit5 = sx_GetDouble("P_VEN5E")
            mUnit6 = sx_GetDouble("P_VEN6E")
            mCabo = sx_GetString("P_CABO")
            mWarn = sx_GetString("P_WARN")
            mDesctCd = sx_GetString("P_DESCT_CD")
            ' The product table is closed before xDescon runs and before fPCFBOB is opened.
            sx_Close()
            xDescon("C", mCliCode, mProduct)
            sProduct.Text = mProduct
            sDesc1.Text = mName
            sUnit.Text = mUnit
            sDesct1.Text = mDesct1
            sDesct2.Text = mDesct2
            sDesct3.Text = mDesct3
            sDesct4.Text = mDesct4
            sCusto.Text = mPmc
            sTaxaIva.EditText = mTaxaIva
            ' The quantity text is multiplied by the unit price, e.g. 3 × 2.50 gives 7.50.
            mLiq = sQuant.Text * mUnit
            ' Only a P_CABO of "S" shows the packing and Km controls, and nothing here hides them
            ' again.
            If mCabo = "S" Then
                lblEmbala.Visible = True
                sEmbala.Visible = True
                sKm.Visible = True
            End If
        Else
            sx_Close()
            MsgBox("Produto não existe", vbExclamation + vbOKOnly, mSystemName)
            sProduct.Focus()
            Return
        End If
        mDummy = XUSE(fPCFBOB, "SHARE")
        sx_Go(mRecNo)
        sDesc2.Text = sx_GetString("B_BOBINE")
        sDesc3.Text = sx_GetString("B_LOCAL")
        sx_Close()
        ' Keeps the product's unit price as loaded, before any edit on the form.
        xOriginalUnit = mUnit
        ' The product warning is shown only when it is not blank.
        If Trim(mWarn) <> "" Then MsgBox(mWarn, vbInformation + vbOKOnly, mSystemName)
        Call xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()

    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout

        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70

        ' An mDec of 2 gives two decimals, and any other value gives five, e.g. 1234.5 shows as
        ' 1,234.50 or 1,234.50000.
        If mDec = 2 Then
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,###,##0.00"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,###,##0.00"
        Else
            Grid1.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00000"
            Grid1.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00000"
        End If

    End Sub

    Private Sub PCF122_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated

        sProduct.SetFocus()

    End Sub

    Private Sub btnCheck_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCheck.Click

        Dim mType, mDummy
        If Len(Trim(sFatura.Text)) = 0 Then
            MsgBox("Entre o nº da Fatura à qual se aplica a Nota de Crédito", vbCritical)
            Return
        End If
        mDummy = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        ' The key is "2", then the invoice number as typed, then the trimmed product code.
        sx_Seek("2" & sFatura.Text & Trim(sProduct.Text))
        If sx_Found = 0 Then
            MsgBox("Fatura/produto associados não existem", vbCritical)
            sx_Close()
            sFatura.Focus()
            Return
        End If
        mType = sx_GetString("A_DOC_TP")
        ' Only document types F and D can be credited.
        If mType <> "F" And mType <> "D" Then
            sx_Close()
            MsgBox("Só pode dar um crédito sobre uma Fatura ou Nota de Débito", vbCritical)
            Exit Sub
        End If
        sQuant.Text = sx_GetDouble("A_QUANT")
        sUnit.Text = sx_GetDouble("A_UNIT")
        sDesct1.Text = sx_GetDouble("A_DESCT")
        sDesct2.Text = sx_GetDouble("A_DESCT2")
        sDesct3.Text = sx_GetDouble("A_DESCT3")
        sDesct4.Text = sx_GetDouble("A_DESCT4")
        sTaxaIva.EditText = sx_GetDouble("A_IVA")
        ' A "-" tax type checks sIvaTp, and any other value clears it.
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sUn.Text = sx_GetString("A_UN")
        sCusto.Text = sx_GetDouble("A_CUSTOS")
        sArm.EditText = sx_GetString("A_LOC")
        sDateDev.Text = xx_GetDateString("A_DATE")
        Dim mDsc_tp As String = sx_GetString("A_DOWN_TP")
        Dim mDsc As Object = sx_GetDouble("A_DOWN")
        ' The record number of the matched invoice line is stored before the table is closed.
        mNumeroFatura = sx_RecNo()
        sx_Close()
        ' And binds tighter than Or, so the notice appears whenever the two global discounts
        ' differ, e.g. mDown 0 and A_DOWN 5 shows 5%.
        If mDown = 0.0 And mDsc > 0 Or mDsc <> mDown Then MsgBox("Atenção: a Fatura original à qual esta NC diz respeito tinha Desconto Global de " & mDsc & "%", vbInformation)

    End Sub

    Private Sub btnNewProd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewProd.Click

        ' The new-product dialog is modal and is disposed once it closes.
        Dim f As New PCFPRO_Novo
        f.ShowDialog()
        f.Dispose()

    End Sub

End Class
