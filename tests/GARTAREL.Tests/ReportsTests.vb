' Sales reports of GARTAREL run from its start: login, PCF180_Lista's main menu, the report screen, Imprime; the test
' checks the temp table the screen built and the rows the report (Crystal stand-in) exports from it.
Imports GARTAREL

Public Class ReportsTests
    Implements IDisposable

    ' Imprime -> Vendas por Cliente -> PCFMAP_154 (this month) -> Imprime: T0000154 holds one row per client with the
    ' closed invoices less credit notes (an open document is left out); CRPrint's export writes those rows.
    <Fact>
    Public Sub Sales_by_client()
        Dim l = Jobs.OpenList(Of PCF180_Lista)("")
        Dim d = Format(Today, "yyyy/MM/dd")
        For Each r In {({"F1", "F", "C", "C001", 123.0, 23.0}), ({"C1", "C", "C", "C001", 24.6, 4.6}), ({"F2", "F", "B", "C002", 61.5, 11.5}), ({"F3", "F", "A", "C002", 999.0, 0.0})}
            Jobs.AddRecord(Lasernet1.fPCFFCT, "F_NUMBER", r(0), "F_TYPE", r(1), "F_STATUS", r(2), "F_CLIENT", r(3), "F_NAME", "CLIENTE " & CStr(r(3)),
                           "F_INV_DT", d, "F_MOEDA", "EUR", "F_TOTLIQ", r(4), "F_IVA", r(5))
        Next
        Dim export = Lasernet1.mTempFolder & "R154.txt"
        Jobs.Answer(Of PCFMAP_154_Vendas_por_Cliente)(Sub(f) Jobs.Click(f.btnPrint))
        Jobs.Answer(Of CRPrint)(Sub(f)
                                    Dim rpt = CType(f.CRView1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                                    rpt.ExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                                    rpt.ExportOptions.DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = export}
                                    rpt.Export()
                                    f.Close()
                                End Sub)
        Jobs.Tool(l.MainMenu01, "miPrtVendasCli")
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000154", "CLIENTE", "#VALOR", "#IVA")
        Assert.True(rows.Count = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"C001", "98,4", "18,4", "C002", "61,5", "11,5"}, rows.SelectMany(Function(x) x.Values).ToArray())
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Dim text = File.ReadAllText(export)
        Assert.Contains("98,4", text) : Assert.Contains("61,5", text)
    End Sub

    ' Gráficos -> Melhores Clientes -> PCFGRA_160 -> Calcula: the sales lines of this year (A_TYPE "2", credit notes
    ' negative, discounts applied; a purchase line left out) summed per client; the "Vendas" series shows them best first.
    <Fact>
    Public Sub Best_clients_chart()
        Dim l = Jobs.OpenList(Of PCF180_Lista)("")
        Dim d = Format(Today, "yyyy/MM/dd")
        For Each r In {({"2", "F", "C001", 2.0, 50.0, 0.0}), ({"2", "C", "C001", 1.0, 20.0, 0.0}), ({"2", "F", "C002", 3.0, 100.0, 10.0}), ({"1", "F", "C001", 9.0, 99.0, 0.0})}
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", r(0), "A_DOC_TP", r(1), "A_STATUS", "C", "A_CLIENT", r(2), "A_PRODUCT", "P001",
                           "A_NUMBER", "00000001", "A_DATE", d, "A_QUANT", r(3), "A_UNIT", r(4), "A_DESCT", r(5))
        Next
        Dim pts As New List(Of String)
        Jobs.Answer(Of PCFGRA_160_Melhores_Clientes)(Sub(f)
                                                         Jobs.Click(f.btnCalcula)
                                                         For Each p In f.Chart1.Series("Vendas").Points
                                                             pts.Add(Trim(p.AxisLabel) & "=" & p.YValues(0))
                                                         Next
                                                         f.Close()
                                                     End Sub)
        Jobs.Tool(l.MainMenu01, "miGraMelhores")
        Assert.True(pts.Count = 10, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"C002=270", "C001=80"}, pts.Take(2).ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
