' Manages the temporary lines of a quick quote held in a DBF work file (w_file1) that is shown in
' Grid5: clearing it, deleting single lines, totalling it, printing it, saving it under a new name
' and committing it as a permanent quote. Products are picked from Grid1 by dropping onto
' NicePanel1, and the discount boxes recompute the selected line's values through xCalcItem. Every
' routine that reads the work file opens it exclusively with sx_Use under the alias Temp and
' closes it again, so only one routine may hold it at a time. Totals and the VAT rate are kept in
' module-level fields that are shared with the rest of the form.
#Region " Imports "

Imports System.Math
Imports System.IO
Imports Apollo.ApolloAPI

#End Region

#Region " Class "

Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

#Region " Declarations "

#End Region

#Region " Delete Item "

    Private Sub miZap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZap.Click

        ' The grid and the work file are cleared only after the user confirms.
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' Keeping one row leaves just the header row, which is the state btnSave_Click and
            ' miSaveTemp_Click treat as an empty quote.
            Grid5.Rows.Count = 1
            Grid5.AllowEditing = False
            Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.ShowCursor = False
            '-------------------------------------------------------------
            '  Open File
            '-------------------------------------------------------------
            mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            ' Zap removes every record from the exclusively opened temp table, so the file stays
            ' on disk but is empty.
            sx_Zap()
            sx_Close()
            Grid5.Refresh()
            ' The displayed total is reset by hand because no recalculation runs after the zap.
            sTotal.Text = 0.0
        End If
    End Sub

#End Region

#Region " Delete Line in Grid5 "

    Private Sub Grid5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick

        ' Double-clicks are ignored until mGridActive is set.
        If mGridActive = False Then Exit Sub

        ' The last grid column holds the record number of the row in the temp DBF, which is used
        ' below to position on that record.
        Dim wRecno = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)

        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        Grid5.ShowCursor = False

        ' A line is removed only in "Elimina" mode; in any other mode the double-click only
        ' restyles the grid.
        If mFunction = "Elimina" Then

            mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            ' When both BOF and EOF are true the table has no records, so the file is closed
            ' before the early exit to release the exclusive lock.
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            '------------------
            '   Delete PMR
            '------------------

            sx_Go(wRecno)
            ' Delete only marks the record, and Pack then removes marked records physically, so
            ' record numbers are renumbered before Grid5 is rebuilt.
            sx_Delete()
            sx_Pack()
            sx_Close()

            ' Redraws the grid from the packed file so the record numbers in the last column match
            ' the table again.
            xShow_Orcam()

        End If

    End Sub

#End Region

#Region " Save Orcam "

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' A row count of 1 means only the header row remains, so there is nothing to save.
        If Grid5.Rows.Count = 1 Then
            MsgBox("Orçamento vazio. Não pode Salvar.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If MsgBox("Adiciona este Orçamento temporário ao ficheiro de Orçamentos definitivos?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' Both buttons are locked while the confirmation panel is open, and btnDesiste_Click
            ' re-enables them.
            btnReturn.Enabled = False
            btnSave.Enabled = False
            ' One specific taxpayer number gets a validity of 1 instead of the default 15; the
            ' term field is set to 30 in both cases.
            If Trim(mContrib) = "502884347" Then
                sValid.Text = 1
            Else
                sValid.Text = 15
            End If
            sPrazo.Text = 30
            NicePanel7.Show()
        End If

    End Sub

    ''' <summary>
    ''' The header must be written before the items, and the temp DBF is deleted only after both are
    ''' written, because both steps read it.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        '-------------------------------------------------------------
        '  Add record in Orcam Header
        '-------------------------------------------------------------

        xAddOrcHeader()

        '-------------------------------------------------------------
        '  Add items
        '-------------------------------------------------------------

        xAddItems()

        '-----------------------
        ' Delete temp file
        '-----------------------

        mPointer = 0.0
        NicePanel7.Dispose()
        ' The work file is removed and the form disposed, so the quote can no longer be edited
        ' from this form after confirmation.
        File.Delete(w_file1 & ".DBF")
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Cancels the confirmation by hiding the panel and unlocking the buttons that btnSave_Click
    ''' disabled.
    ''' </summary>
    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click

        NicePanel7.Visible = False
        btnReturn.Enabled = True
        btnSave.Enabled = True

    End Sub

    ''' <summary>
    ''' Rebuilds the quote totals from scratch by running each temp record through xCalcItem and
    ''' summing the module-level results it leaves in mGross, mLiq, mDesctAmt, mIvaAmt and
    ''' mValComIva.
    ''' </summary>
    Public Function xCalcRapido()

        mTotGross = 0.0
        mTotLiq = 0.0
        mTotDesct = 0.0
        mTotIva = 0.0
        mTotComIva = 0.0
        mTotCusto = 0.0

        ' The totals are zeroed above so that repeated calls do not add onto earlier results.
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()

        ' Iterates from the top until EOF; an empty file leaves all totals at zero.
        Do While sx_Eof() = 0

            Dim wProduto = sx_GetString("PRODUTO")
            Dim wDesc1 = sx_GetString("DESC1")
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")
            Dim wDescont1 = sx_GetDouble("DESCT1")
            Dim wDescont2 = sx_GetDouble("DESCT2")
            Dim wDescont3 = sx_GetDouble("DESCT3")
            Dim wDescont4 = sx_GetDouble("DESCT4")
            mCusto = sx_GetDouble("CUSTO")
            Dim wObs = sx_GetString("OBS")
            Dim wObsExt = sx_GetString("OBS_EXT")
            Dim wPrazo = sx_GetDouble("PRAZO")
            Dim wEmbala = sx_GetString("EMBALA")

            '------------------------
            '   Calculate IVA
            '------------------------

            If Today > mIva7Changed Then
                ' The VAT rate depends only on the current date compared with mIva7Changed: after
                ' that date 23 is used, otherwise 21.
                mTaxaIva = 23.0
            Else
                mTaxaIva = 21.0
            End If

            '------------------------
            '   Calculate
            '------------------------

            xCalcItem(mQuant, mUnit, wDescont1, wDescont2, wDescont3, wDescont4, mIvaTp, mTaxaIva, "EUR", 1)
            mTotGross += mGross
            mTotLiq += mLiq
            mTotDesct += mDesctAmt
            mTotIva += mIvaAmt
            mTotComIva += mValComIva
            ' Cost is stored per unit, so it is multiplied by the quantity to match the line
            ' value.
            mTotCusto += (mCusto * mQuant)

            mCounter = mCounter + 1

            '-----------------------------
            '   Next record
            '-----------------------------

            sx_Select(mTmp)
            ' The temp work area is reselected before skipping so the skip moves the pointer of
            ' the temp table.
            sx_Skip(1)

        Loop

        sx_CloseAll()
        ' Profit is net value minus cost, and margin is its share of net; for example, net 200 and
        ' cost 150 give profit 50 and margin 25.
        mTotLucro = mTotLiq - mTotCusto
        ' Guards the division, so an empty or zero-valued quote yields a margin of 0.
        If mTotLiq > 0.0 Then
            mMargem = mTotLucro / mTotLiq * 100.0
        Else
            mMargem = 0.0
        End If

    End Function

#End Region

#Region " Grid1 Initialize Layout "

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout

        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag

        ' Price columns and Recno are hidden, but they stay in the band because
        ' NicePanel1_DragDrop reads Recno from the row.
        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 150
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 500
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 150
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço6").Width = 70
        Grid1.DisplayLayout.Bands(0).Override.RowSelectorWidth = 22
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Preço3").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Preço4").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Preço5").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Preço6").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Hidden = True
        Grid1.DisplayLayout.Bands(0).Columns("Stock").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

    End Sub

#End Region

#Region " DragDrop - Origin: Grid1 "

    Private Sub Grid1_SelectionDrag(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid1.SelectionDrag
        Grid1.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

    End Sub

    Private Sub NicePanel1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        ' Accepting Copy here is what allows the drop to reach NicePanel1_DragDrop.
        e.Effect = DragDropEffects.Copy

    End Sub

    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop

        ' The product is taken from Grid1's active row, not from the dragged data object.
        Dim wRow = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows(wRow).Cells("Produto").Text
        ' mRecno is set before xLoadSelectedProduct runs so that the call works on the dropped
        ' product's record.
        mRecno = Grid1.Rows(wRow).Cells("Recno").Text
        xLoadSelectedProduct()

    End Sub

#End Region

#Region " Orçamento - Header "

    Private Sub btnTotais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTotais.Click

        ' Totals are recalculated into the shared fields right before the totals dialog opens, so
        ' they reflect the temp file's current contents.
        Call xCalcRapido()
        mCallFrom = "Orçamento Rápido"
        Dim NewMDI As New PCFL29_Totais
        NewMDI.ShowDialog()

    End Sub

#End Region

#Region " Print "

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        '-----------------------------------------------------------------------
        '   CRYSTAL PARAMETERS
        '-----------------------------------------------------------------------

        mRepName = "Orçamento Rápido"
        ' The empty filter and sub-report settings mean the report prints the whole copied table
        ' with no sub-report.
        mPrtFilter = ""                                  'Filter for Report
        mReport = mPath8 & "CR_PCFK79.rpt"           'Name of report to be printed
        mSubFilter = ""                                  'Filter for sub report (use Command in RPT to filter)
        mSubRep = ""                                     'Name of Sub report to be processed (first main report)
        mChangeSeq = False                                    'Force to change sequence for sub report dataset

        ' The work file is copied over a fixed-name DBF in the temp folder (overwriting any
        ' earlier copy), so the report is printed from that copy.
        File.Copy(w_file1 & ".dbf", mTempFolder & "F0000RAP.dbf", True)

        Dim New_MDI As New CRPrint
        New_MDI.ShowDialog()
        New_MDI.Dispose()

    End Sub

#End Region

#Region " Descontos e Limpa Desconto "

    ''' <summary>
    ''' One handler serves all four discount boxes, so a change to any of them recomputes the
    ''' compound discount and the line values shown.
    ''' </summary>
    Private Sub sDesct1_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDesct4.Change, sDesct3.Change, sDesct2.Change, sDesct1.Change

        ' Blank boxes are set to 0 first, because every box is used in arithmetic below.
        If sQuant.Text = "" Then sQuant.Text = 0
        If sUnit.Text = "" Then sUnit.Text = 0
        If sDesct1.Text = "" Then sDesct1.Text = 0
        If sDesct2.Text = "" Then sDesct2.Text = 0
        If sDesct3.Text = "" Then sDesct3.Text = 0
        If sDesct4.Text = "" Then sDesct4.Text = 0

        mMoeda = "EUR"
        mCambio = 1.0

        ' Any discount above 100 stops the recalculation and leaves the previous results on
        ' screen.
        If sDesct1.Text > 100 Or sDesct2.Text > 100 Or sDesct3.Text > 100 Or sDesct4.Text > 100 Then
            MsgBox("Valor máximo do desconto é 100%", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sDesctGlob.Text = 0.0
        ' Discounts compound on a base of 100, and each one is applied only if every earlier one
        ' is non-zero; for example, 10 then 5 gives 100 × 0.90 × 0.95 = 85.5.
        Dim wDiscount As Double = 100.0
        If sDesct1.Text <> 0 Then
            wDiscount = wDiscount * (100 - sDesct1.Text) / 100
            If sDesct2.Text <> 0 Then
                wDiscount = wDiscount * (100 - sDesct2.Text) / 100
                If sDesct3.Text <> 0 Then
                    wDiscount = wDiscount * (100 - sDesct3.Text) / 100
                    If sDesct4.Text <> 0 Then
                        wDiscount = wDiscount * (100 - sDesct4.Text) / 100
                    End If
                End If
            End If
        End If
        ' The global discount is 100 minus the compounded remainder, so the example above shows
        ' 14.5 rather than 15.
        sDesctGlob.Text = Round((100 - Round((wDiscount * 100) / 100, 2)), 2)

        '------------------------
        '   Calculate IVA
        '------------------------

        If Today > mIva7Changed Then
            mTaxaIva = 23.0
        Else
            mTaxaIva = 21.0
        End If

        ' xCalcItem leaves its results in mLiq and mUnitAfterDiscount, which the lines below
        ' format; currency is fixed to EUR at rate 1.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        ' The discount amount is gross (quantity × unit) minus the net value from xCalcItem, both
        ' taken back from their formatted text.
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        ' Profit uses the unit cost in sCusto multiplied by quantity, matching how xCalcRapido
        ' totals cost.
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
        ' With mDec set to 5 the discounted unit price shows five decimals; otherwise it shows
        ' two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If
        xCalcDescontos()

    End Sub

    ''' <summary>
    ''' Resets every discount and the global discount to 0, then recomputes the line values the same
    ''' way as the discount change handler.
    ''' </summary>
    Private Sub btnLimpaDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpaDesc.Click

        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesctGlob.Text = 0

        '------------------------
        '   Calculate IVA
        '------------------------

        If Today > mIva7Changed Then
            mTaxaIva = 23.0
        Else
            mTaxaIva = 21.0
        End If

        ' mMoeda and mCambio are reused as last set by the discount handler rather than reset
        ' here.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If
        xCalcDescontos()

    End Sub

#End Region

#Region " Save Temp. File "

    Private Sub miSaveTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSaveTemp.Click

        ' Saving needs at least one line beyond the header row.
        If Grid5.Rows.Count > 1 Then

            If MsgBox("Este Orçamento Temporário tem o nome " & mOTNum & vbCrLf & vbCrLf & "Quer mudar o nome?", _
                      MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                Dim wNewOT As String

                If Trim(wNewOT) = "" Then wNewOT = "OT_"
                wNewOT = InputBox("Nome do Orçamento", mSystemName, wNewOT)
                wNewOT = wNewOT.ToUpper
                ' The name must begin with OT, which matches the "OT*.dbf" pattern that
                ' xLoadTempLista uses to list saved quotes.
                If Mid(wNewOT, 1, 2) <> "OT" Then
                    MsgBox("Nome do Orçamento tem de começar por OT", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                ' Spaces and dots are rejected because the name becomes a file name followed by
                ' ".DBF".
                If InStr(Trim(wNewOT), " ") > 0 Then
                    MsgBox("Nome do Orçamento não pode conter espaços, nem pontos, nem caracteres especiais", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                If InStr(Trim(wNewOT), ".") > 0 Then
                    MsgBox("Nome do Orçamento não pode conter espaços, nem pontos, nem caracteres especiais", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                If File.Exists(w_file1 & ".DBF") Then

                    ' The work file is copied, not moved, so the current quote remains open under
                    ' its own name; an existing file with the new name is overwritten.
                    File.Copy(w_file1 & ".DBF", mTempFolder & Trim(wNewOT) & ".DBF", True)
                    ' The saved-quote list is refreshed so the new copy appears straight away.
                    xLoadTempLista()
                    mOTSave = True

                Else

                    MsgBox("Este Orçamento temporário foi apagado - não pode fazer Salvar", MsgBoxStyle.Critical)

                End If

            End If

        Else

            MsgBox("Orçamento vazio - não pode salvar", MsgBoxStyle.Critical)

        End If

    End Sub

#End Region

#Region " Open Temporary File List "

    ''' <summary>
    ''' Fills the sFile drop-down with the saved quote names found in the temp folder, uppercased
    ''' and without the extension.
    ''' </summary>
    Function xLoadTempLista()

        Dim wDir As New DirectoryInfo(mTempFolder)
        Dim wFI() As FileInfo
        Dim sFI As FileInfo
        '-------------------
        ' Temp file(s)
        '-------------------
        wFI = wDir.GetFiles("OT*.dbf")
        sFile.Clear()
        Dim wConta As Object
        wConta = 0
        Dim wVrResp As Object
        For Each sFI In wFI
            wVrResp = sFI.Name.ToUpper().Replace(".DBF", "")
            ' The quote currently open (mOTNum) is left out of the list.
            If wVrResp <> mOTNum Then
                sFile.Items.Add(wConta, wVrResp)
                wConta += 1
            End If
        Next
        ' The visible drop-down height is capped at 15 items: for example, 20 files give 15 and 4
        ' files give 4. With no files the previous setting is left unchanged.
        If wConta > 0 Then
            If wConta > 15 Then
                sFile.MaxDropDownItems = 15
            Else
                sFile.MaxDropDownItems = wConta
            End If
        End If

    End Function

#End Region

End Class

#End Region
