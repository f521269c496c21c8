' Handles the product-picking side of the add-item form. Double-clicking a Grid1 row opens the
' product table at that row's record number, copies its price, VAT, cost and warning fields into
' form-level variables and edit controls, looks up a dated ecovalor, and unlocks the item fields.
' Activating a Grid1 row refills Grid2 with that product's reels when mBobId is not blank.
' Double-clicking Grid2, or dragging a Grid1 row onto NicePanel1, sets mRecNo and then calls
' xCopyRecord. Each table lookup opens its file with XUSE in shared mode and closes it with
' sx_Close before the next one is opened.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Documents
Imports Apollo.ApolloAPI
Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick
        ' Acts only on a double-click over a row with Grid1 having an active row. Assumes its Recno
        ' cell holds numeric text for CDbl.
        Dim xElem = Grid1.DisplayLayout.UIElement.ElementFromPoint(Grid1.PointToClient(Control.MousePosition))
        ' The hit test rejects double-clicks on headers, scrollbars or empty grid area, where
        ' ElementFromPoint finds no row context, so only a click on a row reloads the product.
        If xElem Is Nothing OrElse xElem.GetContext(GetType(UltraGridRow)) Is Nothing OrElse Grid1.ActiveRow Is Nothing Then Exit Sub
        Dim mRow = Grid1.ActiveRow.Index
        sProduct.Text = Grid1.Rows(mRow).Cells("Produto").Text
        mRecNo = CDbl(Grid1.Rows(mRow).Cells("Recno").Text)
        ' The product file is positioned by record number, and every sx_Get call up to sx_Close
        ' reads that one record, so these reads must stay between sx_Go and sx_Close.
        LasernetX.XUSE(Lasernet1.fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        ' mProduct comes from the record rather than the grid cell, and later replaces the grid
        ' text already placed in sProduct.
        mProduct = sx_GetString("P_PRODUCT")
        Dim mNome = sx_GetString("P_NAME")
        mPmc = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim xCabo = sx_GetString("P_CABO")
        Dim xAviso = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
        sx_Close()

        ' The ecovalor starts as the product's own P_ECOVALOR. The loop then overwrites it with
        ' each PCFECO entry, matched on the first 12 characters of the code, whose E_FROM is
        ' before the quote date, and it stops at the first entry that is not. With entries A, B, C
        ' in index order, where A and B start before mOrcDt and C does not, the result is B's
        ' value. With no such entry, the product value stays.
        LasernetX.XUSE(Lasernet1.fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        sx_Seek(Mid(mProduct, 1, 12))
        While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mOrcDt) > DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = 0
            mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
            sx_Skip(1)
        End While
        sx_Close()


        ' The discount fields below are filled from mDesct1 to mDesct4 after this call, so it must
        ' stay before them.
        xDescon("C", mCliCode, mProduct)
        ' The ecovalor note appears in sDesc2 only when the value is positive; otherwise sDesc2
        ' keeps its previous text.
        If mEcovalorUnit > 0 Then
            sDesc2.Text = "Ecovalor: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
        End If
        Me.sProduct.Text = mProduct
        Me.sDesc1.Text = mNome
        Me.sUnit.Text = mUnit
        Me.sQuant.Text = 1
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc
        sTaxaIva.EditText = mTaxaIva
        ' mLiq starts as quantity 1 times the base unit price, before any discount, e.g. 1 × 12.50
        ' gives 12.50.
        mLiq = CDbl(sQuant.Text) * mUnit

        ' Non-cable products only uncheck sKm; the packaging and sKm controls are not hidden here,
        ' so they keep whatever visibility they already had.
        If xCabo = "S" Then
            lblEmbala.Visible = True
            sEmbala.Visible = True
            sKm.Visible = True
        Else
            sKm.CheckedValue = False
        End If

        xOriginalUnit = mUnit

        If Trim(xAviso) <> "" Then
            MsgBox(xAviso)
        End If

        ' Unlocking comes after the fields are filled. Focus goes to the panel first and then to
        ' sQuant, so the user starts at the quantity.
        Call xUnProtect()
        Me.NicePanel1.Focus()
        sQuant.Focus()

    End Sub
    ''' <summary>
    ''' Locks the product code once a product is chosen and enables all the item fields, so the code
    ''' cannot change while its details are being edited.
    ''' </summary>
    Function xUnProtect()
        '---------------------------------------------
        sProduct.Enabled = False
        sdesc1.Enabled = True
        sdesc2.Enabled = True
        sdesc3.Enabled = True
        sdesc4.Enabled = True
        sLinha.Enabled = True
        sAlter.Enabled = True
        sQuant.Enabled = True
        sUn.Enabled = True
        sEmbala.Enabled = True
        sUnit.Enabled = True
        sCusto.Enabled = True
        sPrazoEnt.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sTaxaIva.Enabled = True
        sObsInt.Enabled = True
        sObsExt.Enabled = True
    End Function

    ''' <summary>
    ''' Collects validation messages in mErrosTexto, each preceded by a line break; an empty
    ''' mErrosTexto afterwards means both checks passed. It is reset first so messages from an
    ''' earlier call do not carry over.
    ''' </summary>
    Function xEditAddIcl()
        mErrosTexto = ""

        Dim vUnit = sUnit.Text
        ' The minimum-price check applies only to this one mContrib value. IsNumeric guards the
        ' comparison, so non-numeric text is skipped instead of failing conversion; sUnit "9.50"
        ' with mUnit6 at 10 adds the message.
        If mContrib = "501744720" Then
            If IsNumeric(vUnit) AndAlso vUnit < mUnit6 Then
                mErrosTexto = mErrosTexto & vbCrLf & "Preço de venda ‚ menor que Preço 6"
            End If
        End If
        '--------------------------------------------------------------------------
        Dim vEmbala = sEmbala.Value
        ' The packaging code must be exactly three spaces or one of BOB, PEC, ROL; anything else,
        ' including an empty string, adds a message.
        If vEmbala <> Space(3) And
            vEmbala <> "BOB" And
            vEmbala <> "PEC" And
            vEmbala <> "ROL" Then
            mErrosTexto = mErrosTexto & vbCrLf & "Embalagem tem de ser BOB, PEC, ROL ou espaço"
        End If
    End Function
    '===========================================
    Function xSetTooltips()
        ' Each help text is built first and then assigned to its control, so changing a text only
        ' needs the matching variable.
        Dim vProduct = "Entre o código de produto ou deixe em branco" & vbCrLf &
            "para um produto sem código. No futuro este campo irá" & vbCrLf &
            "aceitar um código de barras ou uma referência" & vbCrLf &
            "de fornecedor"
        Dim vFam = "Entre a parte inicial de um código de produto" & vbCrLf &
            "e depois use este botão para visuslizar uma" & vbCrLf &
            "lista de produtos para essa família"
        Dim vNom = "Entre a parte inicial do nome de um produto" & vbCrLf &
           "e depois use este botão para visuslizar uma" & vbCrLf &
           "lista de produtos que começam com esse" & vbCrLf &
           "conjunto de caracteres"
        Dim vGen = "Entre a referência genérica de um produto" & vbCrLf &
           "e depois use este botão para visuslizar uma" & vbCrLf &
           "lista de produtos dessa Referência Genérica"
        Dim vDesc1 = "O nome do produto"
        Dim vDesc2 = "Continuação do nome ou o código da bobine" & vbCrLf &
            "de onde se pretende fazer o corte (no" & vbCrLf &
            "caso de um produto tipo cabo)"
        Dim vDesc3 = "Mais informação sobre o produto ou o local onde se encontra" & vbCrLf &
            "localizada a bobine de onde se pretende fazer o corte (no" & vbCrLf &
            "caso de um produto tipo cabo)"
        Dim vDesc4 = "Mais informação sobre o produto"
        Dim vQuant = "Quantidade. Tem de ser maior ou igual a zero"
        Dim vAlter = "Num conjunto de vários produtos alternativos," & vbCrLf &
            "um deve ser o Item principal, sendo os outros" & vbCrLf &
            "produtos ALTERNATIVOS (que não contam para" & vbCrLf &
            "o total do Orçamento"
        Dim vUnit = "O preço por unidade, sem descontos"
        Dim vDesct1 = "% de desconto 1"
        Dim vDesct2 = "% de desconto 2"
        Dim vDesct3 = "% de desconto 3"
        Dim vDesct4 = "% de desconto 4"
        Dim vTaxaIva = "Taxa de IVA a adicionar ao preço do produto"
        Dim vUn = "Campo opcional. Pode indicar Metros, Litros, Horas, etc."
        Dim vCusto = "Preço unitário de custo (se for conhecido)"
        Dim vPrazo = "Prazo de entrega deste item"
        Dim vObsInt = "Anotações para uso INTERNO sobre este item do Orçamento"
        Dim vObsExt = "Anotações para serem impressas no Orçamento (Word) sobre este item"

        Dim vSave = "Valida, Recalcula e faz Save deste item"
        Dim vCalc = "Use este botão para recalcular o item sem fazer Save"
        Dim vCancel = "Abandona sem guardar"

        Dim vGrid1 = "Faça duplo clique no selector de Produtos (coluna à" & vbCrLf &
            "esquerda dos códigos de produto), para seleccionar" & vbCrLf &
            "um dos produtos da lista. Faça duplo clique num" & vbCrLf &
            "dos titulos para ordenar noutra sequência"
        Dim vNewProd = "Adiciona um novo produto à base de dados"
        '----------------------------------------

        ToolTip1.SetToolTip(sProduct, vProduct)
        ToolTip1.SetToolTip(btnFam, vFam)
        ToolTip1.SetToolTip(btnNom, vNom)
        ToolTip1.SetToolTip(btnGen, vGen)
        ToolTip1.SetToolTip(sDesc1, vDesc1)
        ToolTip1.SetToolTip(sDesc2, vDesc2)
        ToolTip1.SetToolTip(sDesc3, vDesc3)
        ToolTip1.SetToolTip(sDesc4, vDesc4)
        ToolTip1.SetToolTip(sQuant, vQuant)
        ToolTip1.SetToolTip(sUnit, vUnit)
        ToolTip1.SetToolTip(sAlter, vAlter)
        ToolTip1.SetToolTip(sDesct1, vDesct1)
        ToolTip1.SetToolTip(sDesct2, vDesct2)
        ToolTip1.SetToolTip(sDesct3, vDesct3)
        ToolTip1.SetToolTip(sDesct4, vDesct4)
        ToolTip1.SetToolTip(sTaxaIva, vTaxaIva)
        ToolTip1.SetToolTip(sUn, vUn)
        ToolTip1.SetToolTip(sCusto, vCusto)
        ToolTip1.SetToolTip(sPrazoEnt, vPrazo)

        ToolTip1.SetToolTip(sObsInt, vObsInt)
        ToolTip1.SetToolTip(sObsExt, vObsExt)

        ToolTip1.SetToolTip(btnSave, vSave)
        ToolTip1.SetToolTip(btnCalc, vCalc)
        ToolTip1.SetToolTip(btnCancel, vCancel)

        ToolTip1.SetToolTip(Grid1, vGrid1)

        ToolTip1.SetToolTip(btnNewProd, vNewProd)

        '----------------------------------------
    End Function
    '========================================
    Private Sub Grid1_AfterRowActivate(sender As Object, e As EventArgs) Handles Grid1.AfterRowActivate
        ' The selected product is stored on every activation, but the reel list is rebuilt only
        ' when mBobId is not blank.
        mSelectedProduct = Grid1.ActiveRow.Cells("Produto").Value
        If Trim(mBobId <> "") Then
            ' DT2 is cleared first so reels from the previously activated product do not remain.
            DT2.Clear()
            LasernetX.XUSE(Lasernet1.fPCFBOB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFBOB3"))
            sx_Seek(mSelectedProduct)
            While sx_GetString("B_PRODUCT") = mSelectedProduct And Not sx_Eof()
                ' Reels whose number contains "*" are left out of the list. Actual is the
                ' remaining quantity, e.g. 500 initial minus 120 cut gives 380.
                If Not InStr(sx_GetString("B_BOBINE"), "*") > 0 Then
                    Dim Inicial = sx_GetDouble("B_QTY_INI")
                    Dim Cortes = sx_GetDouble("B_CORTES")
                    Dim Actual = Inicial - Cortes
                    Dim NewRow2 = DT2.NewRow
                    NewRow2("Tip") = sx_GetString("B_TYPE")
                    NewRow2("Matricula") = sx_GetString("B_BOBINE")
                    NewRow2("Data") = xx_GetDateString("B_DATE")
                    NewRow2("Local") = sx_GetString("B_LOCAL")
                    NewRow2("Forn") = sx_GetString("B_FORN")
                    NewRow2("Pas") = sx_GetString("B_PASSAGEM")
                    NewRow2("Res") = sx_GetString("B_RES")
                    NewRow2("Inicial") = Inicial
                    NewRow2("Cortes") = Cortes
                    NewRow2("Actual") = Actual
                    ' The record number is kept in the row so a Grid2 double-click can reach this
                    ' reel record.
                    NewRow2("Recno") = sx_RecNo
                    DT2.Rows.Add(NewRow2)
                End If
                sx_Skip(1)
            End While
            sx_Close()
            Grid2.DataSource = DT2
            ' mMatricula defaults to the first listed reel, or is empty when the product has none.
            ' Focus returns to Grid1 so navigation there continues.
            If Grid2.Rows.Count > 0 Then
                mMatricula = Grid2.Rows(0).Cells("Matricula").Value
            Else
                mMatricula = ""
            End If
            Grid1.Focus()
        End If
    End Sub

    Private Sub Grid2_DoubleClick(sender As Object, e As EventArgs) Handles Grid2.DoubleClick
        Dim mRow = Grid2.ActiveRow.Index
        ' mRecNo is set from the reel row before xCopyRecord runs, the same order the
        ' drag-and-drop path keeps.
        mRecNo = CDbl(Grid2.Rows(mRow).Cells("Recno").Text)
        Call xCopyRecord()
    End Sub

    Private Sub Grid1_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        ' Widths are set for five columns only; the other columns keep their default width. Right
        ' alignment is applied to the stock and six price columns.
        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70


        Grid1.DisplayLayout.Bands(0).Columns("Stock").CellAppearance.TextHAlign = HAlign.Right
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").CellAppearance.TextHAlign = HAlign.Right
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").CellAppearance.TextHAlign = HAlign.Right
        Grid1.DisplayLayout.Bands(0).Columns("Preço3").CellAppearance.TextHAlign = HAlign.Right
        Grid1.DisplayLayout.Bands(0).Columns("Preço4").CellAppearance.TextHAlign = HAlign.Right
        Grid1.DisplayLayout.Bands(0).Columns("Preço5").CellAppearance.TextHAlign = HAlign.Right
        Grid1.DisplayLayout.Bands(0).Columns("Preço6").CellAppearance.TextHAlign = HAlign.Right
        ' SingleAutoDrag lets a user drag a selected row, which raises SelectionDrag below.
        e.Layout.Override.SelectTypeRow = SelectType.SingleAutoDrag

    End Sub

    Private Sub sPrazoEnt_Change(sender As Object, e As EventArgs) Handles sPrazoEnt.Change
        ' The delivery date is the quote date plus Int of the day count. For a quote dated the
        ' 1st, "10" gives the 11th and "7.9" counts as 7. Text that is not a number cannot be
        ' converted, so the date is left as it was.
        If IsNumeric(sPrazoEnt.Text) Then
            sPrazoEntDt.Text = DateAdd(DateInterval.Day, Int(sPrazoEnt.Text), DateValue(mOrcDt))
        End If
    End Sub

    Private Sub Grid1_SelectionDrag(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Grid1.SelectionDrag
        ' DoDragDrop does not return until the drop finishes, so the mRecNo assignment after it
        ' comes too late for the drop. DragOver sets mRecNo during the drag instead.
        Call Me.NicePanel1.DoDragDrop(Me.Grid1.Selected.Cells, DragDropEffects.Copy)
        Dim mRow = Grid1.ActiveRow.Index
        mRecNo = CDbl(Grid1.Rows(mRow).Cells("Recno").Text)
    End Sub

    Private Sub NicePanel1_DragDrop(sender As Object, e As DragEventArgs) Handles NicePanel1.DragDrop
        ' The drop does not read the dragged data; it relies on mRecNo having been set during
        ' DragOver.
        Call xCopyRecord()
    End Sub
    Private Sub nicepanel1_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        ' Accepting Copy on every DragOver lets the drop happen. The record number of Grid1's
        ' active row is refreshed on each move so DragDrop has it.
        e.Effect = DragDropEffects.Copy
        Dim mRow = Grid1.ActiveRow.Index
        mRecNo = CDbl(Grid1.Rows(mRow).Cells("Recno").Text)
    End Sub

End Class
