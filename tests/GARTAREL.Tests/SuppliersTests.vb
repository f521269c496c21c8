' Suppliers (PCFFOR and its screens) from GARTAREL's start: login, Compras, toolbar "Forn"; a toolbar tool or a
' ContextMenuStrip1 item ("Menu") arms the list, a double click on the supplier opens the screen; the tables, the
' rows a screen shows, a print's temp table and report export after.
Imports GARTAREL

Public Class SuppliersTests
    Implements IDisposable

    ' Compras with supplier F001 (address, active) in PCFFOR; the supplier list is opened later by Suppliers.
    Private Shared Function Start() As PCF280_Lista
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A", "F_ADDR_1", "RUA UM",
                       "F_CITY", "LISBOA", "F_COUNTRY", "PORTUGAL")
        Return l
    End Function

    ' Toolbar "Forn" of the purchases list opens the supplier list; the job runs in it, then Retorna.
    Private Shared Sub Suppliers(l As PCF280_Lista, job As Action(Of PCFFOR))
        Dim err As Exception = Nothing
        Jobs.Answer(Of PCFFOR)(Sub(f)
                                   Try
                                       ' no window manager maximizes the list under Xvfb (its first page comes with that resize): Limpa shows it
                                       Jobs.Click(f.btnLimpa)
                                       Assert.True(Jobs.Until(Function() f.Grid2.Rows.Count > 1), "no supplier shown")
                                       job(f)
                                   Catch ex As Exception
                                       err = ex
                                   End Try
                                   Jobs.Tool(f.Toolbar1, "Retorna")
                               End Sub)
        Jobs.Tool(l.Toolbar1, "Forn")
        If err IsNot Nothing Then Throw New Exception(String.Join(vbLf, Dialogs.Seen), err)
    End Sub

    ' Arms the list (a tool or menu item), double-clicks the first supplier and answers the screen T it opens.
    Private Shared Sub OnSupplier(Of T As Form)(f As PCFFOR, arm As Action, answer As Action(Of T))
        Jobs.Answer(Of T)(Sub(s)
                              answer(s)
                              If Not s.IsDisposed Then s.Close()
                          End Sub)
        arm()
        f.Grid2.Row = 1
        Jobs.Raise(f.Grid2, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Private Shared Function Cells(rows As IEnumerable(Of Object), ParamArray cols() As String) As String()
        Return rows.Select(Function(r) String.Join("/", cols.Select(Function(c) Trim(CStr(r.Cells(c).Value))))).ToArray()
    End Function

    ' Menu > Visualiza (ContextMenuStrip1), double click: the supplier's card; Edita, a new name and city, the header's
    ' contact and contact 1's phone (fields they share), Salva: PCFFOR changed.
    <Fact>
    Public Sub Supplier_card_modified()
        Dim l = Start()
        Suppliers(l, Sub(f) OnSupplier(Of PCFFOR_Ficha_Fornecedor)(f, Sub() Jobs.Click(f.VisualizaToolStripMenuItem),
                                                                     Sub(c)
                                                                         Jobs.Click(c.btnEdita)
                                                                         c.sFornNm.Text = "FORNECEDOR NOVO" : c.sCity.Text = "PORTO"
                                                                         c.sContact.Text = "RUI" : c.sPhone1.Text = "210000000"
                                                                         Jobs.Click(c.btnSave)
                                                                     End Sub))
        Assert.Equal({"F001", "FORNECEDOR NOVO", "PORTO", "A", "RUI", "210000000"},
                     Jobs.Records(Lasernet1.fPCFFOR, "F_SUPPLIER", "F_NAME", "F_CITY", "F_STATUS", "F_CONTACT", "F_PHONE1").Single().Values.ToArray())
    End Sub

    ' The card, Edita with the name emptied, Salva: the card says the name is missing and PCFFOR keeps the supplier.
    <Fact>
    Public Sub Supplier_card_not_saved_without_a_name()
        Dim l = Start()
        Suppliers(l, Sub(f) OnSupplier(Of PCFFOR_Ficha_Fornecedor)(f, Sub() Jobs.Click(f.VisualizaToolStripMenuItem),
                                                                     Sub(c)
                                                                         Jobs.Click(c.btnEdita)
                                                                         c.sFornNm.Text = "" : c.sCity.Text = "PORTO"
                                                                         Jobs.Click(c.btnSave)
                                                                     End Sub))
        Assert.Contains(Dialogs.Seen, Function(m) m.Contains("Nome do Cliente tem de ser entrado"))
        Assert.Equal({"F001", "FORNECEDOR UM", "LISBOA"}, Jobs.Records(Lasernet1.fPCFFOR, "F_SUPPLIER", "F_NAME", "F_CITY").Single().Values.ToArray())
    End Sub

    ' Order by tax number (Contribuinte), with sixty suppliers whose numbers fall as their codes rise: Pg Dn shows the
    ' next page of that order, Pg Up the first again; the scroll bar's thumb dragged to the end, its tip names the last
    ' supplier in that order and the list shows it from there.
    <Fact>
    Public Sub Supplier_list_paged_and_scrolled_in_tax_number_order()
        Dim l = Start()
        For i = 0 To 59
            Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F" & (100 + i), "F_NAME", "FORNECEDOR " & (100 + i), "F_STATUS", "A", "F_SIN", CStr(999999999 - i))
        Next
        Dim bySin = {"F001"}.Concat(Enumerable.Range(0, 60).Select(Function(i) "F" & (159 - i))).ToArray()
        Dim paged = "", back = "", rows = 0, tip = "", last = ""
        Suppliers(l, Sub(f)
                         Jobs.Click(f.rbSin)
                         rows = f.Grid2.Rows.Count - 1
                         Jobs.Tool(f.Toolbar1, "Pg Dn")
                         paged = Trim(CStr(f.Grid2(1, 3)))
                         Jobs.Tool(f.Toolbar1, "Pg Up")
                         back = Trim(CStr(f.Grid2(1, 3)))
                         Jobs.Raise(f.VScroll1, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 91))
                         Jobs.Raise(f.VScroll1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                         tip = f.ToolTip1.GetToolTip(f.VScroll1)
                         last = Trim(CStr(f.Grid2(1, 3)))
                     End Sub)
        Assert.True(rows > 1 And rows < 60, rows & " " & String.Join(vbLf, Dialogs.Seen))
        Assert.Equal(bySin(rows), paged)
        Assert.Equal("F001", back)
        Assert.Equal({"999999999", "FORNECEDOR 100"}, tip.Split({vbCrLf}, StringSplitOptions.None).Select(Function(x) Trim(x)).ToArray())
        Assert.Equal("F100", last)
    End Sub

    ' Transacções shows a line priced with VAT included (A_IVA_TP "-", 23%) at its net value; Faturas shows a credit
    ' note's net and VAT negative, as its total.
    <Fact>
    Public Sub Supplier_amounts_net_of_VAT()
        Dim l = Start()
        Dim d = Format(Today, "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "1", "A_DOC_TP", "F", "A_CLIENT", "F001", "A_NUMBER", "FT 1", "A_PRODUCT", "P001", "A_DATE", d,
                       "A_QUANT", 3.0, "A_UNIT", 12.3, "A_IVA", 23.0, "A_IVA_TP", "-")
        Jobs.AddRecord(Lasernet1.fPCFENT, "F_CLIENT", "F001", "F_TYPE", "C", "F_NUMBER", "NC 1", "F_STATUS", "A", "F_INV_DT", d, "F_TOTLIQ", 24.6, "F_IVA", 4.6)
        Dim lines As String() = Nothing, docs As String() = Nothing
        Suppliers(l, Sub(f)
                         OnSupplier(Of PCFFOR_Transacções)(f, Sub() Jobs.Tool(f.Toolbar1, "Transacções"),
                                                           Sub(s) lines = Cells(s.UltraGrid1.Rows.Cast(Of Object), "Numero", "Valor"))
                         OnSupplier(Of PCFFOR_Faturas)(f, Sub() Jobs.Tool(f.Toolbar1, "Faturas"),
                                                       Sub(s) docs = Cells(s.UltraGrid1.Rows.Cast(Of Object), "Numero", "Liquido", "IVA", "Valor"))
                     End Sub)
        Assert.Equal({"FT 1/30,00"}, lines)
        Assert.Equal({"NC 1/-20,00/-4,60/-24,60"}, docs)
    End Sub

    ' Toolbar Faturas, double click: PCFFOR_Faturas lists the supplier's documents, a credit note as a negative value.
    <Fact>
    Public Sub Supplier_invoices()
        Dim l = Start()
        Dim d = Format(Today, "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFENT, "F_CLIENT", "F001", "F_TYPE", "F", "F_NUMBER", "FT 1", "F_STATUS", "A", "F_INV_DT", d, "F_TOTLIQ", 123.0, "F_IVA", 23.0)
        Jobs.AddRecord(Lasernet1.fPCFENT, "F_CLIENT", "F001", "F_TYPE", "C", "F_NUMBER", "NC 1", "F_STATUS", "C", "F_INV_DT", d, "F_TOTLIQ", 24.6, "F_IVA", 4.6)
        Jobs.AddRecord(Lasernet1.fPCFENT, "F_CLIENT", "F002", "F_TYPE", "F", "F_NUMBER", "FT 9", "F_STATUS", "A", "F_INV_DT", d, "F_TOTLIQ", 9.0)
        Dim shown As String() = Nothing
        Suppliers(l, Sub(f) OnSupplier(Of PCFFOR_Faturas)(f, Sub() Jobs.Tool(f.Toolbar1, "Faturas"),
                                                            Sub(s) shown = Cells(s.UltraGrid1.Rows.Cast(Of Object), "Tipo", "Numero", "Valor")))
        Assert.Equal({"F/FT 1/123,00", "C/NC 1/-24,60"}, shown.OrderBy(Function(x) x.Length).ToArray())
    End Sub

    ' Toolbar Transacções, double click: PCFFOR_Transacções lists the supplier's purchase lines (PCFMOV type 1).
    <Fact>
    Public Sub Supplier_transactions()
        Dim l = Start()
        Dim d = Format(Today, "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "1", "A_DOC_TP", "F", "A_CLIENT", "F001", "A_NUMBER", "FT 1", "A_PRODUCT", "P001", "A_DATE", d, "A_QUANT", 3.0, "A_UNIT", 10.0)
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_CLIENT", "F001", "A_NUMBER", "V 1", "A_PRODUCT", "P001", "A_DATE", d, "A_QUANT", 1.0, "A_UNIT", 20.0)
        Dim shown As String() = Nothing
        Suppliers(l, Sub(f) OnSupplier(Of PCFFOR_Transacções)(f, Sub() Jobs.Tool(f.Toolbar1, "Transacções"),
                                                                Sub(s) shown = Cells(s.UltraGrid1.Rows.Cast(Of Object), "Numero", "Product", "Quant")))
        Assert.Equal(1, shown.Length)
        Assert.StartsWith("FT 1/P001/3", shown(0))
    End Sub

    ' Menu > Encomendas, double click: PCFFOR_Encomendas lists the open order line; Imprime builds T0000L33 from the
    ' supplier's pending lines (a delivered one left out) and the report exports it.
    <Fact>
    Public Sub Supplier_orders_and_their_print()
        Dim l = Start()
        Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "E1", "I_LINHA", "001", "I_SUPPLIER", "F001", "I_PRODUCT", "P001", "I_DESC_1", "PRODUTO UM",
                       "I_QUANT", 4.0, "I_UNIT", 10.0, "I_STATUS", "A", "I_DATE", Format(Today, "yyyy/MM/dd"), "I_PREVISTA", Format(Today, "yyyy/MM/dd"))
        Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "E0", "I_LINHA", "001", "I_SUPPLIER", "F001", "I_PRODUCT", "P002", "I_DESC_1", "PRODUTO DOIS",
                       "I_QUANT", 2.0, "I_ENTREGUE", 2.0, "I_UNIT", 5.0, "I_STATUS", "C", "I_DATE", Format(Today, "yyyy/MM/dd"), "I_PREVISTA", Format(Today, "yyyy/MM/dd"))
        Dim shown As String() = Nothing, export = ""
        Suppliers(l, Sub(f) OnSupplier(Of PCFFOR_Encomendas)(f, Sub() Jobs.Click(f.EncomendasToolStripMenuItem),
                                                               Sub(s)
                                                                   shown = Cells(s.UltraGrid1.Rows.Cast(Of Object), "EncNum", "Product", "QuantEnc")
                                                                   export = ReportExport()
                                                                   Jobs.Click(s.btnPrint)
                                                               End Sub))
        Assert.Equal({"E1/P001/4"}, shown)
        Assert.Equal({"E1/P001/4"}, Jobs.Records(Lasernet1.mTempFolder & "T0000L33", "NUMERO", "PRODUTO", "#FALTA").Select(Function(r) String.Join("/", r.Values)).ToArray())
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("PRODUTO UM", File.ReadAllText(export))
    End Sub

    ' Menu > Situação (Conta Corrente), double click: PCFFOR_Conta_Corrente shows the invoice and the payment with the balance.
    <Fact>
    Public Sub Supplier_current_account()
        Dim l = Start()
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 123.0, "P_DATE", Format(Today.AddDays(-1), "yyyy/MM/dd"))
        Jobs.AddRecord(Lasernet1.fPCFPAG, "R_TYPE", "F", "R_ACCOUNT", "F001", "R_DOCUM", "PG 1", "R_VALUE", 100.0, "R_ENTRY_DT", Format(Today, "yyyy/MM/dd"))
        Dim shown As String() = Nothing
        Suppliers(l, Sub(f) OnSupplier(Of PCFFOR_Conta_Corrente)(f, Sub() Jobs.Click(f.SituaçãoContaCorrenteToolStripMenuItem),
                                                                   Sub(s) shown = Cells(s.Grid1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow), "Documento", "Saldo")))
        Assert.Equal({"FT 1/123,00", "PG 1/23,00"}, shown)
    End Sub

    ' Menu > Actividades (CRM), double click: NORVALIA_Activities_List shows F001's activity, not that of the customer at
    ' F001's record number in NORVALIA.
    <Fact>
    Public Sub Supplier_activities()
        Dim l = Start()
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C001", "C_NAME", "CLIENTE UM", "C_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", "F001", "K_NUMBER", "ACT00001", "K_ASSUNTO", "Do fornecedor", "K_ENTRY_DT", "2026/01/10")
        Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", "C001", "K_NUMBER", "ACT00002", "K_ASSUNTO", "Do cliente", "K_ENTRY_DT", "2026/01/10")
        Dim shown As String() = Nothing
        Suppliers(l, Sub(f) OnSupplier(Of NORVALIA_Activities_List)(f, Sub() Jobs.Click(f.ActividadesCRMToolStripMenuItem),
                                                                      Sub(a) shown = Cells(a.Grid1.Rows.Cast(Of Object), "Ident")))
        Assert.Equal({"ACT00001"}, shown)
    End Sub

    ' Main menu "Etiquetas para mailings" -> PCFFOR_Labels -> Imprime: T0000LBL holds the active suppliers with an
    ' address; the labels report exports them.
    <Fact>
    Public Sub Supplier_mailing_labels()
        Dim l = Start()
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F002", "F_NAME", "FORNECEDOR PARADO", "F_STATUS", "X", "F_ADDR_1", "RUA DOIS")
        Dim export = ""
        Suppliers(l, Sub(f)
                         Jobs.Answer(Of PCFFOR_Labels)(Sub(s) Jobs.Click(s.btnPrint))
                         Dialogs.Press("OK")
                         export = ReportExport()
                         Jobs.Tool(f.MainMenu01, "Etiquetas para mailings")
                     End Sub)
        Assert.Equal({"F001/FORNECEDOR UM/LISBOA"}, Jobs.Records(Lasernet1.mTempFolder & "T0000LBL", "CODE", "NOME", "CITY").Select(Function(r) String.Join("/", r.Values)).ToArray())
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("RUA UM", File.ReadAllText(export))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
