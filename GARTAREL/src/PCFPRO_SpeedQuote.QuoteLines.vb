' Runs a quick-quote screen over a scratch DBF table (w_file1) shown in Grid5, whose rows can be
' totalled, printed, deleted one at a time, cleared, or turned into a definitive quote. Saving is
' two-step: btnSave_Click checks the client and grid and opens NicePanel7 with default validity
' and term values, then btnConfirm_Click writes the quote header, appends every scratch row
' through xAddItems and disposes the form. xCalcRapido accumulates per-line values from xCalcItem
' into shared total fields before PCFL29_Totais is shown. Products reach the quote by dragging a
' GridProds row onto NicePanel1. Each routine opens the scratch table exclusively and closes it
' again, so none leaves it open for the next.
Imports System.IO
Imports System.Drawing
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1Sizer
Imports C1.Win.C1SuperTooltip
Imports C1.Win.C1FlexGrid
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports Apollo.ApolloAPI


Partial Public Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Number of lines appended by xAddItems, reported in its closing message; reset only at the
    ''' start of xAddItems.
    ''' </summary>
    Dim mCounter As Int32
    ''' <summary>
    ''' Recno cell of the product row dropped on NicePanel1, stored before xLoadSelectedProduct
    ''' runs.
    ''' </summary>
    Dim mRecno As Double

    ''' <summary>
    ''' Copies each scratch row into PCFITE as a new line of quote mOrcNum with type N, currency EUR
    ''' and exchange 1, numbering it after the last line the quote already has.
    ''' </summary>
    Function xAddItems()

        Dim mLoop, mFirst, mProd, mDesc, mObs, mObsExt, mEmbala, mUn, mKm, mPrazo, mVend, mTaxa, mFlag As Object
        Dim mMoeda, mStatus As Object, mQtt, mComis, mDesc1, mDesc2, mDesc3, mDesc4, mRound As Object
        Dim mCambio, mTpIva, mLinha, mIva, mDate, mEco_Valor As Object

        mCounter = 0
        ' mTmp keeps the scratch work area so the loop can switch back to it after each write to
        ' PCFITE.
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        ' PCFITE is opened read-write and ordered by tag PCFITE1, so the sx_Seek on mOrcNum below
        ' lands on that quote's lines.
        mLoop = XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))


        sx_Select(mTmp)
        sx_GoTop()

        Do While sx_Eof() = 0
            mProd = sx_GetString("PRODUTO")
            mDesc = sx_GetString("DESC1")
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")
            mDesc1 = sx_GetDouble("DESCT1")
            mDesc2 = sx_GetDouble("DESCT2")
            mDesc3 = sx_GetDouble("DESCT3")
            mDesc4 = sx_GetDouble("DESCT4")
            mCusto = sx_GetDouble("CUSTO")

            mObs = sx_GetString("OBS")
            mObsExt = sx_GetString("OBS_EXT")
            mPrazo = sx_GetDouble("PRAZO")
            ' The scratch table has no km, unit or packaging fields, so these are written as
            ' blanks.
            mKm = Space(1)
            mUn = Space(3)
            mEmbala = Space(3)

            ' VAT rate depends on whether today is past mIva7Changed: 23 after it, 21 otherwise.
            ' The same test is repeated below for I_IVA.
            If Today > mIva7Changed Then
                mTaxaIva = 23.0
            Else
                mTaxaIva = 21.0
            End If

            ' Called with EUR and exchange 1 to match the I_MOEDA and I_CAMBIO values written
            ' below.
            xCalcItem(mQuant, mUnit, mDesc1, mDesc2, mDesc3, mDesc4, mIvaTp, mTaxaIva, "EUR", 1)
            sx_Select(mLoop)

            ' The quote's lines are rescanned for every scratch row, so lines appended earlier in
            ' this loop are counted. The last non-blank I_LINHA in index order is kept, skipping
            ' 999.
            mLinha = Space(3)
            sx_Seek(mOrcNum)
            Do While sx_GetString("I_ORCAM") = mOrcNum And Not sx_Eof()
                If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                    mLinha = sx_GetString("I_LINHA")
                End If
                sx_Skip(1)
            Loop

            ' The 1002 offset adds a leading digit so Str keeps zero padding. For example, "005"
            ' gives 5 + 1002 = 1007, Str returns " 1007", and Mid from position 3 gives "007".
            ' Numbers therefore step by 2, and an empty quote starts at "002".
            If Trim(mLinha) = "" Then
                mLinha = "002"
            Else
                mLinha = Str(Val(mLinha) + 1002)
                mLinha = Mid(mLinha, 3, 3)
            End If

            ' The new record is locked before its fields are written and unlocked only after the
            ' commit.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("I_TYPE", "N")
            sx_PutString("I_ORCAM", mOrcNum)
            sx_PutString("I_CLIENT", mOrcCliCode)
            sx_PutString("I_PRODUCT", mProd)
            sx_PutString("I_DESC_1", mDesc)
            sx_PutString("I_LINHA", mLinha)
            sx_PutDouble("I_PRAZOENT", mPrazo)
            sx_PutDouble("I_QUANT", mQuant)
            sx_PutString("I_EMBALA", mEmbala)
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_DESCT", mDesc1)
            sx_PutDouble("I_DESCT2", mDesc2)
            sx_PutDouble("I_DESCT3", mDesc3)
            sx_PutDouble("I_DESCT4", mDesc4)

            If Today > mIva7Changed Then
                sx_PutDouble("I_IVA", 23.0)
            Else
                sx_PutDouble("I_IVA", 21.0)
            End If

            sx_PutString("I_IVA_TP", mIvaTp)
            sx_PutString("I_UN", mUn)
            sx_PutString("I_KM", mKm)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_PutString("I_OBS", mObs)
            sx_PutString("I_OBS_EXT", mObsExt)
            sx_PutString("I_VEND", mOper)
            sx_PutString("I_MOEDA", "EUR")
            sx_PutDouble("I_CAMBIO", 1.0)
            sx_PutString("I_TAXA", "C")
            sx_PutInteger("I_ROUND", Val(mDec))
            sx_PutDateString("I_DATE", Today)
            sx_PutString("I_FLAG", "C")
            sx_PutString("I_STATUS", "B")
            sx_PutDouble("I_ECOVALOR", mEco_Valor)

            sx_Commit()
            sx_Unlock(sx_RecNo())
            mCounter += 1

            sx_Select(mTmp)
            sx_Skip(1)
        Loop

        ' All work areas are closed before mOrcNum is passed to xCalcOrcCli.
        sx_CloseAll()
        xCalcOrcCli(mOrcNum)
        MsgBox("Adicionou Orçamento " & mOrcNum & " com " & mCounter & " linhas", vbInformation)

        sx_CloseAll()

    End Function
    ''' <summary>
    ''' Recomputes the totals from the scratch table, then opens PCFL29_Totais with mCallFrom naming
    ''' this screen. btnTotais_Click does the same.
    ''' </summary>
    Private Sub miCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miCalc.Click
        xCalcRapido()

        mCallFrom = "Orçamento Rápido"
        Dim calc As New PCFL29_Totais
        calc.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the report globals, then copies the scratch DBF to F0000RAP.dbf in mTempFolder,
    ''' replacing any earlier copy, before CRPrint opens. btnPrint_Click does the same.
    ''' </summary>
    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrint.Click
        mRepName = "Orçamento Rápido"
        mPrtFilter = ""
        mReport = mPath8 & "CR_PCFK79.rpt"
        mSubFilter = ""
        mSubRep = ""
        mChangeSeq = False
        File.Copy(w_file1 & ".dbf", mTempFolder & "F0000RAP.dbf", True)

        Dim rep As New CRPrint
        rep.ShowDialog()
        rep.Dispose()
    End Sub

    ''' <summary>
    ''' Only arms delete mode. The row is removed when Grid5 is double-clicked while mFunction is
    ''' "Elimina" and mGridActive is set.
    ''' </summary>
    Private Sub miDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Elimina"    'Elimina
        mGridActive = True
    End Sub

    ''' <summary>
    ''' After confirmation, trims Grid5 to its header row and empties the scratch table with sx_Zap.
    ''' </summary>
    Private Sub miZap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miZap.Click
        If MsgBox("Tem a certeza?", vbYesNo) = vbYes Then
            Grid5.Rows.Count = 1
            Grid5.AllowEditing = False
            Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid5.FocusRect = FocusRectEnum.None
            Grid5.HighLight = HighLightEnum.Never
            Grid5.FocusRect = FocusRectEnum.None
            Grid5.ShowCursor = False
            mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_Zap()
            sx_Close()
            Grid5.Refresh()
            sTotal.Text = 0.0
        End If
    End Sub

    Private Sub Grid5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick
        Dim mRow
        If mGridActive Then
            ' The last grid column holds the scratch record number used by sx_Go below.
            mRow = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)
            Grid5.FocusRect = FocusRectEnum.None
            Grid5.HighLight = HighLightEnum.Never
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid5.ShowCursor = False
            If mFunction = "Elimina" Then
                mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                ' Both Bof and Eof being true means the table has no records.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sx_Go(mRow)
                sx_Delete()
                ' Packing renumbers the remaining records, so the numbers stored in the grid are
                ' stale until xShow_Orcam redisplays it.
                sx_Pack()
                sx_Close()
                xShow_Orcam()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Needs a client code and at least one data row (row 0 is the header). Validity becomes 1 for
    ''' one specific mContrib value and 15 otherwise, with term 30, before NicePanel7 offers Confirm
    ''' or Cancel.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Len(Trim(mOrcCliCode)) = 0 Then
            MsgBox("Falta indicar o código de Cliente.", vbExclamation)
            Exit Sub
        End If
        mCliCode = mOrcCliCode
        If Grid5.Rows.Count <= 1 OrElse Grid5.GetData(1, 1) = Nothing Then
            MsgBox("Orçamento vazio. Não pode Salvar.", vbExclamation)
            Exit Sub
        End If
        If MsgBox("Adiciona este Orçamento temporário ao ficheiro de Orçamentos definitivos?", vbYesNo) = vbYes Then
            btnReturn.Enabled = False
            btnSave.Enabled = False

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
    ''' Writes the header before the lines, then disposes the panel and the whole form.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        mCliCode = mOrcCliCode
        xAddOrcHeader()
        xAddItems()
        mPointer = 0
        NicePanel7.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Restores the buttons that btnSave_Click disabled while NicePanel7 was open.
    ''' </summary>
    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        NicePanel7.Visible = False
        btnReturn.Enabled = True
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Sums the per-line amounts left by xCalcItem into the mTot fields, with cost taken as mCusto
    ''' times mQuant. For example, a net total of 200 and cost of 150 give a profit of 50 and a
    ''' margin of 25. A net total of zero or less gives margin 0, which avoids dividing by zero.
    ''' </summary>
    Function xCalcRapido()

        Dim mLoop, mFirst, mProd, mDesc, mObs, mObsExt, mEmbala, mUn, mKm, mPrazo As Object
        Dim mMoeda, mStatus As Object, mQtt, mComis, mDesc1, mDesc2, mDesc3, mDesc4, mRound As Object

        mTotGross = 0.0
        mTotLiq = 0.0
        mTotDesct = 0.0
        mTotIva = 0.0
        mTotComIva = 0.0
        mTotCusto = 0.0

        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()

        Do While sx_Eof() = 0
            mProd = sx_GetString("PRODUTO")
            mDesc = sx_GetString("DESC1")
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")
            mDesc1 = sx_GetDouble("DESCT1")
            mDesc2 = sx_GetDouble("DESCT2")
            mDesc3 = sx_GetDouble("DESCT3")
            mDesc4 = sx_GetDouble("DESCT4")
            mCusto = sx_GetDouble("CUSTO")

            mObs = sx_GetString("OBS")
            mObsExt = sx_GetString("OBS_EXT")
            mPrazo = sx_GetDouble("PRAZO")

            If Today > mIva7Changed Then
                mTaxaIva = 23.0
            Else
                mTaxaIva = 21.0
            End If

            xCalcItem(mQuant, mUnit, mDesc1, mDesc2, mDesc3, mDesc4, mIvaTp, mTaxaIva, "EUR", 1)

            mTotGross += mGross
            mTotLiq += mLiq
            mTotDesct += mDesctAmt
            mTotIva += mIvaAmt
            mTotComIva += mValComIva
            mTotCusto += (mCusto * mQuant)

            mCounter += 1
            sx_Select(mTmp)
            sx_Skip(1)
        Loop

        sx_CloseAll()
        mTotLucro = mTotLiq - mTotCusto
        If mTotLiq > 0 Then
            mMargem = (mTotLucro / mTotLiq) * 100
        Else
            mMargem = 0.0
        End If

    End Function
    ''' <summary>
    ''' Sets widths, right alignment and number formats for the product grid. SingleAutoDrag lets a
    ''' row be dragged to NicePanel1.
    ''' </summary>
    Private Sub GridProds_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles GridProds.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        GridProds.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        GridProds.DisplayLayout.Bands(0).Columns("Nome").Width = 260
        GridProds.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        GridProds.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        GridProds.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        GridProds.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        GridProds.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        GridProds.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        GridProds.DisplayLayout.Bands(0).Columns("Preço6").Width = 70
        GridProds.DisplayLayout.Bands(0).Override.RowSelectorWidth = 22
        GridProds.DisplayLayout.Bands(0).Columns("Stock").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Preço1").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Preço2").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Preço3").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Preço4").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Preço5").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Preço6").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        GridProds.DisplayLayout.Bands(0).Columns("Stock").Format = "###,##0"
        GridProds.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
        GridProds.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
        GridProds.DisplayLayout.Bands(0).Columns("Preço3").Format = "###,##0.00"
        GridProds.DisplayLayout.Bands(0).Columns("Preço4").Format = "###,##0.00"
        GridProds.DisplayLayout.Bands(0).Columns("Preço5").Format = "###,##0.00"
        GridProds.DisplayLayout.Bands(0).Columns("Preço6").Format = "###,##0.00"
    End Sub

    ''' <summary>
    ''' Setting the Copy effect is what lets NicePanel1 accept the drop.
    ''' </summary>
    Private Sub NicePanel1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Reads the product code and Recno from GridProds' active row rather than from the drag data,
    ''' then loads that product.
    ''' </summary>
    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop
        Dim mRow As Object = GridProds.ActiveRow.Index
        sProduct.Text = GridProds.Rows(mRow).Cells("Produto").Text
        mRecno = GridProds.Rows(mRow).Cells("Recno").Text
        xLoadSelectedProduct()

    End Sub

    ''' <summary>
    ''' Same steps as miCalc_Click.
    ''' </summary>
    Private Sub btnTotais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTotais.Click
        xCalcRapido()

        mCallFrom = "Orçamento Rápido"
        Dim calc As New PCFL29_Totais
        calc.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same steps as miPrint_Click.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        mRepName = "Orçamento Rápido"
        mPrtFilter = ""
        mReport = mPath8 & "CR_PCFK79.rpt"
        mSubFilter = ""
        mSubRep = ""
        mChangeSeq = False
        File.Copy(w_file1 & ".dbf", mTempFolder & "F0000RAP.dbf", True)

        Dim rep As New CRPrint
        rep.ShowDialog()
        rep.Dispose()
    End Sub
End Class
