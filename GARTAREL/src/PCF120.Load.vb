' Shows one document's item lines and lets the user move between documents and open related
' dialogs. On load it defines DT1's columns, sets up the three grids, reads the client's class and
' credit-limit fields by mCliCode, then calls Get_PcfMov_Items and xShowEncs. Get_PcfMov_Items
' rereads the header record at mPointer1, refills Grid1 with the matching movement lines, and
' turns editing menus on or off from the status and a close date. The Next and Previous buttons
' move mPointer1 by one record and reload. Each table access opens the table, positions, reads and
' closes, so the current document is kept only in mPointer1 and mFctRec.
Imports System.Drawing.Printing
Imports C1.C1Excel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Apollo.ApolloAPI
Imports Rebex.Net
Imports Rebex
Imports Infragistics.Win.UltraWinToolbars
Imports System.Drawing
Imports C1.Win.C1FlexGrid
Imports System.Math
Imports System.DateTime
Imports System.Globalization.CultureInfo

Partial Public Class PCF120
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Sets up the form once. DT1's text columns are capped at 16 and 35 characters, and Grid2's
	''' band 0 columns are then looked up by these same names.
	''' </summary>
	Private Sub PCF120_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		xSetTooltips()
		Dim DC1 As DataColumn
		DC1 = New DataColumn("Produto", GetType(String))
		DC1.MaxLength = 16
		DT1.Columns.Add(DC1)

		DC1 = New DataColumn("Nome", GetType(String))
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

        DC1 = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(DC1)

		' A count of 1 keeps only the fixed header row, so Grid1 starts with no item lines.
		Grid1.Rows.Count = 1
		Grid1.AllowEditing = False
		Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
		Grid1.FocusRect = 0
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = False
        Grid1.ShowCursor = False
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

        ' A value of 5 selects five-decimal prices; any other value gives two. For example 1234.5
        ' shows as "1,234.50000" or "1,234.50".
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
        ' Only columns 1 and 7 of Grid3 accept edits, and column 7 is shaded light yellow.
        Grid3.Cols(0).AllowEditing = False
        Grid3.Cols(1).AllowEditing = True
        Grid3.Cols(2).AllowEditing = False
        Grid3.Cols(3).AllowEditing = False
        Grid3.Cols(4).AllowEditing = False
        Grid3.Cols(5).AllowEditing = False
        Grid3.Cols(6).AllowEditing = False
        Grid3.Cols(7).AllowEditing = True
        Grid3.Cols(7).Style.BackColor = System.Drawing.Color.LightYellow
        Grid3.Cols(8).AllowEditing = False
        Grid3.Cols(9).AllowEditing = False

        ' Looks up the client by mCliCode, which must already be set when the form opens, since
        ' Get_PcfMov_Items only reloads it afterwards. When no record is found, only mCliClass is
        ' cleared and the plafond values keep their previous contents.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            sx_GetString("C_NIVEL")
            sx_GetString("C_TYPE")
            sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = ""
        End If
        sx_Close()

        ' Loads the header and lines before the panel header is built from mDocName, mNumber and
        ' mCliName.
        Get_PcfMov_Items()
        xShowEncs()

        Me.NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mCliName)

        Me.Cursor = Cursors.Default

        Grid1.AllowDrop = True
        Grid1.ContextMenu = Context120
        ' On small screens the form opens maximized.
        If mSmallScreen = True Then Me.WindowState = FormWindowState.Maximized

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until PCF122 closes, so the reload that follows picks up any lines added
    ''' there.
    ''' </summary>
    Private Sub m1Add_Click(sender As Object, e As System.EventArgs)
        Dim mPCF122 As PCF122
        mPCF122 = New PCF122
        mPCF122.ShowDialog()


        Get_PcfMov_Items()

    End Sub
    ''' <summary>
    ''' The View, Modify, Delete and Memoriza handlers share one pattern. Each makes the selected
    ''' row visible with a green focus cell, focuses Grid1, sets mGridActive and records the chosen
    ''' action in mFunction; a double-click then calls xDecideWhatToDo.
    ''' </summary>
    Private Sub m1View_Click(sender As Object, e As System.EventArgs) Handles m1View.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()

        Grid1.Focus()
        mGridActive = True
        mFunction = "View Item"

    End Sub
    Private Sub m1Mod_Click(sender As Object, e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()

        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify Item"

    End Sub
    Private Sub m1Del_Click(sender As Object, e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()

        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete Item"

    End Sub
    ''' <summary>
    ''' Opens the totals dialog modally and changes no state here.
    ''' </summary>
    Private Sub m1Tot_Click(sender As Object, e As System.EventArgs) Handles m1Tot.Click
        Dim mPCFL29_Totais As PCFL29_Totais
        mPCFL29_Totais = New PCFL29_Totais
        mPCFL29_Totais.ShowDialog()
    End Sub
    Private Sub m1Mem_Click(sender As Object, e As System.EventArgs) Handles m1Mem.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()

        Grid1.Focus()
        mGridActive = True
        mFunction = "Memoriza Produto"

    End Sub
    Private Sub m1Prod_Click(sender As Object, e As System.EventArgs) Handles m1Prod.Click
        Dim mPCFPRO_Novo As PCFPRO_Novo
        mPCFPRO_Novo = New PCFPRO_Novo
        mPCFPRO_Novo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Rebuilds the screen for the document at record mPointer1. A pointer of 0 means no document,
    ''' and the method returns leaving the grids as they are.
    ''' </summary>
    Private Sub Get_PcfMov_Items()
        Dim mQtt As Object
        Dim mDesc1 As Object
        Dim mDesc2 As Object
        Dim mDesc3 As Object
        Dim mDesc4 As Object
        Dim mDiscTot As Object
        Dim mLinha As String
        Dim mForClose As Object
        Dim xx As Integer

        If mPointer1 = 0 Then Exit Sub

        ' Reads the header fields into form variables and sets both mFctRec and mPointer1 to the
        ' current record number.
        XUSE(fPCFFCT, "SHARE")
        sx_Go(CType(mPointer1, Integer))
        mNumber = (sx_GetString("F_NUMBER"))
        mCliCode = (sx_GetString("F_CLIENT"))
        mCliName = (sx_GetString("F_NAME"))
        mStatus = (sx_GetString("F_STATUS"))
        mType = (sx_GetString("F_TYPE"))
        mStockTp = (sx_GetString("F_STOCK_TP"))
        mInvDt = xx_GetDateString("F_INV_DT")
        sx_GetDouble("F_TOTLIQ")
        mFctRec = sx_RecNo
        mPointer1 = sx_RecNo
        sx_Close()
        ' Grid3's context menu is enabled only while the status is "A".
        If mStatus = "A" Then
            CType(Grid3.ContextMenuStrip, ContextMenuStrip).Enabled = True
        Else
            CType(Grid3.ContextMenuStrip, ContextMenuStrip).Enabled = False
        End If

        ' mLoadingGrid is raised for the whole fill and lowered before xCalcDocCli runs.
        mLoadingGrid = True
        xDefineDocName(mType)
        Me.NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mCliName)

        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = 0
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False

        ' The seek key is "2" followed by the document number. The loop keeps going while A_TYPE
        ' is "2", A_NUMBER equals mNumber and the table is not at end of file.
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & mNumber)
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
            ' The line amount is quantity times unit price, so 3 × 2.50 gives 7.50, shown as
            ' "7.50".
            mQtt = sx_GetDouble("A_QUANT") * sx_GetDouble("A_UNIT")
            mDesc1 = sx_GetDouble("A_DESCT")
            mDesc2 = sx_GetDouble("A_DESCT2")
            mDesc3 = sx_GetDouble("A_DESCT3")
            mDesc4 = sx_GetDouble("A_DESCT4")

            ' Nonzero discounts are joined with "+", one decimal each. For example 10, 5, 0, 2
            ' gives "10.0+5.0+2.0". When the first discount is zero, 0, 5 gives "5.0", with
            ' no leading "+".
            mDiscTot = ""

            If mDesc1 <> 0 Then
                mDiscTot = Trim(Format(mDesc1, "#0.0"))
            End If

            If mDesc2 <> 0 Then
                mDiscTot = mDiscTot & "+" & Trim(Format(mDesc2, "#0.0"))
            End If

            If mDesc3 <> 0 Then
                mDiscTot = mDiscTot & "+" & Trim(Format(mDesc3, "#0.0"))
            End If

            If mDesc4 <> 0 Then
                mDiscTot = mDiscTot & "+" & Trim(Format(mDesc4, "#0.0"))
            End If
            If Mid(mDiscTot, 1, 1) = "+" Then mDiscTot = Mid(mDiscTot, 2)

            ' The leading tab leaves the fixed column 0 empty. The fields follow in order: line,
            ' product, description, quantity, unit price, discounts, amount and record number. The
            ' record number is last, so it can be read back from Cols.Count - 1.
            mLinha = vbTab
            mLinha = mLinha & sx_GetString("A_LINHA") & vbTab
            mLinha = mLinha & sx_GetString("A_PRODUCT") & vbTab
            mLinha = mLinha & sx_GetString("A_DESC_1") & vbTab
            ' CInt rounds, so the test is true only for whole quantities. For example 4 shows as
            ' "4", while 4.5 shows as "4.50".
            If sx_GetDouble("A_QUANT") = CInt(sx_GetDouble("A_QUANT")) Then
                mLinha = mLinha & Format(sx_GetDouble("A_QUANT"), "###,##0") & vbTab
            Else
                mLinha = mLinha & Format(sx_GetDouble("A_QUANT"), "###,##0.00") & vbTab
            End If
            
            ' Unit prices follow the same mDec rule as Grid2's price columns.
            If mDec = 5 Then
                mLinha = mLinha & Format(sx_GetDouble("A_UNIT"), "###,##0.00000") & vbTab
            Else
                mLinha = mLinha & Format(sx_GetDouble("A_UNIT"), "##,###,##0.00") & vbTab
            End If

            mLinha = mLinha & mDiscTot & vbTab
            mLinha = mLinha & Format(mQtt, "###,##0.00") & vbTab
            mLinha = mLinha & sx_RecNo
            Grid1.AddItem(mLinha)

            sx_Skip(1)
            xx = xx + 1
        Loop
        sx_Close()
        mLinha = ""
        Grid1.Refresh()

        mLoadingGrid = False
        xCalcDocCli(mNumber)

        ' The close date is read from the first record of fPCFCNF.
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()
        mForClose = CDate(xx_GetDateString("R_FOR_CLO"))
        sx_Close()

        ' A document dated before that close date, or with status "C", loses Context120 items 0,
        ' 2, 3 and 5, Grid3Context items 0 and 1, and drag-and-drop. Otherwise all of them are
        ' turned back on, so state from a previous document does not carry over.
        If mInvDt < mForClose Or mStatus = "C" Then
            Context120.MenuItems(0).Enabled = False
            Context120.MenuItems(2).Enabled = False
            Context120.MenuItems(3).Enabled = False
            Context120.MenuItems(5).Enabled = False
            Grid3Context.Items(0).Enabled = False
            Grid3Context.Items(1).Enabled = False
            Grid1.AllowDrop = False
        Else
            Context120.MenuItems(0).Enabled = True
            Context120.MenuItems(2).Enabled = True
            Context120.MenuItems(3).Enabled = True
            Context120.MenuItems(5).Enabled = True
            Grid3Context.Items(0).Enabled = True
            Grid3Context.Items(1).Enabled = True
            Grid1.AllowDrop = True
        End If

        ' When at least one line exists, the grid is highlighted, a Tab keystroke is sent after
        ' focusing it, and the details of row 1 are shown using the record number in its last
        ' column.
        If Grid1.Rows.Count > 1 Then
            Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

            Grid1.Focus()
            SendKeys.Send("{TAB}")
            Dim mRecno As Object
            mRecno = Grid1.GetData(1, Grid1.Cols.Count - 1)
            xShowDetails(mRecno)

        End If
    End Sub

    ''' <summary>
    ''' Double-click hands the action to xDecideWhatToDo.
    ''' </summary>
    Private Sub Grid1_DoubleClick(sender As Object, e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Moves to the next header record from mPointer1. At end of file it shows a message, closes
    ''' the table and leaves mPointer1 and mFctRec unchanged.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mFctRec = sx_RecNo
        mPointer1 = sx_RecNo
        sx_Close()

        Get_PcfMov_Items()
        xShowEncs()

    End Sub
    ''' <summary>
    ''' Works like the Next button but steps back one record and stops at beginning of file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof() <> 0 Then
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mFctRec = sx_RecNo
        mPointer1 = sx_RecNo
        sx_Close()

        Get_PcfMov_Items()
        xShowEncs()

    End Sub
    ''' <summary>
    ''' Offers to close open documents whose type is found in "FCD$GPT"; note that InStr also
    ''' returns a positive value for an empty mType. After a successful xFecha, a number starting
    ''' with "ZZ" whose first four characters of DTOS(mInvDt) compare above "2010" as text gets
    ''' xPermNumber. The form is disposed in every case.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        If InStr("FCD$GPT", mType) > 0 And mStatus = "A" Then
            If MsgBox("Fecha o Documento " & mNumber & "?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.Yes Then
                If xFecha(mNumber) = True Then
                    If Mid(DTOS(mInvDt), 1, 4) > "2010" AndAlso Mid(mNumber, 1, 2) = "ZZ" Then
                        mDocTp = mType
                        xPermNumber()
                    End If
                End If
            End If
        End If

        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Opens the header dialog modally, then disposes this form instead of reloading it.
    ''' </summary>
    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click

        Dim mPCF112 As PCF112
        mPCF112 = New PCF112
        mPCF112.ShowDialog()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Lines can be added only while the status is "A". After the dialog closes the list is
    ''' reloaded; for any other status a message is shown and nothing changes.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If mStatus = "A" Then
            Dim mPCF122 As PCF122
            mPCF122 = New PCF122
            mPCF122.ShowDialog()

            Get_PcfMov_Items()
        Else
            MsgBox("Documento encontra-se fechado. Não pode adicionar itens", MsgBoxStyle.Information)

        End If

    End Sub
End Class
