' Edits the component list of one activity, working on a temporary copy that the form rebuilds and
' reads back. Load and the Prev, Next, Update and Zap handlers recreate the file mTempFolder &
' "T0000ACT" with xCriaTempActivityFile and fill it with xLoadActivity; Show_Data then reads its
' type "I" records into Grid5 and totals their cost. Products found by xOpenProd and xShowProducts
' go into DT1 and Grid2, and dragging one onto Grid5 appends a record to the temporary file.
' Edits, deletes and drops write to that file by record number and then call Show_Data again,
' while save and update pass the result to xSaveActivity and xRecalcOne. The drag handlers share
' mRecNo, and the Enter, double-click and context-menu handlers share mTraFunction and
' mGridActive.
Imports Apollo.ApolloAPI

Public Class PCFR93_Actividade_Mod
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Product search results shown in Grid2. Its columns are built in Load and its rows are filled
	''' by xShowProducts.
	''' </summary>
	Dim DT1 As New System.Data.DataTable("Produtos")
	''' <summary>
	''' Structure list shown in Grid4. Its rows are filled by xLoadStructures.
	''' </summary>
	Dim DT2 As New System.Data.DataTable("Estruturas")
	''' <summary>
	''' Record number in the product file of Grid2's active row. The drag handlers set it from the
	''' Recno cell and the drop handlers pass it to sx_Go.
	''' </summary>
	Dim mRecNo As Double
	Dim mLoadingGrid As Boolean
	''' <summary>
	''' Path of the temporary activity file. Each handler that rebuilds the file assigns this path
	''' again before creating it.
	''' </summary>
	Dim w_file As String
	''' <summary>
	''' Sum of CUSTO * QUANT over the type "I" records. Show_Data resets it to zero on every call.
	''' </summary>
	Dim mTotal As Double
	''' <summary>
	''' Pending grid action, which is "Modify", "Delete" or "Ficha". The context menu items set it
	''' and xDecideWhatToDo reads it.
	''' </summary>
	Dim mTraFunction As String
	Dim NumRowsLocal As Integer = 0
	''' <summary>
	''' Stays False until Load has finished. Load assigns sQuant.Text, which raises sQuant_Change,
	''' and this flag keeps that event from calling Show_Data before the form is ready.
	''' </summary>
	Dim mLoaded As Boolean = False

    ''' <summary>
    ''' Load builds both table schemas and styles the grids, then recreates and loads the temporary
    ''' activity file and shows it. After that it locks controls when mFunction is "View" and fills
    ''' the group combo from the table file.
    ''' </summary>
    Private Sub PCFR93_Actividade_Mod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dc As System.Data.DataColumn

        dc = New System.Data.DataColumn("Produto", GetType(System.String))
        dc.MaxLength = 14
        DT1.Columns.Add(dc)
        dc = New System.Data.DataColumn("Nome", GetType(System.String))
        dc.MaxLength = 35
        DT1.Columns.Add(dc)
        dc = New System.Data.DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(dc)
        ' When mContrib equals this value, the price columns are added in the order 3, 6, 1, 2, 4,
        ' 5 instead of 1 to 6. xShowProducts fills the columns by name, so only their display
        ' order differs.
        If mContrib = "501330704" Then
            dc = New System.Data.DataColumn("Preço3", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço6", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço1", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço2", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço4", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço5", GetType(System.Double))
            DT1.Columns.Add(dc)
        Else
            dc = New System.Data.DataColumn("Preço1", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço2", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço3", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço4", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço5", GetType(System.Double))
            DT1.Columns.Add(dc)
            dc = New System.Data.DataColumn("Preço6", GetType(System.Double))
            DT1.Columns.Add(dc)
        End If
        ' Record number in the product file. The drag handlers read it from the active row to
        ' reopen that product.
        dc = New System.Data.DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(dc)

        dc = New System.Data.DataColumn("Estrutura", GetType(System.String))
        dc.MaxLength = 14
        DT2.Columns.Add(dc)
        dc = New System.Data.DataColumn("Nome", GetType(System.String))
        dc.MaxLength = 35
        DT2.Columns.Add(dc)
        dc = New System.Data.DataColumn("Recno", GetType(System.Int32))
        DT2.Columns.Add(dc)

        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 260
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
		Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
		Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70

        NicePanel2.HeaderText = "Componentes de entrada"

		NumRowsLocal = 19
		' Row 0 is the header, so a count of 1 means no components. Show_Data resets the count to
		' 1, and btnSaveStru and miUpdate test for it.
		Grid5.Rows.Count = 1
		Grid5.Rows.MinSize = 21
		Grid5.Cols(0).AllowEditing = False
		Grid5.Cols(1).AllowEditing = False
		Grid5.Cols(2).AllowEditing = False
		' Only columns 3 to 5 (quantity, unit price, cost) can be edited, and Grid5_AfterEdit
		' reads exactly these three columns back into the file.
		Grid5.Cols(3).AllowEditing = True
		Grid5.Cols(4).AllowEditing = True
		Grid5.Cols(5).AllowEditing = True
		Grid5.Cols(6).AllowEditing = False
        Grid5.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid5.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.ShowCursor = False
        ' Lets Grid5 accept products dragged from Grid2.
        Grid5.AllowDrop = True

        ' The temporary file must be created and loaded before Show_Data opens it read-only.
        w_file = mTempFolder & "T0000ACT"
        xCriaTempActivityFile(w_file)
        '=======================
        '= carrega a grid grande
        '=======================
        xLoadActivity(False)

        '=======================
        '= carrega os campos de leitura
        '=======================

        sProd.Text = mTransformId
        ' mActDescr, mActGrupo, mActName and mTotCusto are read here, after xLoadActivity has run.
        sDescr.Text = mActDescr

        sGrupo.EditText = mActGrupo
        ' A quantity of 1 makes Show_Data divide the total by 1. The Change event this raises does
        ' nothing, because mLoaded is still False.
        sQuant.Text = 1
        sName.Text = mActName
		sCusto.Text = mTotCusto
        Show_Data()

        NicePanel2.HeaderText = "Componentes da Actividade " & mTransformId

        '======================================
        '= Bloqueia a modificação da estrutura
        '======================================
        Grid4.Visible = False
        btnProds.Enabled = False
        ' In view mode, saving, context menu items 0, 1, 3, 5 and 6, and the header fields are
        ' disabled. The drag handlers also check mFunction on their own.
        If mFunction = "View" Then
            btnSaveStru.Enabled = False
            ContextMenu1.MenuItems(0).Enabled = False
            ContextMenu1.MenuItems(1).Enabled = False
            ContextMenu1.MenuItems(3).Enabled = False
            ContextMenu1.MenuItems(5).Enabled = False
            ContextMenu1.MenuItems(6).Enabled = False
            sProd.Enabled = False
            sName.Enabled = False
            sDescr.Enabled = False
            sGrupo.Enabled = False
        End If
        ' Cost and quantity are never typed by the user. Show_Data writes the cost.
        sCusto.Enabled = False
        sQuant.Enabled = False

        '==============================================
        '= define o comprimento máximo do código
        '==============================================

        sProd.MaxLength = mProdlen 'CS_13666 20/11
        sCusto.NumberOfDecimalDigits = mDec
        '=======================
        '= Abre os ficheiros
        '=======================
        XUSE(fPCFTAB, "SHARE")
        ' With the PCFTAB1 order, the group rows ("G") are read one after another from the seek
        ' point until another table code or end of file is reached.
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        '=======================
        '= Carrega o Combo grupo
        '=======================
        sGrupo.AllHeaderCaptions = "Cod;Tipo de Actividade"
        sGrupo.MaxVisible = 7
        sx_Seek("G")
        Dim I = 0
        Do While sx_GetString("T_TABELA") = "G" And sx_Eof() = False
            sGrupo.AddRow()
            sGrupo.set_ItemText(I, 0, sx_GetString("T_CODE"))
            sGrupo.set_ItemText(I, 1, sx_GetString("T_DESCR"))
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close()

        '==========================
        '= Activa o salvar do form
        '==========================
        mLoaded = True

     
    End Sub

    ''' <summary>
    ''' Rebuilds Grid5 from the temporary file and derives the cost labels. For example, take two
    ''' "I" records with QUANT 2, CUSTO 10, GRUPO "S" and QUANT 3, CUSTO 5, and quantity 1. This
    ''' gives mTotal 35, mMoForm 20 and mMoHrs 2, so sCusto shows 35, Label3 shows "Mat =15 + M.O. =
    ''' 20" and Label7 shows "Hrs =2".
    ''' </summary>
    Private Function Show_Data()
        Dim mRecCount As Object
        Dim w_qua As Object
        Dim w_total As Object
        Dim mMoForm As Object
        Dim mMoHrs As Object
        Dim I As Integer
        Dim w_item As String
        '=======================
        '= carrega os dados na grid
        '=======================
        Grid5.Rows.Count = 1
        mTotal = 0
        mMoForm = 0
        mMoHrs = 0
        ' Opened read-only, and closed at the end of the method.
        mRecCount = sx_Use(w_file, "Temp", OPEN_READONLY, sdeFox)
        sx_GoTop()
        Do While sx_Eof() = False
            '========================================================
            '= Soma os componentes do tipo "I"
            '========================================================
            If sx_GetString("TIPO") = "I" Then
                w_qua = sx_GetDouble("QUANT")
                ' mUnit and mCusto are shared values, and this loop overwrites them.
                ' Grid5_DragDrop reads them again after xDecidePreco.
                mUnit = sx_GetDouble("UNIT")
                mCusto = sx_GetDouble("CUSTO")
                w_total = mCusto * w_qua
                ' GRUPO "S" lines count as labour. Their cost goes into mMoForm and their quantity
                ' into mMoHrs, the hours.
                If sx_GetString("GRUPO") = "S" Then
                    mMoForm = mMoForm + w_total
                    mMoHrs = mMoHrs + w_qua
                End If
                mTotal = mTotal + w_total
                ' The row is tab-separated, and the leading tab leaves column 0 empty. The record
                ' number goes in the last column, where xDecideWhatToDo and Grid5_AfterEdit read
                ' it through Cols.Count - 1.
                w_item = Chr(9)
                w_item = w_item & sx_GetString("PRODUTO") & Chr(9)
                w_item = w_item & sx_GetString("NOME") & Chr(9)
                w_item = w_item & w_qua & Chr(9)
                ' mDec = 2 formats money with two decimals. Any other value uses five.
                If mDec = 2 Then
                    w_item = w_item & Format(mUnit, "###,##0.00") & Chr(9)
                    w_item = w_item & Format(mCusto, "###,##0.00") & Chr(9)
                    w_item = w_item & Format(w_total, "###,##0.00") & Chr(9)
                Else
                    w_item = w_item & Format(mUnit, "###,##0.00000") & Chr(9)
                    w_item = w_item & Format(mCusto, "###,##0.00000") & Chr(9)
                    w_item = w_item & Format(w_total, "###,##0.00000") & Chr(9)
                End If
                w_item = w_item & sx_RecNo()
                Grid5.AddItem(w_item)
            End If
            sx_Skip(1)
            I = I + 1
        Loop
        ' The per-unit cost is total / quantity, for example 35 / 5 = 7. If the quantity is not
        ' positive, sCusto and the labels keep their previous text and no division happens.
        If sQuant.Text > 0 Then
            mCusto = mTotal / sQuant.Text
            If mDec = 2 Then
                sCusto.Text = Format(mCusto, "###,##0.00")
                Label3.Text = "Mat =" & Format(mCusto - mMoForm, "###,##0.00") & " + M.O. = " & Format(mMoForm, "###,##0.00")
                Label7.Text = "Hrs =" & Format(mMoHrs, "###,##0.00")
            Else
                sCusto.Text = Format(mCusto, "###,##0.00000")
                Label3.Text = "Mat =" & Format(mCusto - mMoForm, "###,##0.00000") & " + M.O. = " & Format(mMoForm, "###,##0.00000")
                Label7.Text = "Hrs =" & Format(mMoHrs, "###,##0.00")
            End If
        End If
        sx_Close()

        Grid5.Focus()
    End Function

  
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes the form. Changes to the temporary file go no further unless they were saved.
        Me.Dispose()
    End Sub
    ''=======================
    ''= carrega a grid grande
    ''=======================
    Public Function xShowProducts()
		'======================
		'= carrega o dataset
		'======================

		Dim w_len As Object
		' Rows from the previous search are removed, so the grid shows only the current prefix.
		DT1.Clear()
		XUSE(fPCFPRO, "SHARE")
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
		Dim w_produto As Object
        Dim w_descr As Object
        Dim w_sample As Object

        ' The prefix length comes from the trimmed input, so the stored fields are compared only
        ' up to that many characters.
        w_len = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case "Fam"
                w_sample = Mid(sx_GetString("P_PRODUCT"), 1, w_len)
            Case "Gen"
                w_sample = Mid(sx_GetString("P_REF_GEN"), 1, w_len)
            Case "Nom"
                w_sample = Mid(sx_GetString("P_NAME"), 1, w_len)
        End Select

        Dim row As System.Data.DataRow
		Dim w_price As Object

        Do While w_sample = Trim(sProduct.Text) And Not sx_Eof()
            row = DT1.NewRow

            w_produto = sx_GetString("P_PRODUCT")
            w_descr = sx_GetString("P_NAME")
            w_price = sx_GetDouble("P_VEN1E")

            row("Produto") = Trim(sx_GetString("P_PRODUCT"))
            row("Nome") = Trim(sx_GetString("P_NAME"))
            ' Stock is the initial stock plus the P_STK_QUA quantity.
            row("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            row("Preço1") = sx_GetDouble("P_VEN1E")
            row("Preço2") = sx_GetDouble("P_VEN2E")
            row("Preço3") = sx_GetDouble("P_VEN3E")
            row("Preço4") = sx_GetDouble("P_VEN4E")
            row("Preço5") = sx_GetDouble("P_VEN5E")
            row("Preço6") = sx_GetDouble("P_VEN6E")
            row("Recno") = sx_RecNo()

            DT1.Rows.Add(row)

            ' The next sample is read only when not at end of file, and the loop condition also
            ' checks sx_Eof.
            sx_Skip(1)
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        w_sample = Mid(sx_GetString("P_PRODUCT"), 1, w_len)
                    Case "Gen"
                        w_sample = Mid(sx_GetString("P_REF_GEN"), 1, w_len)
                    Case "Nom"
                        w_sample = Mid(sx_GetString("P_NAME"), 1, w_len)
                End Select
            End If
        Loop
        sx_CloseAll()

        'grid
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid2.Focus()
		' The first row is made active so a drag can start without a click, and so the drag
		' handlers always find an ActiveRow.
		If Grid2.Rows.Count > 0 Then
			Grid2.ActiveRow = Grid2.Rows(0)
			Grid2.Rows(0).Selected = True
		End If

	End Function
    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' SingleAutoDrag makes dragging a selected row raise SelectionDrag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub

    ''' <summary>
    ''' Starts a copy drag from Grid2, unless the form is in view mode.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Dim t As Object
        If mFunction = "View" Then
            MsgBox("Drag & Drop não está disponível em Visualiza", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' DoDragDrop does not return until the drop is done. The drop handlers therefore use the
        ' mRecNo that the DragOver handlers set, not the value assigned below.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)
        t = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(t).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' Accepts the drag as a copy and records the dragged product's record number for
    ''' NicePanel1_DragDrop.
    ''' </summary>
    Private Sub NicePanel1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        Dim t As Object
        e.Effect = DragDropEffects.Copy
        t = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(t).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' Dropping on the panel puts the product's code and name into sProd and sName. It does not add
    ''' a component, and Show_Data then overwrites mUnit and mCusto.
    ''' </summary>
    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop
        Dim w_produto As Object
        Dim w_descr As Object
        If mFunction = "View" Then
            MsgBox("Drag & Drop não está disponível em Visualiza", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        w_produto = sx_GetString("P_PRODUCT")
        w_descr = sx_GetString("P_NAME")


        mUnit = sx_GetDouble("P_VEN1E")
        mCusto = sx_GetDouble("P_EPMC")

        sx_Close()

        sProd.Text = w_produto
        sName.Text = w_descr

        Show_Data()

    End Sub
    ''' <summary>
    ''' Accepts the drag as a copy and records the dragged product's record number for
    ''' Grid5_DragDrop.
    ''' </summary>
    Private Sub Grid5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid5.DragOver
        Dim t As Object
        e.Effect = DragDropEffects.Copy
        t = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(t).Cells("Recno").Text

    End Sub

    ''' <summary>
    ''' Appends the dragged product as a new type "I" component with quantity 1. xDecidePreco runs
    ''' while the product record is still selected, before sx_Close, and uses the sale base
    ''' mBaseVenda and the cost base mBaseCusto.
    ''' </summary>
    Private Sub Grid5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid5.DragDrop
        Dim w_produto, w_descr, w_mo As Object
        Dim w_created As Object

        XUSE(fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        w_produto = sx_GetString("P_PRODUCT")
        w_descr = sx_GetString("P_NAME")
        w_mo = sx_GetString("P_MO")

        xDecidePreco(mBaseVenda, mBaseCusto)

        sx_Close()

        mTabela = mUnit
		' A zero table price or zero cost only raises a warning. The component is still added.
		If mTabela = 0 Then
			MsgBox("Preço de Tabela " & mBaseVenda & " no " & Trim(w_produto) & " igual a zero", MsgBoxStyle.Exclamation)
		End If

		If mCusto = 0 Then
			MsgBox("Preço de custo " & mBaseCusto & " no " & Trim(w_produto) & "igual a zero", MsgBoxStyle.Exclamation)
		End If

        ' Appends a blank record, locks it, writes the fields, commits and unlocks. GRUPO is not
        ' written here.
        w_created = sx_Use(w_file, "Temp", OPEN_READWRITE, sdeFox)
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("TIPO", "I")
        sx_PutString("PRODUTO", w_produto)
        sx_PutString("NOME", w_descr)
        sx_PutDouble("QUANT", 1)
        sx_PutDouble("UNIT", mTabela)
        sx_PutDouble("CUSTO", mCusto)
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()

        ' Rebuilds the grid so the new line and totals appear.
        Show_Data()

    End Sub
    ''' <summary>
    ''' mFilter is shared, so xShowProducts later chooses the same index and compared field as this
    ''' search.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        Call xOpenProd(mFilter)
    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        Call xOpenProd(mFilter)
    End Sub


    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        Call xOpenProd(mFilter)
    End Sub

    '===================
    '= Abre o form
    '===================
    Public Function xOpenProd(ByVal MyTypeSearch)
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
        Else
            '=======================
            '= abre o ficheiro
            '=======================
            DT1.Clear()
            XUSE(fPCFPRO, "SHARE")
            Select Case MyTypeSearch
                Case "Fam"
                    sx_SetOrder(sx_TagArea("PCFPRO1"))
                Case "Gen"
                    sx_SetOrder(sx_TagArea("PCFPRO4"))
                Case "Nom"
                    sx_SetOrder(sx_TagArea("PCFPRO2"))
            End Select
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = True Then
                sx_Close()
                MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Information)
            Else
                Dim w_len = Len(Trim(sProduct.Text))
                Dim w_sample As Object
                Select Case MyTypeSearch
                    Case "Fam"
                        w_sample = Mid(sx_GetString("P_PRODUCT"), 1, w_len)
                    Case "Gen"
                        w_sample = Mid(sx_GetString("P_REF_GEN"), 1, w_len)
                    Case "Nom"
                        w_sample = Mid(sx_GetString("P_NAME"), 1, w_len)
                End Select
                sx_Seek(Trim(sProduct.Text))
                If sx_Eof() = True Then
                    sx_Close()
                    MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
                Else
                    ' The file is closed here because xShowProducts opens its own copy through
                    ' XUSE.
                    sx_Close()
                    Call xShowProducts()

                End If
            End If
        End If
    End Function
    '=========================================================================
    '= Retorno Stocks
    ' =========================================================================
    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mTraFunction = "Modify"
    End Sub
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mTraFunction = "Delete"
    End Sub

    ''' <summary>
    ''' Escape leaves the action mode and restores the normal colours. "/" opens the context menu at
    ''' the fixed form point (550, 300). Enter runs the pending action only while mGridActive is
    ''' set.
    ''' </summary>
    Private Sub Grid5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid5.KeyPress
        Dim key As Short = Asc(e.KeyChar)
        If key = Keys.Escape Then
            mGridActive = False
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ContextMenu1.Show(Me, New Point(550, 300))
        ElseIf key = Keys.Enter Then
            If mGridActive Then
                Call xDecideWhatToDo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the temporary record number from the last column of the current row and runs the
    ''' pending action on it. The highlight is reset, but mGridActive stays True, so another Enter
    ''' or double-click repeats the action on the row then current.
    ''' </summary>
    Public Function xDecideWhatToDo()
        Dim RowPosition, RowPosition1 As Object
        If mGridActive Then
            RowPosition = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mTraFunction = "Modify" Then
                MsgBox("Modifica Activado", MsgBoxStyle.Information)
            End If
            If mTraFunction = "Delete" Then
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    ' Opens the file exclusively to delete the record, then calls Show_Data to
                    ' rebuild the grid from the file.
                    Dim mRecCount = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, sdeFox)
                    sx_Go(RowPosition)
                    sx_Delete()
                    sx_Close()
                    Call Show_Data()
                End If
            ElseIf mTraFunction = "Ficha" Then
                ' Reads the component's PRODUTO, finds it in the product file by PCFPRO1, and
                ' stores its record number in mPointerP2 before opening PCFPRO_Ficha_Produto. If
                ' the product is missing, it shows a message and stops.
                Dim mRecCount As Object
                mRecCount = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, sdeFox)
                sx_Go(RowPosition)
                RowPosition1 = sx_GetString("PRODUTO")
                sx_Close()
                XUSE(fPCFPRO, "SHARE")
                sx_SetOrder(sx_TagArea("PCFPRO1"))
                sx_Seek(RowPosition1)
                If sx_Eof() = False Then
                    mPointerP2 = sx_RecNo
                Else
                    sx_Close()
                    MsgBox("Produto não existe!", MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                sx_Close()
                Dim nv As New PCFPRO_Ficha_Produto
                nv.ShowDialog()
            End If
        End If
    End Function
    ''' <summary>
    ''' Recalculates the per-unit cost when the quantity changes, but only after Load has finished.
    ''' </summary>
    Private Sub sQuant_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sQuant.Change
        If mLoaded Then
            Call Show_Data()
        End If
    End Sub
    ''' <summary>
    ''' Writes the row's quantity, unit price and cost back to the temporary record named in its
    ''' last column. All three are written, whichever cell was edited, and Show_Data then shows them
    ''' formatted again.
    ''' </summary>
    Private Sub Grid5_AfterEdit(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid5.AfterEdit
        Dim row, recno, qua, uni, cus As Object
        row = e.Row
        recno = Grid5.GetData(row, Grid5.Cols.Count - 1)
        qua = Grid5.GetData(row, 3)
        uni = Grid5.GetData(row, 4)
        cus = Grid5.GetData(row, 5)

        Dim mRecCount = sx_Use(w_file, "Temp", OPEN_READWRITE, sdeFox)
        sx_Go(recno)
        sx_Rlock(sx_RecNo())
        sx_PutDouble("QUANT", qua)
        sx_PutDouble("UNIT", uni)
        sx_PutDouble("CUSTO", CDbl(cus))
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()


        '============================================
        '= atualiza as coisas
        '============================================
        Show_Data()

    End Sub
    ''' <summary>
    ''' Needs at least one component row and a code of exactly mProdlen characters in sProd. The
    ''' save uses mTransformId, and xRecalcOne runs after xSaveActivity.
    ''' </summary>
    Private Sub btnSaveStru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStru.Click

        '===========================
        '= Testes gerais
        '===========================
        If Grid5.Rows.Count = 1 Then
            MsgBox("Não foram indicados componentes da actividade", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Len(Trim(sProd.Text)) <> mProdlen Then
            MsgBox("Comprimento do código de produto tem de ser " & mProdlen, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '======================
        '= mSalva
        '======================
        xSaveActivity(mTransformId, sGrupo.EditText, sDescr.Text)

        '==================
        '= Actualiza Preço
        '==================
        xRecalcOne()

        MsgBox("A Actividade foi guardada com sucesso", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Hides the product search controls and Grid2, shows Grid4, and fills it with xLoadStructures.
    ''' btnProds reverses this.
    ''' </summary>
    Private Sub btnLoadStru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStru.Click
        Grid2.Hide()
        NicePanel3.HeaderText = "Lista de Actividades"
        Label4.Visible = False
        sProduct.Visible = False
        sGrupo.Visible = False
        btnFam.Visible = False
        btnNom.Visible = False
        btnGen.Visible = False
        Grid2.Visible = False
        Grid4.Visible = True
        btnLoadStru.Enabled = False
        btnProds.Enabled = True
        xLoadStructures()
    End Sub
    Private Sub btnProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProds.Click
        NicePanel3.HeaderText = "Lista de Produtos"
        Grid4.Visible = False
        Grid2.Visible = True
        btnProds.Enabled = False
        btnLoadStru.Enabled = True

        Label4.Visible = True
        sProduct.Visible = True
        sGrupo.Visible = True
        btnFam.Visible = True
        btnNom.Visible = True
        btnGen.Visible = True
    End Sub

    ''' <summary>
    ''' Lists every PCFEDP record in PCFEDP1 order and looks up its name in the product file by
    ''' PCFPRO1. The name is "DESCONHECIDO" when no product matches. sx_Select switches between the
    ''' two open files.
    ''' </summary>
    Public Function xLoadStructures()
        Dim w_file1, w_file2 As Object
        '=======================
        '= carrega o dataset
        '=======================
        DT2.Clear()
        Dim row As System.Data.DataRow
        Dim w_estrut As Object
        Dim w_produto As Object
        w_file1 = XUSE(fPCFEDP, "RW")
        sx_SetOrder(sx_TagArea("PCFEDP1"))

        w_file2 = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        sx_Select(w_file1)
        sx_GoTop()
        Do While sx_Eof() = False
            w_estrut = sx_GetString("E_ESTRUCT")
            sx_Select(w_file2)
            sx_Seek(w_estrut)
            If sx_Eof() = False Then
                w_produto = sx_GetString("P_NAME")
            Else
                w_produto = "DESCONHECIDO"
            End If
            row = DT2.NewRow
            row("Estrutura") = Trim(w_estrut)
            row("Nome") = Trim(w_produto)
            ' The structure file is selected again before sx_RecNo, so Recno holds the structure's
            ' record number, not the product's.
            sx_Select(w_file1)
            row("Recno") = sx_RecNo()

            DT2.Rows.Add(row)
            sx_Skip(1)
        Loop
        sx_CloseAll()


        'grid
        Grid4.DataSource = DT2
        Grid4.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid4.Focus()
        If Grid4.Rows.Count > 0 Then
            Grid4.ActiveRow = Grid4.Rows(0)
            Grid4.Rows(0).Selected = True
        End If

    End Function

    Private Sub btnFichProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFichProds.Click
        Dim nv As New PCFPRO_Lista
        nv.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the shared report values that CRPrint reads, filtering pcfedp.E_ESTRUCT to the current
    ''' activity. Single quotes are doubled, so O'X becomes 'O''X'. Stops when the report file is
    ''' missing.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.Default
        mReport = mPath8 & "CR_PCFACT1.rpt"
        mSubRep = "SubReport1"
        mSubFilter = ""
        mPrtFilter = "{pcfedp.E_ESTRUCT}='" & Replace(Trim(mTransformId), "'", "''") & "'"
        mChangeSeq = False
        mSelectedSort = ""

        mRepName = "Ficha de Actividade"
        Me.Cursor = Cursors.Default
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim msg As New CRPrint
        Dim ac As New CRPrint
        ac.ShowDialog()
        ac.Dispose()
        msg.Dispose()

    End Sub

    Private Sub btnAddProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddProd.Click
        Dim nv As New PCFPRO_Novo
        nv.ShowDialog()
    End Sub
    ''' <summary>
    ''' A double-click does the same as Enter.
    ''' </summary>
    Private Sub Grid5_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick
        If mGridActive Then
            Call xDecideWhatToDo()
        End If
    End Sub

    ''' <summary>
    ''' Moves one entry back in PCFEDP1 order from mPointerA1. At the beginning of the file it shows
    ''' a message and keeps the current activity. Otherwise it rebuilds the temporary file and the
    ''' display the way Load does.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        sx_Go(mPointerA1)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerA1 = sx_RecNo()
        mTransformId = sx_GetString("E_ESTRUCT")
        sx_Close()

        w_file = mTempFolder & "T0000ACT"
        xCriaTempActivityFile(w_file)
        '=======================
        '= carrega a grid grande
        '=======================
        xLoadActivity(False)

        '=======================
        '= carrega os campos de leitura
        '=======================

        sProd.Text = mTransformId
        sDescr.Text = mActDescr

        sGrupo.EditText = mActGrupo
        sQuant.Text = 1
        sName.Text = mActName
        sCusto.Text = mTotCusto
        Show_Data()

        NicePanel2.HeaderText = "Componentes da Actividade " & mTransformId

    End Sub

    ''' <summary>
    ''' Moves one entry forward in PCFEDP1 order from mPointerA1. At the end of the file it shows a
    ''' message and keeps the current activity. Otherwise it rebuilds the temporary file and the
    ''' display the way Load does.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        sx_Go(mPointerA1)
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerA1 = sx_RecNo()
        mTransformId = sx_GetString("E_ESTRUCT")
        sx_Close()

        w_file = mTempFolder & "T0000ACT"
        xCriaTempActivityFile(w_file)
        '=======================
        '= carrega a grid grande
        '=======================
        xLoadActivity(False)

        '=======================
        '= carrega os campos de leitura
        '=======================

        sProd.Text = mTransformId
        sDescr.Text = mActDescr

        sGrupo.EditText = mActGrupo
        sQuant.Text = 1
        sName.Text = mActName
        sCusto.Text = mTotCusto
        Show_Data()

        NicePanel2.HeaderText = "Componentes da Actividade " & mTransformId

    End Sub

    ''' <summary>
    ''' Runs the same checks, save and recalculation as btnSaveStru. It then rebuilds the temporary
    ''' file and calls xLoadActivity with True, where Load, Prev and Next pass False.
    ''' </summary>
    Private Sub miUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miUpdate.Click


        '===========================
        '= Testes gerais
        '===========================
        If Grid5.Rows.Count = 1 Then
            MsgBox("Não foram indicados componentes da actividade", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Len(Trim(sProd.Text)) <> mProdlen Then
            MsgBox("Comprimento do código de produto tem de ser " & mProdlen, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '======================
        '= mSalva
        '======================
        xSaveActivity(mTransformId, sGrupo.EditText, sDescr.Text)

        '==================
        '= Actualiza Preço
        '==================
        xRecalcOne()

        w_file = mTempFolder & "T0000ACT"
        xCriaTempActivityFile(w_file)
        '=======================
        '= carrega a grid grande
        '=======================
        xLoadActivity(True)

        '=======================
        '= carrega os campos de leitura
        '=======================

        sProd.Text = mTransformId
        sDescr.Text = mActDescr

        sGrupo.EditText = mActGrupo
        sQuant.Text = 1
        sName.Text = mActName
        sCusto.Text = mTotCusto
        Show_Data()

        MsgBox("Actualizou o Custo, o Preço de Venda e salvou a Actividade", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Deletes every PCFEDI record whose I_ESTRUCT equals mTransformId. Pack, which physically
    ''' removes the deleted records, is why the file is opened exclusively. The temporary file is
    ''' then rebuilt and shown.
    ''' </summary>
    Private Sub miZap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZap.Click
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Zap") = MsgBoxResult.Yes Then
            XUSE(fPCFEDI, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFEDI1"))
            sx_Seek(Trim(mTransformId))
            Do While sx_GetString("I_ESTRUCT") = mTransformId And sx_Eof() = False
                sx_Delete()
                sx_Skip(1)
            Loop
            sx_Pack()
            sx_CloseAll()

            w_file = mTempFolder & "T0000ACT"
            xCriaTempActivityFile(w_file)
            '=======================
            '= carrega a grid grande
            '=======================
            xLoadActivity(True)

            '=======================
            '= carrega os campos de leitura
            '=======================

            sProd.Text = mTransformId
            sDescr.Text = mActDescr

            sGrupo.EditText = mActGrupo
            sQuant.Text = 1
            sName.Text = mActName
            sCusto.Text = mTotCusto
            Show_Data()
        End If
    End Sub


    ''' <summary>
    ''' Same report setup and call as btnPrint_Click.
    ''' </summary>
    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

        Me.Cursor = Cursors.Default
        mReport = mPath8 & "CR_PCFACT1.rpt"
        mSubRep = "SubReport1"
        mSubFilter = ""
        mPrtFilter = "{pcfedp.E_ESTRUCT}='" & Replace(Trim(mTransformId), "'", "''") & "'"
        mChangeSeq = False
        mSelectedSort = ""

        mRepName = "Ficha de Actividade"
        Me.Cursor = Cursors.Default
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim msg As New CRPrint
        Dim ac As New CRPrint
        ac.ShowDialog()
        ac.Dispose()
        msg.Dispose()

    End Sub
    ''' <summary>
    ''' Sets the "Ficha" mode, so that Enter or a double-click on a row opens that component's
    ''' product form.
    ''' </summary>
    Private Sub miFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFicha.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mTraFunction = "Ficha"
    End Sub
End Class
