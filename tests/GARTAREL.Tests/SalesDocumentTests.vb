' Sales documents (PCF180_Lista and its dialogs): each job from the login, through the list's menus and the
' dialogs as the program joins them, checking what it leaves in the tables (PCFFCT, PCFMOV, PCFICL).
Imports System.Windows.Forms
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Xunit

Public Class SalesDocumentTests
    Implements IDisposable

    Private ReadOnly Login As PCFSYS_Login
    Private Const Prod As String = "PROD00000001" ' R_PRODLEN characters, as a code typed in a line must be

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Assert.True(GARTAREL_Start.xInicializa())
        Login = New PCFSYS_Login
        Login.Show()
        Login.sOper.Text = "ADM" : Login.sPass.Text = "1234"
        Login.btnEntrar.PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible), Seen())
        AddHandler Application.ThreadException, Sub(o, ev) Dialogs.Seen.Add("EXC " & ev.Exception.ToString())
        Put(Lasernet1.fNORVALIA, "C_CLIENT", "00000001", "C_NAME", "CLIENTE TESTE", "C_SIN", "123456789", "C_COUNTRY", "PORTUGAL", "C_METHOD", "01", "C_STATUS", "A", "C_REGION", "N")
        Put(Lasernet1.fPCFPRO, "P_PRODUCT", Prod, "P_NAME", "PRODUTO UM", "P_IVA_TP", "N", "#P_IVA", "23", "#P_VEN1E", "10")
    End Sub

    Private Shared Function Seen() As String
        Return String.Join("; ", Dialogs.Seen)
    End Function

    ' Appends one record: field/value pairs, a "#" before a name writes a number, "=" a date.
    Private Shared Sub Put(table As String, ParamArray fv() As String)
        sx_Use(table, "T" & Environment.TickCount, OPEN_READWRITE, SDEFOX)
        sx_AppendBlank()
        For i = 0 To fv.Length - 1 Step 2
            If fv(i).StartsWith("#") Then
                sx_PutDouble(fv(i).Substring(1), CDbl(fv(i + 1)))
            ElseIf fv(i).StartsWith("=") Then
                sx_PutDateString(fv(i).Substring(1), fv(i + 1))
            Else
                sx_PutString(fv(i), fv(i + 1))
            End If
        Next
        sx_Commit() : sx_Close()
    End Sub

    ' The records of a table as "field=value" lookups.
    Private Shared Function Rows(table As String, ParamArray fields() As String) As List(Of Dictionary(Of String, String))
        Dim r As New List(Of Dictionary(Of String, String))
        sx_Use(table, "R" & Environment.TickCount, OPEN_READWRITE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            r.Add(fields.ToDictionary(Function(f) f, Function(f) If(f.StartsWith("#"), CStr(sx_GetDouble(f.Substring(1))), Trim(sx_GetString(f)))))
            sx_Skip(1)
        Loop
        sx_Close()
        Return r
    End Function

    ' Answers the next dialogs by their form type or caption (others are closed, as with their X button).
    Private Shared Sub Route(ParamArray pairs() As Object)
        For n = 1 To 15
            Dialogs.Answer(Sub(f)
                               For k = 0 To pairs.Length - 1 Step 2
                                   If f.GetType() Is pairs(k) OrElse f.Text.Equals(pairs(k)) Then
                                       Try
                                           DirectCast(pairs(k + 1), Action(Of Form))(f)
                                       Catch ex As Exception
                                           Dialogs.Seen.Add(ex.ToString()) : f.Close()
                                       End Try
                                       Return
                                   End If
                               Next
                               f.Close()
                           End Sub)
        Next
    End Sub

    ' A key typed on a control, as the user types it.
    Private Shared Sub Key(c As Control, ch As Char)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {New KeyPressEventArgs(ch)})
    End Sub

    ' Mono leaves a dialog's owner disabled when the dialog disposes itself (the program's way to end its dialogs);
    ' the start's dispatch timer enables it again.
    Private Shared Sub Reenable(f As Form)
        Assert.True(Jobs.Until(Function() f.Enabled))
    End Sub

    ' List > A (Adiciona) > Fatura / Guia de Remessa > client code (PCF111) > header as it opens (pcf110, OK) > lines
    ' (PCF120, key A) > line (PCF122: the product's code and Enter fill it at quantity 1, changed to 2; Salva) > Retorna:
    ' the header and its line are in the tables, the totals by xCalcDocCli; the line has the header's region (the
    ' client's) and department (company 500000019 on a terminal other than 50, 51, 60, 61: AR; others none).
    <Theory>
    <InlineData("Fatura", "F")>
    <InlineData("Guia de Remessa", "G")>
    <InlineData("Nota de Crédito", "C")>
    <InlineData("Fatura", "F", "500000019")>
    Public Sub New_document_with_a_line(item As String, type As String, Optional contrib As String = "")
        If contrib <> "" Then
            sx_Use(Lasernet1.fPCFCNF, "C", OPEN_READWRITE, SDEFOX) : sx_PutString("R_CONTRIB", contrib) : sx_Commit() : sx_Close()
            Assert.True(GARTAREL_Start.xInicializa())
        End If
        Dim f180 = DirectCast(Lasernet1.F180, PCF180_Lista)
        Dim quant = ""
        Route(GetType(PCF111), CType(Sub(f)
                                         DirectCast(f, PCF111).sCliCode.Text = "00000001"
                                         DirectCast(f, PCF111).btnOK.PerformClick()
                                     End Sub, Action(Of Form)),
              GetType(pcf110), CType(Sub(f)
                                         DirectCast(f, pcf110).btnSave.PerformClick()
                                     End Sub, Action(Of Form)),
              GetType(PCF120), CType(Sub(f)
                                         Key(DirectCast(f, PCF120).Grid1, "A"c)
                                         Reenable(f)
                                         DirectCast(f, PCF120).btnReturn.PerformClick()
                                     End Sub, Action(Of Form)),
              GetType(PCF122), CType(Sub(f)
                                         Dim a = DirectCast(f, PCF122)
                                         a.sProduct.Text = Prod
                                         Jobs.Raise(a.sProduct, "OnKeyDown", New KeyEventArgs(Keys.Return))
                                         quant = a.sQuant.Text
                                         a.sQuant.Text = "2"
                                         a.btnSave.PerformClick()
                                     End Sub, Action(Of Form)))
        Key(Dialogs.Find(Of Control)(f180, Function(c) c.Name = "Grid1"), "A"c)
        f180.SubMenu3.Items.Cast(Of ToolStripItem)().First(Function(x) x.Text = item).PerformClick()
        Dim h = Rows(Lasernet1.fPCFFCT, "F_TYPE", "F_CLIENT", "F_NUMBER", "F_STATUS", "#F_TOTLIQ", "#F_IVA")
        Dim l = Rows(Lasernet1.fPCFMOV, "A_TYPE", "A_NUMBER", "A_PRODUCT", "#A_QUANT", "#A_UNIT")
        Assert.True(h.Count = 1 AndAlso l.Count = 1, Seen())
        Assert.Equal("1", quant)
        Assert.Equal({type, "00000001", "A", "24,6", "4,6"}, {h(0)("F_TYPE"), h(0)("F_CLIENT"), h(0)("F_STATUS"), h(0)("#F_TOTLIQ"), h(0)("#F_IVA")})
        Assert.Equal({"2", h(0)("F_NUMBER"), Prod, "2", "10"}, l(0).Values.ToArray())
        Dim dept = If(contrib = "", "", "AR")
        Assert.Equal({"N", dept, "N", dept}, Rows(Lasernet1.fPCFFCT, "F_REGION", "F_DEPT")(0).Values.Concat(Rows(Lasernet1.fPCFMOV, "A_REGION", "A_DEPT")(0).Values))
    End Sub

    ' List > Detalhes on an open invoice > Enter > lines (PCF120): its Grid3 shows the client's open order line;
    ' Transfere Todos makes it a line of the invoice and counts it delivered on the order.
    <Fact>
    Public Sub Open_order_lines_transferred_to_the_invoice()
        Put(Lasernet1.fPCFICL, "I_STATUS", "A", "I_CLIENT", "00000001", "I_NUMBER", "ENC00001", "I_LINHA", "001", "I_PRODUCT", Prod,
            "I_DESC_1", "PRODUTO UM", "#I_QUANT", "5", "#I_UNIT", "10", "#I_IVA", "23", "I_MOEDA", "EUR", "#I_CAMBIO", "1")
        Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "ZZ000001", "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "A",
            "F_STOCK_TP", "N", "F_MOEDA", "EUR", "=F_INV_DT", Format(Today, "dd/MM/yyyy"))
        Dim f180 = DirectCast(Lasernet1.F180, PCF180_Lista)
        Dim g = DirectCast(Dialogs.Find(Of Control)(f180, Function(c) c.Name = "Grid1"), C1.Win.C1FlexGrid.C1FlexGrid)
        f180.mxSeqNum.PerformClick()
        g.Row = 1
        Dim shown = 0
        Route(GetType(PCF120), CType(Sub(f)
                                         Dim w = DirectCast(f, PCF120)
                                         shown = w.Grid3.Rows.Count - 1
                                         w.TransfereTodosToolStripMenuItem.PerformClick()
                                         w.btnReturn.PerformClick()
                                     End Sub, Action(Of Form)))
        f180.mxDetails.PerformClick()
        Key(g, ChrW(13))
        Assert.True(shown = 1, Seen())
        Dim l = Rows(Lasernet1.fPCFMOV, "A_NUMBER", "A_PRODUCT", "#A_QUANT", "#A_UNIT", "A_ENCNUM", "A_ENCLIN")
        Assert.Equal({"ZZ000001", Prod, "5", "10", "ENC00001", "001"}, l.Single().Values.ToArray())
        Dim o = Rows(Lasernet1.fPCFICL, "#I_ENTREGUE", "I_STATUS", "I_DOC").Single()
        Assert.Equal({"5", "C", "ZZ000001"}, o.Values.ToArray())
        Assert.Equal("61,5", Rows(Lasernet1.fPCFFCT, "#F_TOTLIQ").Single()("#F_TOTLIQ"))
    End Sub

    ' The MsgBox of Mono (its form type is its own), answered Yes.
    Private Shared Sub Yes(f As Form)
        Dialogs.Find(Of Button)(f, Function(b) b.Text.Replace("&", "") = "Yes").PerformClick()
    End Sub

    ' Lines (PCF120) of an open invoice: M + Enter on the first line (from an order, kept in warehouse B) > PCF124,
    ' quantity 3, Salva; E + Enter on the second > Elimina? Yes: one line is left with its new quantity, its order
    ' number and its warehouse, and the totals follow.
    <Fact>
    Public Sub Lines_modified_and_deleted()
        Put(Lasernet1.fPCFARM, "A_CODE", "B", "A_NAME", "ARMAZEM DOIS")
        Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "ZZ000001", "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "A",
            "F_STOCK_TP", "N", "F_MOEDA", "EUR", "=F_INV_DT", Format(Today, "dd/MM/yyyy"))
        For Each n In {"002", "003"}
            Put(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_NUMBER", "ZZ000001", "A_LINHA", n, "A_CLIENT", "00000001", "A_PRODUCT", Prod, "A_DOC_TP", "F",
                "A_STOCK_TP", "N", "#A_QUANT", "1", "#A_UNIT", "10", "#A_IVA", "23", "A_IVA_TP", "N", "A_MOEDA", "EUR", "#A_CAMBIO", "1", "=A_DATE", Format(Today, "dd/MM/yyyy"),
                "A_ENCNUM", If(n = "002", "ENC00001", ""), "A_LOC", If(n = "002", "B", "A"))
        Next
        Dim f180 = DirectCast(Lasernet1.F180, PCF180_Lista)
        Dim g = DirectCast(Dialogs.Find(Of Control)(f180, Function(c) c.Name = "Grid1"), C1.Win.C1FlexGrid.C1FlexGrid)
        f180.mxSeqNum.PerformClick()
        g.Row = 1
        Route(GetType(PCF120), CType(Sub(f)
                                         Dim w = DirectCast(f, PCF120)
                                         w.Grid1.Row = 1 : Key(w.Grid1, "M"c) : Key(w.Grid1, ChrW(13)) : Reenable(w)
                                         w.Grid1.Row = 2 : Key(w.Grid1, "E"c) : Key(w.Grid1, ChrW(13)) : Reenable(w)
                                         w.btnReturn.PerformClick()
                                     End Sub, Action(Of Form)),
              GetType(PCF124_Modify), CType(Sub(f)
                                                DirectCast(f, PCF124_Modify).sQuant.Text = "3"
                                                DirectCast(f, PCF124_Modify).btnSave.PerformClick()
                                            End Sub, Action(Of Form)),
              "Elimina", CType(AddressOf Yes, Action(Of Form)))
        f180.mxDetails.PerformClick()
        Key(g, ChrW(13))
        Assert.Equal({"002 3 ENC00001 B"}, Rows(Lasernet1.fPCFMOV, "A_LINHA", "#A_QUANT", "A_ENCNUM", "A_LOC").Select(Function(r) String.Join(" ", r.Values)).ToArray())
        Assert.Equal("36,9", Rows(Lasernet1.fPCFFCT, "#F_TOTLIQ").Single()("#F_TOTLIQ"))
    End Sub

    ' List > Visualiza > Cabeçalho on a closed invoice > Enter: the header view (PCF112) opens on that invoice; Retorna.
    <Fact>
    Public Sub Header_viewed()
        Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "FAT00001", "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "C",
            "F_MOEDA", "EUR", "=F_INV_DT", Format(Today, "dd/MM/yyyy"))
        Dim f180 = DirectCast(Lasernet1.F180, PCF180_Lista)
        Dim g = DirectCast(Dialogs.Find(Of Control)(f180, Function(c) c.Name = "Grid1"), C1.Win.C1FlexGrid.C1FlexGrid)
        f180.mxSeqNum.PerformClick()
        g.Row = 1
        Dim header = ""
        Route(GetType(PCF112), CType(Sub(f)
                                         header = DirectCast(f, PCF112).NicePanel2.HeaderText
                                         DirectCast(f, PCF112).btnReturn.PerformClick()
                                     End Sub, Action(Of Form)))
        f180.mxHeader.PerformClick()
        Key(g, ChrW(13))
        Assert.True(header.Contains("00000001-CLIENTE TESTE (FAT00001)"), header & ": " & Seen())
    End Sub

    ' Série de Documentos (PCF129): From/To, format 1, Imprime: the series' headers and lines go to the
    ' report's tables (F0000FCT/F0000MOV), the report opens, and each document counts one more print.
    <Fact>
    Public Sub Series_of_invoices_printed()
        For Each n In {"FAT00001", "FAT00002"}
            Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", n, "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "C",
                "F_MOEDA", "EUR", "=F_INV_DT", Format(Today, "dd/MM/yyyy"), "#F_TOTLIQ", "12,3")
            Put(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_NUMBER", n, "A_LINHA", "002", "A_CLIENT", "00000001", "A_PRODUCT", Prod, "#A_QUANT", "1", "#A_UNIT", "10", "#A_IVA", "23")
        Next
        Dim report = ""
        Route(GetType(PCF129_Imprime_Serie_Faturas), CType(Sub(f)
                                                               Dim w = DirectCast(f, PCF129_Imprime_Serie_Faturas)
                                                               w.sFrom.Text = "FAT00001" : w.sTo.Text = "FAT00002" : w.sCopias.Text = "1" : w.rbFormat1.Checked = True
                                                               w.btnPrint.PerformClick()
                                                               w.btnCancel.PerformClick()
                                                           End Sub, Action(Of Form)),
              GetType(CRPrint), CType(Sub(f)
                                          report = Lasernet1.mReport
                                          f.Close()
                                      End Sub, Action(Of Form)))
        ' The list's menu item (Imprime > Série de Documentos) is disabled in its designer and nothing enables it.
        Assert.False(DirectCast(Lasernet1.F180, PCF180_Lista).mxPrintSerie.Enabled)
        Call New PCF129_Imprime_Serie_Faturas().ShowDialog()
        Assert.True(report.EndsWith("CR_PCF170.rpt"), "report " & report & ": " & Seen())
        Assert.Equal({"FAT00001", "FAT00002"}, Rows(Lasernet1.mTempFolder & "F0000FCT", "F_NUMBER").Select(Function(r) r("F_NUMBER")).ToArray())
        Assert.Equal(2, Rows(Lasernet1.mTempFolder & "F0000MOV", "A_NUMBER").Count)
        Assert.Equal({"1", "1"}, Rows(Lasernet1.fPCFFCT, "#F_PRINT").Select(Function(r) r("#F_PRINT")).ToArray())
    End Sub

    ' A temporary invoice of 2 x 10 in the currency given, closed from the list (F, Enter: posted to receivables, Yes;
    ' its number, OK); the list's grid.
    Private Function Closed(moeda As String) As C1.Win.C1FlexGrid.C1FlexGrid
        Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "ZZ000001", "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "A",
            "F_STOCK_TP", "N", "F_MOEDA", moeda, "#F_CAMBIO", "1", "=F_INV_DT", Format(Today, "dd/MM/yyyy"), "#F_TOTLIQ", "24,6", "#F_IVA", "4,6")
        Put(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_NUMBER", "ZZ000001", "A_LINHA", "002", "A_CLIENT", "00000001", "A_PRODUCT", "PROD1", "A_DESC_1", "PRODUTO UM",
            "A_DOC_TP", "F", "A_STOCK_TP", "N", "#A_QUANT", "2", "#A_UNIT", "10", "#A_IVA", "23", "A_IVA_TP", "N", "A_MOEDA", moeda, "#A_CAMBIO", "1", "=A_DATE", Format(Today, "dd/MM/yyyy"))
        Dim f180 = DirectCast(Lasernet1.F180, PCF180_Lista)
        Dim g = DirectCast(Dialogs.Find(Of Control)(f180, Function(c) c.Name = "Grid1"), C1.Win.C1FlexGrid.C1FlexGrid)
        f180.mxSeqNum.PerformClick()
        g.Row = 1
        Dialogs.Press("Yes") : Dialogs.Press("OK")
        Key(g, "F"c) : Key(g, ChrW(13))
        Return g
    End Function

    ' A temporary invoice closed and printed (I, Enter, the print panel as it opens, Imprime; its messages, OK): the
    ' report (CR_PCF170) has the invoice's header with its totals, once per copy, and its line.
    <Fact>
    Public Sub Invoice_closed_and_printed()
        Dim g = Closed("EUR")
        Dim number = Rows(Lasernet1.fPCFFCT, "F_NUMBER").Single()("F_NUMBER")
        Assert.False(number.StartsWith("ZZ"), Seen())
        g.Row = 1
        Key(g, "I"c) : Key(g, ChrW(13))
        For n = 1 To 2 ' the QR code's and the signature check's messages
            Dialogs.Press("OK")
        Next
        Dim export = Jobs.ReportExport()
        DirectCast(Lasernet1.F180, PCF180_Lista).btnPrint.PerformClick()
        Assert.True(File.Exists(export), Seen())
        Assert.DoesNotContain(Dialogs.Seen, Function(x) x.Contains("| Test ")) ' no test box per copy (Lasernet2.InvoiceHeader)
        Dim text = File.ReadAllLines(export).ToList(), items = text.FindIndex(Function(l) l.StartsWith("[F0000MOV]"))
        Assert.Equal("CR_PCF170.rpt", text(0))
        Assert.Equal({"[F0000FCT] 3 linhas", "[F0000MOV] 1 linhas"}, text.Where(Function(l) l.StartsWith("[")).ToArray())
        Assert.Equal(3, text.Take(items).Count(Function(l) l.Contains("| " & number & " |") AndAlso l.Contains("| 24,6 | 4,6 |")))
        Assert.Contains(text.Skip(items), Function(l) l.Contains("| " & number & " |") AndAlso l.Contains("| PROD1 |") AndAlso l.Contains("| PRODUTO UM |"))
    End Sub

    ' The same close under the country Angola (WELNORIA's company data, with its rate KZ <-> USD 165) of an invoice in
    ' kwanzas: its receivables entry (PCFCUR) carries the company's rate.
    <Fact>
    Public Sub Kwanza_invoice_closed_in_Angola()
        sx_Use(Lasernet1.fPCFCNF, "C", OPEN_READWRITE, SDEFOX) : sx_PutString("R_COUNTRY", "ANG") : sx_PutDouble("R_CAMBIO", 165) : sx_Commit() : sx_Close()
        Assert.True(GARTAREL_Start.xInicializa())
        Closed("KZ")
        Assert.Equal({"165"}, Rows(Lasernet1.fPCFCUR, "#C_CAMBIO").Select(Function(r) r("#C_CAMBIO")).ToArray())
    End Sub

    ' Faturas (the navigator's filter), the scrollbar dragged to the bottom, onto a guide dated after the last invoice:
    ' no invoice is on or after that date, and the list shows its last page instead of an empty one.
    <Fact>
    Public Sub Invoices_scrolled_past_the_last_one()
        Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "FAT00001", "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "C",
            "F_MOEDA", "EUR", "=F_INV_DT", Format(Today.AddDays(-1), "dd/MM/yyyy"))
        Put(Lasernet1.fPCFFCT, "F_TYPE", "G", "F_NUMBER", "GR000001", "F_CLIENT", "00000001", "F_NAME", "CLIENTE TESTE", "F_STATUS", "C",
            "F_MOEDA", "EUR", "=F_INV_DT", Format(Today, "dd/MM/yyyy"))
        Dim f180 = DirectCast(Lasernet1.F180, PCF180_Lista)
        Dim g = DirectCast(Dialogs.Find(Of Control)(f180, Function(c) c.Name = "Grid1"), C1.Win.C1FlexGrid.C1FlexGrid)
        Dim click = DirectCast(GetType(PureComponents.Navigator.Navigator).GetField("NodeMouseClickEvent", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f180.eBar), [Delegate])
        click.DynamicInvoke(EventArgs.Empty, f180.eBar.Groups.SelectMany(Function(n) n.Nodes).First(Function(n) n.Text = "Faturas"))
        Jobs.Raise(f180.VScroll1, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 91))
        Jobs.Raise(f180.VScroll1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(2, g.Rows.Count)
        Assert.Contains("FAT00001", Enumerable.Range(0, g.Cols.Count).Select(Function(c) Trim(CStr(g(1, c)))))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
