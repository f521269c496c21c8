' Builds an activity, a product made of component lines, and saves it as one PCFEDP record, one
' PCFEDI record per component, and a created or updated PCFPRO record. Components are gathered in
' a private work file. Rows dragged from the product search (Grid2) or the activity list (Grid4)
' onto Grid5 append lines to that file, and drops onto NicePanel1 fill header fields instead.
' Show_Data then rebuilds Grid5 and the per-unit cost from the file. Grid edits and deletions
' write back to the work file through the record number kept in Grid5's last column, and printing
' is allowed only for the activity just saved.
Option Strict Off
Option Explicit On

Imports System
Imports Apollo.ApolloAPI
Imports System.ComponentModel
Imports System.Drawing
Imports C1.Win.C1FlexGrid
Imports Microsoft.Office.Interop
Imports System.Data
Imports System.IO

Public Class PCFR92_Actividade_New
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' DT1 holds the product search results bound to Grid2; its columns are added in Load, so it
    ''' cannot be filled before the form has loaded.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    ''' <summary>
    ''' DT2 holds the activity list bound to Grid4, one row per PCFEDP record, filled by
    ''' xLoadStructures.
    ''' </summary>
    Dim DT2 As New DataTable("Estruturas")
    Private mLoadingGrid As Boolean
    ''' <summary>
    ''' Path of the work file holding the component lines being assembled; every handler opens it by
    ''' this path and closes it again before returning.
    ''' </summary>
    Private w_file As String
    ''' <summary>
    ''' Sum of cost times quantity over the work-file lines, reset to zero and recomputed on each
    ''' Show_Data call.
    ''' </summary>
    Private mTotal As Double
    ''' <summary>
    ''' "Modify" or "Delete", chosen from the context menu and acted on later by xDecideWhatToDo.
    ''' </summary>
    Private mTraFunction As String
    ''' <summary>
    ''' "prod" when Grid2 (products) is the drag source, "stru" when Grid4 (activities) is; drop and
    ''' drag-over handlers read it to know which table mRecNo points into.
    ''' </summary>
    Private mGridActiva As String
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
#End Region

    ''' <summary>
    ''' Record number of the row being dragged, in PCFPRO for "prod" or PCFEDP for "stru", copied
    ''' from the Recno column of the source grid.
    ''' </summary>
    Private mRecNo As Double
    Dim NumRowsLocal As Integer = 0
    ''' <summary>
    ''' Set only at the end of Load, so change events fired while the form is being set up do not
    ''' run Show_Data.
    ''' </summary>
    Private mLoaded As Boolean

    ''' <summary>
    ''' Defines the DT1 and DT2 schemas before any search can fill them, sets Grid2 widths and
    ''' formats, configures Grid5 for row selection and drops, prepares the work file and fills the
    ''' group and unit pickers; mLoaded is set last.
    ''' </summary>
    Private Sub PCFR92_Actividade_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mGi As System.Data.DataColumn

        'Activity 
        mGi = New System.Data.DataColumn("Produto", GetType(System.String))
        mGi.MaxLength = 16
        DT1.Columns.Add(mGi)

        mGi = New System.Data.DataColumn("Nome", GetType(System.String))
        mGi.MaxLength = 35
        DT1.Columns.Add(mGi)

        mGi = New System.Data.DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(mGi)

        ' Both branches add the same six price columns and differ only in their order; because
        ' Grid2 binds to DT1, this is the column order the user sees.
        If mContrib = "501330704" Then
            mGi = New System.Data.DataColumn("Preço1", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço2", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço3", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço4", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço5", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço6", GetType(System.Double))
            DT1.Columns.Add(mGi)

        Else
            mGi = New System.Data.DataColumn("Preço3", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço6", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço1", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço2", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço4", GetType(System.Double))
            DT1.Columns.Add(mGi)

            mGi = New System.Data.DataColumn("Preço5", GetType(System.Double))
            DT1.Columns.Add(mGi)

        End If

        ' Recno keeps the PCFPRO record number of each row so a drop can go straight to that
        ' record with sx_Go.
        mGi = New System.Data.DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(mGi)

        'structure

        mGi = New System.Data.DataColumn("Estrutura", GetType(System.String))
        mGi.MaxLength = 16
        DT2.Columns.Add(mGi)

        mGi = New System.Data.DataColumn("Nome", GetType(System.String))
        mGi.MaxLength = 35
        DT2.Columns.Add(mGi)

        mGi = New System.Data.DataColumn("Recno", GetType(System.Int32))
        DT2.Columns.Add(mGi)

        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 260
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70
        ' mDec picks 2 or 5 decimal places; the same choice is repeated wherever this form formats
        ' prices.
        If mDec = 2 Then
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Preço1").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Preço2").Format = "###,##0.00000"
        End If

        NicePanel2.HeaderText = "Componentes de entrada"

        'configuração da grid principal (stacks)
        NumRowsLocal = 19
        ' A count of 1 leaves only the fixed header row; later checks for "no components" test
        ' Rows.Count = 1.
        Grid5.Rows.Count = 1
        Grid5.Rows.MinSize = 21

        ' Only columns 3 to 5 (quantity, table price, cost) are editable, which are exactly the
        ' values Grid5_AfterEdit writes back; the other columns are computed or identify the
        ' record.
        Grid5.Cols(0).AllowEditing = False
        Grid5.Cols(1).AllowEditing = False
        Grid5.Cols(2).AllowEditing = False
        Grid5.Cols(3).AllowEditing = True
        Grid5.Cols(4).AllowEditing = True
        Grid5.Cols(5).AllowEditing = True
        Grid5.Cols(6).AllowEditing = False

        Grid5.AllowSorting = AllowSortingEnum.None
        Grid5.SelectionMode = SelectionModeEnum.Row
        Grid5.ScrollBars = ScrollBars.Horizontal
        Grid5.FocusRect = FocusRectEnum.None
        Grid5.HighLight = HighLightEnum.Never
        Grid5.ShowCursor = False
        Grid5.AllowDrop = True

        NicePanel2.HeaderText = "Componentes da Actividade "

        ' Work file path; xCriaTempActivityFile prepares it before any drop or Show_Data call
        ' opens it.
        w_file = mTempFolder & "T0000ACT"
        xCriaTempActivityFile(w_file)

        ' Quantity starts at 1, so the per-unit cost equals the total; mLoaded is still False
        ' here, so this does not trigger sQuant_Change.
        sQuant.Text = "1"

        ' Read-only because Show_Data fills it with the total cost divided by the quantity.
        sCusto.Enabled = False

        sProd.MaxLength = mProdlen

        sCusto.NumberOfDecimalDigits = mDec


        Dim mX As Object
        'Group of activities
        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        sGrupo.AllHeaderCaptions = "Cod;Tipo de Actividade"
        sGrupo.MaxVisible = 7
        sx_Seek("G")
        mX = 0
        Do While sx_GetString("T_TABELA") = "G" And sx_Eof() = 0
            sGrupo.AddRow()
            sGrupo.ItemText(mX, 0) = sx_GetString("T_CODE")
            sGrupo.ItemText(mX, 1) = sx_GetString("T_DESCR")
            mX = mX + 1
            sx_Skip(1)
        Loop
        sx_Close()

        sUn.AllHeaderCaptions = "Unidades"
        sUn.MaxVisible = 5

        ' Eleven fixed unit codes; entry 0 is blank and is the default, so an activity saved
        ' without choosing a unit gets a blank P_UN.
        Dim mItems(10) As String
        mItems(0) = "   "
        mItems(1) = "Mts"
        mItems(2) = "Km "
        mItems(3) = "Lts"
        mItems(4) = "Hrs"
        mItems(5) = "Mt2"
        mItems(6) = "Mt3"
        mItems(7) = "Ton"
        mItems(8) = "Un "
        mItems(9) = "Vg "
        mItems(10) = "Cj "

        For mI As Integer = 0 To 10
            sUn.AddRow()
            sUn.ItemText(mI, 0) = mItems(mI)
        Next

        sUn.EditText = mItems(0)

        Grid5.ExtendLastCol = True

        ' The form opens in product mode (Grid4 hidden, mGridActiva "prod"), the same state
        ' btnProds_Click restores.
        Grid4.Visible = False
        mGridActiva = "prod"

        Grid5.Focus()

        mLoaded = True

    End Sub
    ''' <summary>
    ''' Rebuilds Grid5 from the work file, recomputing mTotal and the per-unit cost in sCusto. Only
    ''' TIPO "I" records are shown, and each line total is cost times quantity. The shared mUnit and
    ''' mCusto are overwritten by each line read.
    ''' </summary>
    Private Function Show_Data()
        Dim mRow As String
        Dim mCode As Object
        Dim mName As Object
        Dim mPrice As Object
        Dim mQty As Object
        Dim mTotalItem As Object

        Grid5.Rows.Count = 1
        mTotal = 0

        Dim mX As Object
        mX = sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        Do While sx_Eof() = 0

            If sx_GetString("TIPO") = "I" Then
                mQty = sx_GetDouble("QUANT")
                mUnit = sx_GetDouble("UNIT")
                mCusto = sx_GetDouble("CUSTO")
                mTotalItem = mCusto * mQty
                mTotal = mTotal + mTotalItem
                ' The leading tab leaves column 0 empty; columns 1 to 7 then get code, name,
                ' quantity, table price, cost, line total and work-file record number. The record
                ' number must stay last, because AfterEdit and xDecideWhatToDo read it from
                ' Cols.Count - 1.
                mRow = vbTab
                mRow = mRow & sx_GetString("PRODUTO") & vbTab
                mRow = mRow & sx_GetString("NOME") & vbTab
                mRow = mRow & mQty & vbTab

                If mDec = 2 Then
                    mRow = mRow & Format(mUnit, "###,##0.00") & vbTab
                    mRow = mRow & Format(mCusto, "###,##0.00") & vbTab
                    mRow = mRow & Format(mTotalItem, "###,##0.00") & vbTab
                Else
                    mRow = mRow & Format(mUnit, "###,##0.00000") & vbTab
                    mRow = mRow & Format(mCusto, "###,##0.00000") & vbTab
                    mRow = mRow & Format(mTotalItem, "###,##0.00000") & vbTab
                End If

                mRow = mRow & sx_RecNo()

                Grid5.AddItem(mRow)
            End If

            sx_Skip(1)

        Loop

        If sQuant.Text > 0 Then
            mCusto = mTotal / sQuant.Text
            If mDec = 2 Then
                sCusto.Text = Format(mCusto, "###,##0.00")
            Else
                sCusto.Text = Format(mCusto, "###,##0.00000")
            End If

        End If

        sx_Close()

        Grid5.Focus()

    End Function

    ''' <summary>
    ''' Sets the shared mPointerA1 to 1 when it is still 0, then disposes the form.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        If mPointerA1 = 0 Then
            mPointerA1 = 1
        End If

        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' Fills DT1 with every product whose key under the current filter starts with the search text.
    ''' The index and the compared field follow the shared mFilter: product code for "Fam",
    ''' P_REF_GEN for "Gen", name for "Nom".
    ''' </summary>
    Public Function xShowProducts()

        Dim mRowNew As DataRow
        Dim mLenMtc2 As Object
        Dim mValueItem As Object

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

        ' Prefix match: with search text "AB" the length is 2, so "ABC12" compares as "AB" and is
        ' listed, while the first key beginning "AC" ends the loop. The index order keeps all
        ' matches together right after the seek.
        mLenMtc2 = Len(Trim(sProduct.Text))

        Select Case mFilter
            Case "Fam"
                mValueItem = Mid(sx_GetString("P_PRODUCT"), 1, mLenMtc2)
            Case "Gen"
                mValueItem = Mid(sx_GetString("P_REF_GEN"), 1, mLenMtc2)
            Case "Nom"
                mValueItem = Mid(sx_GetString("P_NAME"), 1, mLenMtc2)
        End Select

        Do While mValueItem = Trim(sProduct.Text) And Not sx_Eof()

            mRowNew = DT1.NewRow

            Dim mCode, mName, mPrice1, mPrice2 As Object
            mCode = sx_GetString("P_PRODUCT")
            mName = sx_GetString("P_NAME")
            mPrice1 = sx_GetDouble("P_VEN1E")


            mRowNew("Produto") = Trim(sx_GetString("P_PRODUCT"))
            mRowNew("Nome") = Trim(sx_GetString("P_NAME"))
            ' Stock shown is the initial stock plus the movement quantity.
            mRowNew("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            mRowNew("Preço1") = sx_GetDouble("P_VEN1E")
            mRowNew("Preço2") = sx_GetDouble("P_VEN2E")
            mRowNew("Preço3") = sx_GetDouble("P_VEN3E")
            mRowNew("Preço4") = sx_GetDouble("P_VEN4E")
            mRowNew("Preço5") = sx_GetDouble("P_VEN5E")
            mRowNew("Preço6") = sx_GetDouble("P_VEN6E")
            mRowNew("Recno") = sx_RecNo()

            DT1.Rows.Add(mRowNew)

            sx_Skip(1)

            ' The next key is read only when not at end of file; at the end, the loop condition
            ' stops the walk.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mValueItem = Mid(sx_GetString("P_PRODUCT"), 1, mLenMtc2)
                    Case "Gen"
                        mValueItem = Mid(sx_GetString("P_REF_GEN"), 1, mLenMtc2)
                    Case "Nom"
                        mValueItem = Mid(sx_GetString("P_NAME"), 1, mLenMtc2)
                End Select
            End If

        Loop

        sx_Close()


        ' Binding happens after the loop. The first row is then made active and selected, so a
        ' drag or DragOver finds an ActiveRow.
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Drawing.Color.LightSteelBlue


        Grid2.Focus()

        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout

        ' SingleAutoDrag lets dragging a selected row raise SelectionDrag, which starts the drag
        ' onto Grid5 or NicePanel1.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag

    End Sub

    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag

        ' DoDragDrop does not return until the drag ends, so the mRecNo set after it arrives only
        ' after the drop; the DragOver handlers set mRecNo first so the drop reads the dragged
        ' row.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)
        Dim mRow As Object = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(mRow).Cells("Recno").Text

    End Sub


    Private Sub Grid4_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid4.InitializeLayout

        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag

    End Sub

    Private Sub Grid4_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid4.SelectionDrag

        ' Same pattern as Grid2_SelectionDrag, with mRecNo pointing into PCFEDP.
        Grid4.DoDragDrop(Grid4.Selected.Cells, DragDropEffects.Copy)
        Dim mRow As Object = Grid4.ActiveRow.Index
        mRecNo = Grid4.Rows(mRow).Cells("Recno").Text

    End Sub

    ''' <summary>
    ''' Adds components to the work file from the dragged row, then refreshes with Show_Data. A
    ''' dropped activity ("stru") is expanded into all of its PCFEDI item lines; a dropped product
    ''' adds one line with quantity 1.
    ''' </summary>
    Private Sub Grid5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid5.DragDrop

        Dim mFileTemp As Object
        Dim mStruct As Object
        Dim mProd As Object
        Dim mName As Object
        Dim mItem As Object
        Dim mFileStacks As Object
        Dim mFileStru As Object

        If mGridActiva = "stru" Then

            Dim mQty, mCusto As Object

            ' Only the code and name of the dropped activity are read here; its items are then
            ' found by that code in PCFEDI.
            XUSE(fPCFEDP, "SHARE")
            sx_Go(mRecNo)

            mStruct = sx_GetString("E_ESTRUCT")
            mName = sx_GetString("E_NAME")

            sx_Close()

            mFileStru = XUSE(fPCFEDI, "RW")
            sx_SetOrder(sx_TagArea("PCFEDI1"))

            Dim mX As Object
            mFileStacks = XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            ' Three areas are open at once, and sx_Select switches the current one, so the item
            ' cursor, the product-name lookup and the work-file append each act on their own file.
            mFileTemp = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)

            sx_Select(mFileStru)
            sx_Seek(mStruct)

            ' Walks the consecutive PCFEDI1 entries for this activity code. Each item keeps its
            ' stored quantity, table price and cost; the name comes from PCFPRO, or "???" when the
            ' code is not found there.
            Do While sx_GetString("I_ESTRUCT") = mStruct And sx_Eof() = 0

                mItem = sx_GetString("I_PROD1")
                mQty = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                mCusto = sx_GetDouble("I_CUSTO")

                sx_Select(mFileStacks)
                sx_Seek(mItem)
                If sx_Eof() = 0 Then
                    mName = sx_GetString("P_NAME")
                Else
                    mName = "???"
                End If

                sx_Select(mFileTemp)

                ' Each new line is locked while written and unlocked after commit; TIPO "I" is the
                ' value Show_Data filters on.
                sx_AppendBlank()
                sx_Rlock(sx_RecNo())
                sx_PutString("TIPO", "I")
                sx_PutString("PRODUTO", mItem)
                sx_PutString("NOME", mName)
                sx_PutDouble("QUANT", mQty)
                sx_PutDouble("UNIT", mUnit)
                sx_PutDouble("CUSTO", mCusto)
                sx_Commit()
                sx_Unlock(sx_RecNo())

                sx_Select(mFileStru)
                sx_Skip(1)

            Loop

            sx_CloseAll()

        Else

            mFileStacks = XUSE(fPCFPRO, "SHARE")

            'Verificar precos (PCFPRO)
            sx_Go(mRecNo)
            Dim mBase, mQty, mProdName, mFamily, mMo As Object

            mProd = sx_GetString("P_PRODUCT")
            mProdName = sx_GetString("P_NAME")
            mFamily = sx_GetString("P_MO")
            mMo = sx_GetString("P_HABITUAL")
            mDesctCd = sx_GetString("P_DESCT_CD")
            ' The table price and cost used below are the shared mUnit and mCusto as they stand
            ' after xDecidePreco runs with this product's P_DESCT_CD and the two base settings.
            xDecidePreco(mBaseVenda, mBaseCusto)
            sx_Close()

            mTabela = CStr(mUnit)

            ' A zero price or cost only triggers a warning; the line is still added with those
            ' values.
            If CDbl(mTabela) = 0 Then
                MsgBox("Preço de Tabela " & mBaseVenda & " no " & Trim(mProd) & " igual a zero", MsgBoxStyle.Exclamation)
            End If

            If mCusto = 0 Then
                MsgBox("Preço de custo " & mBaseCusto & " no " & Trim(mProd) & " igual a zero", MsgBoxStyle.Exclamation)
            End If

            mFileTemp = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)

            sx_AppendBlank()
            sx_Rlock(sx_RecNo())

            sx_PutString("TIPO", "I")
            sx_PutString("PRODUTO", mProd)
            sx_PutString("NOME", mProdName)
            ' Dropped products start with quantity 1, which the user can change in column 3.
            sx_PutDouble("QUANT", 1)
            sx_PutDouble("UNIT", CDbl(mTabela))
            sx_PutDouble("CUSTO", mCusto)
            sx_Commit()
            sx_Unlock(sx_RecNo())

            sx_Close()

        End If

        Show_Data()

    End Sub

    ''' <summary>
    ''' Fills header fields rather than adding components. From an activity, only its E_DESCR goes
    ''' to sDescr. From a product, the code and name go to sProd and sName, and mUnit and mCusto are
    ''' set from P_VEN1E and P_EPMC. Show_Data runs in both cases.
    ''' </summary>
    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop

        If mGridActiva = "stru" Then

            XUSE(fPCFEDP, "SHARE")
            sx_Go(mRecNo)
            Dim mDescr As Object = sx_GetString("E_DESCR")
            sx_Close()

            MsgBox("Neste caso, apenas a descrição é transferida", MsgBoxStyle.Information)
            sDescr.Text = mDescr

        Else

            XUSE(fPCFPRO, "SHARE")
            sx_Go(mRecNo)
            Dim mRef, mDes As Object
            mRef = sx_GetString("P_PRODUCT")
            mDes = sx_GetString("P_NAME")
            mUnit = sx_GetDouble("P_VEN1E")
            mCusto = sx_GetDouble("P_EPMC")
            sx_Close()

            sProd.Text = mRef
            sName.Text = mDes

        End If

        Show_Data()

    End Sub


    ''' <summary>
    ''' On every drag-over, takes mRecNo from the active row of the grid named by mGridActiva, so
    ''' the drop that follows reads the row being dragged.
    ''' </summary>
    Private Sub Grid5_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid5.DragOver

        e.Effect = DragDropEffects.Copy

        Dim mRow As Object
        If mGridActiva = "stru" Then
            mRow = Grid4.ActiveRow.Index
            mRecNo = Grid4.Rows(mRow).Cells("Recno").Text
        Else
            mRow = Grid2.ActiveRow.Index
            mRecNo = Grid2.Rows(mRow).Cells("Recno").Text
        End If

    End Sub

    ''' <summary>
    ''' Same as Grid5_DragOver, for drops onto the header panel.
    ''' </summary>
    Private Sub NicePanel1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver

        e.Effect = DragDropEffects.Copy

        Dim mRow As Object
        If mGridActiva = "stru" Then
            mRow = Grid4.ActiveRow.Index
            mRecNo = Grid4.Rows(mRow).Cells("Recno").Text
        Else
            mRow = Grid2.ActiveRow.Index
            mRecNo = Grid2.Rows(mRow).Cells("Recno").Text
        End If

    End Sub

    ''' <summary>
    ''' Each search button sets the shared mFilter before calling xOpenProd, because xShowProducts
    ''' reads mFilter rather than the argument.
    ''' </summary>
    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click

        mFilter = "Fam"

        xOpenProd(mFilter)

    End Sub

    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click

        mFilter = "Nom"

        xOpenProd(mFilter)

    End Sub

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click

        mFilter = "Gen"

        xOpenProd(mFilter)

    End Sub

    ''' <summary>
    ''' Checks the search text and that the seek in the chosen index finds a record, stopping with a
    ''' message otherwise. It then closes PCFPRO and lets xShowProducts reopen it and build the
    ''' list.
    ''' </summary>
    Public Function xOpenProd(ByVal MyTypeSearch)

        ' With an empty text, the prefix comparison in xShowProducts would succeed for every
        ' record, so it is refused here.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Exit Function
        End If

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
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If

        Dim mLen, mGi, mCode, mName As Object
        mLen = Len(Trim(sProduct.Text))

        Select Case MyTypeSearch
            Case "Fam"
                mGi = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case "Gen"
                mGi = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case "Nom"
                mGi = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select

        sx_Seek(Trim(sProduct.Text))

        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        sx_Close()

        xShowProducts()

    End Function


    ''' <summary>
    ''' Puts Grid5 into action mode: shows the focused row highlighted and sets mGridActive, so
    ''' Enter or a double-click runs xDecideWhatToDo with "Modify".
    ''' </summary>
    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click

        Grid5.HighLight = HighLightEnum.WithFocus
        Grid5.FocusRect = FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()

        mGridActive = True
        mTraFunction = "Modify"

    End Sub

    ''' <summary>
    ''' Same action mode as miModify_Click, but with "Delete" as the pending action.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click

        Grid5.HighLight = HighLightEnum.WithFocus
        Grid5.FocusRect = FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()

        mGridActive = True
        mTraFunction = "Delete"

    End Sub

    ''' <summary>
    ''' Escape leaves action mode and restores the normal look. "/" opens the context menu at a
    ''' fixed position on the form. Enter runs the pending action only while in action mode.
    ''' </summary>
    Private Sub Grid5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid5.KeyPress

        Dim KeyCode As Short = Asc(e.KeyChar)

        If KeyCode = System.Windows.Forms.Keys.Escape Then
            mGridActive = False
            Grid5.FocusRect = FocusRectEnum.None
            Grid5.HighLight = HighLightEnum.Never
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        If e.KeyChar = "/" Then
            ContextMenu1.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If mGridActive = True Then
                xDecideWhatToDo()
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Acts on the current Grid5 row, found through the work-file record number in its last column.
    ''' "Modify" only restores the grid look, since edits are saved by Grid5_AfterEdit. "Delete"
    ''' asks for confirmation, deletes that work-file record and rebuilds the grid.
    ''' </summary>
    Public Function xDecideWhatToDo()

        Dim mCurrentRow As Object
        Dim mTypeItem As Object
        Dim mGi As Object

        If mGridActive = True Then

            mCurrentRow = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)

            Grid5.FocusRect = FocusRectEnum.None
            Grid5.HighLight = HighLightEnum.Never
            Grid5.FocusRect = FocusRectEnum.None
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            Select Case mTraFunction
                Case "Modify"

                Case "Delete"

                    If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                        mGi = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                        sx_Go(mCurrentRow)
                        sx_Delete()
                        sx_Close()
                        Show_Data()
                    End If

            End Select
        End If

    End Function


    ''' <summary>
    ''' Changing the quantity recomputes the per-unit cost through Show_Data; the mLoaded check
    ''' keeps this from running during Load.
    ''' </summary>
    Private Sub sQuant_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sQuant.Change

        If mLoaded = True Then

            Show_Data()

        End If

    End Sub

    ''' <summary>
    ''' Writes the edited row's quantity, table price and cost (columns 3 to 5) back to its
    ''' work-file record, found by the record number in the last column. It then rebuilds the grid
    ''' so the line total and per-unit cost follow the edit.
    ''' </summary>
    Private Sub Grid5_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid5.AfterEdit

        Dim mRow, mRecTemp, mQty, mUnit, mCusto As Object

        mRow = e.Row

        mRecTemp = Grid5.GetData(mRow, Grid5.Cols.Count - 1)
        mQty = Grid5.GetData(mRow, 3)
        mUnit = Grid5.GetData(mRow, 4)
        mCusto = Grid5.GetData(mRow, 5)


        Dim mX As Object

        mX = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)

        sx_Go(mRecTemp)
        sx_Rlock(sx_RecNo())
        sx_PutDouble("QUANT", mQty)
        sx_PutDouble("UNIT", mUnit)
        sx_PutDouble("CUSTO", mCusto)
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()

        Show_Data()

    End Sub

    ''' <summary>
    ''' Saves the assembled activity in this order: check code, components and code length; note
    ''' whether the code exists in PCFPRO; refuse if it is already in PCFEDP; copy the lines to
    ''' PCFEDI; create or update PCFPRO; append the PCFEDP record; set mTransformId and call
    ''' xRecalcOne.
    ''' </summary>
    Private Sub btnSaveStru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStru.Click

        If Trim(sProd.Text) = "" Then
            MsgBox("Falta indicar qual o produto composto / actividade que se pretende definir", MsgBoxStyle.Exclamation)
            sProd.Focus()
            Exit Sub
        End If

        If Grid5.Rows.Count = 1 Then
            MsgBox("Não foram indicados componentes da actividade", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The trimmed code must be exactly mProdlen characters; with mProdlen 8, both "ABC" and a
        ' 9-character code are refused.
        If Len(Trim(sProd.Text)) <> mProdlen Then
            MsgBox("Comprimento do código de produto da Actividade tem de ser " & mProdlen, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim mX, mFound, mFileTemp, mFileStru, mFileStacks, mProd, mName, mCusto As Object
        Dim mQty As Object
        mFileStacks = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(sProd.Text)
        ' mX keeps the PCFPRO record number, so the update branch can return to it after the file
        ' is closed and reopened.
        If sx_Eof() = 0 Then
            mFound = True
            mX = sx_RecNo()
        Else
            mFound = False
        End If
        sx_Close()

        mFileStru = XUSE(fPCFEDP, "RW")
        sx_SetOrder(sx_TagArea("PCFEDP1"))

        'Verificar se não existe
        sx_Seek(sProd.Text)

        ' The duplicate check comes before anything is written, so a refused save leaves every
        ' table unchanged.
        If sx_Eof() = 0 Then
            MsgBox("Actividade já existe na lista de Estruturas. Não pode ser adicionada novamente.", MsgBoxStyle.Critical)
            sx_Close()
            Exit Sub
        End If

        sx_Close()

        mTabela = 0

        mFileTemp = sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        mFileStru = XUSE(fPCFEDI, "RW")
        sx_Select(mFileTemp)
        sx_GoTop()

        ' Every work-file record becomes one level-1 PCFEDI item keyed by the activity code and
        ' stamped with today's date and time.
        Do While sx_Eof() = 0

            mProd = sx_GetString("PRODUTO")
            mName = sx_GetString("NOME")
            mQty = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")
            mCusto = sx_GetDouble("CUSTO")

            sx_Select(mFileStru)
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("I_ESTRUCT", sProd.Text)
            sx_PutString("I_NIVEL", "1")
            sx_PutString("I_PROD1", mProd)
            sx_PutDouble("I_QUANT", mQty)
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_PutDateString("I_DATE1", Today.ToShortDateString())
            sx_PutString("I_TIME1", Now.ToLongTimeString)

            ' mTabela is the plain sum of the table prices, not weighted by quantity: lines priced
            ' 10 and 5 give 15 whatever their quantities. It is stored as P_VEN1E and E_TABELA.
            mTabela = mTabela + mUnit
            sx_Commit()
            sx_Unlock(sx_RecNo())

            sx_Select(mFileTemp)

            sx_Skip(1)

        Loop

        sx_CloseAll()

        ' For a new code, a PCFPRO record is appended. For an existing code, only the name, unit
        ' and two prices at record mX are rewritten and the other fields are kept.
        If mFound = False Then
            MsgBox("Atenção: vai adicionar um novo produto ao ficheiro de Produtos: " & Trim(sProd.Text), MsgBoxStyle.Information)
            XUSE(fPCFPRO, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("P_PRODUCT", sProd.Text)
            sx_PutDateString("P_DATE", Today)
            sx_PutString("P_NAME", Trim(sName.Text))
            sx_PutString("P_IVA_TP", "+")

            ' The VAT rate is chosen by date: 23 when today is after mIva7Changed, otherwise 21.
            If Today > mIva7Changed Then
                sx_PutString("P_IVA", 23)
            Else
                sx_PutString("P_IVA", 21)
            End If

            sx_PutDouble("P_VEN1E", mTabela)
            ' P_VEN2E receives the per-unit cost computed by Show_Data, read back from the sCusto
            ' text.
            sx_PutDouble("P_VEN2E", sCusto.Text)
            sx_PutString("P_UN", sUn.EditText)

            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

        Else
            MsgBox("Produto já existe - actualiza ficha do Produto", MsgBoxStyle.Information)
            XUSE(fPCFPRO, "RW")
            sx_Go(mX)
            sx_Rlock(sx_RecNo())
            sx_PutString("P_NAME", Trim(sName.Text))
            sx_PutString("P_UN", sUn.EditText)
            sx_PutDouble("P_VEN1E", mTabela)
            sx_PutDouble("P_VEN2E", sCusto.Text)

            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

        End If

        'update campo Estrutura em PCFEDP
        XUSE(fPCFEDP, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("E_ESTRUCT", sProd.Text)
        sx_PutString("E_NAME", Trim(sName.Text))
        sx_PutDateString("E_DATE", Today)
        sx_PutString("E_GRUPO", sGrupo.EditText)
        ' The description is stored whole in E_DESCR and also as three 40-character slices. A
        ' 100-character text gives slices of 40, 40 and 20; anything past 120 characters is kept
        ' only in E_DESCR.
        sx_PutString("E_COMM1", Mid(Trim(sDescr.Text), 1, 40))
        sx_PutString("E_COMM2", Mid(Trim(sDescr.Text), 41, 40))
        sx_PutString("E_COMM3", Mid(Trim(sDescr.Text), 81, 40))
        sx_PutString("E_DESCR", Trim(sDescr.Text))
        sx_PutDouble("E_TABELA", mTabela)
        sx_PutDouble("E_CUSTO", sCusto.Text)
        sx_PutDateString("E_DATE1", Today.ToShortDateString())
        sx_PutString("E_TIME1", Now.ToLongTimeString)

        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        ' mTransformId is set before xRecalcOne is called, and btnPrint_Click compares it with
        ' sProd to decide whether printing is allowed.
        mTransformId = Trim(sProd.Text)

        xRecalcOne()

        MsgBox("A nova Actividade foi guardada com sucesso", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Switches the drag source to the activity list: hides Grid2 and the search controls, shows
    ''' Grid4, sets mGridActiva to "stru" and loads the list. btnProds_Click reverses each of these
    ''' steps.
    ''' </summary>
    Private Sub btnLoadStru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStru.Click

        Grid2.Hide()
        NicePanel3.HeaderText = "Lista de Actividades"
        Label4.Visible = False
        sProduct.Visible = False
        btnFam.Visible = False
        btnNom.Visible = False
        btnGen.Visible = False
        Grid2.Visible = False
        Grid4.Visible = True
        mGridActiva = "stru"
        btnLoadStru.Enabled = False
        btnProds.Enabled = True

        'Load Structures
        xLoadStructures()

    End Sub

    Private Sub btnProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProds.Click

        NicePanel3.HeaderText = "Lista de Produtos"
        mGridActiva = "prod"
        Grid4.Visible = False
        Grid2.Visible = True
        btnProds.Enabled = False
        btnLoadStru.Enabled = True
        Label4.Visible = True
        sProduct.Visible = True
        btnFam.Visible = True
        btnNom.Visible = True
        btnGen.Visible = True

    End Sub

    ''' <summary>
    ''' Lists every PCFEDP record in PCFEDP1 order into DT2. A record with an empty E_NAME takes the
    ''' name of the product with the same code, or "DESCONHECIDO" when there is none, and that name
    ''' is written back to PCFEDP before the record is listed.
    ''' </summary>
    Public Function xLoadStructures()

        Dim mGi As Object
        Dim mRowNew As DataRow

        DT2.Clear()

        Dim mFileStru, mFileStacks, mStruct, mName As Object
        mFileStru = XUSE(fPCFEDP, "RW")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        mFileStacks = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        sx_Select(mFileStru)

        sx_GoTop()

        Do While sx_Eof() = 0

            mStruct = sx_GetString("E_ESTRUCT")
            mName = sx_GetString("E_NAME")

            'Verifica se item a alterar foi preenchido
            If Trim(mName) = "" Then
                'Neste caso Posiciona em PROD para actualizar E_NAME
                sx_Select(mFileStacks)
                sx_Seek(mStruct)
                If sx_Eof() = 0 Then
                    mName = sx_GetString("P_NAME")
                Else
                    mName = "DESCONHECIDO"
                End If
                'Actualiza campo
                sx_Select(mFileStru)
                sx_PutString("E_NAME", mName)
                sx_Commit()
            End If

            mRowNew = DT2.NewRow

            mRowNew("Estrutura") = Trim(mStruct)
            mRowNew("Nome") = Trim(mName)
            ' Recno is the PCFEDP record number that a later drop passes to sx_Go.
            mRowNew("Recno") = sx_RecNo()

            DT2.Rows.Add(mRowNew)

            sx_Skip(1)

        Loop

        sx_CloseAll()

        Grid4.DataSource = DT2
        Grid4.DisplayLayout.Override.ActiveRowAppearance.BackColor = Drawing.Color.LightSteelBlue
        Grid4.Focus()

        If Grid4.Rows.Count > 0 Then
            Grid4.ActiveRow = Grid4.Rows(0)
            Grid4.Rows(0).Selected = True
        End If

    End Function

    Private Sub btnFichProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFichProds.Click

        Dim mForm = New PCFPRO_Lista
        mForm.ShowDialog()

    End Sub

    Private Sub btnAddProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddProd.Click

        Dim mForm = New PCFPRO_Novo
        mForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Double-click is the mouse counterpart of Enter and runs the pending action only while in
    ''' action mode.
    ''' </summary>
    Private Sub Grid5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick

        If mGridActive = True Then

            xDecideWhatToDo()

        End If

    End Sub

    ''' <summary>
    ''' Uses the same checks as the save, and prints only the activity saved last here (the report
    ''' reads PCFEDP). The report settings are passed to CRPrint only through these shared fields.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If Trim(sProd.Text) = "" Or Grid5.Rows.Count = 1 Or Len(Trim(sProd.Text)) <> mProdlen Or Trim(mTransformId) <> Trim(sProd.Text) Then
            MsgBox("Actividade não definida - não pode imprimir", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Me.Cursor = Cursors.Default
        mReport = mPath8 & "CR_PCFACT1.rpt"
        mSubRep = "SubReport1"
        mSubFilter = ""
        ' Apostrophes in the code are doubled so the value stays inside the single-quoted literal
        ' of the report selection formula, which limits the report to this one activity.
        mPrtFilter = "{pcfedp.E_ESTRUCT}='" & Replace(Trim(mTransformId), "'", "''") & "'"
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Ficha de Actividade"
        Me.Cursor = Cursors.Default

        ' Checked before CRPrint is opened, so a missing report file stops with a message.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mForm2 As New CRPrint
        mForm2 = New CRPrint
        mForm2.ShowDialog()
        mForm2.Dispose()

    End Sub


End Class
