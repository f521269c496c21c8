' Shows one customer order and its item lines, read from record files through the sx_ routines,
' and lets the user move between orders, add items, see totals and print. Load builds DT1's
' columns, sets Grid2's layout and Grid1's read-only look, then calls Get_PcfIcl_Items.
' Get_PcfIcl_Items is the one refresh path: it reads the order header at record mPointer1, then
' the customer, then the order's items into Grid1. The add, next and previous handlers all end by
' calling it again. State is shared through class-level fields such as mPointer1, mNumber, mDec
' and mFunction, which the dialogs and helpers this form calls also read or set.
Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    Private Sub PCFL23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()

        Dim mColumn As DataColumn

        'colunas do datatable
        mColumn = New DataColumn("Produto", GetType(System.String))
        ' MaxLength limits the stored string length, and a longer value is rejected when assigned
        ' to the row.
        mColumn.MaxLength = 16
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Nome", GetType(System.String))
        mColumn.MaxLength = 35
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        mColumn = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(mColumn)

        ' Recno carries a record number per row; Grid2 hides it instead of dropping it, so the row
        ' still has it.
        mColumn = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(mColumn)

        'ultra grid de produtos
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço3").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço4").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço5").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço6").Width = 70

        'Ultra Grid de Produtos
        Grid2.DisplayLayout.Bands(0).Columns("Recno").Hidden = True
        ' mDec = 5 gives all six price columns five decimals, and any other value gives two. For
        ' example, 1234.5 shows as 1,234.50000 in the first case and 1,234.50 in the second.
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

        'definiçao da grid (encomenda a cliente)
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Call Get_PcfIcl_Items()
        Me.ContextMenu = L23Context

        ' Any value other than exactly "S" disables these entries by position, so inserting or
        ' reordering items in L23Context changes which entries get disabled.
        If mAutorizaRentabilidades <> "S" Then
            L23Context.MenuItems(1).Enabled = False   'Custo do produto
            L23Context.MenuItems(2).Enabled = False   'Preco de custo/ult.compra
            L23Context.MenuItems(3).Enabled = False   'Preco de custo/standard PCU/LCU
            L23Context.MenuItems(5).Enabled = False   'Resultado operacional
            L23Context.MenuItems(6).Enabled = False   'calcula preco
        End If

        NicePanel2.HeaderText = "Encomenda " + Trim(mNumber) + " - " + Trim(mCliName)
        Me.Cursor = Cursors.Default

        'allow drag/drop
        Grid1.AllowDrop = True

        mAlreadyAsked = False
    End Sub

    ''' <summary>
    ''' The dialog is modal, so the reload runs only after it closes and then shows any items it
    ''' added.
    ''' </summary>
    Private Sub m1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Add.Click
        Dim mPCFL24 As New PCFL24
        mPCFL24.ShowDialog()
        Call Get_PcfIcl_Items()
    End Sub

    ''' <summary>
    ''' This handler performs no action itself: it makes the focused row visible, sets mGridActive
    ''' and stores the action name in mFunction, and the other three handlers below do the same with
    ''' their own names.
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

    Private Sub m1Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify Item"
    End Sub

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
    ''' Although named for a quotation, this handles m1Copia and only shows a message.
    ''' </summary>
    Private Sub m1Orc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Copia.Click
        MsgBox("Transfere itens a partir de um Orçamento", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub m1Tot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Tot.Click
        Dim mPCFL29 As New PCFL29_Totais
        mPCFL29.ShowDialog()
    End Sub

    Private Sub m1Mem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Memoriza Produto"
    End Sub

    Private Sub m1Prod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Prod.Click
        Dim mNovo As PCFPRO_Novo
        mNovo = New PCFPRO_Novo
        mNovo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole view for the order at mPointer1. It reads the header, then the customer,
    ''' then every item row, and finally totals the order and shows the first item's details. Each
    ''' file is opened with XUSE and closed before the next is opened.
    ''' </summary>
    Private Sub Get_PcfIcl_Items()
        Dim mTotal = 0
        Dim mTotDesc
        Dim mDesc1, mDesc2, mDesc3, mDesc4
        Dim aTemp As String
        Dim mCounts As Integer
        Dim itemAmt
        Dim mData As Object

        ' When mPointer1 equals Nothing, the grid and header keep whatever they showed before.
        If mPointer1 = Nothing Then Exit Sub

        'read corresponding record
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)

        mNumber = sx_GetString("E_NUMBER")
        mCliCode = sx_GetString("E_CLIENT")
        mCliName = sx_GetString("E_NAME")
        mStatus = sx_GetString("E_STATUS")
        mTotal = sx_GetDouble("E_TOTAL")
        mEclRec = sx_RecNo()
        sx_Close()


        'ler cliente
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = Space(2)
            mPlafond = 0
            mPlafInt = 0
            mPlafond2 = 0
            mPlafInt2 = 0
        End If
        sx_Close()

        ' mLoadingGrid stays True only while rows are being added and totals computed.
        mLoadingGrid = True
        NicePanel2.HeaderText = "Encomenda " + mNumber + " (" + Trim(mCliCode) + "-" + Trim(mCliName) + ")"

        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Grid1.ContextMenu = L23Context
        ' After seeking the order number on index PCFICL5, the loop reads forward while I_NUMBER
        ' still matches. This relies on the index keeping one order's items together, and a seek
        ' that finds nothing stops at once.
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_Seek(mNumber)
        While sx_GetString("I_NUMBER") = mNumber And sx_Eof() = 0
            itemAmt = (sx_GetDouble("I_QUANT") * sx_GetDouble("I_UNIT"))
            mDesc1 = sx_GetDouble("I_DESCT")
            mDesc2 = sx_GetDouble("I_DESCT2")
            mDesc3 = sx_GetDouble("I_DESCT3")
            mDesc4 = sx_GetDouble("I_DESCT4")
            mTotDesc = ""
            If mDesc1 <> 0 Then
                mTotDesc = Trim(Format(mDesc1, "#0.0"))
            End If
            If mDesc2 <> 0 Then
                mTotDesc = mTotDesc & "+" & Trim(Format(mDesc2, "#0.0"))
            End If
            If mDesc3 <> 0 Then
                mTotDesc = mTotDesc & "+" & Trim(Format(mDesc3, "#0.0"))
            End If
            If mDesc4 <> 0 Then
                mTotDesc = mTotDesc & "+" & Trim(Format(mDesc4, "#0.0"))
            End If
            If Mid(mTotDesc, 1, 1) = "+" Then mTotDesc = Mid(mTotDesc, 2)
            ' The row is one tab-separated string whose leading tab leaves the first grid column
            ' empty. The fields follow in this order: product, description, quantity, unit price,
            ' discounts, amount, delivered, packaging, expected date and record number.
            aTemp = Chr(9)

            'ler o produto
            aTemp = aTemp + sx_GetString("I_PRODUCT") + Chr(9)

            'descricao
            aTemp = aTemp + sx_GetString("I_DESC_1") + Chr(9)

            aTemp = aTemp + Format(sx_GetDouble("I_QUANT"), "###,##0") + Chr(9)
            If mDec = 5 Then
                aTemp = aTemp + Format(sx_GetDouble("I_UNIT"), "###,##0.00000") + Chr(9) 'unitario
            Else
                aTemp = aTemp + Format(sx_GetDouble("I_UNIT"), "##,###,##0.00") + Chr(9) 'preco unitario
            End If

            aTemp = aTemp & mTotDesc & Chr(9)
            aTemp = aTemp + Format(itemAmt, "###,##0.00") + Chr(9)
            aTemp = aTemp + Format(sx_GetDouble("I_ENTREGUE"), "###,##0.0") + Chr(9)

            'embalagem
            aTemp = aTemp + sx_GetString("I_EMBALA") + Chr(9)


            'data prevista
            aTemp = aTemp & xx_GetDateString("I_PREVISTA") & Chr(9)

            aTemp = aTemp & sx_RecNo()
            'adiciona à grid
            Grid1.AddItem(aTemp)

            'skip
            sx_Skip(1)
            mCounts = mCounts + 1
        End While
        sx_CloseAll()

        aTemp = ""

        Grid1.Refresh()
        ' Totals are computed only after every row is in the grid and the item file is closed.
        xCalcEncCli(mNumber)
        mLoadingGrid = False

        ' With at least one item, focus highlighting is turned on, a TAB keystroke is queued to
        ' the focused control, and the first item's details are shown using the record number from
        ' row 1's last column.
        If Grid1.Rows.Count > 1 Then
            Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

            Grid1.Focus()
            SendKeys.Send("{TAB}")
            mData = Grid1.GetData(1, Grid1.Cols.Count - 1)
            Call xShowDetails(mData)
        End If
    End Sub

    ''' <summary>
    ''' Double-click dispatches through xDecideWhatToDo, which runs after the menu handlers above
    ''' have set mFunction.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' The "Retorna" key closes the form at once. Every other key goes to xToolBar1Click with mFrom
    ''' still Nothing.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Retorna" Then
            MyBase.Dispose()
            Exit Sub
        End If
        Dim mFrom As Object
        Call xToolBar1Click(Toolbar1, e.Tool.Key, mFrom, Me)
    End Sub

    ''' <summary>
    ''' Moves one record forward from mPointer1 in the order file. At end of file it shows a message
    ''' and keeps the current order. Otherwise it updates both mEclRec and mPointer1 and reloads.
    ''' Here sx_Eof is tested as a Boolean, so any non-zero return counts as the end.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        'read corresponding record
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof() Then
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mEclRec = sx_RecNo()
        mPointer1 = sx_RecNo()
        sx_Close()
        Call Get_PcfIcl_Items()
    End Sub

    ''' <summary>
    ''' Mirrors btnNext_Click, stepping one record back and stopping at beginning of file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        'read corresponding record
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof() Then
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mEclRec = sx_RecNo()
        mPointer1 = sx_RecNo()
        sx_Close()
        Call Get_PcfIcl_Items()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        MyBase.Dispose()
    End Sub


    ''' <summary>
    ''' This form is disposed before PCFL22 opens, so returning from the header dialog doesn't come
    ''' back here.
    ''' </summary>
    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click
        MyBase.Dispose()
        Dim mL22 As New PCFL22
        mL22.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim mPCFL24 As New PCFL24
        mPCFL24.ShowDialog()
        Call Get_PcfIcl_Items()
    End Sub

    ''' <summary>
    ''' Rereads the order at mPointer1 and recomputes totals before printing. The trimmed number
    ''' then goes into the selection formulas for both the main report and the subreport. Report
    ''' path, filters and title are handed to CRPrint through shared fields, which must be set
    ''' before it is created.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        'read corresponding record
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)

        mCliCode = sx_GetString("E_CLIENT")
        mNumber = Trim(sx_GetString("E_NUMBER"))
        sx_Close()

        'calcula total
        xCalcEncCli(mNumber)

        mReport = mPath8 + "CR_PCFL70.rpt"
        mPrtFilter = "{pcfecl.E_NUMBER}='" + mNumber + "'"
        mSubFilter = "{pcficl.I_NUMBER}='" + mNumber + "'"
        mSubRep = "SubReport1"
        mChangeSeq = False
        mRepName = "Encomenda de Cliente"
        Dim rpt As New CRPrint
        rpt.ShowDialog()
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Escape closes the form the same way as the return button.
    ''' </summary>
    Private Sub PCFL23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            MyBase.Dispose()
        End If
    End Sub

End Class
