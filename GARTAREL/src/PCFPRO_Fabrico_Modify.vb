' Lets the user build or change one product structure: a list of component products, each with a
' quantity and unit cost, plus one product to manufacture with its quantity. Load copies the
' structure's PCFTRI lines into a newly created temp DBF. Each change to the components writes to
' that temp table and then calls Show_Data, which rebuilds Grid1 and the cost totals from it. Such
' changes are a drop onto Grid1, a cell edit, a line delete or a clear. Products are found by
' prefix search in PCFPRO and listed in Grid2. From there they are dragged onto Grid1 as a
' component or onto GroupBox1 as the product to make. Saving validates the form, replaces the
' structure's PCFTRI lines with the temp rows plus one output line, and stamps the PCFTRS header.
Imports Apollo.ApolloAPI

''' <summary>
''' Edits one product structure. The component lines are held in a temporary table at w_file while
''' the form is open. They are written back to PCFTRI only by xSalvaEstrutura. The header is the
''' PCFTRS record at Dranovik1.mPointerG1.
''' </summary>
Public Class PCFPRO_Fabrico_Modify
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backs Grid2 with the product search results; the Recno column keeps each PCFPRO record
    ''' number so a dragged row can be reread from the table.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    Dim DT2 As New DataTable("Estruturas")
    ''' <summary>
    ''' PCFPRO record number of the Grid2 row being dragged; the drag-over handlers set it and the
    ''' drop handlers read it.
    ''' </summary>
    Dim mRecNo As Double
    Dim mLoadingGrid As Boolean
    ''' <summary>
    ''' Sum of quantity times unit over all temp rows, recomputed by Show_Data and reused by
    ''' sQuant_Change so the unit cost can change without rereading the table.
    ''' </summary>
    Dim mTotal As Double
    ''' <summary>
    ''' Stays False until Load has filled every control, so the Change and AfterEdit handlers do
    ''' nothing while Load writes sQuant and the grid.
    ''' </summary>
    Dim mLoaded As Boolean = False
    ''' <summary>
    ''' Path without extension; xCriaTempFile adds ".DBF" and ".CDX" to it, while the sx_Use calls
    ''' pass it bare.
    ''' </summary>
    Dim w_file As String = Dranovik1.mTempFolder + "F0000STR"

    Private Sub PCFPRO_Fabrico_Modify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MyCol As DataColumn
        NicePanel2.HeaderText = "Estrutura de Produto Composto"
        MyCol = New DataColumn("Produto", GetType(String)) : MyCol.MaxLength = 12 : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Nome", GetType(String)) : MyCol.MaxLength = 35 : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Stock", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Preço1", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Preço2", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Preço3", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Preço4", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Preço5", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Preço6", GetType(Double)) : DT1.Columns.Add(MyCol)
        MyCol = New DataColumn("Recno", GetType(Integer)) : DT1.Columns.Add(MyCol)

        MyCol = New DataColumn("Estrutura", GetType(String)) : MyCol.MaxLength = 12 : DT2.Columns.Add(MyCol)
        MyCol = New DataColumn("Nome", GetType(String)) : MyCol.MaxLength = 35 : DT2.Columns.Add(MyCol)
        MyCol = New DataColumn("Recno", GetType(Integer)) : DT2.Columns.Add(MyCol)

        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 230
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70

        ' Grid1 starts with only its fixed header row. Only columns 3 (quantity) and 4 (unit cost)
        ' can be edited, shown by the yellow background. Grid1_AfterEdit writes those two cells
        ' back to the temp table.
        Dranovik1.NumRows = 19
        Grid1.Rows.Count = 1 : Grid1.Rows.MinSize = 21 : Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row : Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = 0 : Grid1.HighLight = 0 : Grid1.ShowCursor = False
        Grid1.ContextMenu = ContextMenu1
        Grid1.AllowEditing = True
        Grid1.Cols(0).AllowEditing = False
        Grid1.Cols(1).AllowEditing = False
        Grid1.Cols(2).AllowEditing = False
        Grid1.Cols(3).AllowEditing = True
        Grid1.Cols(4).AllowEditing = True
        Grid1.Cols(5).AllowEditing = False
        Grid1.Cols(3).Style.BackColor = Color.LightYellow
        Grid1.Cols(4).Style.BackColor = Color.LightYellow
        ' Both drop targets need AllowDrop, or the DragOver and DragDrop handlers below never
        ' fire.
        Grid1.AllowDrop = True
        GroupBox1.AllowDrop = True

        ' Reads the header fields from PCFTRS at Dranovik1.mPointerG1 and closes the table before
        ' the temp table is opened.
        XUSE(Dranovik1.fPCFTRS, "SHARE")
        sx_Go(Dranovik1.mPointerG1)
        sEstrutura.Text = sx_GetString("T_IDENT")
        sNomeEstrutura.Text = sx_GetString("T_DESCR")
        sDateEstrutura.Text = xx_GetDateString("T_DATE")
        sx_Close()

        ' The trimmed identifier is the key that xLoadTempFile seeks in PCFTRI. The call order
        ' matters: the temp file is created empty, filled from PCFTRI, and only then shown.
        ' mLoaded is set last.
        Dranovik1.mTransformId = Trim(sEstrutura.Text)
        xCriaTempFile(w_file)
        xLoadTempFile()
        If Dranovik1.mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

        Show_Data()
        mLoaded = True
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Closes without writing anything. The temp table is deleted and rebuilt the next time this
    ''' form loads.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Rebuilds Grid1 from the temp table and recomputes mTotal, the total cost and the unit cost.
    ''' Each grid line is tab separated. The leading tab leaves column 0 empty, and the temp record
    ''' number goes last, where AfterEdit and xDecideWhatToDo read it from the last column. For
    ''' example, quantity 2 at unit 3.5 shows a cost of 7.00 when mDec is "2", and 7.00000
    ''' otherwise.
    ''' </summary>
    Private Function Show_Data()
        Dim i As Integer
        Dim mTmp, mQuant
        Dim mLine As String
        Grid1.Rows.Count = 1 : mTotal = 0
        mTmp = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        Do While sx_Eof() = 0
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            mCusto = mUnit * mQuant : mTotal = mTotal + mCusto
            mLine = Chr(9) & sx_GetString("I_PRODUCT") & Chr(9) & sx_GetString("I_NAME") _
            & Chr(9) & mQuant & Chr(9)
            If mDec = "2" Then
                mLine = mLine & Format(mUnit, "###,##0.00") & Chr(9)
                mLine = mLine & Format(mCusto, "###,##0.00") & Chr(9)
            Else
                mLine = mLine & Format(mUnit, "###,##0.00000") & Chr(9)
                mLine = mLine & Format(mCusto, "###,##0.00000") & Chr(9)
            End If
            mLine = mLine & CStr(sx_RecNo())
            Grid1.AddItem(mLine)
            sx_Skip(1)
            i = i + 1
        Loop
        ' The unit cost of the product to make is the total component cost divided by the quantity
        ' to make. For example, a total of 21 for a quantity of 3 gives 7.00. A quantity of zero
        ' or less leaves sUnit unchanged.
        If CDbl(sQuant.Text) > 0 Then
            mCusto = mTotal / sQuant.Text
            If mDec = "2" Then
                sUnit.Text = Format(mCusto, "###,##0.00")
            Else
                sUnit.Text = Format(mCusto, "###,##0.00000")
            End If
        End If
        If mDec = "2" Then
            sCustoTot.Text = Format(mTotal, "###,##0.00")
        Else
            sCustoTot.Text = Format(mTotal, "###,##0.00000")
        End If
        sx_Close()
        Grid1.Focus()
        Return True
    End Function

    ''' <summary>
    ''' Deletes any earlier DBF and CDX at the path and creates an empty table with four fields.
    ''' Quantity keeps 3 decimals and unit cost keeps 5, so a unit cost entered with more decimals
    ''' is rounded when stored.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim mTmp

        System.IO.File.Delete(w_file + ".DBF") : System.IO.File.Delete(w_file + ".CDX")
        mTmp = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, 4)

        sx_CreateField("I_PRODUCT", "C", 12, 0)
        sx_CreateField("I_NAME", "C", 35, 0)
        sx_CreateField("I_QUANT", "N", 12, 3)
        sx_CreateField("I_UNIT", "N", 12, 5)

        sx_CreateExec()
        sx_Close()
    End Function

    ''' <summary>
    ''' Copies the structure's PCFTRI lines into the temp table. The record type decides where each
    ''' line goes: "I" lines become temp rows, and the single "O" line fills sProd, sName and
    ''' sQuant. sQuant's Change event does nothing here because mLoaded is still False.
    ''' </summary>
    Public Function xLoadTempFile()
        Dim mUsa1
        Dim mProduct, mName, mQuant
        mUsa1 = XUSE(Dranovik1.fPCFTRI, "SHARE") : sx_SetOrder(sx_TagArea("PCFTRI1"))
        mTmp = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        sx_Select(mUsa1)
        sx_Seek(Dranovik1.mTransformId)

        ' The walk uses the PCFTRI1 order and continues while I_IDENT equals the seeked
        ' identifier, so it reads only this structure's contiguous lines.
        Do While sx_GetString("I_IDENT") = Dranovik1.mTransformId And sx_Eof() = 0
            If sx_GetString("I_TYPE") = "I" Then
                mProduct = sx_GetString("I_PRODUCT")
                mName = sx_GetString("I_PROD_NM")
                Dranovik1.mUnit = sx_GetDouble("I_UNIT")
                mQuant = sx_GetDouble("I_QUANT")
                ' sx_Get and sx_Put calls act on the selected area. The code therefore switches to
                ' the temp area to append, then back to PCFTRI before skipping. If either switch
                ' is left out, the wrong table is written or advanced.
                sx_Select(mTmp)
                sx_AppendBlank() : sx_Rlock(sx_RecNo())
                sx_PutString("I_PRODUCT", mProduct)
                sx_PutString("I_NAME", mName)
                sx_PutDouble("I_QUANT", mQuant)
                sx_PutDouble("I_UNIT", Dranovik1.mUnit)
                sx_Commit()
            ElseIf sx_GetString("I_TYPE") = "O" Then
                sProd.Text = sx_GetString("I_PRODUCT")
                sName.Text = sx_GetString("I_PROD_NM")
                sQuant.Text = sx_GetDouble("I_QUANT")
            End If
            sx_Select(mUsa1) : sx_Skip(1)
        Loop
        ' Closes both the PCFTRI area and the temp area.
        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Lists in Grid2 the PCFPRO records whose search key begins with the text in sProduct. The
    ''' index order and the compared field follow Dranovik1.mFilter. The walk stops at the first
    ''' record whose prefix differs. For example, "AB" keeps AB100 and AB200 but stops at AC001.
    ''' </summary>
    Public Function xShowProducts()
        Dim mLen, mWhat
        Me.Cursor = Cursors.WaitCursor
        DT1.Clear()
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        Select Case mFilter
            Case "Fam" : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen" : sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom" : sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        mLen = Len(Trim(sProduct.Text))
        Select Case mFilter
            Case "Fam" : mWhat = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
            Case "Gen" : mWhat = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
            Case "Nom" : mWhat = Mid(sx_GetString("P_NAME"), 1, mLen)
        End Select

        Do While mWhat = Trim(sProduct.Text) And Not sx_Eof()
            Dim newRow As DataRow = DT1.NewRow
            Dim mDummy = sx_GetString("P_PRODUCT")
            Dim mDummyName = sx_GetString("P_NAME")
            Dim mDummyVen = sx_GetDouble("P_VEN1E")
            newRow.Item("Produto") = Trim(sx_GetString("P_PRODUCT"))
            newRow.Item("Nome") = Trim(sx_GetString("P_NAME"))
            ' Stock shown is the initial stock plus the stock quantity field, e.g. 10 and 5 show
            ' as 15.
            newRow.Item("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            newRow.Item("Preço1") = sx_GetDouble("P_VEN1E")
            newRow.Item("Preço2") = sx_GetDouble("P_VEN2E")
            newRow.Item("Preço3") = sx_GetDouble("P_VEN3E")
            newRow.Item("Preço4") = sx_GetDouble("P_VEN4E")
            newRow.Item("Preço5") = sx_GetDouble("P_VEN5E")
            newRow.Item("Preço6") = sx_GetDouble("P_VEN6E")
            newRow.Item("Recno") = sx_RecNo()
            DT1.Rows.Add(newRow)
            sx_Skip(1)
            ' The prefix is reread only when a record remains, so end of file ends the loop
            ' through the Eof test rather than a stale prefix.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam" : mWhat = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                    Case "Gen" : mWhat = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                    Case "Nom" : mWhat = Mid(sx_GetString("P_NAME"), 1, mLen)
                End Select
            End If
        Loop
        sx_Close()
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue
        Grid2.Focus()
        ' Selects the first result so that a drag can start at once without a click on a row.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows.Item(0)
            Grid2.Rows.Item(0).Selected = True
        End If
        Me.Cursor = Cursors.Default
    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub

    ''' <summary>
    ''' DoDragDrop does not return until the drop has finished. The record number set after it is
    ''' too late for the drop handlers, so the DragOver handlers also store mRecNo from Grid2's
    ''' active row.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Grid2.DoDragDrop(Me.Grid2.Selected.Cells, DragDropEffects.Copy)
        Dim nActiveRow = Me.Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(nActiveRow).Cells("Recno").Text)
    End Sub

    ''' <summary>
    ''' Appends the dragged product to the temp table as a new component with quantity 1. Its unit
    ''' cost is taken from P_EPMC. P_VEN1E is read only into Dranovik1.mUnit. Show_Data then adds
    ''' the line to the grid and the totals.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        Dim mProduct, mName, mTmp
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        mProduct = sx_GetString("P_PRODUCT")
        mName = sx_GetString("P_NAME")
        Dranovik1.mUnit = sx_GetDouble("P_VEN1E")
        Dranovik1.mCusto = sx_GetDouble("P_EPMC")
        sx_Close()
        mTmp = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        sx_AppendBlank() : sx_Rlock(sx_RecNo())
        sx_PutString("I_PRODUCT", mProduct)
        sx_PutString("I_NAME", mName)
        sx_PutDouble("I_QUANT", 1)
        sx_PutDouble("I_UNIT", Dranovik1.mCusto)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Makes the dragged product the product to manufacture. Only sProd and sName change, and the
    ''' quantity to make stays as it was.
    ''' </summary>
    Private Sub GroupBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox1.DragDrop
        Dim mProduct, mName
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        mProduct = sx_GetString("P_PRODUCT")
        mName = sx_GetString("P_NAME")
        Dranovik1.mUnit = sx_GetDouble("P_VEN1E")
        Dranovik1.mCusto = sx_GetDouble("P_EPMC")
        sx_Close()

        sProd.Text = CStr(mProduct)
        sName.Text = CStr(mName)
        Show_Data()
    End Sub

    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver
        e.Effect = DragDropEffects.Copy
        Dim nActiveRow = Me.Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(nActiveRow).Cells("Recno").Text)
    End Sub

    Private Sub GroupBox1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox1.DragOver
        e.Effect = DragDropEffects.Copy
        Dim nActiveRow = Me.Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(nActiveRow).Cells("Recno").Text)
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If xSalvaEstrutura() = True Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the structure has been written, which lets btnApply close the form.
    ''' Checks run in order: name, at least one component row beyond Grid1's header row, and a
    ''' product to make. A product to make not found in PCFPRO1 can be added with default fields.
    ''' The quantity to make is then checked. A product added at that step stays in PCFPRO even if
    ''' the quantity check stops the save.
    ''' </summary>
    Public Function xSalvaEstrutura()
        Dim mTmp, mUsa
        Dim mProduct, mName, mQuant

        If Len(Trim(sNomeEstrutura.Text)) = 0 Then
            MsgBox("Por favor, dê um nome à estrutura.", vbExclamation)
            sNomeEstrutura.Focus()
            Return False
        ElseIf Grid1.Rows.Count <= 1 Then
            MsgBox("Estrutura sem produtos.", vbExclamation)
            sNomeEstrutura.Focus()
            Return False
        ElseIf Len(Trim(sProd.Text)) = 0 Then
            MsgBox("Falta indicar qual o produto que se pretende fabricar.", vbExclamation)
            sProd.Focus()
            Return False

        End If
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1")) : sx_Seek(sProd.Text)
        If sx_Eof() = -1 Then
            sx_Close()
            If MsgBox("Produto a fabricar não existe. Adiciona Produto?", vbYesNo) = vbYes Then
                XUSE(Dranovik1.fPCFPRO, "RW")
                'Atualiza Ficheiro
                sx_AppendBlank() : sx_Rlock(sx_RecNo())
                sx_PutString("P_PRODUCT", sProd.Text)
                sx_PutDateString("P_DATE", Today)
                sx_PutString("P_NAME", Trim(sName.Text))
                sx_PutString("P_IVA_TP", "+")
                sx_PutDouble("P_IVA", 23)
                sx_PutString("P_CABO", "N")
                sx_PutDateString("P_DATE", Today)
                sx_PutString("P_MATSER", "P")
                sx_PutString("P_MODO", "EUR")
                sx_PutString("P_STK_MOE", "EUR")
                sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()
            Else
                sProd.Focus()
                Return False
            End If
        End If
        sx_Close()
        If CDbl(sQuant.Text) <= 0 Then
            MsgBox("Quantidade a fabricar tem de ser maior ou igual a zero", vbExclamation)
            sQuant.Focus()
            Return False
        End If
        mStruId = sEstrutura.Text
        ' Every existing line for this structure, components and output line alike, is deleted
        ' under exclusive access before the new lines are written. The saved set therefore
        ' replaces the old one rather than merging with it.
        XUSE(Dranovik1.fPCFTRI, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFTRI1"))
        'Apaga tudo
        sx_Seek(mStruId)
        Do While sx_Eof() = 0
            sx_Delete()
            sx_Seek(mStruId)
        Loop
        sx_Close()

        mTmp = sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        mUsa = XUSE(Dranovik1.fPCFTRI, "RW")

        ' Each temp row becomes one "I" line in PCFTRI under the structure identifier. The same
        ' work-area switching as in xLoadTempFile keeps reads on the temp table and writes on
        ' PCFTRI.
        sx_Select(mTmp) : sx_GoTop()
        Do Until sx_Eof()
            mProduct = sx_GetString("I_PRODUCT")
            mName = sx_GetString("I_NAME")
            mQuant = sx_GetDouble("I_QUANT")
            Dranovik1.mUnit = sx_GetDouble("I_UNIT")
            sx_Select(mUsa)
            sx_AppendBlank() : sx_Rlock(sx_RecNo())
            sx_PutString("I_TYPE", "I")
            sx_PutString("I_IDENT", mStruId)
            sx_PutString("I_PRODUCT", mProduct)
            sx_PutString("I_PROD_NM", mName)
            sx_PutDouble("I_QUANT", mQuant)
            sx_PutDouble("I_UNIT", Dranovik1.mUnit)
            sx_Commit()
            sx_Select(mTmp) : sx_Skip(1)
        Loop
        ' One "O" line follows the components. It holds the product to make, its quantity and the
        ' unit cost last shown in sUnit. For example, a total of 21 for a quantity of 3 stores 7.
        sx_Select(mUsa)
        sx_AppendBlank() : sx_Rlock(sx_RecNo())
        sx_PutString("I_TYPE", "O")
        sx_PutString("I_IDENT", mStruId)
        sx_PutString("I_PRODUCT", sProd.Text)
        sx_PutString("I_PROD_NM", sName.Text)
        sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
        sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
        sx_Commit()
        sx_Close()
        sx_Select(mTmp) : sx_Close()

        ' Updates the header record this form was opened on with the identifier, description,
        ' operator, date, time and flag "X".
        XUSE(Dranovik1.fPCFTRS, "RW")
        sx_Go(Dranovik1.mPointerG1)
        sx_Rlock(sx_RecNo())
        sx_PutString("T_IDENT", mStruId)
        sx_PutString("T_DESCR", sNomeEstrutura.Text)
        sx_PutString("T_OPER", Dranovik1.mOperID)
        sx_PutDateString("T_DATE", Today)
        sx_PutString("T_TIME", Now.ToShortTimeString())
        sx_PutString("T_FLAG", "X")
        sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()

        MsgBox("Gravou uma nova Estrutura com o nº " & sEstrutura.Text)
        Return True
    End Function

    Private Sub btnFam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFam.Click
        Dranovik1.mFilter = "Fam"
        xOpenProd(Dranovik1.mFilter)
    End Sub

    Private Sub btnNom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNom.Click
        Dranovik1.mFilter = "Nom"
        xOpenProd(Dranovik1.mFilter)
    End Sub

    Private Sub btnGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGen.Click
        Dranovik1.mFilter = "Gen"
        xOpenProd(Dranovik1.mFilter)
    End Sub

    ''' <summary>
    ''' An empty code returns after a message without searching. Every caller sets Dranovik1.mFilter
    ''' to the same value it passes here.
    ''' </summary>
    Public Function xOpenProd(ByVal MyTypeSearch As String)
        ' After the first seek, the table is closed, and xShowProducts reopens it and does the
        ' listing using Dranovik1.mFilter.
        Dim mLen, mWhat
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", vbExclamation) : sProduct.Focus() : Return True
        End If
        DT1.Clear()
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        Select Case MyTypeSearch
            Case "Fam" : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen" : sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom" : sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        If sx_Eof() = -1 Then
            sx_Close()
            MsgBox("Não existem produtos para essa família", vbInformation)
        Else
            mLen = Len(Trim(sProduct.Text))
            Select Case MyTypeSearch
                Case "Fam" : mWhat = Mid(sx_GetString("P_PRODUCT"), 1, mLen)
                Case "Gen" : mWhat = Mid(sx_GetString("P_REF_GEN"), 1, mLen)
                Case "Nom" : mWhat = Mid(sx_GetString("P_NAME"), 1, mLen)
            End Select
            sx_Seek(Trim(sProduct.Text))
            If sx_Eof() = -1 Then
                sx_Close()
                MsgBox("Não existem produtos para essa selecção", vbExclamation)
                Exit Function
            End If
            sx_Close()
            xShowProducts()
        End If
    End Function

    ''' <summary>
    ''' Arms Grid1 so that Enter or a double-click on a line runs xDecideWhatToDo with mFunction set
    ''' to "Modify". Changes to quantity and unit cost are written by Grid1_AfterEdit, not here.
    ''' </summary>
    Private Sub miModify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh() : Grid1.Focus()
        Dranovik1.mGridActive = True : Dranovik1.mFunction = "Modify"
    End Sub

    ''' <summary>
    ''' Arms Grid1 so that the next Enter or double-click on a line offers to delete that line from
    ''' the temp table.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh() : Grid1.Focus()
        Dranovik1.mGridActive = True : Dranovik1.mFunction = "Delete"
    End Sub

    ''' <summary>
    ''' Escape disarms the grid and restores the unfocused look. "/" opens the context menu at a
    ''' fixed point on the form. Enter acts only while the grid is armed.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mKeyAscii As Short
        mKeyAscii = Asc(e.KeyChar)
        If mKeyAscii = Keys.Escape Then
            Dranovik1.mGridActive = False
            Grid1.FocusRect = 0 : Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ContextMenu1.Show(Me, New Point(550, 300))
        ElseIf mKeyAscii = Keys.Enter Then
            If Dranovik1.mGridActive Then
                xDecideWhatToDo()
            End If
        End If
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Does nothing unless a context menu item has armed the grid. Each run disarms the grid again.
    ''' The temp record number comes from the last column of the current Grid1 row.
    ''' </summary>
    Public Function xDecideWhatToDo()
        Dim mUsa, mTmpPointer

        If Dranovik1.mGridActive Then
            mTmpPointer = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = 0 : Grid1.HighLight = 0 : Grid1.FocusRect = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Select Case Dranovik1.mFunction
                Case "Modify"
                Case "Delete"
                    If MsgBox("Tem a certeza que pretende eliminar esta linha?", vbYesNo, "Elimina") = vbYes Then
                        ' The deletion affects only the temp table, and PCFTRI is changed only
                        ' when the structure is saved.
                        mUsa = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                        sx_Go(mTmpPointer) : sx_Delete() : sx_Close() : Show_Data()
                    End If
            End Select
        End If
        Return True
    End Function

    ''' <summary>
    ''' Recomputes the unit cost from the stored mTotal whenever the quantity to make changes. For
    ''' example, a total of 10 and a quantity of 4 give 2.50 when mDec is "2", and 2.50000
    ''' otherwise. A quantity of zero or less leaves the unit cost as it was.
    ''' </summary>
    Private Sub sQuant_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sQuant.Change
        If mLoaded Then
            If CDbl(sQuant.Text) > 0 Then
                If mDec = "2" Then
                    sUnit.Text = Format(mTotal / CDbl(sQuant.Text), "###,##0.00")
                Else
                    sUnit.Text = Format(mTotal / CDbl(sQuant.Text), "###,##0.00000")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited quantity and unit cost of the row back to the temp record named in the
    ''' row's last column. Show_Data then refreshes the cost column and the totals. For example,
    ''' changing the quantity to 4 at unit 2.5 shows a cost of 10.
    ''' </summary>
    Private Sub Grid1_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit
        If mLoaded Then
            Dim mRow = e.Row
            Dim PointerG1 = Grid1.GetData(mRow, Grid1.Cols.Count - 1)
            Dim mQuant = Grid1.GetData(mRow, 3)
            Dim mUnit = Grid1.GetData(mRow, 4)
            Dim mUsa = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
            sx_Go(PointerG1) : sx_Rlock(sx_RecNo())
            sx_PutDouble("I_QUANT", CDbl(mQuant))
            sx_PutDouble("I_UNIT", CDbl(mUnit))
            sx_Commit() : sx_Unlock(sx_RecNo()) : sx_Close()  'Grava e liberta record
            Show_Data()
        End If
    End Sub

    Private Sub miLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miLoad.Click
        MsgBox("Pede o nº da Estrutura que quer copiar")
    End Sub

    ''' <summary>
    ''' Empties the temp table and refreshes the grid. The saved lines in PCFTRI stay until the next
    ''' save replaces them.
    ''' </summary>
    Private Sub miLimpa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miLimpa.Click
        Dim mUsa
        If MsgBox("Tem a certeza?", vbYesNo) = vbYes Then
            mUsa = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
            sx_Zap() : sx_Close() : Show_Data()
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim prt As New PCFPRO_Fabrico_Print
        prt.ShowDialog()

    End Sub

    ''' <summary>
    ''' Enter with a code in sProduct searches by the "Fam" order, the same as clicking btnFam.
    ''' </summary>
    Private Sub sProduct_KeyPressEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyPressEvent) Handles sProduct.KeyPressEvent
        If e.keyAscii = Keys.Enter And Len(Trim(sProduct.Text)) > 0 Then
            Dranovik1.mFilter = "Fam"
            xOpenProd(Dranovik1.mFilter)
        End If
    End Sub

    Private Sub btnNewProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProd.Click
        Dim frm As PCFPRO_Novo
        frm = New PCFPRO_Novo
        frm.ShowDialog()
    End Sub
End Class
