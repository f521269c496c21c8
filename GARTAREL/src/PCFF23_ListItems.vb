' Shows the item lines of one supplier order in Grid1 and lets the user page between orders, add,
' view, modify, delete or copy lines, and print the order. The order is chosen by the shared
' record pointer mPointer1 into fPCFENC. Get_PCFEIT_Items is the central reload: it copies header
' fields into shared variables such as mNumber, fills Grid1 from fPCFEIT with each line's record
' number in the last column, and most actions call it again after changing data. Actions on an
' existing line take two steps: a menu entry or key sets mFunction and mGridActive, then Enter or
' a double-click runs xDecideWhatToDo on the current row. Grid2 lists products found by family,
' generic reference or name into DT1, and dragging one onto Grid1 appends it as a new line.
Imports GARTAREL.Dranovik1
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo.ApolloAPI
Imports Microsoft.Office.Interop
Imports GARTAREL.DranovikX
Imports GARTAREL.Dranovik4
Imports GARTAREL.Dranovik2
''' <summary>
''' Relies on shared fields not declared in this class, such as mPointer1, mNumber, mFunction,
''' mGridActive, mEncRec, mFilter and mDec. mPointer1 must hold the order's record number in fPCFENC
''' before the form loads, or no items are shown.
''' </summary>
Public Class PCFF23_ListItems
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Backing table for Grid2's product list. Its columns are added once in Load, and each search
    ''' clears and refills its rows. The hidden Recno column carries the fPCFPRO record number that
    ''' a drag onto Grid1 needs.
    ''' </summary>
    Private DT1 As New DataTable("Produtos")
    ''' <summary>
    ''' Record number in fPCFPRO of the product being dragged. Grid1_DragOver and
    ''' Grid2_SelectionDrag write it from Grid2's active row, and Grid1_DragDrop reads it.
    ''' </summary>
    Private mRecNo As Double
    ''' <summary>
    ''' True while Get_PCFEIT_Items refills Grid1, so Grid1_AfterRowColChange does not open a record
    ''' for every row added.
    ''' </summary>
    Private mLoadingGrid As Boolean
    ''' <summary>
    ''' Search control value. xOpenProd(MyTypeSearch) stores the typed text in it. The prefix scans
    ''' then put the first characters of the current record's key field here and stop when it no
    ''' longer equals the typed text. The name search places it inside a filter expression.
    ''' </summary>
    Dim mControlField As String

	''' <summary>
	''' Defines DT1's columns, sizes and formats Grid2's columns, resets Grid1, then loads the
	''' order's items and sets the panel header.
	''' </summary>
	Private Sub PCFF23_ListItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.xSetTooltips()

        Dim DC1 = New DataColumn("Produto", GetType(System.String))
        ' Text limits: product code up to 16 characters, name up to 35.
        DC1.MaxLength = 16
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Nome", GetType(System.String))
        DC1.MaxLength = 35
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(DC1)
        DC1 = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(DC1)
        ' Recno is hidden in the grid below but must stay in the table, because Grid1_DragOver
        ' reads it from the active row to find the product record.
        DC1 = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(DC1)

        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço6").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Recno").Hidden = True
        ' The price format follows mDec. With mDec = 5, a price of 1234.5 displays as 1,234.50000;
        ' otherwise it displays as 1,234.50.
        If mDec = 5 Then
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço3").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço4").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço5").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço6").Format = "##,##0.00000"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço3").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço4").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço5").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço6").Format = "###,##0.00"
        End If

        ' Only the first row is kept, which drops any item rows before the load below.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        ' Besides filling the grid, this sets mNumber and mCliName from the order header, and the
        ' header text below uses them.
        Get_PCFEIT_Items()
        Me.ContextMenu = F23Context
        ' Overwrites the header text that Get_PCFEIT_Items just set, so after loading the panel
        ' shows the order number and name without the supplier code.
        Me.NicePanel2.HeaderText = "Encomenda " & Trim(mNumber) & " - " & Trim(mCliName)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Grid1.AllowDrop = True
        mAlreadyAsked = False

    End Sub
    ''' <summary>
    ''' ShowDialog blocks until PCFF24_AddItem closes, so the reload afterwards picks up any lines
    ''' written there.
    ''' </summary>
    Private Sub m1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Add.Click

        Dim F24 As New PCFF24_AddItem
        F24.ShowDialog()
        Get_PCFEIT_Items()

    End Sub
    ''' <summary>
    ''' Arms the grid for viewing: it highlights the current row, focuses Grid1 and records the
    ''' action in mFunction. The view itself runs later, from xDecideWhatToDo, on Enter or a
    ''' double-click.
    ''' </summary>
    Private Sub m1View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1View.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "View Item"

    End Sub
    ''' <summary>
    ''' Same arming steps as m1View_Click, with "Modify Item" as the pending action.
    ''' </summary>
    Private Sub m1Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mod.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify Item"

    End Sub
    ''' <summary>
    ''' Same arming steps, with "Delete Item" pending; the confirmation comes only when the action
    ''' runs.
    ''' </summary>
    Private Sub m1Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Del.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete Item"

    End Sub
    ''' <summary>
    ''' Only shows a message; no items are copied here.
    ''' </summary>
    Private Sub m1Orc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Copia.Click

        MsgBox("Transfere itens a partir de um Orçamento")

    End Sub
    ''' <summary>
    ''' Arms the grid with "Memoriza Produto", which makes xDecideWhatToDo copy the row's product
    ''' code to the clipboard.
    ''' </summary>
    Private Sub m1Mem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Memoriza Produto"

    End Sub
    ''' <summary>
    ''' Opens PCFPRO_Novo modally; the item grid is not reloaded afterwards.
    ''' </summary>
    Private Sub m1Prod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Prod.Click

        Dim F27 As New PCFPRO_Novo
        F27.ShowDialog()

    End Sub
	''' <summary>
	''' Reloads everything tied to the order at record mPointer1 in fPCFENC, and does nothing when
	''' mPointer1 is zero. It first copies header fields into the shared mNumber, mForCode,
	''' mCliName, mStatus and mEclRec. It then walks fPCFEIT in PCFEIT5 order from the seek on
	''' mNumber, adding one tab-separated row per line. Finally it recalculates the order with
	''' xCalcEncFor and shows the first line's details.
	''' </summary>
	Private Sub Get_PCFEIT_Items()

		Dim mQuant, mUnit, mTotal
		Dim mItem As String
		' Adds PCFEIT Items from PCFEIT file to GRID
        Dim mLoopToTravel As Integer
        If mPointer1 Then
            XUSE(fPCFENC, "SHARE")
            sx_Go(mPointer1)                            'fPCFENC
            mNumber = sx_GetString("E_NUMBER")          'fPCFENC
            mForCode = sx_GetString("E_SUPPLIER")       'fPCFENC
            mCliName = sx_GetString("E_NAME")           'fPCFENC
            mStatus = sx_GetString("E_STATUS")          'fPCFENC
            mTotal = sx_GetDouble("E_TOTAL")            'fPCFENC
            mEclRec = sx_RecNo()                        'fPCFENC
            ' Tables are opened and closed around each use. The header table is closed before
            ' fPCFEIT is opened.
            sx_Close()                                  'fPCFENC
            ' Set before Grid1 changes, so AfterRowColChange, fired as rows are added, skips
            ' xShowDetails until loading ends.
            mLoadingGrid = True
            NicePanel2.HeaderText = "Encomenda " & mNumber & " (" & Trim(mForCode) & "-" & Trim(mCliName) & ")"
            Grid1.Rows.Count = 1
            Grid1.AllowEditing = False
            Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.ShowCursor = False
            Grid1.ContextMenu = F23Context
            XUSE(fPCFEIT, "SHARE")                      'fPCFEIT
            sx_SetOrder(sx_TagArea("PCFEIT5"))          'fPCFEIT
            sx_Seek(mNumber)                            'fPCFEIT
            ' Lines are read while I_NUMBER equals mNumber and the end of file is not reached. The
            ' loop therefore relies on the PCFEIT5 seek landing on this order's first line, with
            ' all its lines contiguous in that order.
            While sx_GetString("I_NUMBER") = mNumber And sx_Eof() = False
                ' Gross line value before discounts: quantity times unit price, e.g. 3 × 2.50 =
                ' 7.50, shown in the value column.
                mQuant = sx_GetDouble("I_QUANT") * sx_GetDouble("I_UNIT")  'fPCFEIT
                Dim mDESCT, mDESCT2, mDESCT3, mDESCT4, mDESC As Object
                mDESCT = sx_GetDouble("I_DESCT")                     'fPCFEIT
                mDESCT2 = sx_GetDouble("I_DESCT2")                     'fPCFEIT
                mDESCT3 = sx_GetDouble("I_DESCT3")                     'fPCFEIT
                mDESCT4 = sx_GetDouble("I_DESCT4")                     'fPCFEIT
                mDESC = ""
                ' Only non-zero discounts are listed, joined by "+". For example, 10 and 5 give
                ' "10.0+5.0". When the first is zero and the second is 5, the text is "5.0".
                If mDESCT <> 0 Then
                    mDESC = Trim(Format(mDESCT, "#0.0"))
                End If
                If mDESCT2 <> 0 Then
                    mDESC = mDESC & "+" & Trim(Format(mDESCT2, "#0.0"))
                End If
                If mDESCT3 <> 0 Then
                    mDESC = mDESC & "+" & Trim(Format(mDESCT3, "#0.0"))
                End If
                If mDESCT4 <> 0 Then
                    mDESC = mDESC & "+" & Trim(Format(mDESCT4, "#0.0"))
                End If
                If Mid(mDESC, 1, 1) = "+" Then mDESC = Mid(mDESC, 2)

                ' The leading tab leaves the first grid column empty, so the line number goes into
                ' the next column. The values that follow must stay in this order to match Grid1's
                ' columns.
                mItem = vbTab
                mItem = mItem & sx_GetString("I_LINHA") & vbTab                 'fPCFEIT
                mItem = mItem & sx_GetString("I_PRODUCT") & vbTab               'fPCFEIT
                mItem = mItem & sx_GetString("I_DESC_1") & vbTab                'fPCFEIT
                mItem = mItem & Format(sx_GetDouble("I_QUANT"), "###,##0") & vbTab  'fPCFEIT
                If mDec = 5 Then
                    mItem = mItem & Format(sx_GetDouble("I_UNIT"), "###,##0.00000") & vbTab  'fPCFEIT
                Else
                    mItem = mItem & Format(sx_GetDouble("I_UNIT"), "##,###,##0.00") & vbTab  'fPCFEIT
                End If
                mItem = mItem & mDESC & vbTab
                mItem = mItem & Format(mQuant, "###,##0.00") & vbTab             'fPCFEIT
                mItem = mItem & Format(sx_GetDouble("I_ENTREGUE"), "###,##0.0") & vbTab 'fPCFEIT
                mItem = mItem & sx_GetString("I_EMBALA") & vbTab                'fPCFEIT
                mItem = mItem & xx_GetDateString("I_PREVISTA") & vbTab
                ' The record number is the last value, so it lands in the last column.
                ' xDecideWhatToDo, xShowDetails and AfterRowColChange all read it with Cols.Count
                ' - 1, so no value may be appended after it.
                mItem = mItem & sx_RecNo()                                      'fPCFEIT
                Grid1.AddItem(mItem)
                sx_Skip(1)                                                     'fPCFEIT
                mLoopToTravel = mLoopToTravel + 1
            End While
            sx_CloseAll()                                   'fPCFEIT
            mItem = ""
            Grid1.Refresh()
            ' Recalculates the order's totals from its lines on each reload.
            Dranovik1.xCalcEncFor(mNumber)
            mLoadingGrid = False
            If Grid1.Rows.Count > 1 Then
                Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Focus()               'for some reason this is necessary to unselect Row 0
                SendKeys.Send("{TAB}")
                Dim oRecNo As Object
                ' Record number of the first item line, read from the last column.
                oRecNo = Grid1.GetData(1, Grid1.Cols.Count - 1)
                Me.xShowDetails(oRecNo)
            End If
        End If

	End Sub
	''' <summary>
	''' Runs the action armed by a menu entry or key; xDecideWhatToDo does nothing unless
	''' mGridActive is true.
	''' </summary>
	Private Sub Grid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

		Me.xDecideWhatToDo()

	End Sub
	''' <summary>
	''' "Retorna" closes the form by disposing it. Any other tool key is handed to the shared
	''' xToolBar1Click together with this form, and oControl is passed as Nothing.
	''' </summary>
	Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

		If e.Tool.Key = "Retorna" Then
			Me.Dispose()
		Else
			Dim oControl As Object
			xToolBar1Click(Toolbar1, e.Tool.Key, oControl, Me)
		End If

	End Sub
	''' <summary>
	''' Moves one record forward in fPCFENC from mPointer1, in the order the table is opened with.
	''' At end of file it reports the end and keeps the current order. Otherwise the new record
	''' number becomes mPointer1 and the items are reloaded for it.
	''' </summary>
	Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

		XUSE(fPCFENC, "SHARE")                                  'fPCFENC
		sx_Go(mPointer1)                                        'fPCFENC
		sx_Skip(1)                                              'fPCFENC
		If sx_Eof() Then
			MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
			sx_Close()
			Exit Sub
		End If
        mEclRec = sx_RecNo()                                    'fPCFENC
		mPointer1 = sx_RecNo()                                  'fPCFENC via sub Get_PCFEIT_Items
		sx_Close()
		Me.Get_PCFEIT_Items()                                    'fPCFEIT

	End Sub
	''' <summary>
	''' Mirror of btnNext_Click, using Skip(-1) and the beginning-of-file test.
	''' </summary>
	Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

		XUSE(fPCFENC, "SHARE")                          'fPCFENC
		sx_Go(mPointer1)                                'fPCFENC
		sx_Skip(-1)                                     'fPCFENC
		If sx_Bof() Then
			MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
			sx_Close()
			Exit Sub
		End If
		mEclRec = sx_RecNo()                            'fPCFENC
		mPointer1 = sx_RecNo()                          'fPCFENC
		sx_Close()                                      'fPCFENC
		Me.Get_PCFEIT_Items()


    End Sub
	Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

		Me.Dispose()

	End Sub
	Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click

		Me.Hide()
		Dim F22 As New PCFF22_EncHdr_Mod
		F22.ShowDialog()

	End Sub
	''' <summary>
	''' Same as m1Add_Click: add through PCFF24_AddItem, then reload.
	''' </summary>
	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

		Dim F24 As New PCFF24_AddItem
		F24.ShowDialog()
		Me.Get_PCFEIT_Items()

	End Sub
	''' <summary>
	''' Prepares and prints the order. It re-reads the header, recalculates totals, calls
	''' xCriaEncForHeader and stamps each item line's I_MAP. It then sets the shared report fields
	''' and opens CRPrint after confirmation.
	''' </summary>
	Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

		XUSE(fPCFENC, "SHARE")
		sx_Go(mPointer1)
		mForCode = sx_GetString("E_SUPPLIER")
		' mNumber is trimmed here, and the item loop below compares it with the trimmed I_NUMBER.
		mNumber = Trim(sx_GetString("E_NUMBER"))
		sx_Close()
		xCalcEncFor(mNumber)
		xCriaEncForHeader()
		XUSE(fPCFEIT, "RW")
		sx_SetOrder(sx_TagArea("PCFEIT5"))
		sx_SetDeleted(-1)
		sx_Seek(mNumber)
		' Visits each line of the order in PCFEIT5 order, record-locking each one before I_MAP is
		' written.
		While sx_Eof() = False And Trim(sx_GetString("I_NUMBER")) = mNumber
			sx_Rlock(sx_RecNo())
			' I_MAP gets "F" when the trimmed mContrib equals this fixed value and "I" otherwise.
			' Every line of the order receives the same letter.
			If Trim(mContrib) = "500000000" Then
				sx_PutString("I_MAP", "F")
			Else
				sx_PutString("I_MAP", "I")
			End If
			sx_Skip(1)
		End While
		sx_Close()

		' mFunction is assigned just before the test, so CR_PCFF70.rpt and its title are the
		' report selected here.
		mFunction = "Print Por"
		If mFunction = "Print Por" Then
			mReport = mPath8 & "CR_PCFF70.rpt"
			mRepName = "ENCª A FORNECEDOR"
		ElseIf mFunction = "Print Spa" Then
			mReport = mPath8 & "CR_PCFF70_Spa.rpt"
			mRepName = "PEDIDO A PROVEEDOR"
		ElseIf mFunction = "Print Eng" Then
			mReport = mPath8 & "CR_PCFF70_Eng.rpt"
			mRepName = "SUPPLIER ORDER:"
		End If

		mPrtFilter = ""                          'NO FILTER (Global)
		' Record-selection formula for the subreport, in Crystal Reports syntax, limiting it to
		' this order's lines. The main report gets no filter. These shared fields are all set
		' before CRPrint is shown.
		mSubFilter = "{PCFEIT.I_NUMBER}='" & mNumber & "'"
		mSubRep = "SubReport1"
		mChangeSeq = False
		' The report is printed only when OK is pressed.
		rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, "Dranovik")
		If rc = MsgBoxResult.Ok Then
			Dim F99 As New CRPrint
			F99.ShowDialog()
			F99.Dispose()
		End If

	End Sub
	Private Sub PCFF23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

		If e.KeyCode = Keys.Escape Then Me.Dispose()

	End Sub
	''' <summary>
	''' Keyboard shortcuts on Grid1, matched on the character code. ESC (27, equal to Keys.Escape)
	''' disarms the grid, and '/' (47) opens the context menu; both end the handler. The second
	''' Select handles Enter and the letter keys, in either case.
	''' </summary>
	Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

		' Keypress events on GRID
		Select Case Asc(e.KeyChar)

			' Disarming clears mGridActive, so Enter and double-click do nothing until an action
			' is armed again, and it removes the highlight.
			Case Keys.Escape 'Exit
				mGridActive = False
				Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
				Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
				Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
				Exit Sub

			Case 47 'Mostra Menu
				' The menu appears at a fixed point of the form, not at the current row.
				F23Context.Show(Me, New Point(550, 300))
				Exit Sub

		End Select

		Select Case Asc(e.KeyChar)

			' Enter (13) runs the pending action only when the grid has been armed.
			Case Keys.Enter 'Enter
				If mGridActive = True Then Me.xDecideWhatToDo()

			' Adds immediately and reloads, without arming the grid.
			Case Asc("A"), Asc("a") ' Adicionar

				Dim F24 As New PCFF24_AddItem
				F24.ShowDialog()
				Me.Get_PCFEIT_Items()

			' V, M, E and Z only arm the grid with their action; Enter or a double-click then
			' performs it on the current row.
			Case Asc("V"), Asc("v") 'View

				Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
				Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
				Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
				Grid1.Refresh()
				Grid1.Focus()	' Give focus to the Grid
				mGridActive = True
				mFunction = "View Item"

			Case Asc("M"), Asc("m") ' Modify Item

				Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
				Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
				Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
				Grid1.Refresh()
				Grid1.Focus()	' Give focus to the Grid
				mGridActive = True
				mFunction = "Modify Item"

			Case Asc("E"), Asc("e") ' Delete Item

				Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
				Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
				Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
				Grid1.Refresh()
				Grid1.Focus()	' Give focus to the Grid
				mGridActive = True
				mFunction = "Delete Item"

			Case Asc("Z"), Asc("z") ' Memoriza Produto

				Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
				Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
				Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
				Grid1.Refresh()
				Grid1.Focus()	' Give focus to the Grid
				mGridActive = True
				mFunction = "Memoriza Produto"

			Case Asc("N"), Asc("n") ' New Product

				Dim F27 As New PCFPRO_Novo
				F27.ShowDialog() ' Opens Products File with a New Product

			Case Else
		End Select

	End Sub
    ''' <summary>
    ''' Performs the pending mFunction on Grid1's current line, but only when the grid is armed. The
    ''' line's fPCFEIT record number goes into the shared mEncRec first, so it is in place before
    ''' any dialog opens and before the record operations below. The highlight is removed before the
    ''' action runs. The function returns no value, and its callers ignore the result.
    ''' </summary>
    Function xDecideWhatToDo()

        If mGridActive Then

            mEncRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            ' Turn off Cursor Indicator 
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            ' Modify Item

            If mFunction = "Modify Item" Then
                ' View and Modify open the same PCFF25_ModItem dialog; only Modify reloads the
                ' grid afterwards.
                Dim F25 As New PCFF25_ModItem
                F25.ShowDialog() ' Modifies current item of the ENC
                Get_PCFEIT_Items()
            End If

            ' View Item

            If mFunction = "View Item" Then
                Dim F25 As New PCFF25_ModItem
                F25.ShowDialog() ' Shows current item of the ENC
            End If

            ' Delete Item

            If mFunction = "Delete Item" Then
                ' Asks for confirmation and reads the line's order number before deleting the
                ' record. It then recalculates that order and reloads the grid.
                If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                    XUSE(fPCFEIT, "RW")                            'fPCFEIT
                    sx_Go(mEncRec)                                          'fPCFEIT
                    ' mNumber is refreshed from the line itself, so the recalculation targets that
                    ' line's order.
                    mNumber = sx_GetString("I_NUMBER")                      'fPCFEIT
                    sx_Delete()                                            'fPCFEIT
                    sx_Close()
                    Dranovik1.xCalcEncFor(mNumber)
                    Get_PCFEIT_Items()
                End If
            End If

            ' Memorizes Product

            If mFunction = "Memoriza Produto" Then
                XUSE(fPCFEIT, "SHARE")                            'fPCFEIT
                sx_Go(mEncRec)                                          'fPCFEIT
                Dim mCodArt As String
                mCodArt = sx_GetString("I_PRODUCT")                      'fPCFEIT
                sx_Close()
                ' Places the product code on the clipboard as text; nothing in the order changes.
                System.Windows.Forms.Clipboard.SetDataObject(mCodArt)
            End If
        End If

    End Function
	''' <summary>
	''' Checked on KeyDown because function keys produce no KeyPress character. Each list opens
	''' modally, and the grid is not reloaded afterwards.
	''' </summary>
	Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

		If e.KeyValue = Keys.F7 Then
			' F7 = List of Products
            Dim F14 As New PCFPRO_Lista
            F14.ShowDialog()
		ElseIf e.KeyValue = Keys.F6 Then
			' F6 = List of Suppliers
            Dim F32 As New PCFFOR
            F32.ShowDialog()
		ElseIf e.KeyValue = Keys.F5 Then
			' F5 = List of Clients
            Dim F31 As New NORVALIA
            F31.ShowDialog()
        End If

	End Sub
	''' <summary>
	''' Sets the hover tips for Grid1 and the buttons. The grid tip lists the single-letter
	''' shortcuts, with CR LF pairs as line breaks.
	''' </summary>
	Function xSetTooltips()

		Dim xGrid As String = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & Chr(13) & Chr(10) & _
		 "ou então carregue na tecla direita do rato para ver esse menu. " & Chr(13) & Chr(10) & _
		 "Opcionalmente pode usar uma das teclas correspondentes às opções" & Chr(13) & Chr(10) & _
		 "disponíveis: V=Visualiza, A= Adiciona, M=Modifica, E=Elimina," & Chr(13) & Chr(10) & _
		 "O=Copia Orçamento, Z=Memoriza, N=Novo Produto"
		Dim xToolBtnPrev As String = "Visualiza a encomenda anterior"
		Dim xToolBtnNext As String = "Visualiza a encomenda seguinte"
		Dim xToolBtnAdd As String = "Adiciona um novo item"
		Dim xToolBtnHeader As String = "Visualiza o cabeçalho da encomenda"
		Dim xtoolBtnEnt As String = "Imprime a encomenda"
		Dim xtoolBtnReturn As String = "Sai deste ecrã"

		ToolTip1.SetToolTip(Grid1, xGrid)
		ToolTip1.SetToolTip(btnPrev, xToolBtnPrev)
		ToolTip1.SetToolTip(btnNext, xToolBtnNext)
		ToolTip1.SetToolTip(btnAdd, xToolBtnAdd)
		ToolTip1.SetToolTip(btnHeader, xToolBtnHeader)
		ToolTip1.SetToolTip(btnPrint, xtoolBtnEnt)
		ToolTip1.SetToolTip(btnReturn, xtoolBtnReturn)

	End Function
    ''' <summary>
    ''' Parameterless variant of the product search. It scans the index chosen by mFilter from the
    ''' record the seek finds, and adds each product whose key field starts with the typed text to
    ''' DT1. It then binds DT1 to Grid2 and selects the first row. With "Nom" this is a prefix match
    ''' on the name, unlike xShowProducts, which matches the text anywhere in the name.
    ''' </summary>
    Function xOpenProd()
        ' Filters GEN, FAM, NOM on the current filter
        If Trim(sProduct.Text) = "" Then
            MsgBox("Por favor, indique a Família do Produto", MsgBoxStyle.Exclamation)
            sProduct.Focus()
        Else   ' Displays all products from selected Family sorted by product
            DT1.Clear()
            Dim mField As String
            XUSE(fPCFPRO, "SHARE")

            '   PCFPRO        PCFPRO1                  "Família + Código"
            '   PCFPRO        PCFPRO2                  "Família + Descrição"
            '   PCFPRO        PCFPRO4                  "Referência Gen"

            Select Case mFilter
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
                MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
                Exit Function
            End If
            Dim MyLen As Object
            ' Only the first MyLen characters of each key are compared. Typing "AB" with Fam
            ' matches "AB100" and "AB7", and the scan ends at the first key not starting with
            ' "AB".
            MyLen = Len(Trim(sProduct.Text))
            Select Case mFilter
                Case "Fam"
                    mControlField = Mid(sx_GetString("P_PRODUCT"), 1, MyLen)
                Case "Gen"
                    mControlField = Mid(sx_GetString("P_REF_GEN"), 1, MyLen)
                Case "Nom"
                    mControlField = Mid(sx_GetString("P_NAME"), 1, MyLen)
            End Select
            ' Depends on the index order set above: matching records must be contiguous, since the
            ' first mismatch ends the scan.
            Do While mControlField = Trim(sProduct.Text) And Not sx_Eof()
                Dim DR1 As System.Data.DataRow
                DR1 = DT1.NewRow()
                Dim mProduct, mDescr As String
                Dim mPreco As Double
                mProduct = sx_GetString("P_PRODUCT")
                mDescr = sx_GetString("P_NAME")
                mPreco = sx_GetDouble("P_VEN1E")
                DR1("Produto") = sx_GetString("P_PRODUCT")
                DR1("Nome") = sx_GetString("P_NAME")
                ' Stock shown is initial stock plus P_STK_QUA, e.g. 10 + 4 = 14.
                DR1("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                DR1("Preço1") = sx_GetDouble("P_VEN1E")
                DR1("Preço2") = sx_GetDouble("P_VEN2E")
                DR1("Preço3") = sx_GetDouble("P_VEN3E")
                DR1("Preço4") = sx_GetDouble("P_VEN4E")
                DR1("Preço5") = sx_GetDouble("P_VEN5E")
                DR1("Preço6") = sx_GetDouble("P_VEN6E")
                DR1("Recno") = sx_RecNo()   'fPCFPRO
                DT1.Rows.Add(DR1)
                sx_Skip(1)                  'fPCFPRO
                ' The control field is refreshed only while not at end of file; at the end, the
                ' loop's Not sx_Eof test stops the scan.
                If Not sx_Eof() Then
                    Select Case mFilter
                        Case "Fam"
                            mControlField = Mid(sx_GetString("P_PRODUCT"), 1, MyLen)
                        Case "Gen"
                            mControlField = Mid(sx_GetString("P_REF_GEN"), 1, MyLen)
                        Case "Nom"
                            mControlField = Mid(sx_GetString("P_NAME"), 1, MyLen)
                    End Select
                End If

            Loop
            sx_Close()                   'fPCFPRO

            ' Rebinding DT1 shows the new rows, and the first row is made active and selected.
            Grid2.DataSource = DT1
            Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.LightSteelBlue
            Grid2.Focus()
            If Grid2.Rows.Count > 0 Then
                Grid2.ActiveRow = Grid2.Rows(0)
                Grid2.Rows(0).Selected = True
            End If

        End If

    End Function
    ''' <summary>
    ''' SingleAutoDrag lets a single selected row start a drag, which raises SelectionDrag.
    ''' </summary>
    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout

        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag

    End Sub
    ''' <summary>
    ''' Starts the copy drag toward Grid1. DoDragDrop returns only when the drag ends, so the record
    ''' number below is set after the drop has been handled. The value Grid1_DragDrop uses comes
    ''' from Grid1_DragOver. The dragged cells are the payload, but the drop reads only mRecNo.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag

        'Allow the drag operation
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        Dim mIndex As Object
        mIndex = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(mIndex).Cells("Recno").Text


    End Sub

    ''' <summary>
    ''' Adds the product at mRecNo as a new line of the current order, after confirmation. It reads
    ''' product fields into shared variables (mUnit, mCusto, mTaxaIva, mDesctCd) and rejects status
    ''' X. It then re-reads the order header at mPointer1 and computes the next line number. Finally
    ''' it appends the record with the header's dates and terms and reloads Grid1.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        Dim mProduct, mDescr, mPreco, mTaxaC, mIva_tp, mEnter, mYn, xx, mTotal As Object

        XUSE(fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        mProduct = sx_GetString("P_PRODUCT")
        mDescr = sx_GetString("P_NAME")
        mUnit = sx_GetDouble("P_VEN1E")
        mCusto = sx_GetDouble("P_EPMC")
        mIva_tp = sx_GetString("P_IVA_TP")
        mTaxaIva = sx_GetDouble("P_IVA")
        mDesctCd = sx_GetString("P_DESCT_CD")
        ' A discontinued product (STATUS X) is refused here too, as PCFF24 refuses it.
        If sx_GetString("P_STATUS") = "X" Then
            sx_Close()
            MsgBox("Produto na situação X - Não pode ser usado")
            Exit Sub
        End If
        sx_Close()                              'fPCFPRO
        If MsgBox("Adiciona " & Trim(mProduct) & " " & Trim(mDescr) & " à Encomenda?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then   ' Adds Item to PCFEIT
            XUSE(fPCFENC, "SHARE")                         'fPCFENC
            sx_Go(mPointer1)                                'fPCFENC
            mNumber = sx_GetString("E_NUMBER")              'fPCFENC
            mForCode = sx_GetString("E_SUPPLIER")              'fPCFENC
            mCliName = sx_GetString("E_NAME")              'fPCFENC
            mStatus = sx_GetString("E_STATUS")              'fPCFENC
            mTotal = sx_GetDouble("E_TOTAL")               'fPCFENC
            mMoeda = sx_GetString("E_MOEDA")               'fPCFENC
            mVend = sx_GetDouble("E_VEND")                'fPCFENC
            Dim mDate, mPrevista, mPrazo, mEncNum As Object
            mDate = xx_GetDateString("E_DATE")
            mPrevista = xx_GetDateString("E_PREVISTA")
            mPrazo = sx_GetDouble("E_PRAZO")
            mEncNum = sx_GetString("E_ENCNUM")
            sx_Close()                              'fPCFENC

            ' mLinha starts as three spaces, so an order without numbered lines keeps a blank
            ' value and gets the first line number below.
            Dim mLinha, mPrazoEnt
            mLinha = Space(3)
            XUSE(fPCFEIT, "SHARE")                         'fPCFEIT
            sx_SetOrder(sx_TagArea("PCFEIT5"))             'fPCFEIT
            sx_Seek(mNumber)
            Do While sx_GetString("I_NUMBER") = mNumber And Not sx_Eof()
                ' Blank lines and the line "999" are skipped, so the line number kept is the last
                ' other one in PCFEIT5 (number + line) order for this order, its highest.
                If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                    mLinha = sx_GetString("I_LINHA")
                End If
                sx_Skip(1)
            Loop
            sx_Close()
            ' Next line number: 2 more than the highest found, kept as three digits.
            ' Str(Val("005") + 1002) is " 1007", and its characters 3 to 5 give "007". With no
            ' lines the number is "002". The result stays three digits for found numbers up to
            ' 997.
            If Trim(mLinha) = "" Then
                mLinha = "002"
            Else
                mLinha = Str(Val(mLinha) + 1002)
                mLinha = Mid(mLinha, 3, 3)
            End If

            ' A zero list price opens PCFK26_Inputbox first. I_UNIT is then written from mUnit as
            ' it stands after that dialog.
            If mUnit = 0 Then
                Dim F26 As New PCFK26_Inputbox  ' Obtems o Preço de Venda
                F26.ShowDialog()
            End If
            XUSE(fPCFEIT, "RW")
            ' The blank record is appended and locked, filled, then committed and unlocked before
            ' the table closes.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("I_NUMBER", mNumber)                  'fPCFEIT
            sx_PutString("I_SUPPLIER", mForCode)
            sx_PutString("I_PRODUCT", mProduct)             'fPCFEIT
            sx_PutString("I_DESC_1", mDescr)                'fPCFEIT
            sx_PutString("I_LINHA", mLinha)                 'fPCFEIT
            sx_PutDouble("I_PRAZOENT", mPrazoEnt)           'fPCFEIT
            ' Defaults for a dropped product: quantity 1, all four discounts 0, exchange rate 1,
            ' I_TAXA "C", I_ROUND 2 and status "A".
            sx_PutDouble("I_QUANT", 1)                      'fPCFEIT
            sx_PutDouble("I_UNIT", mUnit)                   'fPCFEIT
            sx_PutDouble("I_DESCT", 0)                      'fPCFEIT
            sx_PutDouble("I_DESCT2", 0)                     'fPCFEIT
            sx_PutDouble("I_DESCT3", 0)                     'fPCFEIT
            sx_PutDouble("I_DESCT4", 0)                     'fPCFEIT
            sx_PutDouble("I_IVA", mTaxaIva)                 'fPCFEIT
            sx_PutString("I_IVA_TP", mIva_tp)               'fPCFEIT
            sx_PutDouble("I_CUSTO", mCusto)               'fPCFEIT
            sx_PutString("I_VEND", mVend)                   'fPCFEIT
            sx_PutString("I_MOEDA", mMoeda)                 'fPCFEIT
            sx_PutDouble("I_CAMBIO", 1)                     'fPCFEIT
            sx_PutString("I_TAXA", "C")                     'fPCFEIT
            sx_PutInteger("I_ROUND", 2)                     'fPCFEIT
            ' Order date, expected date, term and I_ENCNUM are copied from the header read above,
            ' so the line carries its order's values.
            sx_PutDateString("I_DATE", mDate)               'fPCFEIT
            sx_PutString("I_STATUS", "A")                   'fPCFEIT
            sx_PutDateString("I_PREVISTA", mPrevista)       'fPCFEIT
            sx_PutDouble("I_PRAZO", mPrazo)                 'fPCFEIT
            sx_PutString("I_ENCNUM", mEncNum)               'fPCFEIT
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()                                      ' fPCFEIT
            Me.Get_PCFEIT_Items()
        End If

    End Sub

    ''' <summary>
    ''' Fires repeatedly while the drag is over Grid1. It allows a copy drop and refreshes mRecNo
    ''' from Grid2's active row, which is the value Grid1_DragDrop reads.
    ''' </summary>
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver

        e.Effect = DragDropEffects.Copy 'Allow the drop operation
        Dim mIndex As Object
        mIndex = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(mIndex).Cells("Recno").Text

    End Sub

    ''' <summary>
    ''' Each search button sets mFilter before calling xOpenProd. This also restores mFilter after a
    ''' name search, which leaves a filter expression in it.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        Me.xOpenProd(mFilter)

    End Sub

    Private Sub btnNom_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        Me.xOpenProd(mFilter)

    End Sub

    Private Sub btnGen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        Me.xOpenProd(mFilter)

    End Sub

    ''' <summary>
    ''' mFunction is set to "Enc" before PCFF28_Copia opens modally; the grid is not reloaded
    ''' afterwards.
    ''' </summary>
    Private Sub miCopiaEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCopiaEnc.Click
        mFunction = "Enc"
        Dim F28 As New PCFF28_Copia
        F28.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows the details of each newly current line, except while Get_PCFEIT_Items is filling the
    ''' grid or when only the first row exists.
    ''' </summary>
    Private Sub Grid1_AfterRowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange

        If Grid1.Rows.Count > 1 And mLoadingGrid = False Then
            Dim oRecNo As Object
            oRecNo = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Me.xShowDetails(oRecNo)
        End If

    End Sub
    ''' <summary>
    ''' Fills the details panel for the fPCFEIT record number mItem. It reads the line's quantity,
    ''' price, four discounts, IVA type and rate, rounding, currency and exchange rate into shared
    ''' variables and calls xCalcItem. The net price, net value, IVA amount and total shown
    ''' afterwards come from mUnitAfterDiscount, mLiq, mIvaAmt and mValComIva, which are read right
    ''' after that call.
    ''' </summary>
    Function xShowDetails(ByVal mItem)

        Dim mDESCT, mDESCT2, mDESCT3, mDESCT4, mDESC, mIva_tp As Object
        Dim mCustos As Double

        XUSE(fPCFEIT, "SHARE")
        sx_Go(mItem)
        mQuant = sx_GetDouble("I_QUANT")
        mUnit = sx_GetDouble("I_UNIT")
        mDesct1 = sx_GetDouble("I_DESCT")
        mDesct2 = sx_GetDouble("I_DESCT2")
        mDesct3 = sx_GetDouble("I_DESCT3")
        mDesct4 = sx_GetDouble("I_DESCT4")
        mIva_tp = sx_GetString("I_IVA_TP")
        mTaxaIva = sx_GetDouble("I_IVA")
        mRound = sx_GetInteger("I_ROUND")
        mMoeda = sx_GetString("I_MOEDA")
        mCambio = sx_GetDouble("I_CAMBIO")
        mCustos = sx_GetDouble("I_CUSTOS")
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIva_tp, mTaxaIva, mMoeda, mCambio)

        Me.NicePanel5.HeaderText = Trim(sx_GetString("I_PRODUCT")) & " " & Trim(sx_GetString("I_DESC_1"))
        Me.sQuant.Text = Format(sx_GetDouble("I_QUANT"), "###,##0")
        If mDec = 5 Then
            Me.sUnit.Text = Format(sx_GetDouble("I_UNIT"), "###,##0.00000")
            ' The net unit price follows mDec like the list price: five decimals when mDec is 5,
            ' two otherwise.
            Me.sPrc.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            Me.sUnit.Text = Format(sx_GetDouble("I_UNIT"), "##,###,##0.00")
            Me.sPrc.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        mDESCT = sx_GetDouble("I_DESCT")
        mDESCT2 = sx_GetDouble("I_DESCT2")
        mDESCT3 = sx_GetDouble("I_DESCT3")
        mDESCT4 = sx_GetDouble("I_DESCT4")
        mDESC = ""
        If mDESCT <> 0 Then
            mDESC = Trim(Format(mDESCT, "#0.0"))
        End If
        If mDESCT2 <> 0 Then
            mDESC = mDESC & "+" & Trim(Format(mDESCT2, "#0.0"))
        End If
        If mDESCT3 <> 0 Then
            mDESC = mDESC & "+" & Trim(Format(mDESCT3, "#0.0"))
        End If
        If mDESCT4 <> 0 Then
            mDESC = mDESC & "+" & Trim(Format(mDESCT4, "#0.0"))
        End If
        ' Same discount text as the grid rows, but an empty result shows as "0%".
        If Mid(mDESC, 1, 1) = "+" Then mDESC = Mid(mDESC, 2)
        If Trim(mDESC) = "" Then
            mDESC = "0%"
        End If
        Me.sDesct.Text = mDESC
        Me.sValor.Text = Format(mLiq, "##,###,##0.00")
        Me.sIvaAmt.Text = Format(mIvaAmt, "##,###,##0.00")
        Me.sTotal.Text = Format(mValComIva, "##,###,##0.00")
        Me.sIVA.Text = mTaxaIva
        sx_Close()

    End Function

    ''' <summary>
    ''' Search used by the three buttons. For Fam and Gen, a seek checks that some key matches the
    ''' typed text, and the method stops with a message if none does; for Nom it only sets the
    ''' order. It then keeps the trimmed text in mControlField and closes the table. xShowProducts
    ''' reopens the table and fills the list.
    ''' </summary>
    Function xOpenProd(ByVal MyTypeSearch)
        ' Filters GEN, FAM, NOM
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
        Else   ' Displays all products sorted by Items
            DT1.Clear()
            Dim MyLen As Object
            MyLen = Len(Trim(sProduct.Text))
            XUSE(fPCFPRO, "SHARE")                         'fPCFPRO
            ' PCFPRO1 "Família + Código"
            ' PCFPRO2 "Família + Descrição"
            Select Case MyTypeSearch
                Case "Fam"
                    sx_SetOrder(sx_TagArea("PCFPRO1"))             'fPCFPRO
                    sx_Seek(Trim(sProduct.Text))                   'fPCFPRO
                    If sx_Eof() = True Then
                        sx_Close()                                 'fPCFPRO
                        MsgBox("Não existem produtos para essa família/produto", MsgBoxStyle.Information)
                        Exit Function
                    End If
                Case "Gen"
                    sx_SetOrder(sx_TagArea("PCFPRO4"))             'fPCFPRO
                    sx_Seek(Trim(sProduct.Text))                   'fPCFPRO
                    If sx_Eof() = True Then
                        sx_Close()                                 'fPCFPRO
                        MsgBox("Não existem produtos para essa referência genérica", MsgBoxStyle.Information)
                        Exit Function
                    End If
                Case "Nom"
                    sx_SetOrder(sx_TagArea("PCFPRO2"))             'fPCFPRO
            End Select
            mControlField = Trim(sProduct.Text)
            sx_Close()                                         'fPCFPRO
            Me.xShowProducts()

        End If

    End Function
    ''' <summary>
    ''' Fills DT1 for the current mFilter and binds it to Grid2. "Nom" matches the text anywhere in
    ''' P_NAME through a table filter, so "BOLT" finds "HEX BOLT M8". "Fam" and "Gen" take the
    ''' contiguous run of records whose P_PRODUCT or P_REF_GEN starts with the typed text, in
    ''' PCFPRO1 or PCFPRO4 order.
    ''' </summary>
    Function xShowProducts()
        ' Fills the product list for the current filter
        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")                         'fPCFPRO
        If mFilter = "Nom" Then
            sx_SetOrder(sx_TagArea("PCFPRO2"))             'fPCFPRO
            ' The text goes into a quoted AT() expression. When it contains a single quote, double
            ' quotes delimit it and any double quotes are stripped from the text, so O'NEIL gives
            ' AT("O'NEIL",P_NAME)<>0.
            If InStr(mControlField, "'") > 0 Then
                ' mFilter itself receives the expression, so after a name search it holds this
                ' text instead of "Nom".
                mFilter = "AT(""" & Replace(mControlField, """", "") & """,P_NAME)<>0"
            Else
                mFilter = "AT('" & mControlField & "',P_NAME)<>0"
            End If
            sx_SetFilter(mFilter)
            sx_GoTop()
            Dim mLast As Object
            ' mLast becomes 1 once a row is added; if it stays 0, the filter matched nothing.
            mLast = 0
            Do While Not sx_Eof()
                Dim DR1 As System.Data.DataRow
                DR1 = DT1.NewRow()
                Dim mProduct, mDescr As String
                Dim mPreco As Double
                mProduct = sx_GetString("P_PRODUCT")
                mDescr = sx_GetString("P_NAME")
                mPreco = sx_GetDouble("P_VEN1E")
                DR1("Produto") = sx_GetString("P_PRODUCT")
                DR1("Nome") = sx_GetString("P_NAME")
                DR1("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                DR1("Preço1") = sx_GetDouble("P_VEN1E")
                DR1("Preço2") = sx_GetDouble("P_VEN2E")
                DR1("Preço3") = sx_GetDouble("P_VEN3E")
                DR1("Preço4") = sx_GetDouble("P_VEN4E")
                DR1("Preço5") = sx_GetDouble("P_VEN5E")
                DR1("Preço6") = sx_GetDouble("P_VEN6E")
                DR1("Recno") = sx_RecNo() 'fPCFPRO
                DT1.Rows.Add(DR1)
                mLast = 1
                sx_Skip(1) 'fPCFPRO
            Loop
            ' With no match, the table is closed and the method exits before rebinding Grid2; DT1
            ' was already cleared above.
            If mLast = 0 Then
                sx_Close()                                 'fPCFPRO
                MsgBox("Não existem produtos para esse nome", MsgBoxStyle.Information)
                Exit Function
            End If
        Else
            Select Case mFilter
                Case "Fam"
                    sx_SetOrder(sx_TagArea("PCFPRO1"))             'fPCFPRO
                Case "Gen"
                    sx_SetOrder(sx_TagArea("PCFPRO4"))             'fPCFPRO
            End Select
            ' The seek and prefix scan work as in the parameterless xOpenProd; only the Fam and
            ' Gen field choices apply here.
            sx_Seek(Trim(sProduct.Text))                   'fPCFPRO
            Dim MyLen As Object
            MyLen = Len(Trim(sProduct.Text))
            Select Case mFilter
                Case "Fam"
                    mControlField = Mid(sx_GetString("P_PRODUCT"), 1, MyLen)
                Case "Gen"
                    mControlField = Mid(sx_GetString("P_REF_GEN"), 1, MyLen)
            End Select
            Do While mControlField = Trim(sProduct.Text) And Not sx_Eof()
                Dim DR1 As System.Data.DataRow
                DR1 = DT1.NewRow()
                Dim mProduct, mDescr As String
                Dim mPreco As Double
                mProduct = sx_GetString("P_PRODUCT")
                mDescr = sx_GetString("P_NAME")
                mPreco = sx_GetDouble("P_VEN1E")
                DR1("Produto") = sx_GetString("P_PRODUCT")
                DR1("Nome") = sx_GetString("P_NAME")
                DR1("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                DR1("Preço1") = sx_GetDouble("P_VEN1E")
                DR1("Preço2") = sx_GetDouble("P_VEN2E")
                DR1("Preço3") = sx_GetDouble("P_VEN3E")
                DR1("Preço4") = sx_GetDouble("P_VEN4E")
                DR1("Preço5") = sx_GetDouble("P_VEN5E")
                DR1("Preço6") = sx_GetDouble("P_VEN6E")
                DR1("Recno") = sx_RecNo() 'fPCFPRO
                DT1.Rows.Add(DR1)
                sx_Skip(1)
                If Not sx_Eof() Then
                    Select Case mFilter
                        Case "Fam"
                            mControlField = Mid(sx_GetString("P_PRODUCT"), 1, MyLen)
                        Case "Gen"
                            mControlField = Mid(sx_GetString("P_REF_GEN"), 1, MyLen)
                    End Select
                End If
            Loop
        End If
        sx_Close()                   'fPCFPRO

        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.LightSteelBlue
        Grid2.Focus()
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

    End Function

    ''' <summary>
    ''' On each activation, keyboard focus returns to Grid1 so its shortcut keys work at once.
    ''' </summary>
    Private Sub PCFF23_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        Grid1.Focus()

    End Sub
End Class
