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

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
