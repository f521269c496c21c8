' Reports and charts of GARTAREL run from its start: login, PCF180_Lista's main menu (or a list it opens: products,
' customers, discounts), the report screen, Imprime; a test checks the temp table the screen built and the rows the
' report (Crystal stand-in) exports from it, the series a chart draws, or the cells of the Excel file written.
Imports GARTAREL

Public Class ReportsTests
    Implements IDisposable

    ' Imprime -> Vendas por Cliente -> PCFMAP_154 (this month) -> Imprime: T0000154 holds one row per client with the
    ' closed invoices less credit notes (an open document is left out) and the amounts received on them; CRPrint's
    ' export writes those rows. A first try from tomorrow finds nothing; Imprime then works for this month.
    <Fact>
    Public Sub Sales_by_client()
        Dim l = Jobs.OpenList(Of PCF180_Lista)("")
        Dim d = Format(Today, "yyyy/MM/dd")
        For Each r In {({"F1", "F", "C", "C001", 123.0, 23.0, 100.0}), ({"C1", "C", "C", "C001", 24.6, 4.6, 0.0}), ({"F2", "F", "B", "C002", 61.5, 11.5, 61.5}), ({"F3", "F", "A", "C002", 999.0, 0.0, 0.0})}
            Jobs.AddRecord(Lasernet1.fPCFFCT, "F_NUMBER", r(0), "F_TYPE", r(1), "F_STATUS", r(2), "F_CLIENT", r(3), "F_NAME", "CLIENTE " & CStr(r(3)),
                           "F_INV_DT", d, "F_MOEDA", "EUR", "F_TOTLIQ", r(4), "F_IVA", r(5), "F_RECVD", r(6))
        Next
        Dim export = Lasernet1.mTempFolder & "R154.txt"
        Jobs.Answer(Of PCFMAP_154_Vendas_por_Cliente)(Sub(f)
                                                         f.sDateFrom.Value = Today.AddDays(1) : Jobs.Click(f.btnPrint)
                                                         f.sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
                                                         If f.btnPrint.Enabled Then Jobs.Click(f.btnPrint)
                                                     End Sub)
        Dialogs.Press("OK")
        Jobs.Answer(ExportTo(export))
        Jobs.Tool(l.MainMenu01, "miPrtVendasCli")
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000154", "CLIENTE", "#VALOR", "#IVA", "#RECVD")
        Assert.True(rows.Count = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"C001", "98,4", "18,4", "100", "C002", "61,5", "11,5", "61,5"}, rows.SelectMany(Function(x) x.Values).ToArray())
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Dim text = File.ReadAllText(export)
        Assert.Contains("98,4", text) : Assert.Contains("61,5", text)
    End Sub

    ' Vendas por Cliente -> PCFMAP_154: the cash sales of the generic client 99999999 add up in one F.R. row; then a
    ' client picked by name ("?", CLIENTE UM) and Imprime straight away: that client's row alone.
    <Fact>
    Public Sub Sales_by_client_generic_and_by_name()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        For Each r In {({"00000005", 12.3, 2.3}), ({"00000006", 24.6, 4.6})}
            Jobs.AddRecord(Lasernet1.fPCFFCT, "F_TYPE", "$", "F_NUMBER", r(0), "F_STATUS", "C", "F_CLIENT", "99999999", "F_NAME", "CLIENTE FINAL",
                           "F_INV_DT", Format(Today, "yyyy/MM/dd"), "F_MOEDA", "EUR", "F_TOTLIQ", r(1), "F_IVA", r(2))
        Next
        Print(Of PCFMAP_154_Vendas_por_Cliente)("miPrtVendasCli", Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"F.R.", "36,9"}, Temp("T0000154", "CLIENTE", "#VALOR").SkipWhile(Function(x) x <> "F.R.").ToArray())
        Print(Of PCFMAP_154_Vendas_por_Cliente)("miPrtVendasCli", Sub(f)
                                                                   Jobs.Click(f.CliControl)
                                                                   f.sCliCode.Text = "CLIENTE UM"
                                                                   Jobs.Click(f.btnPrint)
                                                               End Sub)
        Assert.Equal({"C001", "80"}, Temp("T0000154", "CLIENTE", "#VALOR"))
    End Sub

    ' This month's sales: clients C001/C002, seller V1, families 01/02 (a product code's first two characters), products
    ' 01001/02001 (group D01.05, supplier refs REF1/REF2, prices 60/12, 10 in stock (warehouse A), minimum 20); invoice 1 and credit note 2 of C001, invoice 3 of C002 and
    ' the annulled invoice 4 (documents in PCFFCT, the closed ones paid today, lines in PCFMOV, cost 5 a unit) and a purchase line left out.
    Private Sub Sales()
        Dim d = Format(Today, "yyyy/MM/dd")
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C001", "C_NAME", "CLIENTE UM", "C_TYPE", "A", "C_STATUS", "A", "C_PHONE1", "211111111", "C_CODE1", "1")
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C002", "C_NAME", "CLIENTE DOIS", "C_TYPE", "B", "C_STATUS", "A", "C_PHONE1", "222222222")
        Jobs.AddRecord(Lasernet1.fPCFVEN, "A_CODE", "V1", "A_NAME", "VENDEDOR UM")
        Jobs.AddRecord(Lasernet1.fPCFFAM, "F_CODE", "01", "F_NAME", "FAMILIA UM")
        Jobs.AddRecord(Lasernet1.fPCFFAM, "F_CODE", "02", "F_NAME", "FAMILIA DOIS")
        For Each p In {({"01001", "REF1", 2.0, 60.0}), ({"02001", "REF2", 0.5, 12.0})}
            Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", p(0), "P_NAME", "PRODUTO " & CStr(p(0)), "P_REF", p(1), "P_GRUPO", "D01.05", "P_WEIGHT", p(2), "P_CABO", "S",
                           "P_VEN1E", p(3), "P_EPMC", 5.0, "P_STK_INI", 10.0, "P_INIT_A", 10.0, "P_STK_MIN", 20.0, "P_ECOVALOR", 0.1)
        Next
        For Each r In {({"F", "00000001", "C", "C001", 100.0, 23.0}), ({"C", "00000002", "C", "C001", 20.0, 4.6}), ({"F", "00000003", "C", "C002", 50.0, 11.5}), ({"F", "00000004", "D", "C002", 999.0, 0.0})}
            Jobs.AddRecord(Lasernet1.fPCFFCT, "F_TYPE", r(0), "F_NUMBER", r(1), "F_STATUS", r(2), "F_CLIENT", r(3), "F_NAME", "CLIENTE " & CStr(r(3)),
                           "F_INV_DT", d, "F_MOEDA", "EUR", "F_TOTLIQ", r(4), "F_IVA", r(5), "F_VEND", "V1", "F_RECVD_DT", If(CStr(r(2)) = "C", d, ""))
        Next
        For Each r In {({"2", "F", "00000001", "C", "C001", "01001", 2.0, 50.0}), ({"2", "C", "00000002", "C", "C001", "01001", 1.0, 20.0}), ({"2", "F", "00000003", "C", "C002", "02001", 5.0, 10.0}),
                       ({"2", "F", "00000004", "D", "C002", "02001", 9.0, 111.0}), ({"1", "F", "00000009", "C", "C001", "01001", 7.0, 77.0})}
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", r(0), "A_DOC_TP", r(1), "A_NUMBER", r(2), "A_STATUS", r(3), "A_CLIENT", r(4), "A_PRODUCT", r(5), "A_QUANT", r(6), "A_UNIT", r(7),
                           "A_DATE", d, "A_MOEDA", "EUR", "A_CAMBIO", 1.0, "A_VEND", "V1", "A_IVA", 23.0, "A_CUSTOS", 5.0, "A_ECOVALOR", 0.1, "A_DESC_1", "DESCRICAO", "A_STOCK_TP", "1")
        Next
    End Sub

    ' PCF180_Lista's main-menu tool `key` opens report screen T; `press` sets its choices and presses Imprime; the
    ' notices (MsgBox) are answered in order; the report CRPrint then opens is exported and its text returned.
    Private Function Print(Of T As Form)(key As String, press As Action(Of T), ParamArray notices() As String) As String
        Dim export = Lasernet1.mTempFolder & "R" & key & ".txt"
        Jobs.Answer(press)
        For Each n In notices
            Dialogs.Press(n)
        Next
        Jobs.Answer(ExportTo(export))
        Jobs.Tool(CType(Lasernet1.F180, PCF180_Lista).MainMenu01, key)
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Return File.ReadAllText(export)
    End Function

    ' The answer to CRPrint: its report exported (as text) to `file`, then closed.
    Private Shared Function ExportTo(file As String) As Action(Of CRPrint)
        Return Sub(f)
                   Dim rpt = CType(f.CRView1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                   rpt.ExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                   rpt.ExportOptions.DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = file}
                   rpt.Export()
                   f.Close()
               End Sub
    End Function

    ' The values of these fields in the temp table's records, one after another.
    Private Function Temp(table As String, ParamArray fields() As String) As String()
        Return Jobs.Records(Lasernet1.mTempFolder & table, fields).SelectMany(Function(x) x.Values).ToArray()
    End Function

    ' Imprime -> Lista de Documentos -> PCFMAP_150 (this month, pending and closed): one row a document, a credit
    ' note negative, the annulled invoice left out. A first try from tomorrow finds nothing; Imprime then works.
    <Fact>
    Public Sub Documents_of_clients()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_150_Documentos_Cliente)("miPrtDocs", Sub(f)
                                                                           Dim d = f.sDateFrom.Value
                                                                           f.sDateFrom.Value = Today.AddDays(1) : Jobs.Click(f.btnPrint)
                                                                           f.sDateFrom.Value = d
                                                                           If f.btnPrint.Enabled Then Jobs.Click(f.btnPrint)
                                                                       End Sub, "OK")
        Assert.Equal({"00000001", "100", "00000002", "-20", "00000003", "50"}, Temp("T0000150", "NUMERO", "#VALOR"))
        Assert.Contains("[T0000150] 3 linhas", text)
    End Sub

    ' Imprime -> Mapa de Vendas por Vendedor -> PCFMAP_151: the documents of the month with their seller, after the
    ' count of the records read.
    <Fact>
    Public Sub Sales_by_seller()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_151_Vendas_por_Vendedor)("miPrtVendedor", Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"00000001", "VENDEDOR UM", "100", "00000002", "VENDEDOR UM", "-20", "00000003", "VENDEDOR UM", "50"}, Temp("T0000151", "NUMERO", "VENDNM", "#VALOR"))
        Assert.Contains("[T0000151] 3 linhas", text)
    End Sub

    ' Imprime -> Lista de Pesos -> PCFMAP_152 (by product, this month): each product's quantity and weight sold.
    <Fact>
    Public Sub Weights_by_product()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_152_Lista_de_Pesos)("miPrtPesos", Sub(f)
                                                                         f.sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1) : f.sDateTo.Value = Today
                                                                         Jobs.Click(f.btnPrint)
                                                                     End Sub)
        Assert.Equal({"01001", "1", "2", "02001", "5", "0,5"}, Temp("T0000152", "PRODUCT", "#QUANT", "#PESO1"))
        Assert.Contains("[T0000152] 2 linhas", text)
    End Sub

    ' Imprime -> Lista de Faturas -> PCFMAP_153: the invoices and credit notes of the month.
    <Fact>
    Public Sub Invoices_list()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_153_Invoices)("miPrtInvoices", Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"00000001", "100", "00000002", "-20", "00000003", "50"}, Temp("T0000153", "NUMERO", "#VALOR"))
        Assert.Contains("[T0000153] 3 linhas", text)
    End Sub

    ' Comissões por Unidades Vendidas -> PCFMAP_155: the units of families MT and SP sold per seller, and their value (a
    ' credit note's units and value taken off; a cash sale's credit note, of client 99999999, and a purchase that has
    ' an invoice's number left out).
    <Fact>
    Public Sub Units_by_seller()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFFCT, "F_TYPE", "C", "F_NUMBER", "00000007", "F_STATUS", "C", "F_CLIENT", "99999999", "F_INV_DT", Format(Today, "yyyy/MM/dd"), "F_VEND", "V1")
        For Each r In {({"2", "F", "00000001", 6.0}), ({"1", "F", "00000001", 3.0}), ({"2", "C", "00000002", 1.0}), ({"2", "C", "00000007", 2.0})}
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", r(0), "A_DOC_TP", r(1), "A_NUMBER", r(2), "A_STATUS", "C", "A_CLIENT", "C001", "A_PRODUCT", "MT001", "A_QUANT", r(3), "A_UNIT", 10.0, "A_DATE", Format(Today, "yyyy/MM/dd"))
        Next
        Dim text = Print(Of PCFMAP_155_Unidades_por_Vendedor)("miComUnidade", Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"V1", "MT", "5", "50"}, Temp("T0000155", "VEND", "FAM", "#QUANT", "#VALOR"))
        Assert.Contains("[T0000155] 1 linhas", text)
    End Sub

    ' Imprime -> Lista de Itens de Documentos -> PCFMAP_190: the sales lines of the month with their net value.
    <Fact>
    Public Sub Sales_by_product()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_190_Vendas_Produto)("miPrtItems", Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"01001", "2", "100", "01001", "-1", "-20", "02001", "5", "50"}, Temp("T0000190", "PRODUTO", "#QUANT", "#LIQ"))
        Assert.Contains("[T0000190] 3 linhas", text)
    End Sub

    ' Imprime -> Estatísticas por Grupo -> PCFMAP_191 (sales of the year): the lines under their product's group D01
    ' and subgroup 05; a sale of a product no longer in the product file has no group and is left out. A first try
    ' from tomorrow finds nothing; Imprime then works for the year.
    <Fact>
    Public Sub Sales_by_group()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_NUMBER", "00000005", "A_STATUS", "C", "A_CLIENT", "C001", "A_PRODUCT", "00999",
                       "A_QUANT", 1.0, "A_UNIT", 9.0, "A_DATE", Format(Today, "yyyy/MM/dd"), "A_MOEDA", "EUR", "A_CAMBIO", 1.0)
        Dim text = Print(Of PCFMAP_191_Vendas_por_Grupo)("miPrtStatGrupo", Sub(f)
                                                                           f.sDateFrom.Value = Today.AddDays(1) : Jobs.Click(f.btnPrint)
                                                                           f.sDateFrom.Value = DateSerial(Today.Year, 1, 1) : Jobs.Click(f.btnPrint)
                                                                       End Sub, "OK")
        Assert.Equal({"01001", "D01", "05", "100", "01001", "D01", "05", "-20", "02001", "D01", "05", "50"}, Temp("T000019G", "PRODUTO", "GRUPO", "SUBGRUPO", "#LIQ"))
        Assert.Contains("[T000019G] 3 linhas", text)
    End Sub

    ' Vendas por Código de Fornecedor -> PCFMAP_192 (this month, invoices, summary): the quantity and value a
    ' supplier reference sold.
    <Fact>
    Public Sub Sales_by_supplier_code()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_192_Vendas_CodForn)("miVendasForn", Sub(f)
                                                                        f.sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1) : f.sDateTo.Value = Today
                                                                        Jobs.Click(f.btnPrint)
                                                                    End Sub)
        Assert.Equal({"REF1", "2", "100", "REF2", "5", "50"}, Temp("T0000192X", "ARTICULO", "#QUANT", "#LIQ"))
        Assert.Contains("[T0000192X] 2 linhas", text)
    End Sub

    ' Imprime -> Vendas Mensais por Cliente -> PCFMAP_194: each client's net sales in this month's column of this year.
    <Fact>
    Public Sub Monthly_sales_by_client()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_194_Vendas_Mensais)("miPrtVendasMensais", Sub(f) Jobs.Click(f.btnPrint), "OK")
        Dim m = "#M" & Format(Today.Month, "00")
        Assert.Equal({"C001 (CLIENTE UM)", "80", "C002 (CLIENTE DOIS)", "50"},
                     Jobs.Records(Lasernet1.mTempFolder & "T0000265", "CLIENTE", "ANO", m).Where(Function(x) x("ANO") = CStr(Today.Year)).SelectMany(Function(x) {x("CLIENTE"), x(m)}).ToArray())
        Assert.Contains("[T0000265] 6 linhas", text)
    End Sub

    ' Imprime -> Vendas por Família de Produto -> PCFMAP_195: the lines under their seller with value and profit; the
    ' Mapa de Ecovalores printed after it still takes the company's family length.
    <Fact>
    Public Sub Sales_by_seller_and_family()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_195_Vendas_Vendedor_Familia)("miPrtVendasFamilia", Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"V1    VENDEDOR UM", "01001", "100", "90", "V1    VENDEDOR UM", "01001", "-20", "-15", "V1    VENDEDOR UM", "02001", "50", "25"},
                     Temp("T0000264", "VEND", "PRODUCT", "#VALOR", "#LUCRO"))
        Assert.Contains("[T0000264] 3 linhas", text)
        Print(Of PCFMAP_196_Ecovalores)("miPrtEcovalores", Sub(f) Jobs.Click(f.btnPrint), "OK") ' families keep the company's length
        Assert.Equal({"01", "01", "02"}, Temp("T0000196", "FAMILIA"))
    End Sub

    ' Imprime -> Mapa de Ecovalores -> PCFMAP_196 (clients): the sales lines that carry an eco-value, with their client's
    ' name; the line of a client not in the client file (the first, and the last) has none. Each line's family is its
    ' product's first two characters (the company's family length); its type and department are the line's.
    <Fact>
    Public Sub Eco_values()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        For Each n In {"00000000", "00000009"}
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_NUMBER", n, "A_STATUS", "C", "A_CLIENT", "C000", "A_PRODUCT", "02001",
                           "A_QUANT", 1.0, "A_DATE", Format(Today, "yyyy/MM/dd"), "A_ECOVALOR", 0.1, "A_DEPT", "D1")
        Next
        Dim text = Print(Of PCFMAP_196_Ecovalores)("miPrtEcovalores", Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"02001", "1", "0,1", "", "01001", "2", "0,1", "CLIENTE UM", "01001", "-1", "0,1", "CLIENTE UM", "02001", "5", "0,1", "CLIENTE DOIS", "02001", "1", "0,1", ""},
                     Temp("T0000196", "PRODUTO", "#QUANT", "#ECOVALOR", "NOME"))
        Assert.Equal({"02", "01", "01", "02", "02"}, Temp("T0000196", "FAMILIA"))
        Assert.Equal({"2", "D1", "2", "", "2", "", "2", "", "2", "D1"}, Temp("T0000196", "TIPO", "DEPT"))
        Assert.Contains("[T0000196] 5 linhas", text)
    End Sub

    ' Imprime -> Vendas Diárias -> PCFMAP_197: a row a day of the month; today's holds the net, VAT and total.
    <Fact>
    Public Sub Daily_sales()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_197_Vendas_Diarias)("miPrtVendasDiarias", Sub(f) Jobs.Click(f.btnPrint))
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000197", "XDATA", "#VALOR1", "#VALOR2", "#VALOR3")
        Assert.Equal(Today.Day, rows.Count)
        Assert.Equal({Format(Today, "yyyyMMdd"), "100,1", "29,9", "130"}, rows.Last().Values.ToArray())
        Assert.Contains("[T0000197] " & Today.Day & " linhas", text)
        Assert.Equal(Format(Today, "dddd"), Temp("T0000197", "DIA").Last()) ' the day's own name
    End Sub

    ' Imprime -> Análise de Vendas por Família -> PCFMAP_198 (1 Jan to today): each family's sales of this year.
    <Fact>
    Public Sub Family_analysis()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_198_Analise_Vendas_Familia)("miPrtAnaliseFam", Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"01", "FAMILIA UM", "80", "02", "FAMILIA DOIS", "50"}, Temp("T0000ANF", "FAMILIA", "FAM_NOME", "#ANO3_VENDA"))
        Assert.Equal({CStr(Today.Year - 2), CStr(Today.Year)}, Temp("T0000ANF", "ANO1", "ANO3").Take(2).ToArray()) ' the years of those columns
        Assert.Contains("[T0000ANF] 2 linhas", text)
    End Sub

    ' Imprime -> Mapa de Descontos -> PCFMAP_199: the sales lines of the month with price and net after discounts. A
    ' first try from tomorrow finds nothing; Imprime then works.
    <Fact>
    Public Sub Discounts_map()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = Print(Of PCFMAP_199_Analise_Descontos)("miPrtMapaDesc", Sub(f)
                                                                              Dim d = f.sDateFrom.Value
                                                                              f.sDateFrom.Value = Today.AddDays(1) : Jobs.Click(f.btnPrint)
                                                                              f.sDateFrom.Value = d
                                                                              If f.btnPrint.Enabled Then Jobs.Click(f.btnPrint)
                                                                          End Sub, "OK")
        Assert.Equal({"01001", "50", "100", "01001", "20", "-20", "02001", "10", "50"}, Temp("T0000190", "PRODUTO", "#UNIT2", "#LIQ"))
        Assert.Contains("[T0000190] 3 linhas", text)
    End Sub

    ' Gráficos -> Melhores Clientes -> PCFGRA_160 -> Calcula: the sales lines of this year (A_TYPE "2", credit notes
    ' negative, discounts applied; a purchase line left out) summed per client; the "Vendas" series shows them best first,
    ' the other eight slots empty. A first try from tomorrow finds nothing; Calcula then works; the map type stays locked.
    <Fact>
    Public Sub Best_clients_chart()
        Dim l = Jobs.OpenList(Of PCF180_Lista)("")
        Dim d = Format(Today, "yyyy/MM/dd")
        For Each r In {({"2", "F", "C001", 2.0, 50.0, 0.0}), ({"2", "C", "C001", 1.0, 20.0, 0.0}), ({"2", "F", "C002", 3.0, 100.0, 10.0}), ({"1", "F", "C001", 9.0, 99.0, 0.0})}
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", r(0), "A_DOC_TP", r(1), "A_STATUS", "C", "A_CLIENT", r(2), "A_PRODUCT", "P001",
                           "A_NUMBER", "00000001", "A_DATE", d, "A_QUANT", r(3), "A_UNIT", r(4), "A_DESCT", r(5))
        Next
        Dim pts As New List(Of String)
        Dim mapType = True
        Jobs.Answer(Of PCFGRA_160_Melhores_Clientes)(Sub(f)
                                                         Dim from = f.sDateFrom.Value
                                                         f.sDateFrom.Value = Today.AddDays(1) : Jobs.Click(f.btnCalcula) ' nothing from tomorrow
                                                         f.sDateFrom.Value = from
                                                         If f.btnCalcula.Enabled Then Jobs.Click(f.btnCalcula)
                                                         mapType = f.sMapType.Enabled ' stays locked for ADM (opRent "S")
                                                         For Each p In f.Chart1.Series("Vendas").Points
                                                             pts.Add(Trim(p.AxisLabel) & "=" & p.YValues(0))
                                                         Next
                                                         f.Close()
                                                     End Sub)
        Jobs.Tool(l.MainMenu01, "miGraMelhores")
        Assert.True(pts.Count = 10, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"C002=270", "C001=80"}.Concat(Enumerable.Repeat("=0", 8)).ToArray(), pts.ToArray())
        Assert.False(mapType)
    End Sub

    ' Imprime -> Controlo de Cortes -> PCFMAP_193 (from 1 Jan, lines without a cut number): the cable lines of delivery
    ' notes with no cut number and no cut; the correction offered after the report is declined.
    <Fact>
    Public Sub Cuts_control()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "G", "A_NUMBER", "00000006", "A_LINHA", "001", "A_STATUS", "B", "A_CLIENT", "C001", "A_PRODUCT", "01001",
                       "A_QUANT", 30.0, "A_CABO", "S", "A_STOCK_TP", "S", "A_DESC_2", "BOB 000123", "A_DATE", Format(Today, "yyyy/MM/dd"))
        Dim text = Print(Of PCFMAP_193_Controlo_de_Cortes)("miPrtCortes", Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"00000006", "01001", "30", "Sem Numero", "Nao Existe"}, Temp("T0000193", "NUMERO", "PRODUTO", "#QUANT", "PCFMOV", "PCFCOR"))
        Assert.Contains("[T0000193] 1 linhas", text)
        Assert.Contains("L2000 | Quer corrigir as situações listadas?", Dialogs.Seen)
    End Sub

    ' Opens a chart from PCF180_Lista (`open`), presses its Calcula (`calc`) and returns the points of series `series`
    ' of its Chart1 as "label=value".
    Private Function Points(Of T As Form)(open As Action(Of PCF180_Lista), calc As Action(Of T), chart As Func(Of T, Dundas.Charting.WinControl.Chart), series As String) As String()
        Dim pts As New List(Of String)
        Jobs.Answer(Of T)(Sub(f)
                              calc(f)
                              For Each p In chart(f).Series(series).Points
                                  pts.Add(Trim(p.AxisLabel) & "=" & p.YValues(0))
                              Next
                              f.Close()
                          End Sub)
        open(CType(Lasernet1.F180, PCF180_Lista))
        Return pts.ToArray()
    End Function

    ' Gráficos -> Melhores Clientes -> PCFGRA_160 -> Calcula -> Imprime: CR_PCFBSTV lists the ten best clients by
    ' sales (net of credit notes, the annulled invoice left out) with their rank.
    <Fact>
    Public Sub Best_clients_report()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim export = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "BST.txt")
        Jobs.Answer(Of PCFGRA_160_Melhores_Clientes)(Sub(f)
                                                         Jobs.Click(f.btnCalcula)
                                                         Jobs.Answer(ExportTo(export))
                                                         Jobs.Click(f.btnPrint)
                                                     End Sub)
        Jobs.Tool(CType(Lasernet1.F180, PCF180_Lista).MainMenu01, "miGraMelhores")
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"C001", "80", "1", "C002", "50", "2"}, Temp("T0000BST", "CLIENTE", "#VALOR", "#SEQ1"))
        Assert.Contains("[T0000BST] 2 linhas", File.ReadAllText(export))
    End Sub

    ' Gráficos -> Vendas por Família -> PCFGRA_161, families of 2 characters -> Calcula (1 Jan to today): each family's
    ' sales and its share, best first (the annulled invoice left out); with families of 3, more than 100 of them.
    <Fact>
    Public Sub Sales_by_family_chart()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim pts = Points(Of PCFGRA_161_Vendas_por_Familia)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraFam"),
                                                           Sub(f)
                                                               f.sFamLen.Text = "2"
                                                               Jobs.Click(f.btnCalcula)
                                                           End Sub, Function(f) f.Chart1, "Vendas")
        Assert.Equal({"FAMILIA UM (61,54%)=80", "FAMILIA DOIS (38,46%)=50"}, pts)
        For i = 0 To 100 ' families of 3 characters: 000 to 100 (010 and 020 among them), more than 100
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_NUMBER", "00000009", "A_STATUS", "C", "A_CLIENT", "C001", "A_PRODUCT", Format(i, "000") & "99",
                           "A_QUANT", 1.0, "A_UNIT", 1.0, "A_DATE", Format(Today, "yyyy/MM/dd"))
        Next
        Assert.Equal(101, Points(Of PCFGRA_161_Vendas_por_Familia)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraFam"),
                                                                  Sub(f)
                                                                      f.sFamLen.Text = "3"
                                                                      Jobs.Click(f.btnCalcula)
                                                                  End Sub, Function(f) f.Chart1, "Vendas").Length)
    End Sub

    ' Melhores Clientes (PCFGRA_160) and Vendas por Família (PCFGRA_161), Calcula up to today: a sale dated tomorrow
    ' is left out of both.
    <Fact>
    Public Sub Charts_leave_out_a_sale_after_the_end_date()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_NUMBER", "00000005", "A_STATUS", "C", "A_CLIENT", "C002", "A_PRODUCT", "02001",
                       "A_QUANT", 1.0, "A_UNIT", 1000.0, "A_DATE", Format(Today.AddDays(1), "yyyy/MM/dd"), "A_MOEDA", "EUR", "A_CAMBIO", 1.0)
        Dim best = Points(Of PCFGRA_160_Melhores_Clientes)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraMelhores"), Sub(f) Jobs.Click(f.btnCalcula), Function(f) f.Chart1, "Vendas")
        Dim fams = Points(Of PCFGRA_161_Vendas_por_Familia)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraFam"),
                                                            Sub(f)
                                                                f.sFamLen.Text = "2"
                                                                Jobs.Click(f.btnCalcula)
                                                            End Sub, Function(f) f.Chart1, "Vendas")
        Assert.Equal({"C001=80", "C002=50"}, best.Take(2).ToArray())
        Assert.Equal({"FAMILIA UM (61,54%)=80", "FAMILIA DOIS (38,46%)=50"}, fams)
    End Sub

    ' Gráficos -> Totais de Vendas -> PCFGRA_162 -> Calcula: the net sales of each month of the last three years.
    <Fact>
    Public Sub Sales_totals_chart()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim pts = Points(Of PCFGRA_162_Totais_de_Vendas)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraVendas"), Sub(f) Jobs.Click(f.btnCalc), Function(f) f.Chart1, "Vendas")
        Assert.Equal(36, pts.Length)
        Assert.EndsWith(Today.Year & "=100,1", pts(24 + Today.Month - 1))
        Assert.Equal(100.1, pts.Sum(Function(x) CDbl(x.Split("="c)(1))), 5)
    End Sub

    ' Gráficos -> Totais de Vendas -> PCFGRA_162 -> Calcula -> Com Projecção -> PCFUTL_Project as it opens, 50 for
    ' January -> Retorna: the first quarter's forecast shows 50 and the chart adds it to this year's January.
    <Fact>
    Public Sub Sales_totals_chart_with_a_forecast()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim quarter = "", title = ""
        Dim pts = Points(Of PCFGRA_162_Totais_de_Vendas)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraVendas"),
                                                         Sub(f)
                                                             Jobs.Click(f.btnCalc)
                                                             Jobs.Answer(Of PCFUTL_Project)(Sub(p)
                                                                                                p.P1.Text = "50"
                                                                                                quarter = p.T1.Text
                                                                                                Jobs.Click(p.btnReturn)
                                                                                            End Sub)
                                                             Jobs.Click(f.sProject)
                                                             title = f.Chart1.Titles(2).Text
                                                         End Sub, Function(f) f.Chart1, "Vendas")
        Array.Clear(Lasernet2.MMM3, 0, 12) ' the forecast stays in the module for the next opening
        Assert.True(quarter.StartsWith("50,00"), String.Join(vbLf, Dialogs.Seen))
        Assert.EndsWith("(com Previsão de Vendas)", title)
        Assert.EndsWith(Today.Year & "=" & If(Today.Month = 1, "150,1", "50"), pts(24))
    End Sub

    ' Toolbar Vendas -> PCFGRA_181 -> Calcula: the net sales (without VAT) of the same period in each of the last three years.
    <Fact>
    Public Sub Total_sales_chart()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim pts = Points(Of PCFGRA_181_Total_Vendas)(Sub(l) Jobs.Tool(l.Toolbar1, "Vendas"), Sub(f) Jobs.Click(f.btnCalcula), Function(f) f.Chart1, "Vendas")
        Assert.Equal({Today.Year - 2 & "=0", Today.Year - 1 & "=0", Today.Year & "=100,1"}, pts)
    End Sub

    ' Toolbar Totais -> PCFGRA_182 -> Calcula: the invoiced totals of the last three years.
    <Fact>
    Public Sub Total_invoices_chart()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim pts = Points(Of PCFGRA_182_Total_Faturas)(Sub(l) Jobs.Tool(l.Toolbar1, "Totais"), Sub(f) Jobs.Click(f.btnCalcula), Function(f) f.Chart1, "Vendas")
        Assert.Equal({Today.Year - 2 & "=0", Today.Year - 1 & "=0", Today.Year & "=100,1"}, pts)
    End Sub

    ' Toolbar Totais -> PCFGRA_182, client C0011 -> Calcula: that client's invoice alone (not C001's, whose code lies
    ' inside it).
    <Fact>
    Public Sub Total_invoices_chart_of_a_client()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "00000007", "F_STATUS", "C", "F_CLIENT", "C0011", "F_NAME", "CLIENTE ONZE",
                       "F_INV_DT", Format(Today, "yyyy/MM/dd"), "F_MOEDA", "EUR", "F_TOTLIQ", 12.3, "F_IVA", 2.3, "F_VEND", "V1")
        Dim pts = Points(Of PCFGRA_182_Total_Faturas)(Sub(l) Jobs.Tool(l.Toolbar1, "Totais"),
                                                      Sub(f)
                                                          f.sCliCode.Text = "C0011"
                                                          Jobs.Click(f.btnCalcula)
                                                      End Sub, Function(f) f.Chart1, "Vendas")
        Assert.Equal(Today.Year & "=10", pts(2))
    End Sub

    ' Imprime -> Revisão de Faturação -> PCFMAP_156 (this month, price P4, layout `mapa`) -> Extrai -> Excel, saved where
    ' the file dialog is told (and the new file's creation confirmed); returns the saved sheet's cells, a row a line.
    Private Function Review(mapa As Integer) As String()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim xls = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "Revisao.xls")
        Jobs.Answer(Of PCFMAP_156_RevisãoFaturação)(Sub(f)
                                                        f.sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
                                                        f.sTipoMapa.CheckedIndex = mapa
                                                        Jobs.Click(f.btnExtract)
                                                        Dialogs.Answer(Sub(d)
                                                                           Dialogs.Find(Of ComboBox)(d, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = xls
                                                                           Dialogs.Find(Of Button)(d, Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                                                                       End Sub)
                                                        Dialogs.Press("OK")
                                                        ' the saved book is then opened with its program: handed to the desktop's opener (xdg-open)
                                                        Jobs.Click(f.btnExport)
                                                        f.Close()
                                                    End Sub)
        Jobs.Tool(CType(Lasernet1.F180, PCF180_Lista).MainMenu01, "miPrtRevisaoFaturacao")
        Assert.True(File.Exists(xls), String.Join(vbLf, Dialogs.Seen))
        Assert.DoesNotContain(Dialogs.Seen, Function(d) d.Contains("Exception"))
        Dim rows As New List(Of String)
        Using fs = File.OpenRead(xls)
            Dim sh = NPOI.SS.UserModel.WorkbookFactory.Create(fs).GetSheetAt(0)
            For r = 0 To sh.LastRowNum
                rows.Add(If(sh.GetRow(r) Is Nothing, "", String.Join(";", sh.GetRow(r).Cells.Select(Function(c) Trim(c.ToString())))))
            Next
        End Using
        Return rows.ToArray()
    End Function

    ' The Spain layout: a row a closed invoice line (product, supplier ref, client, quantity, net), then the group's
    ' subtotal of the invoiced column.
    <Fact>
    Public Sub Invoicing_review_to_Excel_Spain()
        Dim rows = Review(1)
        Assert.Contains(";Preço NRP;Min Grande Dist;NRP versus GD;", rows(0))
        Assert.StartsWith("D;01001;DESCRICAO;REF1;;F;C001;CLIENTE UM;0,00;00000001;", rows(1))
        Assert.Contains(";2,00;0,04;100,00;", rows(1))
        Assert.StartsWith("D;02001;DESCRICAO;REF2;;F;C002;CLIENTE DOIS;0,00;00000003;", rows(2))
        Assert.Contains(";5,00;0,03;50,00;", rows(2))
        Assert.Contains("Sub Total Grupo D;SUM(U2:U3)", rows(3))
    End Sub

    ' The Portugal layout: the same lines weighed against the average cost (PMC) instead of the distributors' minimum.
    <Fact>
    Public Sub Invoicing_review_to_Excel_Portugal()
        Dim rows = Review(0)
        Assert.Contains(";Preço NRP;PMC;NRP versus PMC;", rows(0))
        Assert.StartsWith("D;01001;DESCRICAO;REF1;;F;C001;CLIENTE UM;0,00;00000001;", rows(1))
        Assert.StartsWith("D;02001;DESCRICAO;REF2;;F;C002;CLIENTE DOIS;0,00;00000003;", rows(2))
        Assert.Contains(";5,00;0,03;50,00;", rows(2))
        Assert.Contains("Sub Total Grupo D;SUM(U2:U3)", rows(3))
    End Sub

    ' PCF180_Lista's toolbar tool `listTool` opens list L; `open` there opens report screen T, `press` sets its choices
    ' and presses Imprime; the notices are answered in order and the report CRPrint opens is exported; returns its text.
    Private Function ListPrint(Of L As Form, T As Form)(listTool As String, open As Action(Of L), press As Action(Of T), ParamArray notices() As String) As String
        Return ListPrint(Of L, T)(Sub(m) Jobs.Tool(m.Toolbar1, listTool), open, press, notices)
    End Function

    ' The same, with the list opened by `openList` from PCF180_Lista.
    Private Function ListPrint(Of L As Form, T As Form)(openList As Action(Of PCF180_Lista), open As Action(Of L), press As Action(Of T), ParamArray notices() As String) As String
        Dim export = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "R" & GetType(T).Name & ".txt")
        Jobs.Answer(Of L)(Sub(lst)
                              Jobs.Answer(Of T)(Sub(f)
                                                    press(f)
                                                    If f.Visible Then Dialogs.Seen.Add("no report") : f.Close()
                                                End Sub)
                              For Each n In notices
                                  Dialogs.Press(n)
                              Next
                              Jobs.Answer(ExportTo(export))
                              open(lst)
                              If Not lst.IsDisposed Then lst.DialogResult = DialogResult.Cancel
                          End Sub)
        openList(CType(Lasernet1.F180, PCF180_Lista))
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Return File.ReadAllText(export)
    End Function

    ' Prod -> Lista de Preços -> PCFMAP_PRO_Imprime_Preços (products in stock): each product's prices under its family.
    <Fact>
    Public Sub Price_list()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Imprime_Preços)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Preços"), Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"01001", "01 - FAMILIA UM", "60", "02001", "02 - FAMILIA DOIS", "12"}, Temp("T0000PR1", "PRODUTO", "FAM", "#PRC1"))
        Assert.Contains("[T0000PR1] 2 linhas", text)
    End Sub

    ' Prod -> Lista de Stocks -> PCFMAP_PRO_Imprime_Stocks: each product's stock with its price and average cost; then
    ' for a warehouse with nothing in it.
    <Fact>
    Public Sub Stock_list()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Imprime_Stocks)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Stocks"), Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"01001", "10", "60", "5", "02001", "10", "12", "5"}, Temp("T0000PR2", "PRODUTO", "#STOCK", "#PVP", "#PMC"))
        Assert.Contains("[T0000PR2] 2 linhas", text)
        ' warehouse J, where nothing is in stock: no rows, and Imprime and Desiste work again
        Assert.True(NothingToPrint(Of PCFMAP_PRO_Imprime_Stocks)("Lista de Stocks", Sub(f) f.sArm.CheckedIndex = 10), String.Join(vbLf, Dialogs.Seen))
    End Sub

    ' The same list as a summary: one row a family with its stock valued at price and at average cost, and the weight
    ' and references of the family's product.
    <Fact>
    Public Sub Stock_list_summary()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Imprime_Stocks)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Stocks"),
                                                              Sub(f)
                                                                  f.sSumario.Checked = True
                                                                  Jobs.Click(f.btnPrint)
                                                              End Sub, "OK")
        Assert.Equal({"01", "600", "50", "2", "REF1", "02", "120", "50", "0,5", "REF2"}, Temp("T0000PR6", "FAM_COD", "#PVP", "#PMC", "#PESO_CU", "REF"))
    End Sub

    ' The same list for warehouse I: a product's stock there is its initial stock in I plus its movements in I.
    <Fact>
    Public Sub Stock_list_of_warehouse_I()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "03001", "P_NAME", "PRODUTO 03001", "P_STATUS", "A", "P_INIT_G", 9.0, "P_INIT_I", 4.0, "P_QUAN_I", 1.0)
        ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Imprime_Stocks)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Stocks"),
                                                              Sub(f)
                                                                  f.sArm.CheckedIndex = 9
                                                                  Jobs.Click(f.btnPrint)
                                                              End Sub, "OK")
        Assert.Equal({"03001", "5"}, Temp("T0000PR2", "PRODUTO", "#STOCK"))
    End Sub

    ' Prod -> Lista de Stocks Mínimos -> PCFMAP_PRO_Minimos: the products whose stock is under their minimum.
    <Fact>
    Public Sub Minimum_stocks()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Minimos)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Stocks Minímos"), Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"01001", "10", "20", "02001", "10", "20"}, Temp("T0000PR3", "PRODUTO", "#STOCK", "#MINIMO"))
        Assert.Contains("[T0000PR3] 2 linhas", text)
    End Sub

    ' Prod -> Lista de Stocks por Armazém -> PCFMAP_PRO_Stocks_Armazem (warehouses A to E): each product's total and
    ' per-warehouse stock; warehouses F to J, empty, give no rows unless Exclui Zeros is cleared.
    <Fact>
    Public Sub Stocks_by_warehouse()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Stocks_Armazem)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Stocks por Armazém"), Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"01001", "10", "A", "10", "B", "0", "02001", "10", "A", "10", "B", "0"}, Temp("T0000PR7", "PRODUTO", "#STOCK_TOT", "ARM1", "#STOCK1", "ARM2", "#STOCK2"))
        Assert.Contains("[T0000PR7] 2 linhas", text)
        ' warehouses F to J, where nothing is in stock: no rows, and Imprime and Desiste work again
        Assert.True(NothingToPrint(Of PCFMAP_PRO_Stocks_Armazem)("Lista de Stocks por Armazém", Sub(f) f.sArm.CheckedIndex = 1), String.Join(vbLf, Dialogs.Seen))
        ' the same with Exclui Zeros cleared: both products, with their zeros
        ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Stocks_Armazem)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Stocks por Armazém"),
                                                              Sub(f)
                                                                  f.sArm.CheckedIndex = 1 : f.sExcluiZeros.Checked = False
                                                                  Jobs.Click(f.btnPrint)
                                                              End Sub, "OK")
        Assert.Equal({"01001", "F", "0", "02001", "F", "0"}, Temp("T0000PR7", "PRODUTO", "ARM1", "#STOCK1"))
    End Sub

    ' Prod -> the list `item` opens report screen T; `choose` picks what has nothing to print, then Imprime: the count
    ' (0) is told and no report opens. Returns whether Imprime and Desiste work again (Desiste then closes the screen).
    Private Function NothingToPrint(Of T As Form)(item As String, choose As Action(Of T)) As Boolean
        Dim enabled = False
        Jobs.Answer(Of PCFPRO_Lista)(Sub(lst)
                                         Jobs.Answer(Of T)(Sub(f)
                                                               choose(f)
                                                               Jobs.Click(f.Controls.Find("btnPrint", True)(0))
                                                               Dim ret = f.Controls.Find("btnReturn", True)(0)
                                                               enabled = f.Controls.Find("btnPrint", True)(0).Enabled AndAlso ret.Enabled
                                                               Jobs.Click(ret)
                                                           End Sub)
                                         Dialogs.Press("OK")
                                         Jobs.Tool(lst.MainMenuPro, item)
                                         If Not lst.IsDisposed Then lst.DialogResult = DialogResult.Cancel
                                     End Sub)
        Jobs.Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, "Prod")
        Return enabled
    End Function

    ' Prod -> Lista de Ecovalores -> PCFMAP_PRO_Ecovalores: the products with their eco-value and prices.
    <Fact>
    Public Sub Product_eco_values()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Ecovalores)("Prod", Sub(l) Jobs.Tool(l.MainMenuPro, "Lista de Ecovalores"), Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"01001", "0,1", "60", "02001", "0,1", "12"}, Temp("T0000PR5", "PRODUTO", "#ECOVALOR", "#VENDA1"))
        Assert.Contains("[T0000PR5] 2 linhas", text)
    End Sub

    ' Prod -> Imprimir -> Rotação de Stocks -> PCFMAP_PRO_Rotacao (1 Jan to today): the products in stock that had no
    ' stock-moving sale in the period (01001 had one), valued at their average cost.
    <Fact>
    Public Sub Stock_rotation()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_NUMBER", "00000005", "A_STATUS", "C", "A_CLIENT", "C001", "A_PRODUCT", "01001", "A_QUANT", 1.0, "A_STOCK_TP", "S", "A_DATE", Format(Today, "yyyy/MM/dd"))
        Dim text = ListPrint(Of PCFPRO_Lista, PCFMAP_PRO_Rotacao)("Prod", Sub(l) l.xPrintRotação.PerformClick(), Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"02001", "10", "50"}, Temp("T0000ROT", "PRODUTO", "#STOCKINI", "#VALOR"))
        Assert.Contains("[T0000ROT] 1 linhas", text)
    End Sub

    ' Clientes -> Lista de Contactos -> PCFMAP_CLI_Imprime_Contactos (active clients): each client's contact data.
    <Fact>
    Public Sub Client_contacts()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of NORVALIA, PCFMAP_CLI_Imprime_Contactos)("Clientes", Sub(l) Jobs.Tool(l.MainMenu01, "Lista de Contactos"), Sub(f) Jobs.Click(f.btnPrint), "OK")
        Assert.Equal({"C001", "CLIENTE UM", "211111111", "C002", "CLIENTE DOIS", "222222222"}, Temp("T0000CNT", "COD", "NOME", "TEL"))
        Assert.Contains("[T0000CNT] 2 linhas", text)
    End Sub

    ' Clientes -> Controlo Financeiro -> PCFMAP_CLI_Print_Financeiro (1 Jan to today): each client's paid invoices
    ' (number and value) and sales.
    <Fact>
    Public Sub Client_financial_control()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of NORVALIA, PCFMAP_CLI_Print_Financeiro)("Clientes", Sub(l) Jobs.Tool(l.MainMenu01, "Controlo Financeiro"), Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"C001", "1", "100", "100", "C002", "1", "50", "50"}, Temp("T0000CLI", "CODIGO", "#JA_LIQ_N", "#JA_LIQ_V", "#VENDAS"))
        Assert.Contains("[T0000CLI] 2 linhas", text)
    End Sub

    ' The same map with a region and a department picked: only the client of both (C003); C004, of both too, has its
    ' one invoice dated after the period's end, so it has no sales in it.
    <Fact>
    Public Sub Client_financial_control_by_region_and_department()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFREG, "R_CODE", "N", "R_NAME", "NORTE")
        Jobs.AddRecord(Lasernet1.fPCFDPT, "A_CODE", "D1", "A_NAME", "DEPARTAMENTO UM")
        For Each r In {({"C003", "00000005", Format(Today, "yyyy/MM/dd")}), ({"C004", "00000006", Format(Today.AddDays(1), "yyyy/MM/dd")})}
            Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", r(0), "C_NAME", "CLIENTE " & r(0), "C_STATUS", "A", "C_REGION", "N", "C_DPT", "D1")
            Jobs.AddRecord(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", r(1), "F_STATUS", "C", "F_CLIENT", r(0), "F_INV_DT", r(2), "F_MOEDA", "EUR",
                           "F_TOTLIQ", 30.0, "F_RECVD_DT", r(2))
        Next
        ListPrint(Of NORVALIA, PCFMAP_CLI_Print_Financeiro)("Clientes", Sub(l) Jobs.Tool(l.MainMenu01, "Controlo Financeiro"),
                                                            Sub(f)
                                                                f.sRegion.SelectedIndex = 0 : f.sDpt.SelectedIndex = 0
                                                                Jobs.Click(f.btnPrint)
                                                            End Sub)
        Assert.Equal({"C003", "30"}, Temp("T0000CLI", "CODIGO", "#VENDAS"))
    End Sub

    ' Clientes -> Seguradora -> PCFMAP_CLI_Seguradora (this month, clients with a risk group): the documents of C001
    ' (risk group 1), a credit note negative.
    <Fact>
    Public Sub Client_insurer()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Dim text = ListPrint(Of NORVALIA, PCFMAP_CLI_Seguradora)("Clientes", Sub(l) l.mxSeguradora.PerformClick(),
                                                                        Sub(f)
                                                                            f.sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1) : f.sDateTo.Value = Today
                                                                            Jobs.Click(f.btnPrint)
                                                                        End Sub)
        Assert.Equal({"00000001", "1", "100", "00000002", "1", "-20"}, Temp("T0000SEG", "NUMERO", "RISCO", "#VALOR"))
        Assert.Contains("[T0000SEG] 2 linhas", text)
    End Sub

    ' Descontos a Clientes (main menu) -> PCFTAB_Descontos -> Imprime -> PCFMAP_DES_Descontos (clients): the clients'
    ' discounts with client and family names (a supplier's discount left out); printed again after the Melhores Clientes
    ' chart, a family not on file has no name.
    <Fact>
    Public Sub Discount_table()
        Jobs.OpenList(Of PCF180_Lista)("") : Sales()
        Jobs.AddRecord(Lasernet1.fPCFDES, "D_TYPE", "C", "D_CLIENT", "C001", "D_DESCT_CD", "01", "D_DESCT", 10.0, "D_INICIO", "2026/01/01", "D_FIM", "2026/12/31")
        Jobs.AddRecord(Lasernet1.fPCFDES, "D_TYPE", "F", "D_CLIENT", "F001", "D_DESCT_CD", "02", "D_DESCT", 5.0, "D_INICIO", "2026/01/01", "D_FIM", "2026/12/31")
        Dim text = ListPrint(Of PCFTAB_Descontos, PCFMAP_DES_Descontos)(Sub(m) Jobs.Tool(m.MainMenu01, "miBaseDesctCli"), Sub(l) Jobs.Click(l.btnPrint), Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"C001", "CLIENTE UM", "FAMILIA UM", "10"}, Temp("T0000DES", "CLIENTE", "NOME", "FAM", "#DESCT1"))
        Assert.Contains("[T0000DES] 1 linhas", text)
        Points(Of PCFGRA_160_Melhores_Clientes)(Sub(l) Jobs.Tool(l.MainMenu01, "miGraMelhores"), Sub(f) Jobs.Click(f.btnCalcula), Function(f) f.Chart1, "Vendas")
        Jobs.AddRecord(Lasernet1.fPCFDES, "D_TYPE", "C", "D_CLIENT", "C002", "D_DESCT_CD", "00", "D_DESCT", 5.0, "D_INICIO", "2026/01/01", "D_FIM", "2026/12/31")
        ListPrint(Of PCFTAB_Descontos, PCFMAP_DES_Descontos)(Sub(m) Jobs.Tool(m.MainMenu01, "miBaseDesctCli"), Sub(l) Jobs.Click(l.btnPrint), Sub(f) Jobs.Click(f.btnPrint))
        Assert.Equal({"C001", "FAMILIA UM", "C002", ""}, Temp("T0000DES", "CLIENTE", "FAM")) ' family 00 is not on file
    End Sub

    ' Mini report generator (main menu) on a table whose name has seven letters (PCFINVB): its field ticked and the
    ' extraction show that table's record, not PCFINV's.
    <Fact>
    Public Sub Report_generator_on_a_seven_letter_table()
        Dim l = Jobs.OpenList(Of PCF180_Lista)("")
        Jobs.AddRecord(Lasernet1.fPCFINV, "I_NAME", "INVENTARIO A")
        Jobs.AddRecord(Lasernet1.fPCFINV & "B", "I_NAME", "INVENTARIO B")
        Dim rows As New List(Of String)
        Jobs.Answer(Of PCFUTL_Report_Gen1)(Sub(f)
                                               f.sFile.SelectedIndex = Enumerable.Range(0, f.sFile.Items.Count).First(Function(i) f.sFile.ItemText(i, 0).StartsWith("PCFINVB "))
                                               For r = 1 To f.Grid1.Rows.Count - 1
                                                   If Trim(f.Grid1.GetData(r, 2)) = "I_NAME" Then Jobs.Raise(f.Grid1, "OnCellContentClick", New DataGridViewCellEventArgs(1, r - 1))
                                               Next
                                               Jobs.Click(f.btnCriaFich)
                                               For r = 1 To f.Grid2.Rows.Count - 1 : rows.Add(Trim(CStr(f.Grid2.GetData(r, 1)))) : Next
                                               Jobs.Click(f.btnReturn)
                                           End Sub)
        Jobs.Tool(l.MainMenu01, "miReportGen1")
        Assert.Equal({"INVENTARIO B"}, rows)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
