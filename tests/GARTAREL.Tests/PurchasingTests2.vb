' Purchasing reports and the modify/delete jobs of GARTAREL, run from its start (login, the navigator group, the list,
' its menu item or key, the dialogs); each test checks the tables, the temp table the report reads and the rows the
' report (Crystal stand-in) exports, or the file written.
Imports GARTAREL

Public Class PurchasingTests2
    Implements IDisposable

    Private Shared Function Text(file As String) As String
        Assert.True(IO.File.Exists(file), String.Join(vbLf, Dialogs.Seen))
        Return IO.File.ReadAllText(file)
    End Function

    Private Shared Sub Supplier()
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A")
    End Sub

    ' A Pagar -> Imprime > Contas a Pagar -> PCF700 (unpaid, to today) -> Imprime: T0000700 holds the open document
    ' (the paid one is left out) and the report exports it.
    <Fact>
    Public Sub Payables_list_report()
        Dim l = Jobs.OpenList(Of PCF770_Lista)("A Pagar")
        Supplier()
        Dim d = Format(Today.AddDays(-40), "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 36.9, "P_DATE", d, "P_VENC_DT", d)
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 2", "P_TOTAL", 50.0, "P_PAID", 50.0, "P_DATE", d, "P_VENC_DT", d, "P_DATE_PAY", d)
        Jobs.Answer(Of PCF700_Lista_CP)(Sub(f) Jobs.Click(f.btnPrint))
        Dim export = ReportExport()
        Jobs.Tool(l.MainMenu07, "miPrtPagar")
        Assert.Equal({"F001", "FORNECEDOR UM", "FT 1", "36,9", "N/Pago", "40"}, Jobs.Records(Lasernet1.mTempFolder & "T0000700", "CONTA", "NOME", "DOCUM", "#VALOR", "SIT", "#ATRAZO").Single().Values.ToArray())
        Assert.Contains("FT 1", Text(export))
    End Sub

    ' Compras -> key I (Imprime) -> the document -> xPrintDoc: F0000FCT/F0000MOV hold the document and its line,
    ' CR_PCF272 exports both.
    <Fact>
    Public Sub Purchase_document_print()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.Click(l.NúmeroToolStripMenuItem1)
        Dim export = ReportExport()
        Jobs.Key(l.Grid1, "I"c)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"F001", "FT 1", "36,9"}, Jobs.Records(Lasernet1.mTempFolder & "F0000FCT", "F_CLIENT", "F_NUMBER", "#F_TOTLIQ").Single().Values.ToArray())
        Assert.Equal({"P001", "3"}, Jobs.Records(Lasernet1.mTempFolder & "F0000MOV", "A_PRODUCT", "#A_QUANT").Single().Values.ToArray())
        Dim t = Text(export)
        Assert.Contains("FT 1", t) : Assert.Contains("PRODUTO UM", t)
    End Sub

    ' Encomendas Forn -> Imprime Encomenda > Português -> the order -> OK: its lines marked printed (I_MAP), F0000ENC
    ' holds the header with its totals, CR_PCFF70 exports it with the order's lines (subreport on PCFEIT).
    <Fact>
    Public Sub Supplier_order_print()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        Jobs.Click(l.miSeqNum)
        Dialogs.Press("OK")
        Dim export = ReportExport()
        Jobs.Click(l.miPrintPor)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"I", "I"}, Jobs.Records(Lasernet1.fPCFEIT, "I_MAP").Select(Function(x) x("I_MAP")).ToArray())
        Assert.Equal({"00000001", "60"}, Jobs.Records(Lasernet1.mTempFolder & "F0000ENC", "E_NUMBER", "#E_TOTAL").Single().Values.ToArray())
        Dim t = Text(export)
        Assert.Contains("ENCª A FORNECEDOR", t) : Assert.Contains("PRODUTO P002", t)
    End Sub

    ' Pagamentos -> Imprime Confirmação de Pagamento > Sem Cheque -> the payment: T0000771 holds it with the supplier's
    ' name, the bank's name and the amount in words; CR_PCF771 exports it.
    <Fact>
    Public Sub Payment_confirmation_print()
        Dim l = Jobs.OpenList(Of PCF780_Lista)("Pagamentos")
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B1", "B_NAME", "BANCO UM", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFPAG, "R_TYPE", "F", "R_ACCOUNT", "F001", "R_NAME", "FORNECEDOR UM", "R_DOCUM", "PG 1", "R_BANK", "B1",
                       "R_METHOD", "P", "R_VALUE", 20.0, "R_ENTRY_DT", Format(Today, "yyyy/MM/dd"))
        Jobs.Click(l.miSeqDoc)
        Dim export = ReportExport()
        Jobs.Click(l.MenuItem2)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Dim r = Jobs.Records(Lasernet1.mTempFolder & "T0000771", "ACCOUNT", "NAME", "BANKNM", "#VALOR", "EXTENSO").Single()
        Assert.Equal({"F001", "FORNECEDOR UM", "BANCO UM", "20"}, r.Values.Take(4).ToArray())
        Assert.NotEqual("", r("EXTENSO"))
        Assert.Contains("PG 1", Text(export))
    End Sub

    ' Encomendas Forn -> Controlo de Encomendas -> PCFF79 (this year) -> Imprime: the order line delivered for client
    ' C001 with no sale of it to that client is listed in T0000F79 and exported.
    <Fact>
    Public Sub Order_control_report()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Dim d = Format(DateSerial(Today.Year, 1, 1), "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "E1", "I_LINHA", "001", "I_SUPPLIER", "F001", "I_PRODUCT", "P001", "I_DESC_1", "PRODUTO UM",
                       "I_QUANT", 4.0, "I_ENTREGUE", 4.0, "I_CLIENT", "C001", "I_DATE", d, "I_STATUS", "C")
        Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "E1", "I_LINHA", "002", "I_SUPPLIER", "F001", "I_PRODUCT", "P002", "I_DESC_1", "PRODUTO DOIS",
                       "I_QUANT", 4.0, "I_ENTREGUE", 4.0, "I_CLIENT", "STOCK", "I_DATE", d, "I_STATUS", "C")
        Jobs.Answer(Of PCFF79_Controlo_de_Encomendas)(Sub(f) Jobs.Click(f.btnPrint))
        Dialogs.Press("OK")
        Dim export = ReportExport()
        Jobs.Tool(l.MainMenu0F, "miControlo")
        Assert.Equal({"C001", "P001", "E1"}, Jobs.Records(Lasernet1.mTempFolder & "T0000F79", "CLIENT", "PRODUCT", "NUMBER").Single().Values.ToArray())
        Assert.Contains("PRODUTO UM", Text(export))
    End Sub

    ' Encomendas Forn -> Encomendas Automaticas is offered to two client companies only (the demo company is told so);
    ' PCFF50 itself: Análise -> a B16 line for the cable product short of its minimum (capacity 100 x 2, 50 in a reel,
    ' shown by a double-click) -> its packs edited to 3 and its Sel ticked (verify step) -> Exporta para Excel (Virtual.xls written, opened in Excel) ->
    ' Imprime (F0000F14, CR_PCFF14) -> Cria Enc -> Confirma: a PCFENC order to supplier 01 with the line's 300 units.
    <Fact>
    Public Sub Generate_supplier_orders()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "01", "F_NAME", "FORNECEDOR FABRICA", "F_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "1001", "P_NAME", "CABO UM", "P_CABO", "S", "P_VEN6E", 10.0)
        Jobs.AddRecord(Lasernet1.fPCFCAP, "C_PRODUCT", "1001", "C_CAP1", 100.0, "C_MIN1", 2.0)
        Jobs.AddRecord(Lasernet1.fPCFBOB, "B_PRODUCT", "1001", "B_BOBINE", "16A", "B_QTY_INI", 50.0)
        Dim reels = ""
        Dialogs.Press("OK")
        Jobs.Click(l.miGera)
        Assert.Contains("Opção disponível apenas para clientes específicos", String.Join(vbLf, Dialogs.Seen))
        Dim xls = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Virtual.xls")
        IO.File.Delete(xls)
        Dim g As New PCFF50_Gera_Encomenda
        Jobs.Answer(Of PCFF50_Gera_Encomenda)(Sub(f)
                                                  Jobs.Click(f.btnAnalise)
                                                  Assert.Equal(2, f.Grid1.Rows.Count)
                                                  f.Grid1.Row = 1
                                                  Jobs.Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                                                  reels = f.sTotArm.Text
                                                  f.Grid1.SetData(1, 14, "3")
                                                  Jobs.Raise(f.Grid1, "OnCellEndEdit", New DataGridViewCellEventArgs(14, 0))
                                                  Jobs.Raise(f.Grid1, "OnCellContentClick", New DataGridViewCellEventArgs(1, 0))
                                                  f.miExport.PerformClick()
                                                  Jobs.Click(f.btnPrint) : Jobs.Click(f.btnPrtOK)
                                                  Jobs.Click(f.btnCriaEnc) : Jobs.Click(f.btnConfirm)
                                                  f.Close()
                                              End Sub)
        Dialogs.Press("OK") : Dialogs.Press("Yes")
        Dim export = ReportExport()
        Dialogs.Press("Yes") : Dialogs.Press("OK")
        g.ShowDialog()
        Assert.True(IO.File.Exists(xls), String.Join(vbLf, Dialogs.Seen))
        Assert.Equal("50", reels)
        IO.File.Delete(xls)
        Assert.Equal({"1001", "B16", "300"}, Jobs.Records(Lasernet1.mTempFolder & "F0000F14", "PRODUTO", "EMBALA", "#QUANT_ENC").Single().Values.ToArray())
        Assert.Contains("CABO UM", Text(export))
        Assert.Equal({"01", "ORD00001", "A", "2760"}, Jobs.Records(Lasernet1.fPCFENC, "E_SUPPLIER", "E_NUMBER", "E_STATUS", "#E_TOTAL").Single().Values.ToArray())
        Assert.Equal({"ORD00001", "1001", "300", "3 bobines de 16"}, Jobs.Records(Lasernet1.fPCFEIT, "I_NUMBER", "I_PRODUCT", "#I_QUANT", "I_DESC_2").Single().Values.ToArray())
    End Sub

    ' A purchase invoice FT 1 of supplier F001 with one line of 3 x P001 at 10.
    Private Shared Sub Invoice()
        Supplier()
        Dim d = Format(Today, "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFENT, "F_CLIENT", "F001", "F_NUMBER", "FT 1", "F_TYPE", "F", "F_CONTA", "F", "F_INV_DT", d, "F_MOEDA", "EUR", "F_CAMBIO", 1.0, "F_STOCK_TP", "S")
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "1", "A_DOC_TP", "F", "A_CLIENT", "F001", "A_NUMBER", "FT 1", "A_LINHA", "001", "A_PRODUCT", "P001",
                       "A_DESC_1", "PRODUTO UM", "A_QUANT", 3.0, "A_UNIT", 10.0, "A_IVA", 23.0, "A_DATE", d, "A_MOEDA", "EUR", "A_CAMBIO", 1.0, "A_CLASS", "B")
    End Sub

    ' The lines of the list's first document (Visualiza Documento > Detalhes), answered by a; the dialogs they open are
    ' answered by those queued in after.
    Private Shared Sub InvoiceLines(l As PCF280_Lista, a As Action(Of PCF220_ListItens), after As Action)
        Jobs.Click(l.NúmeroToolStripMenuItem1)
        Jobs.Answer(Of PCF220_ListItens)(Sub(f)
                                             a(f)
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        after()
        Jobs.Click(l.DetalhesToolStripMenuItem)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ' Compras -> Detalhes -> the line chosen -> its quantity 5 -> Salva: the PCFMOV line holds 5, the product's stock 5.
    <Fact>
    Public Sub Purchase_line_modified()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_STK_QUA", 3.0) ' what the invoice's purchase brought in
        InvoiceLines(l, Sub(f)
                            f.Grid1.Row = 1
                            f.sQuant.Text = "5"
                            Jobs.Click(f.btnConfirm)
                        End Sub, Sub() Dialogs.Press("OK"))
        Assert.True(Dialogs.Seen.Any(Function(x) x.Contains("Item actualizado")), String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"P001", "5"}, Jobs.Records(Lasernet1.fPCFMOV, "A_PRODUCT", "#A_QUANT").Single().Values.ToArray())
        Assert.Equal("5", Jobs.Records(Lasernet1.fPCFPRO, "#P_STK_QUA").Single()("#P_STK_QUA"))
    End Sub

    ' Compras -> Detalhes -> Elimina, the line -> Yes: the PCFMOV line is gone, the document's total and the product's
    ' stock are 0.
    <Fact>
    Public Sub Purchase_line_deleted()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_STK_QUA", 3.0) ' what the invoice's purchase brought in
        InvoiceLines(l, Sub(f)
                            Jobs.Click(f.m1Del)
                            f.Grid1.Row = 1
                            Jobs.Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                        End Sub, Sub() Dialogs.Press("Yes"))
        Assert.True(Jobs.Records(Lasernet1.fPCFMOV, "A_PRODUCT").Count = 0, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal("0", Jobs.Records(Lasernet1.fPCFENT, "#F_TOTLIQ").Single()("#F_TOTLIQ"))
        Assert.Equal("0", Jobs.Records(Lasernet1.fPCFPRO, "#P_STK_QUA").Single()("#P_STK_QUA"))
    End Sub

    ' Compras -> Elimina, the document -> PCF225 -> OK -> Yes: the document, its line and its payables item are gone, its
    ' stock taken out again.
    <Fact>
    Public Sub Purchase_document_deleted()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_STK_QUA", 3.0) ' what the invoice's purchase brought in
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 36.9)
        Jobs.Click(l.NúmeroToolStripMenuItem1)
        Jobs.Answer(Of PCF225_Delete)(Sub(f) Jobs.Click(f.btnOK))
        Dialogs.Press("Yes")
        Jobs.Click(l.EliminaToolStripMenuItem)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(Jobs.Records(Lasernet1.fPCFENT, "F_NUMBER").Count = 0, String.Join(vbLf, Dialogs.Seen))
        Assert.Empty(Jobs.Records(Lasernet1.fPCFMOV, "A_NUMBER"))
        Assert.Empty(Jobs.Records(Lasernet1.fPCFPAY, "P_DOCUM"))
        Assert.Equal("0", Jobs.Records(Lasernet1.fPCFPRO, "#P_STK_QUA").Single()("#P_STK_QUA"))
    End Sub

    ' Compras -> a new invoice of F001 -> its lines (PCF220) -> Grid3's Transfere todos -> Yes to each: both pending
    ' lines of F001's order are received (two PCFMOV lines, both order lines delivered), each with its own product's
    ' weight (P002 is PCFPRO's first record, P001 its second).
    <Fact>
    Public Sub Transfer_all_pending_order_lines()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFENC, "E_NUMBER", "00000001", "E_SUPPLIER", "F001", "E_STATUS", "A", "E_MOEDA", "EUR")
        For Each p In {"P001", "P002"}
            Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "00000001", "I_LINHA", If(p = "P001", "001", "002"), "I_SUPPLIER", "F001", "I_PRODUCT", p, "I_DESC_1", "PRODUTO " & p,
                           "I_QUANT", 4.0, "I_UNIT", 10.0, "I_IVA", 23.0, "I_MOEDA", "EUR", "I_STATUS", "A")
        Next
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P002", "P_NAME", "PRODUTO P002", "P_WEIGHT", 2.0)
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO P001", "P_WEIGHT", 1.0)
        Jobs.Answer(Of PCF211_Novo_Documento)(Sub(f)
                                                  f.sForCode.Text = "F001"
                                                  Jobs.Click(f.btnOK)
                                              End Sub)
        Jobs.Answer(Of PCF210_FctHdr_Add)(Sub(f)
                                              f.sNumber.Text = "FT 3" : f.sPrazo.Text = "30"
                                              Jobs.Click(f.btnOK)
                                          End Sub)
        Dialogs.Press("Yes")
        Jobs.Answer(Of PCF220_ListItens)(Sub(f)
                                             f.TransfereTodosToolStripMenuItem.PerformClick()
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        Dialogs.Press("Yes") : Dialogs.Press("Yes") : Dialogs.Press("Yes")
        Jobs.Click(l.FaturaToolStripMenuItem1)
        Dim mov = Jobs.Records(Lasernet1.fPCFMOV, "A_NUMBER", "A_PRODUCT", "#A_QUANT", "#A_PESO")
        Assert.True(mov.Count = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"FT 3", "P001", "4", "1", "FT 3", "P002", "4", "2"}, mov.OrderBy(Function(x) x("A_PRODUCT")).SelectMany(Function(x) x.Values).ToArray())
        Assert.Equal({"C", "C"}, Jobs.Records(Lasernet1.fPCFEIT, "I_STATUS").Select(Function(x) x("I_STATUS")).ToArray())
    End Sub

    ' A supplier order 00000001 of F001 with lines 001 (4 x P001) and 002 (2 x P002) at 10.
    Private Shared Sub Order()
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFENC, "E_NUMBER", "00000001", "E_SUPPLIER", "F001", "E_NAME", "FORNECEDOR UM", "E_STATUS", "A", "E_MOEDA", "EUR", "E_CAMBIO", 1.0)
        For Each p In {({"001", "P001", 4.0}), ({"002", "P002", 2.0})}
            Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "00000001", "I_LINHA", p(0), "I_SUPPLIER", "F001", "I_PRODUCT", p(1), "I_DESC_1", "PRODUTO " & CStr(p(1)),
                           "I_QUANT", p(2), "I_UNIT", 10.0, "I_MOEDA", "EUR", "I_CAMBIO", 1.0, "I_STATUS", "A")
        Next
    End Sub

    ' The lines of the list's first order (Visualiza Documento > Detalhes), answered by a; the dialogs they open are
    ' answered by those queued in after.
    Private Shared Sub OrderLines(l As PCFF80_Lista, a As Action(Of PCFF23_ListItems), after As Action, Optional row As Integer = 1)
        Jobs.Click(l.miSeqNum)
        Jobs.Answer(Of PCFF23_ListItems)(Sub(f)
                                             a(f)
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        after()
        Jobs.Click(l.miDetails)
        l.Grid1.Row = row
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ' Encomendas Forn -> Detalhes -> key M on line 002 -> PCFF25 -> quantity 5 -> Salva: the line holds 5, the order's
    ' total 90.
    <Fact>
    Public Sub Supplier_order_line_modified()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        OrderLines(l, Sub(f)
                          Jobs.Key(f.Grid1, "M"c)
                          f.Grid1.Row = 2
                          Jobs.Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                      End Sub, Sub() Jobs.Answer(Of PCFF25_ModItem)(Sub(f)
                                                                      f.sQuant.Text = "5"
                                                                      Jobs.Click(f.btnSave)
                                                                  End Sub))
        Assert.Equal({"001", "4", "002", "5"}, Jobs.Records(Lasernet1.fPCFEIT, "I_LINHA", "#I_QUANT").SelectMany(Function(x) x.Values).ToArray())
        Assert.Equal("90", Jobs.Records(Lasernet1.fPCFENC, "#E_TOTAL").Single()("#E_TOTAL"))
    End Sub

    ' Encomendas Forn -> Detalhes -> key E on line 001 -> Yes: only line 002 is left, the order's total 20.
    <Fact>
    Public Sub Supplier_order_line_deleted()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        OrderLines(l, Sub(f)
                          Jobs.Key(f.Grid1, "E"c)
                          f.Grid1.Row = 1
                          Jobs.Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                      End Sub, Sub() Dialogs.Press("Yes"))
        Assert.Equal({"002"}, Jobs.Records(Lasernet1.fPCFEIT, "I_LINHA").Select(Function(x) x("I_LINHA")).ToArray())
        Assert.Equal("20", Jobs.Records(Lasernet1.fPCFENC, "#E_TOTAL").Single()("#E_TOTAL"))
    End Sub

    ' Encomendas Forn -> Detalhes -> the products of family P (Fam) -> P001 and then P002 dragged to the order's lines, Yes
    ' to each: two new lines numbered on from the order's last one, 004 and 006.
    <Fact>
    Public Sub Products_dragged_to_a_supplier_order()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        For Each p In {"P001", "P002"}
            Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", p, "P_NAME", "PRODUTO " & p, "P_VEN1E", 10.0, "P_IVA", 23.0)
        Next
        OrderLines(l, Sub(f)
                          f.sProduct.Text = "P"
                          Jobs.Click(f.btnFam)
                          For Each r In {0, 1}
                              f.Grid2.ActiveRow = f.Grid2.Rows(r)
                              Jobs.Raise(f.Grid1, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
                              Jobs.Raise(f.Grid1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                          Next
                      End Sub, Sub()
                                   Dialogs.Press("Yes") : Dialogs.Press("Yes")
                               End Sub)
        Dim lines = Jobs.Records(Lasernet1.fPCFEIT, "I_LINHA", "I_PRODUCT").Skip(2).Select(Function(x) x("I_LINHA") & "/" & x("I_PRODUCT")).ToArray()
        Assert.True(lines.Length = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"004/P001", "006/P002"}, lines)
    End Sub

    ' Encomendas Forn -> Detalhes of a new order 00000002 -> Copia > Encomenda -> PCFF28 (00000001) -> Yes: the two
    ' lines of 00000001 copied to 00000002, open, numbered 001-002.
    <Fact>
    Public Sub Supplier_order_copied()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        Jobs.AddRecord(Lasernet1.fPCFENC, "E_NUMBER", "00000002", "E_SUPPLIER", "F001", "E_STATUS", "A", "E_MOEDA", "EUR", "E_CAMBIO", 1.0)
        OrderLines(l, Sub(f) f.miCopiaEnc.PerformClick(),
                   Sub()
                       Jobs.Answer(Of PCFF28_Copia)(Sub(f)
                                                        f.sFromNum.Text = "00000001"
                                                        Jobs.Click(f.btnOK)
                                                    End Sub)
                       Dialogs.Press("Yes") : Dialogs.Press("OK")
                   End Sub, 2)
        Dim copy = Jobs.Records(Lasernet1.fPCFEIT, "I_NUMBER", "I_LINHA", "I_PRODUCT", "I_STATUS").Where(Function(x) x("I_NUMBER") = "00000002").ToList()
        Assert.True(copy.Count = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"001", "P001", "A", "002", "P002", "A"}, copy.SelectMany(Function(x) x.Values.Skip(1)).ToArray())
        Assert.Equal("60", Jobs.Records(Lasernet1.fPCFENC, "E_NUMBER", "#E_TOTAL").Single(Function(x) x("E_NUMBER") = "00000002")("#E_TOTAL"))
    End Sub

    ' Encomendas Forn -> Visualiza Documento > Cabeçalho -> PCFF22 -> Itens: PCFF23 opens on the same order's lines.
    <Fact>
    Public Sub Order_header_to_its_lines()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        Dim rows = 0, title = ""
        Jobs.Click(l.miSeqNum)
        Jobs.Answer(Of PCFF22_EncHdr_Mod)(Sub(f) Jobs.Click(f.btnItems))
        Jobs.Answer(Of PCFF23_ListItems)(Sub(f)
                                             rows = f.Grid1.Rows.Count - 1 : title = f.NicePanel2.HeaderText
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        Jobs.Click(l.miHeader)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(rows = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("00000001", title)
    End Sub

    ' Encomendas Forn -> Cabeçalho of order E1 (a number shorter than the field) -> PCFF22: its two lines are listed and
    ' the order keeps its total of 60.
    <Fact>
    Public Sub Order_header_of_a_short_number()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFENC, "E_NUMBER", "E1", "E_SUPPLIER", "F001", "E_STATUS", "A", "E_MOEDA", "EUR", "E_CAMBIO", 1.0, "E_TOTAL", 60.0)
        For Each p In {({"001", "P001", 4.0}), ({"002", "P002", 2.0})}
            Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "E1", "I_LINHA", p(0), "I_SUPPLIER", "F001", "I_PRODUCT", p(1), "I_QUANT", p(2), "I_UNIT", 10.0,
                           "I_MOEDA", "EUR", "I_CAMBIO", 1.0, "I_STATUS", "A")
        Next
        Dim rows = -1
        Jobs.Click(l.miSeqNum)
        Jobs.Answer(Of PCFF22_EncHdr_Mod)(Sub(f)
                                              rows = f.Grid2.Rows.Count
                                              Jobs.Click(f.btnReturn)
                                          End Sub)
        Jobs.Click(l.miHeader)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(rows = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal("60", Jobs.Records(Lasernet1.fPCFENC, "#E_TOTAL").Single()("#E_TOTAL"))
    End Sub

    ' Encomendas Forn -> Detalhes -> Adiciona -> PCFF24 (P001, its own delivery date) -> Salva: the new line keeps the
    ' date typed and the order's reference number (E_ENCNUM).
    <Fact>
    Public Sub Supplier_order_line_with_its_delivery_date()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0, "P_IVA", 23.0)
        Dim d = Format(Today, "yyyyMMdd")
        Jobs.AddRecord(Lasernet1.fPCFENC, "E_NUMBER", "00000001", "E_SUPPLIER", "F001", "E_STATUS", "A", "E_MOEDA", "EUR", "E_CAMBIO", 1.0,
                       "E_DATE", d, "E_PREVISTA", d, "E_ENCNUM", "REF7")
        Dim due = DateSerial(Today.Year + 1, 1, 15)
        OrderLines(l, Sub(f) Jobs.Click(f.btnAdd),
                   Sub() Jobs.Answer(Of PCFF24_AddItem)(Sub(a)
                                                            a.sProduct.Text = "P001"
                                                            Jobs.Click(a.btnFam)
                                                            Jobs.Raise(a.Grid1, "OnDoubleClick", EventArgs.Empty)
                                                            a.sQuant.Text = "2" : a.sPrevista.Text = Format(due, "dd/MM/yyyy")
                                                            Jobs.Click(a.btnSave)
                                                        End Sub))
        Dim eit = Jobs.Records(Lasernet1.fPCFEIT, "I_PRODUCT", "I_PREVISTA", "I_ENCNUM")
        Assert.True(eit.Count = 1, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"P001", Format(due, "yyyyMMdd"), "REF7"}, eit(0).Values.ToArray())
    End Sub

    ' Encomendas Forn -> Muda Fornecedor -> PCFF26 -> code F009 typed, no such supplier -> OK: told so, and after Desiste
    ' the order and its lines still belong to F001 under its name.
    <Fact>
    Public Sub Supplier_order_not_moved_to_an_unknown_supplier()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        Jobs.Click(l.miSeqNum)
        Jobs.Answer(Of PCFF26_Muda_Supplier)(Sub(f)
                                                 f.sForCode.Text = "F009"
                                                 Jobs.Click(f.btnOK)
                                                 Jobs.Click(f.btnCancel)
                                             End Sub)
        Dialogs.Press("OK")
        Jobs.Click(l.miMudaNum)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Contains("Fornecedor não encontrado", String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"F001", "FORNECEDOR UM"}, Jobs.Records(Lasernet1.fPCFENC, "E_SUPPLIER", "E_NAME").Single().Values.ToArray())
        Assert.Equal({"F001", "F001"}, Jobs.Records(Lasernet1.fPCFEIT, "I_SUPPLIER").Select(Function(x) x("I_SUPPLIER")).ToArray())
    End Sub

    ' A payment PG 1 of 20 to F001 from bank B1 (its PCFCBA movement) paid on an invoice of 36,9.
    Private Shared Sub Payment()
        Supplier()
        Dim d = Format(Today, "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B1", "B_NAME", "BANCO UM", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 36.9, "P_PAID", 20.0)
        Jobs.AddRecord(Lasernet1.fPCFPAG, "R_TYPE", "F", "R_ACCOUNT", "F001", "R_NAME", "FORNECEDOR UM", "R_DOCUM", "PG 1", "R_BANK", "B1",
                       "R_METHOD", "P", "R_VALUE", 20.0, "R_ENTRY_DT", d)
        Jobs.AddRecord(Lasernet1.fPCFCBA, "C_BANK", "B1", "C_TYPE", "C", "C_CHEQUE", "PG 1", "C_PAYEE", "F001", "C_AMOUNT", 20.0, "C_ENTRY_DT", d)
    End Sub

    ' Pagamentos: the payment's row shows each field under its own header (the supplier's code under Fornecedor, the
    ' name under Nome).
    <Fact>
    Public Sub Payments_list_shows_each_field_under_its_header()
        Dim l = Jobs.OpenList(Of PCF780_Lista)("Pagamentos")
        Payment()
        Jobs.Click(l.miSeqDoc)
        Dim g = l.Grid1
        Dim cells = Enumerable.Range(1, g.Cols.Count - 1).Where(Function(c) g.Cols(c).Visible).Select(Function(c) g.Cols(c).Caption & "=" & Trim(CStr(g.GetData(1, c)))).ToArray()
        Assert.Equal({"Conta=F", "Método=P", "Fornecedor=F001", "Data=" & Today.ToShortDateString(), "Documento=PG 1", "Nome=FORNECEDOR UM", "Valor=20", "Referência="}, cells)
    End Sub

    ' Pagamentos -> key M, the payment -> PCF782 -> value 30 -> Salva: the payment is 30, the invoice paid 30, the bank
    ' movement 30.
    <Fact>
    Public Sub Payment_modified()
        Dim l = Jobs.OpenList(Of PCF780_Lista)("Pagamentos")
        Payment()
        Jobs.Click(l.miSeqDoc)
        Jobs.Answer(Of PCF782_Mod_Pagamento)(Sub(f)
                                                 f.sValue.Text = "30"
                                                 Jobs.Click(f.btnSave)
                                             End Sub)
        Jobs.Key(l.Grid1, "M"c)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("30", Jobs.Records(Lasernet1.fPCFPAG, "#R_VALUE").Single()("#R_VALUE"))
        Assert.Equal("30", Jobs.Records(Lasernet1.fPCFPAY, "#P_PAID").Single()("#P_PAID"))
        Assert.Equal({"B1", "PG 1", "30"}, Jobs.Records(Lasernet1.fPCFCBA, "C_BANK", "C_CHEQUE", "#C_AMOUNT").Single().Values.ToArray())
    End Sub

    ' Pagamentos -> key E, the payment -> PCF783 -> OK -> Yes: the payment and its bank movement are gone and the
    ' invoice is open again (paid 0).
    <Fact>
    Public Sub Payment_deleted()
        Dim l = Jobs.OpenList(Of PCF780_Lista)("Pagamentos")
        Payment()
        Jobs.Click(l.miSeqDoc)
        Jobs.Answer(Of PCF783_Delete_Pagamento)(Sub(f) Jobs.Click(f.btnOK))
        Dialogs.Press("Yes") : Dialogs.Press("OK")
        Jobs.Key(l.Grid1, "E"c)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(Jobs.Records(Lasernet1.fPCFPAG, "R_DOCUM").Count = 0, String.Join(vbLf, Dialogs.Seen))
        Assert.Empty(Jobs.Records(Lasernet1.fPCFCBA, "C_CHEQUE"))
        Assert.Equal("0", Jobs.Records(Lasernet1.fPCFPAY, "#P_PAID").Single()("#P_PAID"))
    End Sub

    ' A Pagar -> key M, the invoice -> PCF722 -> value 40, discount 2 -> Salva: the PCFPAY item holds them.
    <Fact>
    Public Sub Payables_item_modified()
        Dim l = Jobs.OpenList(Of PCF770_Lista)("A Pagar")
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 36.9, "P_DATE", Format(Today, "yyyy/MM/dd"))
        Jobs.Click(l.miSeqDoc)
        Jobs.Answer(Of PCF722_Mod_Item)(Sub(f)
                                            f.sValue.Text = "40" : f.sDesc.Text = "2"
                                            Jobs.Click(f.btnSave)
                                        End Sub)
        Jobs.Key(l.Grid1, "M"c)
        l.Grid1.Row = 1
        Jobs.Key(l.Grid1, ChrW(13))
        Assert.Equal({"FT 1", "40", "2"}, Jobs.Records(Lasernet1.fPCFPAY, "P_DOCUM", "#P_TOTAL", "#P_DISCOUNT").Single().Values.ToArray())
    End Sub

    ' A Pagar -> key E, the invoice -> PCF723 -> OK -> Yes: the PCFPAY item is gone.
    <Fact>
    Public Sub Payables_item_deleted()
        Dim l = Jobs.OpenList(Of PCF770_Lista)("A Pagar")
        Supplier()
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 36.9, "P_DATE", Format(Today, "yyyy/MM/dd"))
        Jobs.Click(l.miSeqDoc)
        Jobs.Answer(Of PCF723_Del_Item)(Sub(f) Jobs.Click(f.btnOK))
        Dialogs.Press("Yes") : Dialogs.Press("OK")
        Jobs.Key(l.Grid1, "E"c)
        l.Grid1.Row = 1
        Jobs.Key(l.Grid1, ChrW(13))
        Assert.True(Jobs.Records(Lasernet1.fPCFPAY, "P_DOCUM").Count = 0, String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("Documento eliminado!", String.Join(vbLf, Dialogs.Seen))
    End Sub

    ' Encomendas Forn -> Cabeçalho -> PCFF22 -> Imprime -> OK: the order's lines marked printed and CR_PCFF70 exports
    ' the order with its lines.
    <Fact>
    Public Sub Order_header_print()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Order()
        Jobs.Click(l.miSeqNum)
        Jobs.Answer(Of PCFF22_EncHdr_Mod)(Sub(f)
                                              Jobs.Click(f.btnPrint) : Jobs.Click(f.btnOK)
                                              Jobs.Click(f.btnReturn)
                                          End Sub)
        Dialogs.Press("OK")
        Dim export = ReportExport()
        Jobs.Click(l.miHeader)
        l.Grid1.Row = 1
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"I", "I"}, Jobs.Records(Lasernet1.fPCFEIT, "I_MAP").Select(Function(x) x("I_MAP")).ToArray())
        Dim t = Text(export)
        Assert.Contains("00000001", t) : Assert.Contains("PRODUTO P002", t)
    End Sub

    ' Compras -> Imprime > Lista de Documentos -> PCFMAP_250 (this year) -> Imprime: T0000250 holds the invoice, CR_PCF250
    ' exports it.
    <Fact>
    Public Sub Purchase_documents_list()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.Answer(Of PCFMAP_250_Documentos_Fornecedor)(Sub(f) Jobs.Click(f.btnPrint))
        Dim export = ReportExport()
        Jobs.Tool(l.MainMenu02, "miPrtDocs")
        Assert.Equal({"F001", "FT 1", "F"}, Jobs.Records(Lasernet1.mTempFolder & "T0000250", "FORN", "NUMERO", "TIPO").Single().Values.ToArray())
        Assert.Contains("FT 1", Text(export))
    End Sub

    ' Compras -> Imprime > Compras por Produto (valores) -> PCFMAP_290 (this year) -> Imprime: T0000290 holds the
    ' invoice's line with its class, CR_PCF290 exports it.
    <Fact>
    Public Sub Purchases_by_product_list()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.Answer(Of PCFMAP_290_Compras_Produtos)(Sub(f) Jobs.Click(f.btnPrint))
        Dim export = ReportExport()
        Jobs.Tool(l.MainMenu02, "miPrtCompras1")
        Assert.Equal({"P001", "FT 1", "3", "B"}, Jobs.Records(Lasernet1.mTempFolder & "T0000290", "PRODUTO", "NUMERO", "#QUANT", "CLASSE").Single().Values.ToArray())
        Assert.Contains("PRODUTO UM", Text(export))
    End Sub

    ' Compras -> Imprime > Lista de Documentos, then Compras por Produto, each with the period ending yesterday: the
    ' invoice of today is in neither T0000250 nor T0000290.
    <Fact>
    Public Sub Purchase_lists_leave_out_a_document_after_the_period()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Invoice()
        Jobs.Answer(Of PCFMAP_250_Documentos_Fornecedor)(Sub(f)
                                                             f.sDateTo.Value = Today.AddDays(-1)
                                                             Jobs.Click(f.btnPrint)
                                                         End Sub)
        Jobs.Tool(l.MainMenu02, "miPrtDocs")
        Jobs.Answer(Of PCFMAP_290_Compras_Produtos)(Sub(f)
                                                        f.sDateTo.Value = Today.AddDays(-1)
                                                        Jobs.Click(f.btnPrint)
                                                    End Sub)
        Jobs.Tool(l.MainMenu02, "miPrtCompras1")
        Assert.Empty(Jobs.Records(Lasernet1.mTempFolder & "T0000250", "NUMERO"))
        Assert.Empty(Jobs.Records(Lasernet1.mTempFolder & "T0000290", "NUMERO"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
