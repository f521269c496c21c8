' Moves a client's open order lines into the current document and prints its DoP labels. For each
' ticked Grid3 row, the selected-lines handler appends a line to the movement table and copies the
' order line's product, price, discount and tax fields into it. It then raises the order line's
' delivered quantity and closes that line once it reaches the ordered quantity. The transfer-all
' handler ticks every row, sets each row's move quantity to the outstanding quantity and then runs
' the same handler. Afterwards the document is recalculated and Grid3 is refilled by xShowEncs.
Imports GARTAREL.Lasernet1
Imports GARTAREL.Lasernet2
Imports GARTAREL.LasernetX
Imports Apollo.ApolloAPI

' The handlers PCF120's designer names and its code did not hold: Grid3's menu (Transfere Seleccionados /
' Transfere Todos: open order lines of the client into this document), the detail panel's Novo (new product)
' and Etiqueta (the document's DoP labels, as PCF180's "Print Etiquetas Conteudo").
Partial Class PCF120

    ' Each ticked Grid3 row (filled by xShowEncs) becomes a line of this document for its quantity to move
    ' (column 7), keeping the order number and line it came from (as PCF128's xCopyEnc); the order line
    ' counts it as delivered (as PCF113 takes it back).
    Private Sub TransfereSeleccionadosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TransfereSeleccionadosToolStripMenuItem.Click
        ' wDone counts the lines actually moved; zero ends with a message and skips the
        ' recalculation.
        Dim wQt As Double, wDone As Integer
        XUSE(fPCFFCT, "SHARE")
        ' The header at mPointer1 refreshes mNumber, mCliCode and the other shared fields before
        ' any line is written.
        sx_Go(mPointer1)
        mNumber = sx_GetString("F_NUMBER") : mDocTp = sx_GetString("F_TYPE") : mStockTp = sx_GetString("F_STOCK_TP")
        mCliCode = sx_GetString("F_CLIENT") : mVend = sx_GetString("F_VEND") : mDown = sx_GetDouble("F_DOWN")
        Dim wDate As String = xx_GetDateString("F_INV_DT"), wSin As String = sx_GetString("F_SIN"), wDept As String = sx_GetString("F_DEPT")
        sx_Close()
        For row As Integer = 1 To Grid3.Rows.Count - 1
            ' Rows are skipped when unticked, when column 7 is not a number, or when the quantity
            ' is zero or negative.
            If Not CBool(Grid3.GetData(row, 1)) OrElse Not Double.TryParse(CStr(Grid3.GetData(row, 7)), wQt) OrElse wQt <= 0 Then Continue For
            Dim wIcl = XUSE(fPCFICL, "RW")
            ' The order line is reached by the record number kept in column 10, not by a seek.
            sx_Go(CInt(Grid3.GetData(row, 10)))
            Dim wMov = XUSE(fPCFMOV, "RW")
            sx_SetOrder(sx_TagArea("PCFMOVB"))
            Dim wLinha As String = "001"
            sx_Seek("2" & mNumber)
            Do While sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then wLinha = sx_GetString("A_LINHA")
                sx_Skip(1)
            Loop
            ' The new line follows the highest one found. Last line "005" gives 5 + 1001 = 1006,
            ' Str gives " 1006" with a leading space, and Mid(…, 3, 3) = "006". With no lines,
            ' "001" becomes "002".
            wLinha = Mid(Str(Val(wLinha) + 1001), 3, 3)
            sx_AppendBlank()
            sx_PutString("A_TYPE", "2") : sx_PutString("A_NUMBER", mNumber) : sx_PutString("A_LINHA", wLinha)
            sx_PutString("A_CLIENT", mCliCode) : sx_PutString("A_DOC_TP", mDocTp) : sx_PutString("A_STOCK_TP", mStockTp)
            sx_PutDateString("A_DATE", wDate) : sx_PutString("A_STATUS", "A") : sx_PutDouble("A_QUANT", wQt)
            sx_PutString("A_VEND", mVend) : sx_PutString("A_CONTRIB", wSin) : sx_PutString("A_DEPT", wDept)
            sx_PutString("A_CLASS", mCliClass) : sx_PutDouble("A_DOWN", mDown) : sx_PutString("A_TAXA", "C")
            For Each f As String In {"PRODUCT", "DESC_1", "DESC_2", "DESC_3", "DESC_4", "UN", "IVA_TP", "MOEDA", "TP_DESC", "LOC", "EMBALA"}
                ' Each sx_ call works on the selected area, so every field is read from the order
                ' line and then written to the new movement line.
                sx_Select(wIcl) : Dim v As String = sx_GetString("I_" & f) : sx_Select(wMov) : sx_PutString("A_" & f, v)
            Next
            For Each f As String In {"UNIT", "ORIGINAL", "CAMBIO", "ROUND", "DESCT", "DESCT2", "DESCT3", "DESCT4", "IVA"}
                sx_Select(wIcl) : Dim v As Double = sx_GetDouble("I_" & f) : sx_Select(wMov) : sx_PutDouble("A_" & f, v)
            Next
            sx_Select(wIcl) : Dim wCusto As Double = sx_GetDouble("I_CUSTO") : sx_Select(wMov) : sx_PutDouble("A_CUSTOS", wCusto)
            sx_Select(wIcl) : Dim wEncLin As String = sx_GetString("I_LINHA") : mProduct = sx_GetString("I_PRODUCT")
            ' The order number from column 9 and the order's line number link the new line back to
            ' its source.
            sx_Select(wMov) : sx_PutString("A_ENCNUM", CStr(Grid3.GetData(row, 9))) : sx_PutString("A_ENCLIN", wEncLin) : sx_Commit()
            sx_Select(wIcl)
            sx_PutDouble("I_ENTREGUE", sx_GetDouble("I_ENTREGUE") + wQt)
            ' For example, ordered 10, already delivered 6 and moving 4 gives 10, so the status
            ' becomes "C" and xShowEncs stops listing the line.
            If sx_GetDouble("I_ENTREGUE") >= sx_GetDouble("I_QUANT") Then sx_PutString("I_STATUS", "C")
            sx_PutString("I_DOC", mNumber) : sx_PutDateString("I_DOC_DT", wDate) : sx_Commit()
            ' Both areas are closed on every pass, so the next row reopens them.
            sx_Close() : sx_Select(wMov) : sx_Close()
            ' Stock is updated only for stock type "S" and a non-blank product.
            If mStockTp = "S" And Trim(mProduct) <> "" Then xUpdatePro("Add", mProduct, mDocTp, wQt, Space(1), wDate, 0, "")
            xLog("ADICIONADO", "ITEM DOCUMENTO CLIENTE", mNumber, mCliCode, mProduct, "", "")
            wDone += 1
        Next
        If wDone = 0 Then MsgBox("Seleccione pelo menos uma encomenda", MsgBoxStyle.Critical) : Exit Sub
        xCalcDocCli(mNumber)
        Get_PcfMov_Items()
        xShowEncs()
    End Sub

    Private Sub TransfereTodosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TransfereTodosToolStripMenuItem.Click
        For row As Integer = 1 To Grid3.Rows.Count - 1
            ' Column 6 holds the outstanding quantity, so every row is moved in full.
            Grid3.SetData(row, 1, True) : Grid3.SetData(row, 7, Grid3.GetData(row, 6))
        Next
        TransfereSeleccionadosToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub btnNewProd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewProd.Click
        Dim mPCFPRO_Novo As New PCFPRO_Novo
        mPCFPRO_Novo.ShowDialog()
    End Sub

    Private Sub btnDoP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDoP.Click
        ' Numbers starting with "ZZ" mark documents still in preparation.
        If Mid(mNumber, 1, 2) = "ZZ" Then
            MsgBox("Documentos temporários não podem ser impressos" + vbCrLf + "(isto é documentos ainda em fase de preparação)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim mFileN As String = mTempFolder + "F0000LBX"
        xCriaLabelsFile(mFileN)
        ' A False result means no label data exists for this document, so nothing is printed.
        If xExtraiLabelsData(mFileN, mNumber) = False Then
            MsgBox("Nada para imprimir numa etiqueta DoP.", MsgBoxStyle.Critical) : Exit Sub
        End If
        ' These report settings are set before the print dialog opens.
        mReport = mPath8 + "CR_PCFLBX.rpt" : mPrtFilter = "" : mSubRep = "" : mChangeSeq = False : mRepName = ""
        Dim m As New CRPrint : m.ShowDialog()
        m.Dispose()
    End Sub

End Class
