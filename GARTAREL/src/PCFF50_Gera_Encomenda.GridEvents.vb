' Handles the events of a purchase-order form whose main grid mirrors records in a temporary table
' (the file named by w_file, opened under the alias "Temp"), each with a selection flag, unit
' price and ordered quantity. Edits and bulk menu actions write to that table and then either
' recalculate the grid totals in place or reload the whole grid through xLoadEncVirtual. Clicking
' a grid row sets mProduct, which later drives the coil-stock panel (xShowBobines) and the
' factory-stock lookup (xLoadStocksFabrica). Table handlers open the table, work on it and close
' it within the same call, so none leaves it open for another.
Imports Apollo.ApolloAPI

Partial Public Class PCFF50_Gera_Encomenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the edited row back to its table record, then recalculates that row's line total and
    ''' the grand total of all selected rows.
    ''' </summary>
    Private Sub Grid1_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit
        Dim Row, Sel, Prod, Quant, Unit, UnitVirtual As Object
        Row = e.Row
        ' The last grid column holds the table record number, so Sel is the record to update, not
        ' the selection flag; column 1 holds the selection checkbox.
        Sel = Grid1.GetData(Row, Grid1.Cols.Count - 1) 'recno
        Prod = Grid1.GetData(Row, 1) 'sel
        Quant = Grid1.GetData(Row, 14)
        mUnit1 = Grid1.GetData(Row, 15) 'unit
        Unit = Grid1.GetData(Row, 16) 'unit
        UnitVirtual = Grid1.GetData(Row, 5)
        sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        ' Moves to the row's record and locks it for the write; it is unlocked and the table is
        ' closed right after the commit.
        sx_Go(Sel)
        sx_Rlock(sx_RecNo)
        If Prod = True Then
            sx_PutInteger("SEL", 1)
        Else
            sx_PutInteger("SEL", 0)
        End If
        sx_PutDouble("UNIT", mUnit1)
        ' The stored ordered quantity is the entered quantity times the column 5 multiplier, e.g.
        ' 3 entered with a multiplier of 10 stores 30.
        sx_PutDouble("QUANT_ENC", Quant * UnitVirtual)
        sx_Commit()
        sx_Unlock(sx_RecNo)
        sx_Close()
        'atualizar total
        Dim uteste, total, ftot
        ' mDesct1 is applied as a percentage discount off the unit price: unit 2.00 with mDesct1 =
        ' 10 gives uteste 0.20, mUnit2 1.80, and with Quant 3 and multiplier 10 a line total of
        ' 54.00.
        uteste = mUnit1 * mDesct1 / 100
        mUnit2 = mUnit1 - uteste
        ftot = Quant * mUnit2 * UnitVirtual
        Grid1.SetData(Row, 17, Format(ftot, "###,##0.00"))
        total = 0
        ' Row is reused as the loop counter, so the edited row number is no longer available after
        ' this point; row 0 is the header and is skipped.
        For Row = 1 To Grid1.Rows.Count - 1
            If Grid1.GetData(Row, 1) = True Then
                ' Column 17 holds formatted text, so the comma thousands separators are removed
                ' before Val, e.g. "1,234.50" becomes 1234.5.
                ftot = Val(Replace(Grid1.GetData(Row, 17), ",", ""))
                total = total + Round(ftot, 2)
            End If
        Next
        sTotal.Text = Format(total, "###,###,##0.00")

    End Sub

    Private Sub btnDesiste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        NicePanel2.Visible = False
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        ' Details are only created when header creation reports success.
        If xCriaHeader() Then xCriaDetails()
    End Sub

    Private Sub miAnalise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAnalise.Click
        xAnaliseNecessidades()
    End Sub

    Private Sub miCriaNova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCriaNova.Click
        xCriaNova()
    End Sub

#Region "Print Orders"

    ''' <summary>
    ''' The print panel only asks for confirmation; printing happens in btnPrtOK_Click.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        NicePanel3.Visible = True
    End Sub

    Private Sub btnPrtOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtOK.Click
        xPrintVirtual()
    End Sub

    Private Sub btnPrtNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrtNo.Click
        NicePanel3.Visible = False
    End Sub

#End Region

    ''' <summary>
    ''' Each of these menu handlers passes a fixed packaging code to xSelect, which compares it with
    ''' the trimmed EMBALA field.
    ''' </summary>
    Private Sub TodosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodosToolStripMenuItem.Click
        xSelect("All")
    End Sub

    Private Sub Bobines16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines16ToolStripMenuItem.Click
        xSelect("B16")
    End Sub

    Private Sub Bobines14ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines14ToolStripMenuItem.Click
        xSelect("B14")
    End Sub

    Private Sub Bobines13ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines13ToolStripMenuItem.Click
        xSelect("B13")
    End Sub

    Private Sub Bobines12ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines12ToolStripMenuItem.Click
        xSelect("B12")
    End Sub

    Private Sub Bobines10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines10ToolStripMenuItem.Click
        xSelect("B10")
    End Sub

    Private Sub Bobines8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines8ToolStripMenuItem.Click
        xSelect("B08")
    End Sub

    Private Sub Bobines6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bobines6ToolStripMenuItem.Click
        xSelect("B06")
    End Sub

    Private Sub PeçasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeçasToolStripMenuItem.Click
        xSelect("PEC")
    End Sub

    ''' <summary>
    ''' Sets SEL = 1 on every record, or only on records whose EMBALA equals what; records that
    ''' don't match keep their current SEL, so repeated calls add to the selection instead of
    ''' replacing it.
    ''' </summary>
    Public Function xSelect(ByVal what)
        ' The table is opened exclusively because every record is rewritten in one pass.
        sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            If what = "All" Then
                sx_PutInteger("SEL", 1)
            Else
                If Trim(sx_GetString("EMBALA")) = what Then
                    sx_PutInteger("SEL", 1)
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_CloseAll()
        ' The grid is reloaded from the table because only the table was changed here.
        xLoadEncVirtual()
    End Function

    Private Sub miZap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZap.Click
        ' After confirmation, the temporary table is deleted and recreated empty, then the grid is
        ' reloaded from it.
        If MsgBox("Apaga os dados no ecrã?", MsgBoxStyle.YesNo, "Lasernet") = MsgBoxResult.Yes Then
            ' w_file is reset to the fixed temporary file name so that later sx_Use calls open the
            ' recreated file.
            w_file = mTempFolder & "T0000F14"
            IO.File.Delete(w_file & ".dbf")
            xCriaFich()
            xLoadEncVirtual()
        End If
    End Sub

    ''' <summary>
    ''' Zeroes QUANT_ENC on every record while leaving the selection flags as they are, then reloads
    ''' the grid.
    ''' </summary>
    Private Sub miQuantZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miQuantZero.Click
        sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            sx_PutDouble("QUANT_ENC", 0)
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_CloseAll()
        xLoadEncVirtual()
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' Rows.Count > 1 means at least one data row below the header; the panel is still shown
        ' when the check fails, so it then uses the previously stored mProduct.
        If Grid1.Rows.Count > 1 And Not mLoadingGrid Then
            mSelectedRecno = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1) 'RecNo
            mProduct = Trim(Str(Grid1.GetData(Grid1.Row, 2))) 'Product
        End If
        NicePanel4.Visible = True
        xShowBobines()
    End Sub

    ''' <summary>
    ''' Fills dataTable1 with the coils of mProduct that still have stock left and shows their total
    ''' in sTotArm.
    ''' </summary>
    Public Function xShowBobines()

        dataTable1.Clear()
        xUse(fPCFBOB, "SHARE")
        ' The PCFBOB3 order lets the seek land on the first record of the product; the loop then
        ' reads records in sequence while B_PRODUCT still matches.
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Seek(mProduct)
        Dim Stock As Double = 0, ftot As Double
        Do While Trim(sx_GetString("B_PRODUCT")) = mProduct And Not sx_Eof()
            If InStr(sx_GetString("B_BOBINE"), "*") <= 0 Then 'qualquer bobine que tenha * não é para escolher nenhuma peça
                ' Remaining quantity is the initial quantity minus the cuts, e.g. 500 - 120 = 380;
                ' coils at zero or below are left out of both the list and the total.
                ftot = sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES") 'quant
                If ftot > 0 Then 'só retorna as que têm quantidade
                    Stock = Stock + ftot
                    Dim drv As DataRow
                    drv = dataTable1.NewRow()
                    drv("Matricula") = sx_GetString("B_BOBINE")
                    drv("Res") = sx_GetString("B_RES")
                    drv("Actual") = ftot
                    dataTable1.Rows.Add(drv)
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        UltraGrid1.DataSource = Me.dataTable1
        NicePanel4.HeaderText = "Produto: " & Trim(mProduct)
        ' The stock total is shown without decimals.
        sTotArm.Text = Format(Stock, "###,###,##0")
        If UltraGrid1.Rows.Count > 0 Then
            ' The first coil is made the active row so the grid opens with a selection.
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If

    End Function

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        NicePanel4.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the clicked product code to the clipboard; with no data rows the previous mProduct is
    ''' copied.
    ''' </summary>
    Private Sub Grid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Click
        If Grid1.Rows.Count > 1 And Not mLoadingGrid Then
            mProduct = Trim(Str(Grid1.GetData(Grid1.Row, 2))) 'Product
        End If
        Clipboard.SetDataObject(mProduct)
    End Sub

    Private Sub btnProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProd.Click
        Dim F As New PCFPRO_Lista
        F.ShowDialog()
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        ' The three factory grids are cleared first, so if the load exits early no stale stock
        ' from another product stays visible.
        Grid3.DataSource = Nothing
        Grid6.DataSource = Nothing
        Grid7.DataSource = Nothing
        xLoadStocksFabrica()
    End Sub

    ''' <summary>
    ''' Looks up the factory stock of mProduct in three sources, binds them to Grid3, Grid6 and
    ''' Grid7, and shows the combined total in sTotFab.
    ''' </summary>
    Public Function xLoadStocksFabrica()
        mLigaConsulta = True
        mSelectedProduct = mProduct
        If mLigaConsulta Then
            xUse(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(mSelectedProduct)
            Dim ProdRef
            ' When the product is not found, "???" becomes the reference, and the barcode seeks
            ' below are built from it.
            If sx_Found() = True Then
                ProdRef = sx_GetString("P_REF")
            Else
                ProdRef = "???" 'nothing found
            End If
            sx_Close()
            xUse(fPSIBAR, "SHARE")
            sx_SetOrder(sx_TagArea("PSIBAR2"))
            Dim BarCodeBOB As Object = "" 'não venho aqui ver se tem funda ou tampa, é só ver se tem caixa!
            ' Each barcode is found by seeking the product reference joined to a packaging suffix
            ' (BOB, CAR, ROL, CAJ); a suffix that is not found leaves its barcode empty.
            sx_Seek(Trim(ProdRef) & "BOB")
            If sx_Found() = True Then BarCodeBOB = sx_GetString("B_BARRAS")
            Dim BarCodeCAR As Object = "" 'só serve para pesquisar cristais c/funda
            sx_Seek(Trim(ProdRef) & "CAR")
            If sx_Found() = True Then BarCodeCAR = sx_GetString("B_BARRAS")
            Dim BarCodeROL As Object = "" 'serve para pesquisar peças (essencialmente armações)
            sx_Seek(Trim(ProdRef) & "ROL") 'não tem distinção de tamanho
            If sx_Found() = True Then BarCodeROL = sx_GetString("B_BARRAS")
            Dim BarCodeCAJ As Object = "" 'se só aqui tiver um valor, é uma caixa de cartão ao contrário da «BarCodeCAX» que é do próprio produto
            sx_Seek(Trim(ProdRef) & "CAJ") 'não tem distinção de tamanho
            If sx_Found() = True Then BarCodeCAJ = sx_GetString("B_BARRAS")
            sx_Close()

            ' Remote stock is queried only when at least one barcode was found; otherwise the
            ' total shows 0.
            If Len(Trim(BarCodeBOB)) > 0 Or Len(Trim(BarCodeCAR)) > 0 Or Len(Trim(BarCodeROL)) > 0 Or Len(Trim(BarCodeCAJ)) > 0 Then

                Grid3.DataSource = Nothing
                Dim mConnString1
                Dim mDataSet1 As New DataSet("DataSet1")
                Dim dtVL As New DataTable("Table1")
                Dim dtVC As New DataTable("Table2")
                Dim dtVC1 As New DataTable("Table3")
                Dim Sx As String = mPath9 & "transmit.avi"
                mConnString1 = Environment.GetEnvironmentVariable("AS400_ODBC") ' the AS400 and its user come from the setting AS400_ODBC, as ExecuteODBCQuery reaches it
                If Len(Trim(BarCodeCAR)) = 0 Then
                    ' Single quotes in a barcode are doubled so the value can be placed inside the
                    ' SQL string literal; only lots with on-hand quantity above zero are returned.
                    dtVL = Lasernet3.ExecuteODBCQuery("SELECT LLLOTN, LLOHQ, LLLOTS, LLSTOR, LLSKU FROM PSIWBFL.WLLYB" & " WHERE LLSKU = '" & Replace(Trim(BarCodeBOB), "'", "''") & "' AND LLOHQ > 0", mConnString1, "BOB") 'PSIMIN
                Else
                    dtVL = Lasernet3.ExecuteODBCQuery("SELECT LLLOTN, LLOHQ, LLLOTS, LLSTOR, LLSKU FROM PSIWBFL.WLLYB" & " WHERE (LLSKU = '" & Replace(Trim(BarCodeBOB), "'", "''") & "' OR LLSKU = '" & Replace(Trim(BarCodeCAR), "'", "''") & "') AND (LLOHQ > 0)", mConnString1, "BOB") 'PSIMIN
                End If
                ' If the coil query returns an uninitialized table, the user is warned and the
                ' method exits with the grids still empty.
                If dtVL.IsInitialized = False Then
                    MsgBox("Ligação a Leon parece estar «em baixo»", MsgBoxStyle.Critical)
                    Exit Function
                End If
                dtVC = Lasernet3.ExecuteODBCQuery("SELECT LYOHQ, LYSKU FROM PSIWBFL.WLIYB" & " WHERE LYSKU = '" & Replace(Trim(BarCodeROL), "'", "''") & "' AND LYOHQ > 0", mConnString1, "PEC") 'PSIMIN
                ' When the ROL and CAJ barcodes are equal (for example both empty), the box query
                ' is skipped so the same stock is not counted twice; Grid7 is then left unbound
                ' and its headers are not set.
                If BarCodeROL = BarCodeCAJ Then
                    dtVC1 = Nothing
                Else
                    dtVC1 = Lasernet3.ExecuteODBCQuery("SELECT LYOHQ, LYSKU FROM PSIWBFL.WLIYB" & " WHERE LYSKU = '" & Replace(Trim(BarCodeCAJ), "'", "''") & "' AND LYOHQ > 0", mConnString1, "CAX") 'PSIMIN
                End If
                Grid3.DataSource = dtVL
                Grid6.DataSource = dtVC
                Grid7.DataSource = dtVC1
                'cabeçalhos
                Grid3.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Bobine"
                Grid3.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Quant"
                Grid3.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Disp"
                Grid3.DisplayLayout.Bands(0).Columns(3).Header.Caption = "Tipo"
                Grid3.DisplayLayout.Bands(0).Columns(4).Header.Caption = "Barras"
                Grid3.DisplayLayout.Bands(0).Columns(1).Format = "###,##0"
                Grid3.DisplayLayout.Bands(0).Columns(1).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                Grid3.DisplayLayout.Bands(0).Columns(1).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
                Grid6.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Quant"
                Grid6.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Barras"
                Grid6.DisplayLayout.Bands(0).Columns(0).Format = "###,##0"
                Grid6.DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                Grid6.DisplayLayout.Bands(0).Columns(0).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending

                If BarCodeROL <> BarCodeCAJ Then
                    Grid7.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Quant"
                    Grid7.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Barras"
                    Grid7.DisplayLayout.Bands(0).Columns(0).Format = "###,##0"
                    Grid7.DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    Grid7.DisplayLayout.Bands(0).Columns(0).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
                End If

                'for para totalizar VL
                Dim iR As Integer
                Dim TotVL As Integer = 0
                ' The coil total is summed from Grid3 before the summary rows are appended to
                ' dtVL, so those rows are not counted again here.
                For iR = 0 To Grid3.Rows.Count - 1
                    Dim TotIRL As Object = CInt(Grid3.Rows(iR).Cells(1).Text)
                    TotVL += TotIRL
                Next
                'for para totalizar ROL
                Dim TotVL1 As Integer = 0
                Dim TotIRL1 As Object
                For iR = 0 To dtVC.Rows.Count - 1
                    TotIRL1 = dtVC.Rows(iR).Item(0)
                    TotVL1 += TotIRL1
                Next
                'for para totalizar CAJ
                Dim TotVL2 As Integer = 0
                If BarCodeROL <> BarCodeCAJ Then
                    Dim TotIRL2 As Object
                    For iR = 0 To dtVC1.Rows.Count - 1
                        TotIRL2 = dtVC1.Rows(iR).Item(0)
                        TotVL2 += TotIRL2
                    Next
                End If

                ' The summary rows are added to dtVL, which is bound to Grid3, so they appear
                ' below the coil lots; the dataset gives access to it by the name "Table1".
                If TotVL1 > 0 Then 'mostra as peças disponíveis abaixo das bobines; só mantenho o if.... pq não gosto da 2.ª linha com ZERO
                    mDataSet1.Tables.Add(dtVL)
                    Dim drv As DataRow = mDataSet1.Tables("Table1").NewRow() 'peças
                    drv(0) = "PEÇAS"
                    drv(1) = TotVL1
                    drv(2) = "DIS"
                    drv(3) = "ROLLOS"
                    drv(4) = BarCodeROL
                    mDataSet1.Tables("Table1").Rows.Add(drv)
                End If
                If TotVL2 > 0 Then 'mostra as caixas disponíveis abaixo das bobines
                    ' The table is added to the dataset only if the pieces block did not already
                    ' add it, because a DataTable can belong to only one DataSet.
                    If TotVL1 <= 0 Then mDataSet1.Tables.Add(dtVL)
                    Dim drv As DataRow = mDataSet1.Tables("Table1").NewRow() 'caixas
                    drv(0) = "CAIXAS"
                    drv(1) = TotVL2
                    drv(2) = "DIS"
                    drv(3) = "CAJAS"
                    drv(4) = BarCodeCAJ
                    mDataSet1.Tables("Table1").Rows.Add(drv)
                End If
                ' The combined total adds coils, pieces and boxes, e.g. 1200 + 300 + 50 shows
                ' "1,550".
                sTotFab.Text = Format(TotVL + TotVL1 + TotVL2, "###,###,##0")
            Else
                sTotFab.Text = 0
            End If
            sTotFab.Refresh()
        End If
    End Function

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
    End Sub


End Class
