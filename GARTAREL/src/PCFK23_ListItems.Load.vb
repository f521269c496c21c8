' Shows the item lines of one quote and the actions available on them. The quote is the fPCFORC
' record at mPointer1, and its lines come from fPCFITE into Grid1. Load sets up DT1's columns and
' Grid2's layout, then calls Get_PcfIte_Items and xConfiguraMenu. Get_PcfIte_Items sets mStatus,
' and xConfiguraMenu uses it to enable context-menu entries. The View/Modify/Delete/Memory entries
' do not act by themselves: they switch on row highlighting, focus Grid1 and store a mode string
' in mFunction, and a double-click then calls xDecideWhatToDo. Next, Previous and Print all
' reposition on fPCFORC through the shared mPointer1.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Apollo.ApolloAPI

Partial Public Class PCFK23_ListItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters here: Get_PcfIte_Items must run before xConfiguraMenu and the status check
    ''' below, because it is what loads mStatus for the current quote.
    ''' </summary>
    Private Sub PCFK23_ListItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()

        ' create datatable
        Dim x As New DataColumn("Produto", GetType(String))
        ' DataTable enforces MaxLength on string columns, so assigning a Produto longer than 16
        ' characters (or a Nome longer than 35) to a row raises an exception instead of
        ' truncating.
        x.MaxLength = 16
        DT1.Columns.Add(x)
        x = New DataColumn("Nome", GetType(String))
        x.MaxLength = 35
        DT1.Columns.Add(x)
        x = New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(x)
        x = New DataColumn("Preço1", GetType(Double))
        DT1.Columns.Add(x)
        x = New DataColumn("Preço2", GetType(Double))
        DT1.Columns.Add(x)
        x = New DataColumn("Preço3", GetType(Double))
        DT1.Columns.Add(x)
        x = New DataColumn("Preço4", GetType(Double))
        DT1.Columns.Add(x)
        x = New DataColumn("Preço5", GetType(Double))
        DT1.Columns.Add(x)
        x = New DataColumn("Preço6", GetType(Double))
        DT1.Columns.Add(x)
        ' Recno is hidden in Grid2 below; it carries a record number rather than anything shown to
        ' the user.
        x = New DataColumn("Recno", GetType(Integer))
        DT1.Columns.Add(x)

        ' Grid2 columns are looked up by the same names added to DT1 above, so renaming a column
        ' there means renaming it in every line of this block.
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

        ' Only mDec = 5 gives five decimals; any other value falls to two. For example, 1234.5
        ' shows as "1,234.50000" or as "1,234.50".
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

        ' Grid1 starts with only its header row and no highlight, cursor or focus rectangle, so no
        ' line looks selected until a menu action turns highlighting on.
        With Grid1
            .Rows.Count = 1
            .AllowEditing = False
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            .ShowCursor = False
        End With

        Get_PcfIte_Items()
        xConfiguraMenu()

        Me.ContextMenu = K23Context
        ' This runs after xConfiguraMenu, so it overrides it for status "C". Item 4 is never
        ' touched by xConfiguraMenu, which makes this the only place it is disabled.
        If mStatus = "C" Then
            K23Context.MenuItems(1).Enabled = False
            K23Context.MenuItems(2).Enabled = False
            K23Context.MenuItems(3).Enabled = False
            K23Context.MenuItems(4).Enabled = False
            K23Context.MenuItems(5).Enabled = False
        End If

        ' This replaces the header that Get_PcfIte_Items just set (which included the client code)
        ' with the trimmed number and client name only.
        NicePanel2.HeaderText = "Orçamento " & Trim(mNumber) & " - " & Trim(mCliName)

        Me.Cursor = Cursors.Default
        Grid1.AllowDrop = True
    End Sub

    ''' <summary>
    ''' View, Modify, Delete and Memory share this pattern. Only the mFunction string differs, and
    ''' that string is what distinguishes the later action.
    ''' </summary>
    Private Sub m1View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1View.Click
        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid   'Shadow
            .Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            .Refresh()
            .Focus()
            mGridActive = True   'Para q sirve??
            mFunction = "View Item"
        End With
    End Sub

    Private Sub m1Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mod.Click
        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid   'Shadow
            .Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            .Refresh()
            .Focus()
            mGridActive = True
            mFunction = "Modify Item"
        End With
    End Sub

    Private Sub m1Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Del.Click
        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid   'Shadow
            .Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            .Refresh()
            .Focus()
            mGridActive = True
            mFunction = "Delete Item"
        End With
    End Sub

    ''' <summary>
    ''' Although it is named m1New_Click, this handles m1Copia. The grid is reloaded after the modal
    ''' copy dialog closes, so copied lines appear straight away.
    ''' </summary>
    Private Sub m1New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Copia.Click
        Dim dia As New PCFK28_Copia
        dia.ShowDialog()
        Get_PcfIte_Items()
    End Sub

    Private Sub m1Mem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mem.Click
        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid   'Shadow
            .Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            .Refresh()
            .Focus()
            mGridActive = True   'Para q sirve??
            mFunction = "Memoriza Produto"
        End With
    End Sub

    ''' <summary>
    ''' Unlike the copy action, nothing is reloaded after this dialog closes.
    ''' </summary>
    Private Sub m1Prod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Prod.Click
        Dim dia As New PCFPRO_Novo
        dia.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads the quote header at mPointer1, then fills Grid1 with one row per matching fPCFITE
    ''' line. It updates the shared mNumber, mCliCode, mCliName, mStatus, mMoeda, mCambio and
    ''' mOrcRec, and the per-line mQuant, mUnit, mCusto and mTaxaIva along the way.
    ''' </summary>
    Private Sub Get_PcfIte_Items()

        ' Zero means no quote is positioned. In that case Grid1 and all shared header values stay
        ' as they were.
        If mPointer1 = 0 Then Exit Sub

        XUSE(fPCFORC, "SHARE")

        sx_Go(mPointer1)
        mNumber = sx_GetString("K_ORCAM")
        sx_Close()
        ' fPCFORC is closed before this call and reopened afterwards, so the header fields are
        ' read only after xCalcOrcCli has run for this number.
        xCalcOrcCli(mNumber)

        XUSE(fPCFORC, "SHARE")
        'mPointer1 = sx_RecNo is in actions that populate Grid1
        sx_Go(mPointer1)
        mCliCode = sx_GetString("K_CLIENT")
        mCliName = sx_GetString("K_NAME")
        mStatus = sx_GetString("K_STATUS")
        Dim x = sx_GetDouble("K_TOTAL")
        mMoeda = sx_GetDouble("K_MOEDA")
        mCambio = sx_GetDouble("K_CAMBIO")
        ' mOrcRec and mPointer1 point at the same fPCFORC record once this has run.
        mOrcRec = sx_RecNo()
        sx_Close()

        ' This flag stays True for the whole fill loop and is cleared only after the final
        ' xCalcOrcCli.
        mLoadingGrid = True   'Only keyboard selection goes to KeyDown event

        NicePanel2.HeaderText = "Orçamento " & mNumber & " (" & Trim(mCliCode) & "-" & Trim(mCliName) & ")"

        With Grid1
            .Rows.Count = 1
            .AllowEditing = False
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            .ShowCursor = False
        End With
        Grid1.ContextMenu = K23Context

        ' Deleted lines are skipped, and the PCFITE1 order is used so the seek lands on the first
        ' line of mNumber. The loop then relies on that order keeping all of the quote's lines
        ' together.
        XUSE(fPCFITE, "SHARE")
        sx_SetDeleted(True)
        Dim pcfite_Nr1 = sx_TagArea("PCFITE1")
        sx_SetOrder(pcfite_Nr1)
        sx_Seek(mNumber)

        Dim xDisc
        Dim idx As Integer
        Dim xitms As String

        ' The loop stops at the first line of a different quote or at end of file. When nothing
        ' matches, the first test fails and Grid1 keeps only its header row.
        While sx_GetString("I_ORCAM") = mNumber And sx_Eof() = 0
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            Dim mIva_TP = sx_GetString("I_IVA_TP")
            mTaxaIva = sx_GetDouble("I_IVA")
            Dim mDesc1 = sx_GetDouble("I_DESCT")
            Dim mDesc2 = sx_GetDouble("I_DESCT2")
            Dim mDesc3 = sx_GetDouble("I_DESCT3")
            Dim mDesc4 = sx_GetDouble("I_DESCT4")
            mCusto = sx_GetDouble("I_CUSTO")
            mMoeda = sx_GetString("I_MOEDA")
            mCambio = sx_GetDouble("I_CAMBIO")

            ' mUnitAfterDiscount and mValComIva, which are written into the row below, are read
            ' only after this call for the current line.
            xCalcItem(mQuant, mUnit, mDesc1, mDesc2, mDesc3, mDesc4, CStr(mIva_TP), mTaxaIva, mMoeda, mCambio)

            ' Each non-zero discount is added with one decimal and joined by "+". Discounts of 10
            ' and 5 give "10.0+5.0"; if only the second is set the text is "+5.0"; if all four are
            ' zero the cell is empty.
            xDisc = ""
            If mDesc1 <> 0 Then   'tmp, so there are no nulls
                xDisc = Trim(Format(mDesc1, "#0.0"))
            End If
            If mDesc2 <> 0 Then
                xDisc = xDisc & "+" & Trim(Format(mDesc2, "#0.0"))
            End If
            If mDesc3 <> 0 Then
                xDisc = xDisc & "+" & Trim(Format(mDesc3, "#0.0"))
            End If
            If mDesc4 <> 0 Then
                xDisc = xDisc & "+" & Trim(Format(mDesc4, "#0.0"))
            End If

            ' The row is one tab-separated string, and its cells fill Grid1 columns in order. The
            ' leading tab leaves column 0 empty, and the record number goes last so it can be read
            ' back from the last column.
            xitms = vbTab 'No linha field
            xitms = xitms & sx_GetString("I_LINHA") & vbTab
            xitms = xitms & sx_GetString("I_PRODUCT") & vbTab
            xitms = xitms & sx_GetString("I_TYPE") & vbTab
            xitms = xitms & sx_GetString("I_STATUS") & vbTab
            xitms = xitms & sx_GetString("I_DESC_1") & vbTab
            ' Quantity is shown with no decimals and thousands grouping, so 1234 appears as
            ' "1,234".
            xitms = xitms & Format(mQuant, "###,##0") & vbTab
            If mDec = 5 Then
                xitms = xitms & Format(mUnit, "###,##0.00000") & vbTab
                xitms = xitms & xDisc & vbTab
                xitms = xitms & Format(mUnitAfterDiscount, "###,##0.00000") & vbTab
                xitms = xitms & Format(mCusto, "###,##0.00000") & vbTab
                ' The margin cell is the net unit price minus cost. A net unit price of 12.50 and
                ' a cost of 10.00 give "2.50".
                xitms = xitms & Format(mUnitAfterDiscount - mCusto, "###,##0.00000") & vbTab
            Else
                xitms = xitms & Format(mUnit, "##,###,##0.00") & vbTab
                xitms = xitms & xDisc & vbTab
                xitms = xitms & Format(mUnitAfterDiscount, "##,###,##0.00") & vbTab
                xitms = xitms & Format(mCusto, "##,###,##0.00") & vbTab
                xitms = xitms & Format(mUnitAfterDiscount - mCusto, "##,###,##0.00") & vbTab
            End If

            ' The value with IVA always uses two decimals, whatever mDec is.
            xitms = xitms & Format(mValComIva, "###,##0.00") & vbTab
            xitms = xitms & sx_RecNo()
            Grid1.AddItem(xitms)
            sx_Skip(1)
            idx = idx + 1
        End While

        sx_Close()
        xitms = ""
        Grid1.Refresh()

        ' xCalcOrcCli is run again once every line has been read.
        xCalcOrcCli(mNumber)
        mLoadingGrid = False  'Only Keyboard selection
        ' When there is at least one line, highlighting is switched on and the first line's
        ' details are shown. An empty quote leaves the grid unhighlighted.
        If Grid1.Rows.Count > 1 Then
            With Grid1
                .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
                .HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid   'Shadow
                .Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
                .Focus()
                SendKeys.Send("{TAB}")
                ' Row 1 is the first data row because row 0 is the header. The last column holds
                ' the fPCFITE record number written by the loop above.
                Dim xField = .GetData(1, .Cols.Count - 1)
                xShowDetails(xField)
            End With
        End If
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' "Retorna" closes the form at once. Every other key is passed, with this form, to the shared
    ''' xToolBar1Click; xParam is never assigned, so it goes as Nothing.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Retorna" Then
            Me.Dispose()
            Exit Sub
        End If
        Dim xParam
        xToolBar1Click(Toolbar1, e.Tool.Key, xParam, Me)
    End Sub

    ''' <summary>
    ''' Steps one record forward in fPCFORC from the current quote. At end of file mPointer1 is left
    ''' unchanged and nothing is reloaded; otherwise the grid is reloaded and the menu reconfigured,
    ''' because the new quote's status may differ.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof() Then
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mOrcRec = sx_RecNo()
        mPointer1 = sx_RecNo()
        sx_Close()
        Get_PcfIte_Items()
        xConfiguraMenu()
    End Sub

    ''' <summary>
    ''' This mirrors Next, one record back. A beginning-of-file check decides whether the grid is
    ''' reloaded.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof() Then
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        ' As in Next, both pointers move together before the reload.
        mOrcRec = sx_RecNo()
        mPointer1 = sx_RecNo()
        sx_Close()
        Get_PcfIte_Items()
        xConfiguraMenu()
    End Sub

    ''' <summary>
    ''' Enables or disables menu entries by mStatus: "A" enables every entry handled here; "B", "C"
    ''' and "X" disable Modify, Delete, Copy, Memory, add product and import; "D" is the same except
    ''' that import stays enabled. For any other status nothing is changed, so entries keep their
    ''' previous state. Items 4, 7, 11 and 14 are never set here.
    ''' </summary>
    Public Function xConfiguraMenu()
        If mStatus = "A" Then
            K23Context.MenuItems(0).Enabled = True  'view
            K23Context.MenuItems(1).Enabled = True  'Modify
            K23Context.MenuItems(2).Enabled = True  'Delete
            K23Context.MenuItems(3).Enabled = True  'Copy
            K23Context.MenuItems(5).Enabled = True  'memory
            K23Context.MenuItems(6).Enabled = True  'memory line Reference
            K23Context.MenuItems(8).Enabled = True  'add product
            K23Context.MenuItems(9).Enabled = True  'calculator
            K23Context.MenuItems(10).Enabled = True 'Max Disc
            K23Context.MenuItems(12).Enabled = True 'Exra Discount
            K23Context.MenuItems(13).Enabled = True 'PCF_KIT
            K23Context.MenuItems(15).Enabled = True 'PCF_IMPORT
        Else
            If mStatus = "B" Or mStatus = "C" Or mStatus = "X" Then  'X = Autorizado mas nao Aprovado
                K23Context.MenuItems(0).Enabled = True  'view
                K23Context.MenuItems(1).Enabled = False  'Modify
                K23Context.MenuItems(2).Enabled = False  'Delete
                K23Context.MenuItems(3).Enabled = False  'Copy
                K23Context.MenuItems(5).Enabled = False  'Memory
                K23Context.MenuItems(6).Enabled = True  'memory Ref Line
                K23Context.MenuItems(8).Enabled = False  'add product
                K23Context.MenuItems(9).Enabled = True  'calculator
                K23Context.MenuItems(10).Enabled = True 'Max Disc
                K23Context.MenuItems(12).Enabled = True 'Exra Discount => Ver
                K23Context.MenuItems(13).Enabled = True 'PCF_KIT => Ver
                K23Context.MenuItems(15).Enabled = False 'PCF_IMPORT => Ver
            Else
                If mStatus = "D" Then
                    K23Context.MenuItems(0).Enabled = True  'view
                    K23Context.MenuItems(1).Enabled = False  'Modify
                    K23Context.MenuItems(2).Enabled = False  'Delete
                    K23Context.MenuItems(3).Enabled = False  'Copy
                    K23Context.MenuItems(5).Enabled = False  'Memory
                    K23Context.MenuItems(6).Enabled = True   'Memory Ref Line
                    K23Context.MenuItems(8).Enabled = False  'add product
                    K23Context.MenuItems(9).Enabled = True  'calculator
                    K23Context.MenuItems(10).Enabled = True 'Max Disc
                    K23Context.MenuItems(12).Enabled = True 'Exra Discount
                    K23Context.MenuItems(13).Enabled = True 'PCF_KIT
                    K23Context.MenuItems(15).Enabled = True 'PCF_IMPORT => Ver

                End If
            End If
        End If

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The form is disposed before the header dialog opens, so this list is not shown again once
    ''' that dialog closes.
    ''' </summary>
    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Dispose()
        Dim D22 As New PCFK22_OrcHdr_Mod
        D22.ShowDialog()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Re-reads the quote number, client and authorisation flag from fPCFORC at mPointer1 before
    ''' printing, instead of relying on the values already held in memory.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        mCliCode = sx_GetString("K_CLIENT")
        mNumber = Trim(sx_GetString("K_ORCAM"))
        Dim xAuth = Trim(sx_GetString("K_AUTORIZA"))
        sx_Close()

        ' The authorisation check applies only for this one mContrib value. There, a K_AUTORIZA of
        ' "?" or "x" stops printing with a message, and any other flag lets printing go ahead.
        If Trim(mContrib) = "502021535" Then  'Nome de Cada Orçamento
            If xAuth = "?" Then
                MsgBox("Impressão só depois de Orçamento Aprovado", MsgBoxStyle.Exclamation)
                Exit Sub
            ElseIf xAuth = "x" Then
                MsgBox("Orçamento Não foi Autorizado - Não pode imprimir", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        ' xCalcOrcCli and xCriaOrcHeader always run while mFunction is "Print Orc 5". The branch
        ' below then sets the value that xCriaOrcItens sees.
        mFunction = "Print Orc 5"
        xCalcOrcCli(mNumber)
        xCriaOrcHeader()
        mRepName = "ORÇAMENTO:"
        mPrtFilter = ""

        ' The report file is chosen by mContrib. One value uses CR_PCFK75_Por.rpt; every other
        ' value uses CR_PCFK70.rpt. Both are taken from mPath8.
        If Trim(mContrib) = "502884347" Then  'PCFL01(Modelo 5)
            mFunction = "Print Orc 5"
            xCriaOrcItens(mNumber)
            mReport = mPath8 & "CR_PCFK75_Por.rpt"
            mSubFilter = ""
        Else
            mFunction = "Print Orc"
            xCriaOrcItens(mNumber)
            mReport = mPath8 & "CR_PCFK70.rpt"
            mSubFilter = ""
        End If

        ' The CRPrint dialog is opened only after mReport, mSubRep, mSubFilter, mPrtFilter and
        ' mChangeSeq have all been set. It is disposed straight after it closes.
        mSubRep = "Subreport1"
        mChangeSeq = False   'Do NOT change sequence sort. It has its own Mechanism
        Me.Cursor = Cursors.WaitCursor
        Dim dia As New CRPrint
        dia.ShowDialog()
        dia.Dispose()
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Escape closes the form the same way as the Return button and the "Retorna" tool.
    ''' </summary>
    Private Sub PCFK23_ListItems_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

End Class
