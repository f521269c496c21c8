' Purchasing jobs of GARTAREL run from its start: login, the navigator group, the list, its menu item or key, the
' dialogs; each test checks the tables after. Jobs (below) holds what the purchasing and bank tests share.
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL

Friend Module Jobs
    ' Pumps the message loop until the condition holds (20 s at most).
    Public Function Until(cond As Func(Of Boolean)) As Boolean
        Dim t = Stopwatch.StartNew()
        Do Until cond() OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        Return cond()
    End Function

    ' Runs the action once the condition holds (checked by a timer in the message loop that is running).
    Public Sub Later(ready As Func(Of Boolean), act As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Not ready() Then Return
                               t.Dispose()
                               act()
                           End Sub
        t.Start()
    End Sub

    ' A fresh WINROOT, the operator's login and the navigator group that opens list T.
    Public Function OpenList(Of T As Form)(group As String) As T
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        AddHandler Application.ThreadException, Sub(s, e) Dialogs.Seen.Add("exception: " & e.Exception.ToString())
        Assert.True(GARTAREL_Start.xInicializa())
        Dim login As New PCFSYS_Login
        login.Show()
        login.sOper.Text = "ADM" : login.sPass.Text = "1234"
        login.btnEntrar.PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
        If GetType(T) Is GetType(PCF180_Lista) Then Return CType(CObj(Lasernet1.F180), T)
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = group).PerformClick()
        Dim f As T = Nothing
        Assert.True(Until(Function()
                              f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                              Return f IsNot Nothing
                          End Function), String.Join("; ", Dialogs.Seen))
        Return f
    End Function

    ' Raises an event of a control as the user's action would (OnClick, OnDoubleClick, OnKeyPress ...).
    Public Sub Raise(c As Object, onEvent As String, e As EventArgs)
        Dim m = c.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {e.GetType()}, Nothing)
        If m Is Nothing Then m = c.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).First(Function(x) x.Name = onEvent AndAlso x.GetParameters().Length = 1)
        Try
            m.Invoke(c, {e})
        Catch ex As TargetInvocationException
            Dialogs.Seen.Add(ex.InnerException.ToString())
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ' Queues the answer to the next modal dialog, a form T; what goes wrong in it is noted with its stack.
    Public Sub Answer(Of T As Form)(a As Action(Of T))
        Dialogs.Answer(Sub(f)
                           Try
                               a(CType(f, T))
                           Catch ex As Exception
                               Dialogs.Seen.Add(ex.ToString())
                               Throw
                           End Try
                       End Sub)
    End Sub

    Public Sub Click(c As Object)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ' A click on the toolbar tool with this key.
    Public Sub Tool(bar As Object, key As String)
        Dim t = bar.Tools(key)
        bar.GetType().GetMethod("ClickTool", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, {t})
    End Sub

    Public Sub Key(c As Control, ch As Char)
        Raise(c, "OnKeyPress", New KeyPressEventArgs(ch))
    End Sub

    ' Appends a record: field, value pairs (Double values as numbers, the rest as text).
    Public Sub AddRecord(table As String, ParamArray fv() As Object)
        DranovikX.XUSE(table, "RW")
        sx_AppendBlank()
        For i = 0 To fv.Length - 1 Step 2
            If TypeOf fv(i + 1) Is Double Then sx_PutDouble(CStr(fv(i)), CDbl(fv(i + 1))) Else sx_PutString(CStr(fv(i)), CStr(fv(i + 1)))
        Next
        sx_Commit()
        sx_Close()
    End Sub

    ' The records of a table that are not deleted, each as field -> text ("#" before a number field: its value).
    Public Function Records(table As String, ParamArray fields() As String) As List(Of Dictionary(Of String, String))
        Dim r As New List(Of Dictionary(Of String, String))
        DranovikX.XUSE(table, "SHARE")
        sx_SetDeleted(-1)
        sx_GoTop()
        Do Until sx_Eof()
            Dim d As New Dictionary(Of String, String)
            For Each f In fields
                d(f) = If(f.StartsWith("#"), CStr(sx_GetDouble(f.Substring(1))), Trim(sx_GetString(f)))
            Next
            r.Add(d)
            sx_Skip(1)
        Loop
        sx_Close()
        Return r
    End Function

    ' Queues the answer to the report preview (CRPrint): its rows are exported to a new text file, whose path is returned.
    Public Function ReportExport() As String
        Dim file = Lasernet1.mTempFolder & "R" & Guid.NewGuid().ToString("N").Substring(0, 6) & ".txt"
        Answer(Of CRPrint)(Sub(f)
                               Dim rpt = CType(f.CRView1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                               rpt.ExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                               rpt.ExportOptions.DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = file}
                               rpt.Export()
                               f.Close()
                           End Sub)
        Return file
    End Function

    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub

    ' The dark pixels that a control draws in an area of itself (what the user sees of its text there).
    Public Function Ink(c As Control, area As Drawing.Rectangle) As Integer
        Using b As New Drawing.Bitmap(c.Width, c.Height)
            c.DrawToBitmap(b, New Drawing.Rectangle(0, 0, c.Width, c.Height))
            Return (From x In Enumerable.Range(area.X, area.Width), y In Enumerable.Range(area.Y, area.Height)
                    Let p = b.GetPixel(x, y) Where CInt(p.R) + p.G + p.B < 250).Count()
        End Using
    End Function
End Module

Public Class PurchasingTests
    Implements IDisposable

    ' Compras -> Adiciona novo Documento > Fatura -> PCF211 (supplier) -> PCF210 (header) -> PCF220 (lines) ->
    ' Adiciona -> PCF222 (product, quantity) -> Salva -> Retorna: PCFENT with the totals of its PCFMOV line, posted in PCFPAY;
    ' the product's stock up by the quantity bought, in the default warehouse too.
    <Fact>
    Public Sub Purchase_invoice_with_a_line()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0, "P_IVA", 23.0)
        Jobs.Answer(Of PCF211_Novo_Documento)(Sub(f)
                                                  f.sForCode.Text = "F001"
                                                  Jobs.Click(f.btnOK)
                                              End Sub)
        Jobs.Answer(Of PCF210_FctHdr_Add)(Sub(f)
                                              f.sNumber.Text = "FT 1" : f.sPrazo.Text = "30"
                                              Jobs.Click(f.btnOK)
                                          End Sub)
        Dialogs.Press("Yes")
        Jobs.Answer(Of PCF220_ListItens)(Sub(f)
                                             Jobs.Click(f.btnAdd)
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        Jobs.Answer(Of PCF222_AddItem)(Sub(f)
                                           f.sProduct.Text = "P001"
                                           Jobs.Click(f.btnFam)
                                           Jobs.Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                                           f.sQuant.Text = "3"
                                           Jobs.Click(f.btnSave)
                                       End Sub)
        Dialogs.Press("Yes")
        Jobs.Click(l.FaturaToolStripMenuItem1)
        Dim ent = Jobs.Records(Lasernet1.fPCFENT, "F_CLIENT", "F_NUMBER", "F_TYPE", "#F_TOTLIQ", "#F_IVA", "F_CONTA", "F_STOCK_TP")
        Dim mov = Jobs.Records(Lasernet1.fPCFMOV, "A_CLIENT", "A_NUMBER", "A_PRODUCT", "#A_QUANT")
        Assert.True(ent.Count = 1 And mov.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"F001", "FT 1", "F", "36,9", "6,9", "F", "S"}, ent(0).Values.ToArray())
        Assert.Equal({"F001", "FT 1", "P001", "3"}, mov.Single().Values.ToArray())
        ' Retorna posts the invoice in accounts payable (after the question, answered Yes)
        Assert.Equal({"F", "F001", "FT 1", "36,9"}, Jobs.Records(Lasernet1.fPCFPAY, "P_TYPE", "P_ACCOUNT", "P_DOCUM", "#P_TOTAL").Single().Values.ToArray())
        Assert.Equal({"3", "3"}, Jobs.Records(Lasernet1.fPCFPRO, "#P_STK_QUA", "#P_QUAN_A").Single().Values.ToArray())
    End Sub

    ' Compras -> Adiciona novo Documento > Guia de Remessa -> PCF210 with another salesperson chosen: the guide's
    ' header keeps its number in F_GUIA and the chosen salesperson in F_VEND.
    <Fact>
    Public Sub Purchase_guide_header_keeps_number_and_salesperson()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A")
        Jobs.Answer(Of PCF211_Novo_Documento)(Sub(f)
                                                  f.sForCode.Text = "F001"
                                                  Jobs.Click(f.btnOK)
                                              End Sub)
        Jobs.Answer(Of PCF210_FctHdr_Add)(Sub(f)
                                              f.sNumber.Text = "GR 1" : f.sPrazo.Text = "30" : f.sVend.EditText = "V002"
                                              Jobs.Click(f.btnOK)
                                          End Sub)
        Dialogs.Press("Yes")
        Jobs.Answer(Of PCF220_ListItens)(Sub(f) Jobs.Click(f.btnReturn))
        Jobs.Click(l.GuiaDeRemessaToolStripMenuItem1)
        Dim ent = Jobs.Records(Lasernet1.fPCFENT, "F_TYPE", "F_GUIA", "F_VEND")
        Assert.True(ent.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"G", "GR 1", "V002"}, ent(0).Values.ToArray())
    End Sub

    ' Encomendas Forn -> Adiciona Encomenda -> PCFF11 (supplier) -> PCFF21 (header) -> PCFF23 (lines) -> Adiciona ->
    ' PCFF24 (product, quantity) -> Salva -> Retorna: PCFENC with the totals of its PCFEIT line (xCalcEncFor).
    <Fact>
    Public Sub Supplier_order_with_a_line()
        Dim l = Jobs.OpenList(Of PCFF80_Lista)("Encomendas Forn")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0, "P_IVA", 23.0)
        Jobs.Answer(Of PCFF11_Nova_Encomenda)(Sub(f)
                                                  f.sForCode.Text = "F001"
                                                  Jobs.Click(f.btnOK)
                                              End Sub)
        Jobs.Answer(Of PCFF21_EncHdr_Add)(Sub(f)
                                              f.sPrazoPag.Text = "30" : f.sCambio.Text = "1" : f.sRound.Text = "2"
                                              Jobs.Click(f.btnSave)
                                          End Sub)
        Jobs.Answer(Of PCFF23_ListItems)(Sub(f)
                                             For Each q In {"4", "1"}
                                                 Jobs.Answer(Of PCFF24_AddItem)(Sub(a)
                                                                                    a.sProduct.Text = "P001"
                                                                                    Jobs.Click(a.btnFam)
                                                                                    Jobs.Raise(a.Grid1, "OnDoubleClick", EventArgs.Empty)
                                                                                    a.sQuant.Text = q
                                                                                    Jobs.Click(a.btnSave)
                                                                                End Sub)
                                                 Jobs.Click(f.btnAdd)
                                             Next
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        l.miAdd.PerformClick()
        Dim enc = Jobs.Records(Lasernet1.fPCFENC, "E_SUPPLIER", "E_STATUS", "#E_TOTAL")
        Dim eit = Jobs.Records(Lasernet1.fPCFEIT, "I_SUPPLIER", "I_PRODUCT", "#I_QUANT", "I_LINHA")
        Assert.True(enc.Count = 1 And eit.Count = 2, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"F001", "A", "61,5"}, enc(0).Values.ToArray())
        Assert.Equal({"F001", "P001", "4", "002"}, eit(0).Values.ToArray())
        Assert.Equal({"F001", "P001", "1", "004"}, eit(1).Values.ToArray()) ' each line its own number
    End Sub

    ' Reception of a supplier order: in a new purchase invoice's lines (PCF220) the order's pending line (Grid3) is
    ' dragged to the document's lines: a PCFMOV line, the order line delivered (I_ENTREGUE, I_STATUS "C"), the quantity
    ' received in stock.
    <Fact>
    Public Sub Reception_of_a_supplier_order()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM")
        Jobs.AddRecord(Lasernet1.fPCFENC, "E_NUMBER", "E1", "E_SUPPLIER", "F001", "E_STATUS", "A", "E_MOEDA", "EUR")
        Jobs.AddRecord(Lasernet1.fPCFEIT, "I_NUMBER", "E1", "I_LINHA", "001", "I_SUPPLIER", "F001", "I_PRODUCT", "P001", "I_DESC_1", "PRODUTO UM",
                       "I_QUANT", 4.0, "I_UNIT", 10.0, "I_IVA", 23.0, "I_MOEDA", "EUR", "I_STATUS", "A")
        Jobs.Answer(Of PCF211_Novo_Documento)(Sub(f)
                                                  f.sForCode.Text = "F001"
                                                  Jobs.Click(f.btnOK)
                                              End Sub)
        Jobs.Answer(Of PCF210_FctHdr_Add)(Sub(f)
                                              f.sNumber.Text = "FT 2" : f.sPrazo.Text = "30"
                                              Jobs.Click(f.btnOK)
                                          End Sub)
        Dialogs.Press("Yes")
        Jobs.Answer(Of PCF220_ListItens)(Sub(f)
                                             Dim r = f.Grid3.GetRowDisplayRectangle(0, False)
                                             Jobs.Raise(f.Grid3, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 20, r.Y + 3, 0))
                                             Jobs.Raise(f.Grid1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                                             Jobs.Click(f.btnReturn)
                                         End Sub)
        Dialogs.Press("Yes")
        Dialogs.Press("Yes")
        Jobs.Click(l.FaturaToolStripMenuItem1)
        Dim mov = Jobs.Records(Lasernet1.fPCFMOV, "A_NUMBER", "A_PRODUCT", "#A_QUANT")
        Assert.True(mov.Count = 1, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"FT 2", "P001", "4"}, mov(0).Values.ToArray())
        Assert.Equal({"4", "C"}, Jobs.Records(Lasernet1.fPCFEIT, "#I_ENTREGUE", "I_STATUS").Single().Values.ToArray())
        Assert.Equal("4", Jobs.Records(Lasernet1.fPCFPRO, "#P_STK_QUA").Single()("#P_STK_QUA"))
    End Sub

    ' A Pagar -> key R -> PCF710 (supplier, amount, bank) -> Salva: PCFPAG payment, paid on the open PCFPAY
    ' document, and the bank's PCFCBA movement.
    <Fact>
    Public Sub Payment_of_an_open_invoice()
        Dim l = Jobs.OpenList(Of PCF770_Lista)("A Pagar")
        Jobs.AddRecord(Lasernet1.fPCFFOR, "F_SUPPLIER", "F001", "F_NAME", "FORNECEDOR UM", "F_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B1", "B_NAME", "BANCO UM", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFPAY, "P_TYPE", "F", "P_METHOD", "C", "P_ACCOUNT", "F001", "P_DOCUM", "FT 1", "P_TOTAL", 36.9)
        Jobs.Answer(Of PCF710_Registo_de_Pagamento)(Sub(f)
                                                        f.sAccount.Text = "F001" : f.sDocum.Text = "PG 1" : f.sValue.Text = "20"
                                                        f.sBank.SelectedIndex = 1
                                                        Jobs.Click(f.btnSave)
                                                    End Sub)
        Dialogs.Press("Yes")
        Dialogs.Press("OK")
        Jobs.Key(l.Grid1, "R"c)
        Assert.True(Jobs.Records(Lasernet1.fPCFPAG, "R_ACCOUNT").Count = 1, String.Join(vbLf, Dialogs.Seen))
        Assert.Equal({"F", "F001", "PG 1", "B1", "20"}, Jobs.Records(Lasernet1.fPCFPAG, "R_TYPE", "R_ACCOUNT", "R_DOCUM", "R_BANK", "#R_VALUE").Single().Values.ToArray())
        Assert.Equal("20", Jobs.Records(Lasernet1.fPCFPAY, "#P_PAID").Single()("#P_PAID"))
        Assert.Equal({"B1", "C", "20"}, Jobs.Records(Lasernet1.fPCFCBA, "C_BANK", "C_TYPE", "#C_AMOUNT").Single().Values.ToArray())
    End Sub

    ' Compras -> toolbar Forn -> PCFFOR (suppliers) -> key A -> PCFFOR_Novo -> Salva: a new PCFFOR record.
    <Fact>
    Public Sub New_supplier()
        Dim l = Jobs.OpenList(Of PCF280_Lista)("Compras")
        Jobs.Answer(Of PCFFOR)(Sub(f)
                                   Jobs.Key(f.Grid2, "A"c)
                                   Jobs.Tool(f.Toolbar1, "Retorna")
                               End Sub)
        Jobs.Answer(Of PCFFOR_Novo)(Sub(f)
                                        f.sFornCode.Text = "F002" : f.sFornNm.Text = "FORNECEDOR DOIS" : f.sSin.Text = "500000001"
                                        Jobs.Click(f.btnSave)
                                    End Sub)
        Dialogs.Press("OK")
        Jobs.Tool(l.Toolbar1, "Forn")
        Assert.Equal({"F002", "FORNECEDOR DOIS", "500000001", "A"}, Jobs.Records(Lasernet1.fPCFFOR, "F_SUPPLIER", "F_NAME", "F_SIN", "F_STATUS").Single().Values.ToArray())
        Assert.Contains("Fornecedor adicionado ao ficheiro", String.Join("; ", Dialogs.Seen))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
