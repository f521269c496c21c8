' Lets the user drag a product row from Grid2 onto the document's item grid Grid1 to append a new
' movement line to the open client document, and shows the figures of whichever Grid1 line is
' selected. Grid1_DragOver stores the dragged row's Recno in mRecNo, and Grid1_DragDrop reads the
' product at that record, picks the eco-value in force at the invoice date, reads the document
' header at Dranovik1.mPointer1, numbers the new line after the last one, appends it to PCFMOV,
' then recalculates totals and reloads the grid. State is shared through Dranovik1 fields, which
' both the drop handler and xShowDetails overwrite. Every table is opened with XUSE, read or
' written at the current record, and closed with sx_Close before the next XUSE.
Imports System.Drawing.Color
Imports Apollo.ApolloAPI
Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout


        ' Only a value of exactly 2 gives two decimals here; every other value of mDec gives five.
        If Dranovik1.mDec = 2 Then 'Euro
            Me.Grid2.DisplayLayout.Bands(0).Columns.Item("Preço1").Format = "##,###,##0.00"
            Me.Grid2.DisplayLayout.Bands(0).Columns.Item("Preço2").Format = "##,###,##0.00"
        Else
            Me.Grid2.DisplayLayout.Bands(0).Columns.Item("Preço1").Format = "###,##0.00000"
            Me.Grid2.DisplayLayout.Bands(0).Columns.Item("Preço2").Format = "###,##0.00000"
        End If

        ' ExtendedAutoDrag makes dragging a row selection raise Grid2.SelectionDrag, which starts
        ' the drag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag

    End Sub


    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag

        ' DoDragDrop does not return until the drop ends, so Grid1_DragDrop runs inside this call
        ' and reads mRecNo as Grid1_DragOver left it.
        Me.Grid2.DoDragDrop(Me.Grid2.Selected.Cells, DragDropEffects.Copy)

        Dim I As Object

        ' This assignment happens only after the drop has finished, so it does not feed the drop
        ' just made.
        I = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(I).Cells("Recno").Text

    End Sub

    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop

        Dim mProduct As Object = ""
        Dim mName As Object = ""
        Dim mIva As Object = ""
        Dim mEcoValor As Object = 0.0#
        Dim mCabo As Object = ""
        Dim mGrupo As Object = ""

        ' The first four characters of the DTOS form of the invoice date are compared as text with
        ' "2010"; when they sort above it and the status is not "A", nothing is added.
        If Mid$(Dranovik4.DTOS(Dranovik1.mInvDt), 1, 4) > "2010" And Dranovik1.mStatus <> "A" Then
            MsgBox("Documento fechado: não pode ser alterado", MsgBoxStyle.Critical)
            Exit Sub
        End If

        XUSE(Dranovik1.fPCFPRO, "SHARE")
        ' mRecNo is the Recno text taken from Grid2's active row.
        sx_Go(mRecNo)
        mProduct = sx_GetString("P_PRODUCT")
        mName = sx_GetString("P_NAME")

        Dranovik1.mUnit = sx_GetDouble("P_VEN1E") 'Preco de Tabela
        Dranovik1.mCusto = sx_GetDouble("P_EPMC") 'Preco de Tabela
        mIva = sx_GetString("P_IVA_TP")
        Dranovik1.mTaxaIva = sx_GetDouble("P_IVA")
        mEcoValor = sx_GetDouble("P_ECOVALOR")
        mCabo = sx_GetString("P_CABO")
        mGrupo = sx_GetString("P_GRUPO")
        sx_Close()


        XUSE(Dranovik1.fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        ' PCFECO is searched on the first 12 characters of the product code; when nothing matches,
        ' the loop ends at once and the product's own P_ECOVALOR stays.
        sx_Seek(Mid$(mProduct, 1, 12))

        ' Each record read overwrites mEcoValor, and reading stops at the first record whose
        ' E_FROM is after the invoice date. For example, with one record starting before the
        ' invoice date at 1.0 followed by one starting after it at 1.5, the line gets 1.0.
        Do While sx_GetString("E_PRODUCT") = Mid$(mProduct, 1, 12) And Dranovik4.DTOS(Dranovik1.mInvDt) >= Dranovik4.DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = 0

            mEcoValor = sx_GetDouble("E_ECOVALOR") 'Preco de Tabela
            sx_Skip(1)

        Loop
        sx_Close()

        If MsgBox("Adiciona " & Trim$(mProduct) & " " & Trim$(mName) & " à " & Dranovik1.mDocName & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            XUSE(Dranovik1.fPCFFCT, "SHARE")
            ' The header is re-read here, so mStatus and the other Dranovik1 header fields are
            ' refreshed after the closed-document check has already used the older values.
            sx_Go(Dranovik1.mPointer1)
            Dranovik1.mDocTp = sx_GetString("F_TYPE")


            Dranovik1.mStockTp = sx_GetString("F_STOCK_TP")
            Dranovik1.mNumber = sx_GetString("F_NUMBER")
            Dranovik1.mCliCode = sx_GetString("F_CLIENT")
            Dranovik1.mCliName = sx_GetString("F_NAME")
            Dranovik1.mStatus = sx_GetString("F_STATUS")
            Dim mTotal As Object
            mTotal = sx_GetDouble("F_TOTAL")
            Dranovik1.mMoeda = sx_GetString("F_MOEDA")
            Dranovik1.mVend = sx_GetString("F_VEND")
            Dim mInvDt As Object
            mInvDt = xx_GetDateString("F_INV_DT")
            Dranovik1.mDown = sx_GetDouble("F_DOWN")
            Dim mSin As Object
            mSin = sx_GetString("F_SIN")
            Dim mDept As Object
            mDept = sx_GetString("F_DEPT")
            sx_Close()

            Dim mLinha As Object = Space(3)
            Dim mTypeCli As Object

            XUSE(Dranovik1.fPCFMOV, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMOVB"))
            ' The seek key is type "2" plus the document number, but the loop below stops only on
            ' a change of A_NUMBER or end of file.
            sx_Seek("2" & Dranovik1.mNumber)

            Do While sx_GetString("A_NUMBER") = Dranovik1.mNumber And Not sx_Eof()

                ' Blank line numbers and "999" are skipped, so mLinha ends as the last other line
                ' number in index order.
                If Trim$(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then
                    mLinha = sx_GetString("A_LINHA")
                End If
                sx_Skip(1)
            Loop
            sx_Close()

            If Trim$(mLinha) = "" Then
                ' A document with no numbered lines gets "002" as its first line.
                mLinha = "002"
            Else

                ' Adding 1002 and keeping characters three to five of Str$ (which starts with a
                ' space) gives the old number plus two, zero-padded. For example "007" gives "
                ' 1009" and then "009", and "998" gives " 2000" and then "000".
                mLinha = Str$(Val(mLinha) + 1002)
                mLinha = Mid$(mLinha, 3, 3)

            End If

            ' A zero list price opens the input dialog first. A_UNIT is written from
            ' Dranovik1.mUnit only after the dialog closes.
            If Dranovik1.mUnit = 0 Then
                Dim mInputbox As New PCFK26_Inputbox
                mInputbox.ShowDialog()
            End If

            ' The table is reopened for writing. The blank record is appended, locked, filled,
            ' committed and then unlocked in that order.
            XUSE(Dranovik1.fPCFMOV, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("A_TYPE", "2")
            sx_PutString("A_NUMBER", Dranovik1.mNumber)
            sx_PutString("A_CLIENT", Dranovik1.mCliCode)
            sx_PutString("A_PRODUCT", mProduct)
            sx_PutString("A_DESC_1", mName)
            sx_PutString("A_LINHA", mLinha)
            ' Every dropped product is added with quantity 1, the same value later set in
            ' Dranovik1.mQuant for the stock update.
            sx_PutDouble("A_QUANT", 1)
            sx_PutDouble("A_UNIT", Dranovik1.mUnit)
            sx_PutDouble("A_DESCT", 0)
            sx_PutDouble("A_DESCT2", 0)
            sx_PutDouble("A_DESCT3", 0)
            sx_PutDouble("A_DESCT4", 0)
            ' A rate of 21 becomes 23 when the invoice date is on or after Dranovik1.mIva7Changed.
            ' Any other rate, or an earlier date, is stored unchanged.
            If Dranovik1.mTaxaIva = 21 And DateValue(mInvDt) >= Dranovik1.mIva7Changed Then Dranovik1.mTaxaIva = 23
            sx_PutDouble("A_IVA", Dranovik1.mTaxaIva)


            sx_PutString("A_IVA_TP", mIva)
            sx_PutDouble("A_CUSTOS", Dranovik1.mCusto)
            sx_PutDouble("A_ECOVALOR", mEcoValor)
            sx_PutString("A_VEND", Dranovik1.mVend)
            sx_PutString("A_MOEDA", Dranovik1.mMoeda)
            sx_PutDouble("A_CAMBIO", 1)
            sx_PutString("A_TAXA", "C")
            sx_PutInteger("A_ROUND", 2)
            sx_PutDateString("A_DATE", mInvDt)
            sx_PutString("A_STATUS", "A")
            sx_PutString("A_DOC_TP", Dranovik1.mDocTp)
            sx_PutString("A_STOCK_TP", Dranovik1.mStockTp)
            sx_PutString("A_CONTRIB", mSin)
            sx_PutDouble("A_DOWN", Dranovik1.mDown)
            sx_PutString("A_CABO", mCabo)
            sx_PutString("A_DEPT", mDept)
            sx_PutString("A_CLASS", Dranovik1.mCliClass)
            sx_PutString("A_TYPECLI", mTypeCli)
            sx_PutString("A_LOC", Dranovik1.mArmazemDefeito)
            sx_PutString("A_GRUPO_P", mGrupo)
            sx_PutDouble("A_RATE", 0)

            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

            ' The totals are recalculated only after the new line has been committed and the table
            ' closed.
            Dranovik1.xCalcDocCli(Dranovik1.mNumber)

            Dim mLot As Object = Space(1)
            Dranovik1.mQuant = 1

            ' Stock is moved only for documents of stock type "S" and only when the product code
            ' is not blank.
            If Dranovik1.mStockTp = "S" And Trim$(mProduct) <> "" Then
                Dranovik1.xUpdatePro("Add", mProduct, Dranovik1.mDocTp, Dranovik1.mQuant, mLot, mInvDt, 0, "")
            End If

            Dranovik3.xLog("ADICIONADO", "ITEM DOCUMENTO CLIENTE", Dranovik1.mNumber, Dranovik1.mCliCode, sProduct.Text, "", "")
            ' Grid1 is reloaded so that it shows the new line.
            Get_PcfMov_Items()

        End If


    End Sub
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        ' Setting the Copy effect lets Grid1 accept the drop started with DragDropEffects.Copy in
        ' Grid2_SelectionDrag.
        e.Effect = DragDropEffects.Copy
        Dim I As Object
        I = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(I).Cells("Recno").Text
    End Sub

    Private Sub miCopiaFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The four copy handlers differ only in the value left in Dranovik1.mFunction before the
        ' copy dialog opens. After the dialog closes, Grid1 is reloaded.
        Dranovik1.mFunction = "Fact"
        Dim mForm As New PCF128_Copia_Itens
        mForm.ShowDialog()
        Get_PcfMov_Items()
    End Sub

    Private Sub miCopiaGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dranovik1.mFunction = "GR"
        Dim mForm As New PCF128_Copia_Itens
        mForm.ShowDialog()
        Get_PcfMov_Items()
    End Sub

    Private Sub miCopiaOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dranovik1.mFunction = "Orç"
        Dim mForm As New PCF128_Copia_Itens
        mForm.ShowDialog()
        Get_PcfMov_Items()
    End Sub

    Private Sub miCopiaEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dranovik1.mFunction = "Enc"
        Dim mForm As New PCF128_Copia_Itens
        mForm.ShowDialog()
        Get_PcfMov_Items()
    End Sub


    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click

        ' The filter is stored in Dranovik1.mFilter as well as passed to xOpenProd.
        Dranovik1.mFilter = "Fam"
        xOpenProd(Dranovik1.mFilter)

    End Sub

    Private Sub btnNom_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click

        ' As with btnFam, the filter is stored in Dranovik1.mFilter before xOpenProd is called.
        Dranovik1.mFilter = "Nom"
        xOpenProd(Dranovik1.mFilter)

    End Sub


    Private Sub btnGen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click

        Dranovik1.mFilter = "Gen"
        xOpenProd(Dranovik1.mFilter)

    End Sub


    Private Sub Grid1_AfterRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange

        Dim mItem As Object

        ' Details are shown only when the grid has more than one row and mLoadingGrid is not set.
        If Grid1.Rows.Count > 1 And mLoadingGrid = False Then

            ' The last column holds the value that xShowDetails uses as the PCFMOV record number.
            mItem = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            xShowDetails(mItem)
        End If

    End Sub

    ''' <summary>
    ''' Moves PCFMOV to record mItem and copies that line's quantity, price, discounts, VAT and
    ''' currency into Dranovik1. It then calls xCalcItem and fills the detail labels from the stored
    ''' values and the results of that call. No value is assigned to the function result.
    ''' </summary>
    Function xShowDetails(ByVal mItem As Object) As Object

        XUSE(Dranovik1.fPCFMOV, "SHARE")

        sx_Go(mItem)

        Dranovik1.mQuant = sx_GetDouble("A_QUANT")
        Dranovik1.mUnit = sx_GetDouble("A_UNIT")
        Dranovik1.mDesct1 = sx_GetDouble("A_DESCT")
        Dranovik1.mDesct2 = sx_GetDouble("A_DESCT2")
        Dranovik1.mDesct3 = sx_GetDouble("A_DESCT3")
        Dranovik1.mDesct4 = sx_GetDouble("A_DESCT4")


        Dim mIva As Object = sx_GetString("A_IVA_TP")
        Dranovik1.mTaxaIva = sx_GetDouble("A_IVA")
        Dranovik1.mRound = sx_GetInteger("A_ROUND")
        Dranovik1.mMoeda = sx_GetString("A_MOEDA")
        Dranovik1.mCambio = sx_GetDouble("A_CAMBIO")

        Dim mCusto As Double = 0
        mCusto = sx_GetDouble("A_CUSTOS")

        ' The labels below read Dranovik1.mUnitAfterDiscount, mLiq, mIvaAmt and mValComIva after
        ' this call.
        Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, Dranovik1.mDesct4, mIva, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)

        Me.NicePanel5.HeaderText = Trim$(sx_GetString("A_PRODUCT")) & " " & Trim$(sx_GetString("A_DESC_1"))

        sQuant.Text = Format$(sx_GetDouble("A_QUANT"), "###,##0")
        ' The test here is for 5, unlike the grid's test for 2, so any mDec other than 2 or 5
        ' gives five decimals in Grid2 but two decimals here.
        If Dranovik1.mDec = 5 Then
            sUnit.Text = Format$(sx_GetDouble("A_UNIT"), "###,##0.00000")
            sPrc.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnit.Text = Format$(sx_GetDouble("A_UNIT"), "##,###,##0.00")
            sPrc.Text = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
        End If

        Dim mDescA As Object
        Dim mDescB As Object
        Dim mDescC As Object
        Dim mDescD As Object

        mDescA = sx_GetDouble("A_DESCT")
        mDescB = sx_GetDouble("A_DESCT2")
        mDescC = sx_GetDouble("A_DESCT3")
        mDescD = sx_GetDouble("A_DESCT4")

        Dim mDiscount As Object = ""

        ' The nonzero discounts are joined with "+". For example, 10, 0, 5 and 0 give "10.0+5.0",
        ' and 0, 5, 0 and 0 first give "+5.0", which is trimmed to "5.0". When all four are zero
        ' the text is "0%".
        If mDescA <> 0 Then mDiscount = Trim(Format(mDescA, "#0.0"))
        If mDescB <> 0 Then mDiscount = mDiscount & "+" & Trim(Format(mDescB, "#0.0"))
        If mDescC <> 0 Then mDiscount = mDiscount & "+" & Trim(Format(mDescC, "#0.0"))
        If mDescD <> 0 Then mDiscount = mDiscount & "+" & Trim(Format(mDescD, "#0.0"))
        If Mid(mDiscount, 1, 1) = "+" Then mDiscount = Mid(mDiscount, 2)
        If Trim$(mDiscount) = "" Then mDiscount = "0%"

        sDesct.Text = mDiscount

        sValor.Text = Format(Dranovik1.mLiq, "##,###,##0.00")
        sIvaAmt.Text = Format(Dranovik1.mIvaAmt, "##,###,##0.00")
        sTotal.Text = Format(Dranovik1.mValComIva, "##,###,##0.00")
        sIVA.Text = Dranovik1.mTaxaIva
        sCusto.Text = Format(mCusto, "##,###,##0.00")
        ' Profit is net value minus unit cost times quantity, the cost read back from its label and
        ' the quantity from the record. For
        ' example, net 100, cost 60 and quantity 1 give 40 and a margin of 40.0.
        Dranovik2.mLucro = Dranovik1.mLiq - CDbl(Me.sCusto.Text) * sx_GetDouble("A_QUANT")
        sLucro.Text = Format(Dranovik2.mLucro, "###,##0.00")

        ' The margin is the profit as a percentage of the net value, and a zero net value shows
        ' "0.00" instead of dividing.
        If Dranovik1.mLiq <> 0 Then
            sMargem.Text = Format((Dranovik2.mLucro / Dranovik1.mLiq) * 100, "###.#")
        Else
            sMargem.Text = "0.00"
        End If

        sEncCli.Text = sx_GetString("A_ENCCLI")
        sEmb.Text = sx_GetString("A_EMBALA")

        ' The table is closed only after the last field has been read for the labels.
        sx_Close()


    End Function

    Private Sub PCF120_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Focus goes back to Grid1 each time the form is activated.
        Grid1.Focus()
    End Sub

    Private Sub btnAdd_Click_1(sender As Object, e As EventArgs)
        ' PCF122 is shown modally, and the item grid is reloaded when it closes.
        Dim mFormPCF122 As New PCF122
        mFormPCF122.ShowDialog()
        Get_PcfMov_Items()
    End Sub
End Class
