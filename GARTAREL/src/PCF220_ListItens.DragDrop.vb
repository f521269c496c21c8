' Adds items dropped on Grid1 as new lines of the open supplier document, taking each item either
' from a product (Grid2) or from a pending supplier order line (Grid3), and handles the form's
' product menu buttons and the Grid1 row selection. Which source and record to use is read from
' mGridOrigem and mRecNo rather than from the drag data. Grid1_DragDrop reads the document header,
' supplier and source item, asks for confirmation, appends the PCFMOV line, recalculates totals
' and stock, and then marks the order line delivered. The Dranovik1 globals carry the document
' state between these steps and the other forms.
Imports System.Runtime.InteropServices
Imports Infragistics.Win.UltraWinGrid
Imports Microsoft.Office.Interop

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form


#Region " Grid1 --> drop items para encomendas pendentes "
    ' Recebe items transferidos das Encomendas pendentes
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        Dim xPcfEnc As Object, xPcfFor As Object, xPcfPro As Object, xPcfMov As Object, xPcfEit As Object
        Dim xNome As Object, xSIN As Object, xPais As Object, xCop As Object, xOk As Object, xModel As Object, xLot As Object
        Dim xQuant As Double, xQuantJa As Object
        Dim xMoeda As Object, xInvDt As Object
        Dim xLoc As Object

        ' Reads the document header at record Dranovik1.mPointer1 into Dranovik1 globals and
        ' closes the table before the next one is opened; every table access in this method opens,
        ' reads or writes, then closes the table the same way.
        xPcfEnc = DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")
        Call Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)
        Dranovik1.mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")
        Dranovik1.mStockTp = Apollo.ApolloAPI.sx_GetString("F_STOCK_TP")
        Dranovik1.mNumber = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
        Dranovik1.mForCode = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
        Dranovik1.mForName = Apollo.ApolloAPI.sx_GetString("F_NAME")
        Dranovik1.mStatus = Apollo.ApolloAPI.sx_GetString("F_STATUS")
        Dim mTotal As Double = Apollo.ApolloAPI.sx_GetDouble("F_TOTAL")
        Dranovik1.mMoeda = Apollo.ApolloAPI.sx_GetString("F_MOEDA")
        Dranovik1.mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")
        xInvDt = Dranovik4.xx_GetDateString("F_INV_DT")
        Call Apollo.ApolloAPI.sx_Close()
        ' Only stock type "N" is refused here; other types go on, but stock is moved further down
        ' only for "S".
        If Dranovik1.mStockTp = "N" Then
            Dranovik1.mMsg = "Transferência de Encomendas Pedentes só é permitida em Documentos que actualizam stocks"
            MsgBox(Dranovik1.mMsg, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, Dranovik1.mSystemName)
            Exit Sub
        End If

        xPcfFor = DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))
        Call Apollo.ApolloAPI.sx_Seek(Dranovik1.mForCode)
        ' A supplier code that is not found leaves the tax number and country empty, and an empty
        ' country later counts as foreign, so IVA becomes zero.
        If Apollo.ApolloAPI.sx_Eof = 0 Then
            xSIN = Apollo.ApolloAPI.sx_GetString("F_SIN")
            xPais = Apollo.ApolloAPI.sx_GetString("F_COUNTRY")
        Else
            xSIN = ""
            xPais = ""
        End If
        Call Apollo.ApolloAPI.sx_Close()

        ' Any origin other than "Grid2" is read as a pending order line, so mRecNo must be a
        ' PCFEIT record number in that case.
        If mGridOrigem = "Grid2" Then
            xPcfPro = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
            Call Apollo.ApolloAPI.sx_Go(mRecNo)
            xNome = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
            xModel = Apollo.ApolloAPI.sx_GetString("P_NAME")
            xLot = ""
            Dranovik1.mQuant = 1.0#
            xQuantJa = 0
            ' A product drop always adds one unit with nothing already delivered, so xQuant is 1.
            xQuant = Dranovik1.mQuant - xQuantJa
            ' The product's sale price is divided by the document's current exchange rate, e.g.
            ' P_VEN1E 100 with mCambio 2 gives a unit price of 50.
            Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E") / Dranovik1.mCambio
            Dranovik1.mMoeda = Dranovik1.mMoeda
            ' xMoeda is taken from the document itself, so the currency check further down can
            ' only fail for order lines.
            xMoeda = Dranovik1.mMoeda
            Dranovik1.mRound = Dranovik1.mRound
            Dranovik1.mDesct1 = 0.0#
            Dranovik1.mDesct2 = 0.0#
            Dranovik1.mDesct3 = 0.0#
            Dranovik1.mDesct4 = 0.0#
            mIvaTp = Apollo.ApolloAPI.sx_GetString("P_IVA_TP")
            Dranovik1.mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("P_IVA")
            Dranovik1.mOrcam = ""
            mEncNum = ""
            mEncLin = ""
            Dranovik1.mGrupo = ""
            Call Apollo.ApolloAPI.sx_Close()
        Else
            xPcfEit = DranovikX.XUSE(Dranovik1.fPCFEIT, "SHARE")
            Call Apollo.ApolloAPI.sx_Go(mRecNo)
            xNome = Apollo.ApolloAPI.sx_GetString("I_PRODUCT")
            xModel = Apollo.ApolloAPI.sx_GetString("I_DESC_1")
            xLot = Apollo.ApolloAPI.sx_GetString("I_DESC_2")
            xCop = Apollo.ApolloAPI.sx_GetString("I_DESC_3")
            xOk = Apollo.ApolloAPI.sx_GetString("I_DESC_4")
            Dranovik1.mQuant = Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
            xQuantJa = Apollo.ApolloAPI.sx_GetDouble("I_ENTREGUE")
            ' Only the outstanding quantity is transferred, e.g. 10 ordered with 4 delivered gives
            ' xQuant 6.
            xQuant = Dranovik1.mQuant - xQuantJa
            Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("I_UNIT")
            xMoeda = Apollo.ApolloAPI.sx_GetString("I_MOEDA")
            Dranovik1.mCambio = Dranovik1.mCambio
            Dranovik1.mRound = Dranovik1.mRound
            Dranovik1.mDesct1 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT")
            Dranovik1.mDesct2 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT2")
            Dranovik1.mDesct3 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT3")
            Dranovik1.mDesct4 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT4")
            mIvaTp = Apollo.ApolloAPI.sx_GetString("I_IVA_TP")
            Dranovik1.mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("I_IVA")
            ' When the document date is on or after Dranovik1.mIva7Changed, an order line's 21
            ' rate is raised to 23; any other rate is kept as read.
            If (xInvDt >= Dranovik1.mIva7Changed) And Dranovik1.mTaxaIva = 21.0# Then
                Dranovik1.mTaxaIva = 23.0
            End If
            mEncNum = Apollo.ApolloAPI.sx_GetString("I_NUMBER")
            mEncLin = Apollo.ApolloAPI.sx_GetString("I_LINHA")
            Dim xDateReq As Object = Dranovik4.xx_GetDateString("I_DATE")
            Dim xUn = Apollo.ApolloAPI.sx_GetString("I_UN")
            Dim xKm = Apollo.ApolloAPI.sx_GetString("I_KM")
            Dim xCabo = Apollo.ApolloAPI.sx_GetString("I_CABO")
            Dim xObra = Apollo.ApolloAPI.sx_GetString("I_OBRA")
            Dim xCentro = Apollo.ApolloAPI.sx_GetString("I_CENTRO")
            Dim xClass = Apollo.ApolloAPI.sx_GetString("I_CLASS")
            Apollo.ApolloAPI.sx_Close()
        End If

        ' Nothing is written before this answer; choosing No ends the method with only the globals
        ' changed.
        Dim xOption As MsgBoxResult = MsgBox("Adiciona " & Trim(xNome) & " " & Trim(xModel) & " a " & Dranovik1.mDocName & "?", _
                                          MsgBoxStyle.YesNo)
        If xOption = MsgBoxResult.Yes Then
            xPcfPro = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
            ' Found by its code: a Grid3 line's mRecNo is the order line's record in PCFEIT, not the product's.
            Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            Call Apollo.ApolloAPI.sx_Seek(xNome)
            Dim xWeightUn As Object = Apollo.ApolloAPI.sx_GetDouble("P_WEIGHT")
            Dim xWeight2Un As Object = Apollo.ApolloAPI.sx_GetDouble("P_WEIGHT2")
            ' The average cost is converted with the same exchange rate as the product price.
            Dim xPmcUn As Object = Apollo.ApolloAPI.sx_GetDouble("P_PMC") / Dranovik1.mCambio
            Dim xCaboUn As Object = Apollo.ApolloAPI.sx_GetString("P_CABO")
            Dim xSubCodeUn As Object = Apollo.ApolloAPI.sx_GetString("P_DESCT_CD")
            Apollo.ApolloAPI.sx_Close()

            ' The country must equal "PORTUGAL" exactly; any other value, including an empty one,
            ' sets the line to zero IVA with type "+", overriding the rate chosen above.
            If xPais <> "PORTUGAL" Then
                Dranovik1.mTaxaIva = 0.0#
                mIvaTp = "+"
            End If

            Dim xLinha As Object = Space(3)
            Dim xSubCode As Object
            xPcfMov = DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
            Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOV1"))
            ' The key "1" plus supplier code plus document number positions on this document's
            ' first line, and the loop stops at the first record whose type, supplier or number
            ' differs, or at end of file.
            Call Apollo.ApolloAPI.sx_Seek("1" & Dranovik1.mForCode & Dranovik1.mNumber)
            Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "1" And Apollo.ApolloAPI.sx_GetString("A_CLIENT") = Dranovik1.mForCode And Apollo.ApolloAPI.sx_GetString("A_NUMBER") = Dranovik1.mNumber And Apollo.ApolloAPI.sx_Eof = 0
                ' Keeps the last non-blank line number other than "999"; those lines are never
                ' taken as the highest number.
                If Trim(Apollo.ApolloAPI.sx_GetString("A_LINHA")) <> "" And Apollo.ApolloAPI.sx_GetString("A_LINHA") <> "999" Then
                    xLinha = Apollo.ApolloAPI.sx_GetString("A_LINHA")
                End If
                Call Apollo.ApolloAPI.sx_Skip(1)
            Loop
            Call Apollo.ApolloAPI.sx_Close()
            ' With no numbered line the first number is "002"; otherwise Str of last+1002 carries
            ' a leading space, so Mid from position 3 yields last+1 as three digits, e.g. "005"
            ' gives " 1007" and then "007", which holds while last+1 stays below 1000.
            If Trim(xLinha) = "" Then
                xLinha = "002"
            Else
                xLinha = Str(Val(xLinha) + 1002)
                xLinha = Mid(xLinha, 3, 3)
            End If

            ' A zero unit price opens the dialog first, and Dranovik1.mUnit is read only after it
            ' closes, so a value set there reaches A_UNIT.
            If Dranovik1.mUnit = 0.0# Then
                Dim PCFK26 As New PCFK26_Inputbox
                PCFK26.ShowDialog()
            End If

            ' This check comes after confirmation but before any write, so a mismatch leaves every
            ' table unchanged.
            If xMoeda <> Dranovik1.mMoeda Then
                MsgBox("Moeda da encomenda não é igual à moeda do documento", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The table is reopened read-write and the new blank record is locked before its
            ' fields are filled, then committed and unlocked.
            xPcfMov = DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")
            Call Apollo.ApolloAPI.sx_AppendBlank()
            Call Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo)
            Call Apollo.ApolloAPI.sx_PutString("A_TYPE", "1")
            Call Apollo.ApolloAPI.sx_PutString("A_NUMBER", Dranovik1.mNumber)
            Call Apollo.ApolloAPI.sx_PutString("A_CLIENT", Dranovik1.mForCode)
            Call Apollo.ApolloAPI.sx_PutString("A_PRODUCT", xNome)
            Call Apollo.ApolloAPI.sx_PutString("A_DESC_1", xModel)
            Call Apollo.ApolloAPI.sx_PutString("A_LINHA", xLinha)
            Call Apollo.ApolloAPI.sx_PutDouble("A_QUANT", xQuant)
            Call Apollo.ApolloAPI.sx_PutDouble("A_UNIT", Dranovik1.mUnit)
            Call Apollo.ApolloAPI.sx_PutDouble("A_DESCT", Dranovik1.mDesct1)
            Call Apollo.ApolloAPI.sx_PutDouble("A_DESCT2", Dranovik1.mDesct2)
            Call Apollo.ApolloAPI.sx_PutDouble("A_DESCT3", Dranovik1.mDesct3)
            Call Apollo.ApolloAPI.sx_PutDouble("A_DESCT4", Dranovik1.mDesct4)
            Call Apollo.ApolloAPI.sx_PutString("A_MOEDA", Dranovik1.mMoeda)
            Call Apollo.ApolloAPI.sx_PutDouble("A_CAMBIO", Dranovik1.mCambio)
            Call Apollo.ApolloAPI.sx_PutString("A_TAXA", "C")
            Call Apollo.ApolloAPI.sx_PutInteger("A_ROUND", Dranovik1.mRound)
            ' The document's date is used both as the line date and as the document date.
            Call Apollo.ApolloAPI.sx_PutDateString("A_DATE", xInvDt)
            Call Apollo.ApolloAPI.sx_PutDateString("A_DATE_DOC", xInvDt)
            Call Apollo.ApolloAPI.sx_PutString("A_STATUS", Dranovik1.mStatus)
            Call Apollo.ApolloAPI.sx_PutString("A_DOC_TP", Dranovik1.mType)
            Call Apollo.ApolloAPI.sx_PutString("A_STOCK_TP", Dranovik1.mStockTp)
            ' The order number goes into both A_ORCAM and A_ENCNUM; for a product drop both are
            ' empty, as is A_ENCLIN.
            Call Apollo.ApolloAPI.sx_PutString("A_ORCAM", mEncNum)
            Call Apollo.ApolloAPI.sx_PutString("A_ENCNUM", mEncNum)
            Call Apollo.ApolloAPI.sx_PutString("A_ENCLIN", mEncLin)
            Call Apollo.ApolloAPI.sx_PutString("A_CONTRIB", xSIN)
            Call Apollo.ApolloAPI.sx_PutString("A_LOC", Dranovik1.mArmazemDefeito)
            Call Apollo.ApolloAPI.sx_PutDouble("A_PESO", xWeightUn)
            Call Apollo.ApolloAPI.sx_PutDouble("A_PESO2", xWeight2Un)
            Call Apollo.ApolloAPI.sx_PutString("A_DESC_2", xLot)
            Call Apollo.ApolloAPI.sx_PutDouble("A_IVA", Dranovik1.mTaxaIva)
            Call Apollo.ApolloAPI.sx_PutString("A_IVA_TP", mIvaTp)
            Call Apollo.ApolloAPI.sx_PutString("A_GRP", Dranovik1.mGrupo)
            Call Apollo.ApolloAPI.sx_PutString("A_CONTA", xSubCodeUn)
            Call Apollo.ApolloAPI.sx_PutString("A_PMC", xPmcUn)
            Call Apollo.ApolloAPI.sx_Commit()
            Call Apollo.ApolloAPI.sx_Unlock(Apollo.ApolloAPI.sx_RecNo)
            Call Apollo.ApolloAPI.sx_Close()
            ' Totals and cost distribution are recalculated only after the new line has been
            ' committed and its table closed.
            Call Dranovik1.xCalcDocForn(Dranovik1.mNumber)
            Call Dranovik3.xDistribuiCustos()

            xLoc = Dranovik1.mArmazemDefeito
            ' Dranovik1.mQuant is reset to 1 after use; the stock update receives xQuant, not this
            ' global.
            Dranovik1.mQuant = 1.0

            ' Stock moves only on "S" documents and only for lines that have a product code: the
            ' line's quantity comes in ("0"), or goes out on a supplier's credit note ("3").
            If Dranovik1.mStockTp = "S" And Trim(xNome) <> "" Then
                Call Dranovik1.xUpdatePro("Add", xNome, IIf(Dranovik1.mType = "C", "3", "0"), xQuant, xLoc, xInvDt, 0, "")
            End If

            ' Only order lines record the delivery: the delivered total becomes previous plus
            ' transferred, e.g. 4 + 6 = 10, which reaches the 10 ordered, so the line is set to
            ' "C"; a total still below I_QUANT keeps it "A".
            If mGridOrigem = "Grid3" Then
                xPcfEit = DranovikX.XUSE(Dranovik1.fPCFEIT, "RW")
                Call Apollo.ApolloAPI.sx_Go(mRecNo)
                '''Rlock
                Call Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo)
                Call Apollo.ApolloAPI.sx_PutDouble("I_ENTREGUE", xQuantJa + xQuant)
                Call Apollo.ApolloAPI.sx_PutString("I_DOC", Dranovik1.mNumber)
                Call Apollo.ApolloAPI.sx_PutDateString("I_DOC_DT", xInvDt)
                If Apollo.ApolloAPI.sx_GetDouble("I_ENTREGUE") >= Apollo.ApolloAPI.sx_GetDouble("I_QUANT") Then
                    Call Apollo.ApolloAPI.sx_PutString("I_STATUS", "C")
                Else
                    Call Apollo.ApolloAPI.sx_PutString("I_STATUS", "A")
                End If
                Call Apollo.ApolloAPI.sx_Close()
                ' The order's totals are recalculated by its number after its line has been
                ' updated and closed.
                Call Dranovik1.xCalcEncFor(mEncNum)
            End If

            ' Both lists are reloaded so the new line appears in Grid1 and the pending quantities
            ' refresh.
            Call Get_PcfMov_Items()
            xLoadPendentes()
        End If
    End Sub
    ' Transfere todos (Grid3's menu): every pending order line is added to the document in turn, as its drag would.
    Private Sub TransfereTodosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransfereTodosToolStripMenuItem.Click
        ' The record numbers are copied into a list first, because each transfer reloads the
        ' pending list that Grid3 shows; each line still asks for its own confirmation.
        For Each r In Grid3.Rows.Select(Function(x) x.Cells("Recno3").Text).ToList()
            mRecNo = r : mGridOrigem = "Grid3"
            ' Called directly with no drag arguments, which works because Grid1_DragDrop reads
            ' only mRecNo and mGridOrigem, never e.
            Grid1_DragDrop(Grid1, Nothing)
        Next
    End Sub

    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        ' Any drag over Grid1 is accepted as a copy; what gets added is decided by mRecNo and
        ' mGridOrigem, not by the dragged data.
        e.Effect = DragDropEffects.Copy
    End Sub
#End Region

#Region " Produtos - opções MDI"
    Private Sub btnFam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFam.Click
        ' The filter is stored in Dranovik1.mFilter as well as passed on, so it stays visible to
        ' other forms.
        Dranovik1.mFilter = "Fam"
        Call xOpenProd(Dranovik1.mFilter)
    End Sub
    Private Sub btnNom_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNom.Click
        Dranovik1.mFilter = "Nom"
        Call xOpenProd(Dranovik1.mFilter)
    End Sub
    Private Sub btnGen_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGen.Click
        Dranovik1.mFilter = "Gen"
        Call xOpenProd(Dranovik1.mFilter)
    End Sub
    ''' <summary>
    ''' Each time the form is activated, keyboard focus returns to the document lines.
    ''' </summary>
    Private Sub PCF220_ListItens_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Grid1.Focus()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        MsgBox("Imprime documento")
    End Sub
    Private Sub miProd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miProd.Click
        Dim PCFPRO_Novo As New PCFPRO_Novo
        PCFPRO_Novo.ShowDialog()
    End Sub
    Private Sub miMem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMem.Click
        ' Highlights and focuses Grid1 and records the chosen mode in Dranovik1.mFunction; these
        ' menu handlers act on no item themselves, and the same pattern repeats for view, modify,
        ' delete and serials.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Memoriza Produto"
    End Sub
    Private Sub miTot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miTot.Click
        Dim PCF229_Totais As New PCF229_Totais
        PCF229_Totais.ShowDialog()
    End Sub
    Private Sub m1Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m1Add.Click
        ' The dialog is modal, so both lists are reloaded only after it closes, and the same
        ' happens in btnAdd_Click.
        Dim PCF222_AddItem As New PCF222_AddItem
        PCF222_AddItem.ShowDialog()
        Call Get_PcfMov_Items()
        xLoadPendentes()
    End Sub
    Private Sub m1View_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "View Item"
    End Sub
    Private Sub m1Mod_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Modify Item"
    End Sub
    Private Sub m1Del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m1Del.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Delete Item"
    End Sub
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox("Importa do Psion")
    End Sub
    Private Sub miSerials_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSerials.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Serials"
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim PCF222_AddItem As New PCF222_AddItem
        PCF222_AddItem.ShowDialog()
        Call Get_PcfMov_Items()
        xLoadPendentes()
    End Sub
#End Region

#Region " Grid1 mouse click "
    Private Sub Grid1_AfterRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange
        Dim xRecno As Object

        ' Row 0 is skipped, and so are changes while mLoadingGrid is set, so filling the grid does
        ' not load an item for every row.
        If Grid1.Rows.Count > 0 And Not mLoadingGrid And Grid1.Row > 0 Then
            ' The last column holds the line's record number, which xGetItem receives.
            xRecno = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Call xGetItem(xRecno)
        End If
    End Sub
#End Region


End Class
