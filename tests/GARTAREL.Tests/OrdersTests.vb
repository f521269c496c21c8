' Customer orders (Encomendas Cli, PCFL80_Lista), from the login and the navigator: the context menu's
' Sequência → Cliente / Encomenda items each set their own order of the list; a new order (key A: PCFL11 → pcfL21
' → PCFL23, A → PCFL24 line) whose header total comes from its lines (xCalcEncCli), a line modified (PCFL25), the
' header viewed (PCFL22), totals (T → PCFL86), printing (I → CR_PCFL70), the order and order-line lists (PCFL32S,
' PCFMAP_L33) and the deliverable lines (PCFL81 → PCFL34 → PCFL82 warehouse request).
Imports GARTAREL
Imports Xunit

Public Class OrdersTests
    Implements IDisposable
    Private ReadOnly S As New SalesStart("Encomendas Cli")
    Private ReadOnly FL80 As PCFL80_Lista

    Public Sub New()
        Assert.True(Jobs.Until(Function() Lasernet1.FL80 IsNot Nothing AndAlso Lasernet1.FL80.Visible), String.Join("; ", Dialogs.Seen))
        FL80 = Lasernet1.FL80
    End Sub

    <Fact>
    Public Sub Sequence_items_set_client_and_number_order()
        FL80.mxSeqCli.PerformClick()
        Assert.Equal(3, CInt(Lasernet1.mSeq))
        FL80.mxSeqNum.PerformClick()
        Assert.Equal(2, CInt(Lasernet1.mSeq))
    End Sub

    ' Sequência → Cliente, then the scroll bar dragged to its end: it lands on the last order in client order (its
    ' tooltip names that client), not on the latest by date.
    <Fact>
    Public Sub Scroll_in_client_order_lands_on_the_last_client()
        Jobs.AddRecord(Lasernet1.fPCFECL, "E_NUMBER", "00000901", "E_CLIENT", "ZZZ", "E_NAME", "ULTIMO", "E_DATE", "2026/01/01", "E_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFECL, "E_NUMBER", "00000902", "E_CLIENT", "AAA", "E_NAME", "PRIMEIRO", "E_DATE", "2026/12/31", "E_STATUS", "A")
        FL80.mxSeqCli.PerformClick()
        Jobs.Raise(FL80.VScroll1, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 91))
        Assert.Equal("ZZZ", Trim(FL80.ToolTip1.GetToolTip(FL80.VScroll1).Split({vbCrLf}, StringSplitOptions.None)(0)))
    End Sub

    ' A, the customer, OK on the header, then A on the lines: the line opens with its product field free, the product's
    ' code and Enter fill the line, 3 units saved; the order's E_TOTAL is the line's 30 plus 23% VAT.
    <Fact>
    Public Sub New_order_with_a_line()
        Dim free = False
        NewOrderLine(Sub(l24)
                         free = l24.sProduct.Enabled AndAlso Not l24.sProduct.Locked
                         l24.sProduct.Text = SalesStart.Prod
                         SalesStart.Key(l24.sProduct, Keys.Return)
                         l24.sQuant.Text = "3"
                         l24.btnSave.PerformClick()
                     End Sub)
        Dim hdr = SalesStart.Rows(Lasernet1.fPCFECL, "E_NUMBER", "E_CLIENT", "E_TOTAL").Single()
        Dim line = SalesStart.Rows(Lasernet1.fPCFICL, "I_NUMBER", "I_PRODUCT", "I_QUANT", "I_UNIT").Single()
        Assert.True(hdr("E_CLIENT") = SalesStart.Cli, String.Join("; ", Dialogs.Seen))
        Assert.True(free, String.Join("; ", Dialogs.Seen))
        Assert.Equal({hdr("E_NUMBER"), SalesStart.Prod}, {line("I_NUMBER"), line("I_PRODUCT")})
        Assert.Equal({3.0, 10.0}, {SalesStart.Num(line("I_QUANT")), SalesStart.Num(line("I_UNIT"))})
        Assert.Equal(36.9, SalesStart.Num(hdr("E_TOTAL")))
    End Sub

    ' A new order's line (as above), Salva as it opens: the form's own question about a line with no product and no
    ' price, No, and the line stays open; Cancela, and no line was written.
    <Fact>
    Public Sub Empty_order_line_saved_asks_first()
        Dim open = False
        NewOrderLine(Sub(l24)
                         Dialogs.Press("No")
                         l24.btnSave.PerformClick()
                         open = l24.Visible
                         l24.btnCancel.PerformClick()
                     End Sub)
        Assert.Contains("Sem código de produto e preço zero?", String.Join("; ", Dialogs.Seen))
        Assert.True(open, String.Join("; ", Dialogs.Seen))
        Assert.Empty(SalesStart.Rows(Lasernet1.fPCFICL, "I_NUMBER"))
    End Sub

    ' A, the customer, "30 dias" typed as the payment days and Salva on the header (pcfL21): the save stops before it
    ' writes, so no part of an order is left in PCFECL.
    <Fact>
    Public Sub New_order_with_payment_days_in_words_writes_nothing()
        Dim typed = False
        Dialogs.Answer(Sub(f)
                           DirectCast(f, PCFL11).sCliCode.Text = SalesStart.Cli
                           DirectCast(f, PCFL11).btnOK.PerformClick()
                       End Sub)
        Dialogs.Answer(Sub(f)
                           DirectCast(f, pcfL21).sPrazoPag.Text = "30 dias" : typed = True
                           DirectCast(f, pcfL21).btnSave.PerformClick()
                       End Sub)
        SalesStart.Key(FL80.Grid1, Keys.A, "A"c)
        Assert.True(typed, String.Join("; ", Dialogs.Seen))
        Assert.Empty(SalesStart.Rows(Lasernet1.fPCFECL, "E_NUMBER"))
    End Sub

    ' A, the customer, USD chosen as the currency on the header (pcfL21): the exchange rate box shows, and the rate typed
    ' there (1,1) is saved with the order; a first Salva with 31/02/2026 as the expected date is refused, saving nothing.
    <Fact>
    Public Sub New_order_in_dollars_takes_its_rate()
        Dim shown = False
        Dialogs.Answer(Sub(f)
                           DirectCast(f, PCFL11).sCliCode.Text = SalesStart.Cli
                           DirectCast(f, PCFL11).btnOK.PerformClick()
                       End Sub)
        Dialogs.Answer(Sub(f)
                           Dim l21 = DirectCast(f, pcfL21)
                           l21.sMoeda.SelectedIndex = 1
                           shown = l21.sCambio.Visible
                           l21.sCambio.Text = "1,1"
                           l21.sPrevista.Text = "31/02/2026" : Dialogs.Press("OK") : l21.btnSave.PerformClick()
                           l21.sPrevista.Text = Today.ToShortDateString()
                           l21.btnSave.PerformClick()
                       End Sub)
        SalesStart.Key(FL80.Grid1, Keys.A, "A"c)
        Dim hdr = SalesStart.Rows(Lasernet1.fPCFECL, "E_MOEDA", "E_CAMBIO").Single()
        Assert.True(shown, String.Join("; ", Dialogs.Seen))
        Assert.Equal("USD", hdr("E_MOEDA"))
        Assert.Equal(1.1, SalesStart.Num(hdr("E_CAMBIO")))
    End Sub

    ' A on the list, the customer, OK on the header (PCFL11, pcfL21), A on its lines (PCFL23): what line does on the
    ' line form (PCFL24) as it opens, then Retorna on the lines.
    Private Sub NewOrderLine(line As Action(Of PCFL24))
        Dialogs.Answer(Sub(f)
                           DirectCast(f, PCFL11).sCliCode.Text = SalesStart.Cli
                           DirectCast(f, PCFL11).btnOK.PerformClick()
                       End Sub)
        Dialogs.Answer(Sub(f) DirectCast(f, pcfL21).btnSave.PerformClick())
        Dialogs.Answer(Sub(f)
                           Dim l23 = DirectCast(f, PCFL23)
                           Dialogs.Answer(Sub(g) line(DirectCast(g, PCFL24)))
                           SalesStart.Key(l23.Grid1, Keys.A, "A"c)
                           Assert.True(Jobs.Until(Function() l23.Enabled))
                           l23.btnReturn.PerformClick()
                       End Sub)
        SalesStart.Key(FL80.Grid1, Keys.A, "A"c)
    End Sub

    ' T → PCFL86: order lines of this year (to today) and of last year summed quantity × price per year, and the
    ' open (A) lines' total as pending; each year's total is shown beside that year.
    <Fact>
    Public Sub Order_totals_by_year_and_pending()
        For Each l In {({Today, "A", 3.0}), ({Today.AddYears(-1), "C", 1.0}), ({Today.AddYears(-1), "A", 0.5})}
            SalesStart.Put(Lasernet1.fPCFICL, "I_NUMBER", "ENC00001", "I_CLIENT", SalesStart.Cli, "I_DATE", Format(CDate(l(0)), "yyyyMMdd"),
                           "I_STATUS", l(1), "I_QUANT", l(2), "I_UNIT", 10)
        Next
        Dim shown As String() = Nothing
        Dialogs.Answer(Sub(f)
                           Dim l86 = DirectCast(f, PCFL86_TotEnc)
                           shown = {l86.Ano1.Text, l86.Tot1.Text, l86.Ano2.Text, l86.Tot2.Text, l86.Ano3.Text, l86.Tot3.Text, l86.Label4.Text}
                           shown = shown.Concat(l86.Chart1.Series("Vendas").Points.Select(Function(p) p.AxisLabel & "=" & p.YValues(0))).ToArray()
                           l86.btnRetorna.PerformClick()
                       End Sub)
        SalesStart.Key(FL80.Grid1, Keys.T, "T"c)
        Dim y = Today.Year
        Assert.True(shown IsNot Nothing, String.Join("; ", Dialogs.Seen))
        Assert.Equal({CStr(y), "30 €", CStr(y - 1), "15 €", CStr(y - 2), "0 €", "35,00€", (y - 2) & "=0", (y - 1) & "=15", y & "=30"}, shown)
    End Sub

    ' Lista de Itens de Encomendas → Pendentes → PCFMAP_L33, Imprime: T0000L33 holds the lines still to deliver,
    ' valued on what is missing (5 ordered, 2 delivered: 3 × 10 + 23%); CR_PCFL33 (exported here) shows them.
    <Fact>
    Public Sub Pending_order_lines_report()
        For Each l In {({5.0, 2.0}), ({3.0, 3.0})}
            SalesStart.Put(Lasernet1.fPCFICL, "I_NUMBER", "ENC00001", "I_CLIENT", SalesStart.Cli, "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A",
                           "I_DATE", Format(Today, "yyyyMMdd"), "I_PREVISTA", Format(Today, "yyyyMMdd"), "I_QUANT", l(0), "I_ENTREGUE", l(1), "I_UNIT", 10, "I_IVA", 23)
        Next
        Dialogs.Answer(Sub(f) DirectCast(f, PCFMAP_L33_Itens_Encomendas_Sel).btnPrint.PerformClick())
        Dim export = ReportExport()
        Jobs.Tool(FL80.MainMenu0L, "miitemsPend")
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000L33", "MAP_TYPE", "CLIENTE", "NOME", "PRODUTO", "#FALTA", "#TOT")
        Assert.True(rows.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"PEN", SalesStart.Cli, "Cliente de Teste", SalesStart.Prod, "3", "36,9"}, rows.Single().Values.ToArray())
        Assert.True(IO.File.Exists(export), String.Join("; ", Dialogs.Seen))
        Assert.Contains("[T0000L33] 1 linhas", IO.File.ReadAllText(export))
    End Sub

    ' Gestão de Pedidos → Outros (PCFL81, after its notice), Carrega → PCFL34, OK: of the open lines due by today
    ' only the one the product's stock covers (4 of 10; not 20) is listed; chosen and transferred (PCFL82) it
    ' becomes a delivery note (PCFFCT "G" with its PCFMOV line) and a warehouse request (PCFPED), and leaves the list.
    <Fact>
    Public Sub Deliverable_order_line_sent_to_the_warehouse()
        Dim listed = Deliver(SalesStart.Cli)
        Assert.True(listed = 1, String.Join("; ", Dialogs.Seen))
        Assert.True(SalesStart.Rows(Lasernet1.fPCFPSO, "P_CLIENT").Count = 0, String.Join("; ", Dialogs.Seen))
        Dim gr = SalesStart.Rows(Lasernet1.fPCFFCT, "F_TYPE", "F_CLIENT", "F_NUMBER").Single()
        Assert.Equal({"G", SalesStart.Cli}, {gr("F_TYPE"), gr("F_CLIENT")})
        Dim mov = SalesStart.Rows(Lasernet1.fPCFMOV, "A_NUMBER", "A_PRODUCT", "A_QUANT").Single()
        Assert.Equal({gr("F_NUMBER"), SalesStart.Prod}, {mov("A_NUMBER"), mov("A_PRODUCT")})
        Assert.Equal(4.0, SalesStart.Num(mov("A_QUANT")))
        Assert.Single(SalesStart.Rows(Lasernet1.fPCFPED, "P_CLIENT"))
    End Sub

    ' As above for the deliverable lines of two orders, chosen together by their client: both go to the warehouse and
    ' each order's total is recalculated from its lines (4 × 10 + 20 × 10), not only the last one's.
    <Fact>
    Public Sub Deliverable_lines_of_two_orders_recalculate_both()
        Deliver(SalesStart.Cli, "ENC00001", "ENC00002")
        Assert.True(SalesStart.Rows(Lasernet1.fPCFPED, "P_CLIENT").Count = 2, String.Join("; ", Dialogs.Seen))
        Assert.Equal({240.0, 240.0}, SalesStart.Rows(Lasernet1.fPCFECL, "E_TOTAL").Select(Function(r) SalesStart.Num(r("E_TOTAL"))).ToArray())
    End Sub

    ' As above for an order of a client no longer in the client file, its credit let through with the supervisor's
    ' password: PCFL82 names the missing client and makes no delivery note, so nothing goes to the warehouse and the
    ' line stays on the list.
    <Fact>
    Public Sub Deliverable_line_of_a_client_not_on_file_stays_listed()
        Deliver("C0009")
        Assert.True(Dialogs.Seen.Any(Function(d) d.Contains("Erro: Cliente C0009")), String.Join("; ", Dialogs.Seen))
        Assert.True(SalesStart.Rows(Lasernet1.fPCFPED, "P_CLIENT").Count = 0, String.Join("; ", Dialogs.Seen))
        Assert.Single(SalesStart.Rows(Lasernet1.fPCFPSO, "P_CLIENT"))
    End Sub

    ' The job above for orders of client cli (each with lines of 4 and 20, 10 in stock); gives the lines PCFL81 listed.
    Private Function Deliver(cli As String, ParamArray orders() As String) As Integer
        DranovikX.XUSE(Lasernet1.fPCFPRO, "RW") : Apollo.ApolloAPI.sx_GoTop() : Apollo.ApolloAPI.sx_PutDouble("P_STK_INI", 10) : Apollo.ApolloAPI.sx_Commit() : Apollo.ApolloAPI.sx_Close()
        For Each o In If(orders.Length = 0, {"ENC00001"}, orders)
            SalesStart.Put(Lasernet1.fPCFECL, "E_NUMBER", o, "E_CLIENT", cli, "E_STATUS", "A")
            For Each q In {4.0, 20.0}
                SalesStart.Put(Lasernet1.fPCFICL, "I_NUMBER", o, "I_CLIENT", cli, "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_LINHA", If(q = 4, "002", "004"), "I_LOCAL", "00",
                               "I_DATE", Format(Today, "yyyyMMdd"), "I_PREVISTA", Format(Today, "yyyyMMdd"), "I_QUANT", q, "I_UNIT", 10)
            Next
        Next
        Dim listed = 0
        Dialogs.Press("OK")
        Dialogs.Answer(Sub(f)
                           Dim l81 = DirectCast(f, PCFL81_Podem_Ser_Entregues)
                           Dialogs.Answer(Sub(g) DirectCast(g, PCFL34_Aguarda_Processa).btnOK.PerformClick())
                           l81.miLoad.PerformClick()
                           Assert.True(Jobs.Until(Function() l81.Enabled))
                           listed = l81.Grid2.Rows.Count - 1
                           ' the line chosen (Seleciona → Produto, or → Cliente for several orders, double click), Transfere →
                           ' PCFL82, OK without printing
                           l81.Grid2.Row = 1
                           Call If(orders.Length > 1, l81.miSelCli, l81.miSelLinha).PerformClick()
                           Jobs.Raise(l81.Grid2, "OnDoubleClick", EventArgs.Empty)
                           ' PCFL82's Load names the delivery site in a message: OK there, then OK on PCFL82 (the supervisor's
                           ' password if it asks, OK on its message, Desiste if it stays open)
                           Dialogs.Answer(Sub(g)
                                              Dim l82 = DirectCast(g, PCFL82_Processa_Pedido)
                                              Later(Function() l82.Enabled AndAlso Dialogs.Seen.Last().StartsWith("GARTAREL | Local:"),
                                                    Sub()
                                                        l82.sPrint.Checked = False : l82.sPrintEti.Checked = False
                                                        If cli <> SalesStart.Cli Then Dialogs.Answer(AddressOf Supervisor)
                                                        Dialogs.Press("OK")
                                                        l82.btnOK.PerformClick()
                                                        If Not l82.IsDisposed Then l82.btnCancel.PerformClick()
                                                    End Sub)
                                          End Sub)
                           Dialogs.Press("OK")
                           l81.miGera.PerformClick()
                           Assert.True(Jobs.Until(Function() l81.Enabled))
                           l81.btnReturn.PerformClick()
                       End Sub)
        Jobs.Tool(FL80.MainMenu0L, "miPedOther")
        Return listed
    End Function

    ' The supervisor's password given where the program asks for it.
    Private Shared Sub Supervisor(f As Form)
        Dim pw = DirectCast(f, PCFSYS_Pede_Password)
        pw.sOper.Text = "ADM" : pw.sPass.Text = "1234"
        pw.btnOK.PerformClick()
    End Sub

    ' I and Enter on the chosen order, confirmed: its total is recalculated from its lines and CR_PCFL70 (exported
    ' here) shows that order and its lines only.
    <Fact>
    Public Sub Print_the_chosen_order()
        For Each n In {"ENC00001", "ENC00002"}
            SalesStart.Put(Lasernet1.fPCFECL, "E_NUMBER", n, "E_CLIENT", SalesStart.Cli, "E_NAME", "Cliente de Teste", "E_STATUS", "A")
            SalesStart.Put(Lasernet1.fPCFICL, "I_NUMBER", n, "I_CLIENT", SalesStart.Cli, "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 2, "I_UNIT", 10, "I_IVA", 23)
        Next
        Dialogs.Press("OK")
        Dim export = ReportExport()
        FL80.mxSeqNum.PerformClick()
        FL80.Grid1.Row = 1
        SalesStart.Key(FL80.Grid1, Keys.I, "I"c)
        SalesStart.Key(FL80.Grid1, Keys.Enter, ChrW(13))
        Assert.True(IO.File.Exists(export), String.Join("; ", Dialogs.Seen))
        Dim text = IO.File.ReadAllText(export)
        Assert.Contains("[pcfecl] 1 linhas", text) : Assert.Contains("[pcficl] 1 linhas", text)
        Assert.Contains("ENC00001", text) : Assert.DoesNotContain("ENC00002", text)
        Assert.Equal({24.6, 0}, SalesStart.Rows(Lasernet1.fPCFECL, "E_TOTAL").Select(Function(r) SalesStart.Num(r("E_TOTAL"))).ToArray())
    End Sub

    ' The chosen order's lines (V → Detalhes, Enter → PCFL23), M and Enter on the second line → PCFL25, 7 units and a
    ' new description saved: that line changes, keeps its 2nd discount, and the order's total follows.
    <Fact>
    Public Sub Modify_the_chosen_order_line()
        SalesStart.Put(Lasernet1.fPCFECL, "E_NUMBER", "ENC00001", "E_CLIENT", SalesStart.Cli, "E_NAME", "Cliente de Teste", "E_STATUS", "A", "E_DATE", Format(Today, "yyyyMMdd"))
        For Each l In {"002", "004"}
            SalesStart.Put(Lasernet1.fPCFICL, "I_NUMBER", "ENC00001", "I_CLIENT", SalesStart.Cli, "I_PRODUCT", SalesStart.Prod, "I_LINHA", l, "I_STATUS", "A",
                           "I_QUANT", 2, "I_UNIT", 10, "I_DESCT2", 10, "I_IVA", 23, "I_IVA_TP", "+", "I_DATE", Format(Today, "yyyyMMdd"), "I_PREVISTA", Format(Today, "yyyyMMdd"))
        Next
        Dim chosen As Integer
        FL80.mxSeqNum.PerformClick()
        FL80.Grid1.Row = 1
        FL80.MenuItem7.PerformClick()
        Dialogs.Answer(Sub(f)
                           Dim l23 = DirectCast(f, PCFL23)
                           l23.Grid1.Row = 2
                           chosen = CInt(l23.Grid1.GetData(2, l23.Grid1.Cols.Count - 1))
                           Dialogs.Answer(Sub(g)
                                              DirectCast(g, PCFL25_Modify).sQuant.Text = "7"
                                              DirectCast(g, PCFL25_Modify).sDesc1.Text = "CHAPA NOVA"
                                              DirectCast(g, PCFL25_Modify).btnSave.PerformClick()
                                          End Sub)
                           SalesStart.Key(l23.Grid1, Keys.M, "M"c)
                           SalesStart.Key(l23.Grid1, Keys.Enter, ChrW(13))
                           Assert.True(Jobs.Until(Function() l23.Enabled))
                           l23.btnReturn.PerformClick()
                       End Sub)
        SalesStart.Key(FL80.Grid1, Keys.Enter, ChrW(13))
        Dim q = SalesStart.Rows(Lasernet1.fPCFICL, "I_QUANT", "I_DESCT2").Select(Function(r) SalesStart.Num(r("I_QUANT")) * 100 + SalesStart.Num(r("I_DESCT2"))).ToArray()
        Assert.True(chosen = 2, String.Join("; ", Dialogs.Seen))
        Assert.Equal({210.0, 710.0}, q)
        Assert.Equal(110.7, SalesStart.Num(SalesStart.Rows(Lasernet1.fPCFECL, "E_TOTAL").Single()("E_TOTAL")))
    End Sub

    ' V → Cabeçalho, Enter on the chosen order → PCFL22: the authoriser and the date saved with the order (E_AUTO_OP,
    ' E_AUTO_DT, as pcfL21 and PCFL22's Salva write them) are shown, and for an order in USD its exchange rate box;
    ' Escape closes it.
    <Fact>
    Public Sub Order_header_shows_its_authoriser()
        SalesStart.Put(Lasernet1.fPCFECL, "E_NUMBER", "ENC00001", "E_CLIENT", SalesStart.Cli, "E_NAME", "Cliente de Teste", "E_STATUS", "A",
                       "E_DATE", Format(Today, "yyyyMMdd"), "E_PREVISTA", Format(Today, "yyyyMMdd"), "E_AUTO_OP", "ADM", "E_AUTO_DT", Format(Today, "yyyyMMdd"),
                       "E_MOEDA", "USD", "E_CAMBIO", 1.1)
        Dim shown As String() = Nothing, rate = False
        FL80.mxSeqNum.PerformClick()
        FL80.Grid1.Row = 1
        FL80.MenuItem6.PerformClick()
        Dialogs.Answer(Sub(f)
                           Dim l22 = DirectCast(f, PCFL22)
                           shown = {Trim(l22.sAuthOp.EditText), CDate(l22.sAuthDt.Text).ToString("dd/MM/yyyy")}
                           rate = l22.sCambio.Visible
                           SalesStart.Key(l22, Keys.Escape)
                       End Sub)
        SalesStart.Key(FL80.Grid1, Keys.Enter, ChrW(13))
        Assert.True(shown IsNot Nothing, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ADM", Format(Today, "dd/MM/yyyy")}, shown)
        Assert.True(rate)
    End Sub

    ' Lista de Encomendas → Pendentes → PCFL32S, Imprime: T0000L32 holds the open order only, with its ordered value
    ' (5 × 10) and what is still to deliver (3 × 10); CR_PCFL32 (exported here) shows it.
    <Fact>
    Public Sub Pending_orders_report()
        For Each o In {({"ENC00001", "A", 2.0}), ({"ENC00002", "C", 5.0})}
            SalesStart.Put(Lasernet1.fPCFECL, "E_NUMBER", o(0), "E_CLIENT", SalesStart.Cli, "E_NAME", "Cliente de Teste", "E_STATUS", o(1), "E_DATE", Format(Today, "yyyyMMdd"))
            SalesStart.Put(Lasernet1.fPCFICL, "I_NUMBER", o(0), "I_CLIENT", SalesStart.Cli, "I_PRODUCT", SalesStart.Prod, "I_STATUS", o(1), "I_QUANT", 5, "I_ENTREGUE", o(2), "I_UNIT", 10)
        Next
        Dialogs.Answer(Sub(f) DirectCast(f, PCFL32S).btnPrint.PerformClick())
        Dim export = ReportExport()
        Jobs.Tool(FL80.MainMenu0L, "miEncPend")
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000L32", "NUMERO", "CLIENTE", "#VALOR", "#ACTUAL")
        Assert.True(rows.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ENC00001", SalesStart.Cli, "50", "30"}, rows.Single().Values.ToArray())
        Assert.True(IO.File.Exists(export), String.Join("; ", Dialogs.Seen))
        Assert.Contains("[T0000L32] 1 linhas", IO.File.ReadAllText(export))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub
End Class
