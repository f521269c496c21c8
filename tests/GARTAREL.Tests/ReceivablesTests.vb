' Receivables (Recebido / A Receber): each job from the login, through the navigator, the list's own
' toolbar, menu, grid and dialogs, checking the tables or the report export after.
Imports System.Reflection
Imports System.Windows.Forms
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Xunit

''' <summary>
''' xUnit builds a new instance for each Fact. The constructor's set-up therefore runs before every
''' test: the culture, the start-up, one client, one bank, one open invoice of 100 and the login.
''' Dispose runs after every test, whether its asserts passed or failed.
''' </summary>
Public Class ReceivablesTests
    Implements IDisposable

    ''' <summary>
    ''' Held so Dispose can release the login form. The login leads to the navigator, and every test
    ''' reaches its list from there through Open.
    ''' </summary>
    Private ReadOnly Login As PCFSYS_Login
    ''' <summary>
    ''' The client code used by the client record and by every invoice, receipt, ledger and bill
    ''' record the tests add. Conditions such as R_CLIENT='C0001' and the reports' client choice all
    ''' point at this one client.
    ''' </summary>
    Private Const Cli As String = "C0001"

    Public Sub New()
        ' Set first, so CDbl in Add and the forms parse and print with comma decimals and
        ' day-first dates. The totals test expects "100,00", and Rows would turn 95.5 into "95,5".
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        ' The start-up must succeed before Add runs. Add opens tables by the paths held in
        ' Lasernet1's fields (fNORVALIA, fPCFBAN, fPCFFCT).
        Assert.True(GARTAREL_Start.xInicializa())
        ' The name "Cliente Um" is what the grids, the temp tables and the exported files are
        ' later checked for.
        Add(Lasernet1.fNORVALIA, "C_CLIENT", Cli, "C_NAME", "Cliente Um")
        ' BCP is the code the collection dialogs type into sBank. The credit-note test leaves the
        ' bank empty.
        Add(Lasernet1.fPCFBAN, "B_CODE", "BCP", "B_NAME", "Banco Um")
        ' an open invoice of 100 EUR, due 30 days after 15/01/2026
        Add(Lasernet1.fPCFFCT, "F_STATUS", "B", "F_TYPE", "F", "F_NUMBER", "F0000001", "F_CLIENT", Cli, "F_NAME", "",
            "F_INV_DT", "15/01/2026", "F_DAYS_PP", "30", "F_PREV_DT", "14/02/2026", "F_TOTLIQ", "100", "F_RECVD", "0", "F_MOEDA", "EUR")
        ' The login goes as the user's does: the form is shown, operator and password are filled,
        ' and the button is pressed rather than the login code being called.
        Login = New PCFSYS_Login
        Login.Show()
        Login.sOper.Text = "ADM" : Login.sPass.Text = "1234"
        Login.btnEntrar.PerformClick()
        ' Waits until Lasernet1.F180 is a visible PCF180_Lista. If Until gives False, the failure
        ' message lists every dialog text Dialogs recorded, which shows what stopped the login.
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
    End Sub

    ' Appends one record (field, value pairs; numbers and dates as the user types them).
    Private Shared Sub Add(table As String, ParamArray fv() As String)
        ' Opened under alias T for read-write. The fields are written into the new blank record,
        ' and sx_Commit stores it before the close, so each call leaves the table closed for the
        ' code under test.
        sx_Use(table, "T", OPEN_READWRITE, SDEFOX)
        sx_AppendBlank()
        ' Values are read two at a time. Add(t, "A", "1", "B", "x") visits i = 0 and i = 2,
        ' writing "1" to A and "x" to B. An odd count makes fv(i + 1) run past the end of the
        ' array.
        For i = 0 To fv.Length - 1 Step 2
            ' The field's own type picks the writer, so callers pass every value as text. Numeric
            ' fields go through CDbl under the pt-PT culture, date fields take the day-first text
            ' as typed, and all other fields are stored as strings.
            Select Case sx_FieldType(fv(i))
                Case "N" : sx_PutDouble(fv(i), CDbl(fv(i + 1)))
                Case "D" : sx_PutDateString(fv(i), fv(i + 1))
                Case Else : sx_PutString(fv(i), fv(i + 1))
            End Select
        Next
        sx_Commit() : sx_Close()
    End Sub

    ' Field values of the records of a table matching a condition (all when Nothing).
    Private Shared Function Rows(table As String, field As String, Optional cond As String = Nothing) As List(Of String)
        Dim r As New List(Of String)
        ' Opened read-only under its own alias and closed before returning. Values come in the
        ' order sx_GoTop and sx_Skip walk the records, which is the order the asserts' arrays
        ' expect.
        sx_Use(table, "Q", OPEN_READONLY, SDEFOX)
        sx_GoTop()
        Do Until sx_Eof()
            ' A record counts when no condition is given, or when sx_EvalTest gives nonzero for
            ' the condition text (for example "!DELETED()"). Numbers become text through CStr
            ' under pt-PT, so 100 gives "100". Every value is trimmed so field padding does not
            ' reach the comparisons.
            If cond Is Nothing OrElse sx_EvalTest(cond) <> 0 Then r.Add(Trim(If(sx_FieldType(field) = "N", CStr(sx_GetDouble(field)), sx_GetString(field))))
            sx_Skip(1)
        Loop
        sx_Close()
        Return r
    End Function

    ' Opens a list from the navigator's group header, as the user does.
    Private Function Open(group As String) As Form
        ' Searches the whole navigator form for the button whose text is the group name and clicks
        ' it, the way the user opens a list.
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = group).PerformClick()
        ' "A Receber" waits for F590 to be a visible PCF590_Lista. Any other group name waits for
        ' F580 as a PCF580_Lista, so a mistyped group times out on the wrong form.
        Dim isList = If(group = "A Receber", Function() TypeOf Lasernet1.F590 Is PCF590_Lista AndAlso Lasernet1.F590.Visible,
                                             Function() TypeOf Lasernet1.F580 Is PCF580_Lista AndAlso Lasernet1.F580.Visible)
        Assert.True(Until(isList), String.Join("; ", Dialogs.Seen))
        ' Returned as a Form; each caller casts it to the list type it opened.
        Return If(group = "A Receber", Lasernet1.F590, Lasernet1.F580)
    End Function

    ' A click on a toolbar or main-menu tool, raised by the toolbars manager as a click does.
    Private Shared Sub Tool(manager As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager, key As String)
        ' ClickTool is non-public, so it is found by reflection on the manager's runtime type and
        ' given the tool looked up by key. The manager then raises its own tool-click handling and
        ' the form's handlers run as for a real click. If no such method exists, GetMethod gives
        ' Nothing and Invoke throws.
        manager.GetType().GetMethod("ClickTool", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(manager, {manager.Tools(key)})
    End Sub

    ' Raises a control's own event (OnDoubleClick, OnDragDrop ...) as Windows Forms does.
    Private Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        ' The OnXxx methods are protected on Control, so they are reached through
        ' GetType(Control). Invoke on that virtual method still runs the control's own override,
        ' so the grid's handlers fire as for a real event.
        GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub Receivables_list_collects_an_invoice_through_PCF510()
        ' Row 0 of Grid1 is its header, since data is read from row 1. Waiting for more than one
        ' row therefore waits for the list to load the constructor's invoice.
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim grid = f590.Grid1
        Assert.True(Until(Function() grid.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        ' Column 2 of the first data row holds the client's name.
        Assert.Equal("Cliente Um", Trim(CStr(grid(1, 2))))
        ' Loading the list also fills T0000REC in the temp folder with the client's name. The last
        ' assert expects it empty once the invoice is collected.
        Assert.Equal({"Cliente Um"}, Rows(Lasernet1.mTempFolder & "T0000REC", "NOME"))
        ' Queued before the tool and the double-click below, which lead to PCF510. The handler
        ' fills amount, cheque and bank, then drags Grid2's row 0 (the invoice) onto Grid1. It
        ' answers the next message with No and closes the dialog.
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF510_Cobrança)
                           p.sValor.Text = "100" : p.sCheque.Text = "123456" : p.sBank.EditText = "BCP"
                           Dim g1 = p.Grid1, g2 = p.Grid2
                           ' The drag events carry no data, so the drop has to take the item from
                           ' Grid2's active row; it is set before they are raised.
                           g2.ActiveRow = g2.Rows(0)
                           ' DragOver comes first, with Copy allowed and no effect chosen yet.
                           ' DragDrop then follows with Copy as its effect, as a real drag would
                           ' go.
                           Raise(g1, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
                           Raise(g1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                           ' Queued before the close, so the next message box the dialog shows is
                           ' answered No.
                           Dialogs.Press("No")
                           p.btnFecha.PerformClick()
                       End Sub)
        ' The Cobrança tool, then a double-click on data row 1, is the user's path to PCF510 for
        ' the client. The answer set above is already waiting when the dialog opens.
        Tool(f590.Toolbar1, "Cobrança")
        grid.Row = 1
        Raise(grid, "OnDoubleClick", EventArgs.Empty)
        ' Assert.True on a count, rather than Assert.Equal, so the failure message can carry the
        ' dialogs seen.
        Assert.True(Rows(Lasernet1.fPCFREC, "R_TYPE").Count = 1, String.Join("; ", Dialogs.Seen))
        ' Exactly one receipt, of type R, for the client and of 100. The invoice's F_RECVD rises
        ' from 0 to the full 100.
        Assert.Equal({"R"}, Rows(Lasernet1.fPCFREC, "R_TYPE", "R_CLIENT='" & Cli & "'"))
        Assert.Equal({"100"}, Rows(Lasernet1.fPCFREC, "R_VALUE"))
        Assert.Equal({"100"}, Rows(Lasernet1.fPCFFCT, "F_RECVD"))
        ' Once collected, the client no longer appears in the temp list of names.
        Assert.Empty(Rows(Lasernet1.mTempFolder & "T0000REC", "NOME"))
    End Sub

    ' The company's country Angola and its rate KZ <-> USD 165 (WELNORIA's company data, read at the start) and a second
    ' invoice, in dollars: the receipt of 100 through PCF510 for it is the amount received on that invoice; the receipt
    ' and its cash record carry the company's rate.
    <Fact>
    Public Sub Dollar_invoice_in_Angola_collected_through_PCF510()
        ' sx_Use leaves the table on the record it opens on, which is overwritten in place with
        ' country ANG and rate 165. No record is appended.
        sx_Use(Lasernet1.fPCFCNF, "C", OPEN_READWRITE, SDEFOX) : sx_PutString("R_COUNTRY", "ANG") : sx_PutDouble("R_CAMBIO", 165) : sx_Commit() : sx_Close()
        ' The second invoice is in USD with its own rate of 1. It is added after the constructor's
        ' invoice, so Rows lists it second.
        Add(Lasernet1.fPCFFCT, "F_STATUS", "B", "F_TYPE", "F", "F_NUMBER", "F0000002", "F_CLIENT", Cli, "F_NAME", "",
            "F_INV_DT", "16/01/2026", "F_TOTLIQ", "100", "F_RECVD", "0", "F_MOEDA", "USD", "F_CAMBIO", "1")
        ' Started again so the company data written above is read. The first start ran in the
        ' constructor, before the change.
        Assert.True(GARTAREL_Start.xInicializa())
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Assert.True(Until(Function() f590.Grid1.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF510_Cobrança)
                           p.sValor.Text = "100" : p.sCheque.Text = "123456" : p.sBank.EditText = "BCP"
                           ' Grid2 lists both invoices, so the row is found by its Fatura cell
                           ' rather than by index; Rows(0) could be F0000001.
                           p.Grid2.ActiveRow = p.Grid2.Rows.Cast(Of Object)().First(Function(r) Trim(CStr(r.Cells("Fatura").Value)) = "F0000002")
                           Raise(p.Grid1, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
                           Raise(p.Grid1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                           Dialogs.Press("No")
                           p.btnFecha.PerformClick()
                       End Sub)
        Tool(f590.Toolbar1, "Cobrança")
        f590.Grid1.Row = 1
        Raise(f590.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(Rows(Lasernet1.fPCFREC, "R_VALUE").Count = 1, String.Join("; ", Dialogs.Seen))
        ' F0000001 keeps its 0, and F0000002 receives the 100.
        Assert.Equal({"0", "100"}, Rows(Lasernet1.fPCFFCT, "F_RECVD"))
        ' The receipt and the fPCFCUR record both carry 165, the company's rate, not the invoice's
        ' own rate of 1.
        Assert.Equal({"165"}, Rows(Lasernet1.fPCFREC, "R_CAMBIO"))
        Assert.Equal({"165"}, Rows(Lasernet1.fPCFCUR, "C_CAMBIO"))
    End Sub

    ' PCF510 paid by credit note (type NC, which greys out the bank): the payment is posted without a bank.
    <Fact>
    Public Sub Payment_by_credit_note_through_PCF510()
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Assert.True(Until(Function() f590.Grid1.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF510_Cobrança)
                           ' Option 4 of sTipoCob is the credit-note type, and no bank is typed.
                           ' The post must go through without one.
                           p.sTipoCob.CheckedIndex = 4
                           p.sValor.Text = "100" : p.sCheque.Text = "NC1"
                           p.Grid2.ActiveRow = p.Grid2.Rows(0)
                           Raise(p.Grid1, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
                           Raise(p.Grid1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                           Dialogs.Press("No")
                           p.btnFecha.PerformClick()
                       End Sub)
        Tool(f590.Toolbar1, "Cobrança")
        f590.Grid1.Row = 1
        Raise(f590.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"100"}, Rows(Lasernet1.fPCFFCT, "F_RECVD"))
        ' The missing-bank message must not be among the texts Dialogs recorded.
        Assert.DoesNotContain(Dialogs.Seen, Function(m) m.Contains("Falta código de Banco"))
    End Sub

    ' A credit note of 150 (dated first, so first in PCF510's list) used for 10 beside the invoice: it stays open.
    <Fact>
    Public Sub Partly_used_credit_note_stays_open_through_PCF510()
        ' A credit note (type C) dated before the invoice, so PCF510 lists it at row 0 and the
        ' invoice at row 1.
        Add(Lasernet1.fPCFFCT, "F_STATUS", "B", "F_TYPE", "C", "F_NUMBER", "C0000001", "F_CLIENT", Cli, "F_NAME", "",
            "F_INV_DT", "10/01/2026", "F_TOTLIQ", "150", "F_RECVD", "0", "F_MOEDA", "EUR")
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Assert.True(Until(Function() f590.Grid1.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF510_Cobrança)
                           p.sValor.Text = "10" : p.sCheque.Text = "123456" : p.sBank.EditText = "BCP"
                           ' Each pass makes one Grid2 row active and drops it onto Grid1: the
                           ' credit note first, then the invoice.
                           For Each i In {0, 1}
                               p.Grid2.ActiveRow = p.Grid2.Rows(i)
                               Raise(p.Grid1, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
                               Raise(p.Grid1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                           Next
                           Dialogs.Press("No")
                           p.btnFecha.PerformClick()
                       End Sub)
        Tool(f590.Toolbar1, "Cobrança")
        f590.Grid1.Row = 1
        Raise(f590.Grid1, "OnDoubleClick", EventArgs.Empty)
        ' the invoice (20 of 100) and the credit note (10 of 150), both still open
        Assert.Equal({"20", "10"}, Rows(Lasernet1.fPCFFCT, "F_RECVD"))
        ' Both keep status B, since neither reached its own total.
        Assert.Equal({"B", "B"}, Rows(Lasernet1.fPCFFCT, "F_STATUS"))
    End Sub

    ' A receipt of the invoice above: the receipt, its link to the invoice, the invoice marked paid.
    Private Shared Sub Paid()
        ' Receipt REC00001 of type R, for 100, with cheque 123456.
        Add(Lasernet1.fPCFREC, "R_RECNUM", "REC00001", "R_CLIENT", Cli, "R_TYPE", "R", "R_DOCUM", "123456", "R_ENTRY_DT", "10/01/2026",
            "R_VENC_DT", "10/01/2026", "R_VALUE", "100")
        ' The fPCFRPG record ties the receipt to invoice F0000001 with the 100 paid.
        Add(Lasernet1.fPCFRPG, "R_RECNUM", "REC00001", "R_DOCUM", "F0000001", "R_CLIENT", Cli, "R_AMOUNT", "100", "R_DATE", "10/01/2026", "R_TYPE", "R")
        sx_Use(Lasernet1.fPCFFCT, "T", OPEN_READWRITE, SDEFOX)
        ' sx_GoTop lands on the table's first record, the constructor's invoice. It is closed with
        ' status C, 100 received and a received date. Only that record changes, so invoices added
        ' later keep their values.
        sx_GoTop() : sx_PutString("F_STATUS", "C") : sx_PutDouble("F_RECVD", 100) : sx_PutDateString("F_RECVD_DT", "10/01/2026") : sx_Commit() : sx_Close()
    End Sub

    <Fact>
    Public Sub Receipts_list_filters_cheques_and_deletes_a_receipt_through_PCF583()
        ' A second receipt, REC00000 of type P, with no cheque number, beside the paid one.
        Paid()
        Add(Lasernet1.fPCFREC, "R_RECNUM", "REC00000", "R_CLIENT", Cli, "R_TYPE", "P", "R_ENTRY_DT", "05/01/2026", "R_VALUE", "50")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        ' Three rows: the header plus the two receipts.
        Assert.True(Until(Function() f580.Grid1.Rows.Count = 3))
        ' navigator node "Cheques", then a page up keeps the filter
        Dim ev = DirectCast(GetType(PureComponents.Navigator.Navigator).GetField("NodeMouseClickEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f580.eBar), [Delegate])
        ev.DynamicInvoke(EventArgs.Empty, f580.eBar.Groups.SelectMany(Function(g) g.Nodes).First(Function(n) n.Text = "Cheques"))
        ' Pg Up runs after the filter is set. The count below shows that paging kept the filter.
        Tool(f580.Toolbar1, "Pg Up")
        ' Header plus one data row: REC00001 (cheque 123456) is shown and REC00000 is left out.
        Assert.Equal(2, f580.Grid1.Rows.Count)
        Assert.Equal("REC00001", Trim(CStr(f580.Grid1(1, 4))))
        Assert.Equal("Cliente Um", Trim(CStr(f580.Grid1(1, 5))))
        ' Neither Add set R_NAME, so opening the list must have filled both receipts' names from
        ' the client record.
        Assert.Equal({"Cliente Um", "Cliente Um"}, Rows(Lasernet1.fPCFREC, "R_NAME"))
        ' The menu item opens no dialog by itself. The answer below is therefore queued after it,
        ' yet still before the double-click that opens PCF583.
        f580.miDel.PerformClick()
        Dialogs.Answer(Sub(d)
                           ' Yes is queued for the confirmation that btnDelete raises; Return then
                           ' closes the dialog.
                           Dialogs.Press("Yes")
                           DirectCast(d, PCF583_Elimina_Item_Recebido).btnDelete.PerformClick()
                           DirectCast(d, PCF583_Elimina_Item_Recebido).btnReturn.PerformClick()
                       End Sub)
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        ' With "!DELETED()" only live records count, and none of the receipt's links remain.
        Assert.Empty(Rows(Lasernet1.fPCFRPG, "R_RECNUM", "!DELETED()"))
        Assert.Equal({"REC00000"}, Rows(Lasernet1.fPCFREC, "R_RECNUM", "!DELETED()"))
        ' With its receipt gone, the invoice reopens: status B again, and received back to 0.
        Assert.Equal({"B"}, Rows(Lasernet1.fPCFFCT, "F_STATUS"))
        Assert.Equal({"0"}, Rows(Lasernet1.fPCFFCT, "F_RECVD"))
    End Sub

    <Fact>
    Public Sub Statement_report_exports_the_clients_documents()
        Paid()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        ' The nested handler exports the report to this file instead of showing it, so the test
        ' can read its text.
        Dim out = Lasernet1.mTempFolder & "extrato.txt"
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF574_Print_CC_Clientes)
                           p.sCliCode.Text = Cli
                           ' A second answer queued inside the first, for the CRPrint preview that
                           ' btnPrint opens.
                           Dialogs.Answer(Sub(c)
                                              Dim r = DirectCast(c, CRPrint).oRpt
                                              r.ExportOptions.DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = out}
                                              r.Export()
                                              c.Close()
                                          End Sub)
                           p.btnPrint.PerformClick()
                       End Sub)
        ' MainMenu05 is also a toolbars manager, so Tool clicks its menu items the same way.
        Tool(f580.MainMenu05, "miExtrato")
        Assert.True(IO.File.Exists(out), String.Join("; ", Dialogs.Seen))
        Dim text = IO.File.ReadAllText(out)
        ' The exported text is the failure message, so a failing run shows what was written.
        Assert.True(text.Contains("F0000001"), text)
        Assert.Contains("C0001", text)
    End Sub

    <Fact>
    Public Sub Receivables_totals_from_the_list()
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim totals As String = Nothing
        ' The handler joins the subitems of the fourth ListView row (index 3) with "|", appends
        ' the lVenc label, then closes the dialog.
        Dialogs.Answer(Sub(d)
                           Dim t = DirectCast(d, PCFTOT_Contas_a_Receber)
                           totals = String.Join("|", t.ListView1.Items(3).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(i) i.Text)) & "|" & t.lVenc.Text
                           d.Close()
                       End Sub)
        Tool(f590.Toolbar1, "Totais")
        ' One document: 100,00 total, 0,00 received, 100,00 open, all of it overdue. The comma
        ' decimals come from the pt-PT culture.
        Assert.Equal("Total|1|100,00|0,00|100,00|Vencido: 100,00     Não Vencido: 0,00", totals)
    End Sub

    <Fact>
    Public Sub Bills_account_of_the_receipts_client_keeps_its_running_balance()
        Paid()
        ' Bill LET00001 of 100, followed by an entry of type A for 40 on the same bill.
        Add(Lasernet1.fPCFLET, "L_CLIENT", Cli, "L_TYPE", "L", "L_DOCUM", "LET00001", "L_ENTRY_DT", "10/01/2026", "L_VALUE", "100", "L_MODO", "EUR")
        Add(Lasernet1.fPCFLET, "L_CLIENT", Cli, "L_TYPE", "A", "L_DOCUM", "LET00001", "L_ENTRY_DT", "20/01/2026", "L_VALUE", "40", "L_MODO", "EUR")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim shown As String = Nothing
        Dialogs.Answer(Sub(d)
                           ' Only the type name is kept, which shows which dialog miCLet and the
                           ' double-click opened.
                           shown = d.GetType().Name
                           d.Close()
                       End Sub)
        f580.miCLet.PerformClick()
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("PCF550_Conta_Letras", shown)
        ' Running balances in record order: 100 after the bill, then 100 − 40 = 60 after the entry
        ' of type A.
        Assert.Equal({"100", "60"}, Rows(Lasernet1.fPCFLET, "L_BALANCE"))
    End Sub

    <Fact>
    Public Sub Receipt_modified_through_PCF581_keeps_the_notes()
        Paid()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF581_Modify)
                           ' The note is saved, then the dialog returns; R_COMM_1 is where it is
                           ' expected.
                           p.sObs.Text = "Depositado no BCP"
                           p.btnSave.PerformClick()
                           p.btnReturn.PerformClick()
                       End Sub)
        f580.miModify.PerformClick()
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal({"Depositado no BCP"}, Rows(Lasernet1.fPCFREC, "R_COMM_1"))
        ' The value stays 100, so saving the note leaves the amount alone.
        Assert.Equal({"100"}, Rows(Lasernet1.fPCFREC, "R_VALUE"))
    End Sub

    ' Modifica (PCF581) of the second receipt, reached with Next: the new number and discount are stored.
    <Fact>
    Public Sub Receipt_modified_through_PCF581_stores_number_and_discount()
        Paid()
        Add(Lasernet1.fPCFREC, "R_RECNUM", "REC00002", "R_CLIENT", Cli, "R_TYPE", "R", "R_DOCUM", "222222", "R_ENTRY_DT", "20/01/2026",
            "R_VENC_DT", "20/01/2026", "R_VALUE", "50")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF581_Modify)
                           ' Next moves from REC00001 to REC00002 before editing, so only the
                           ' second receipt should change.
                           p.btnNext.PerformClick()
                           p.sPagNum.Text = "654321" : p.sDesct.Text = "5"
                           p.btnSave.PerformClick()
                           p.btnReturn.PerformClick()
                       End Sub)
        f580.miModify.PerformClick()
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        ' The first receipt keeps 123456 and no discount. The second now has 654321 and a discount
        ' of 5.
        Assert.Equal({"123456", "654321"}, Rows(Lasernet1.fPCFREC, "R_DOCUM"))
        Assert.Equal({"0", "5"}, Rows(Lasernet1.fPCFREC, "R_DESC"))
    End Sub

    ' Main menu "Pedido de Pagamento", double-click on the client's row: PCF593 shows the debt; Word builds T0000WRD
    ' with the client's overdue invoices (the letter's texts and template are the user's files).
    <Fact>
    Public Sub Payment_request_letter_through_PCF593()
        ' The letter needs C1.TXT and C2.TXT in mPath9 and a template file. The test writes short
        ' texts and an empty template so Word has them.
        IO.File.WriteAllText(Lasernet1.mPath9 & "C1.TXT", "Exmos Senhores")
        IO.File.WriteAllText(Lasernet1.mPath9 & "C2.TXT", "Cumprimentos")
        IO.Directory.CreateDirectory("E:\pcf32")
        IO.File.WriteAllText("E:\pcf32\Laser2.dot", "")
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim shown As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF593_Pede_Pagamento)
                           ' The total is read before btnWord is pressed, while the dialog still
                           ' shows the debt.
                           shown = p.lTotal.Text
                           p.btnWord.PerformClick()
                       End Sub)
        Tool(f590.MainMenu05, "miPedePag")
        f590.Grid1.Row = 1
        Raise(f590.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(shown = "100,00", String.Join("; ", Dialogs.Seen))
        ' T0000WRD holds the overdue invoice with its whole 100 still to pay.
        Assert.Equal({"F0000001"}, Rows(Lasernet1.mTempFolder & "T0000WRD", "NUMERO"))
        Assert.Equal({"100"}, Rows(Lasernet1.mTempFolder & "T0000WRD", "RESTA"))
    End Sub

    ' Pedido de Pagamento for the invoice with 95 of 100 received: 5,00 shown as overdue, the confirmation under 10
    ' asked, and T0000WRD keeps the invoice's due date.
    <Fact>
    Public Sub Payment_request_of_a_partly_paid_invoice_through_PCF593()
        ' GoTop is the constructor's invoice. With 95 of 100 received, 5 is left.
        sx_Use(Lasernet1.fPCFFCT, "T", OPEN_READWRITE, SDEFOX)
        sx_GoTop() : sx_PutDouble("F_RECVD", 95) : sx_Commit() : sx_Close()
        IO.File.WriteAllText(Lasernet1.mPath9 & "C1.TXT", "Exmos Senhores")
        IO.File.WriteAllText(Lasernet1.mPath9 & "C2.TXT", "Cumprimentos")
        IO.Directory.CreateDirectory("E:\pcf32")
        IO.File.WriteAllText("E:\pcf32\Laser2.dot", "")
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim shown As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF593_Pede_Pagamento)
                           shown = p.lAtrasado.Text
                           ' Yes is queued for the confirmation the dialog asks before the letter,
                           ' since the debt is under 10.
                           Dialogs.Press("Yes")
                           p.btnWord.PerformClick()
                       End Sub)
        Tool(f590.MainMenu05, "miPedePag")
        f590.Grid1.Row = 1
        Raise(f590.Grid1, "OnDoubleClick", EventArgs.Empty)
        ' 100 − 95 = 5, shown as "5,00".
        Assert.True(shown = "5,00", shown & " " & String.Join("; ", Dialogs.Seen))
        Assert.Contains(Dialogs.Seen, Function(m) m.Contains("Total de débitos"))
        ' The due date comes back through Rows as year-month-day digits, the same F_PREV_DT the
        ' constructor set.
        Assert.Equal({"20260214"}, Rows(Lasernet1.mTempFolder & "T0000WRD", "DATA_PRV"))
    End Sub

    ' Queues the answers to a report screen (fill sets its fields and presses its print button) and to the report
    ' (CRPrint), exported to a text file, after as many messages (OK) as given; Act opens the screen. Returns the export's text.
    Private Shared Function Report(Of T As Form)(act As Action, fill As Action(Of T), Optional messages As Integer = 0) As String
        ' The same path Export writes to, so the two must stay in step.
        Dim out = Lasernet1.mTempFolder & "report.txt"
        ' Answers are queued in the order the windows appear: the fill screen first, then OK for
        ' each of the messages, then the report preview. act() opens the first of them. In the
        ' ageing test, messages is 1: fill, one OK, then the export.
        Dialogs.Answer(Sub(d) fill(DirectCast(d, T)))
        For i = 1 To messages
            Dialogs.Press("OK")
        Next
        Dialogs.Answer(AddressOf Export)
        act()
        ' If the export never ran, the file is missing and the failure lists the dialogs seen.
        Assert.True(IO.File.Exists(out), String.Join("; ", Dialogs.Seen))
        Return IO.File.ReadAllText(out)
    End Function

    ' Exports the report open in CRPrint to report.txt in the temp folder and closes it.
    Private Shared Sub Export(c As Form)
        ' oRpt is the report CRPrint shows. It is exported to disk, then the preview is closed so
        ' the calling screen goes on.
        Dim r = DirectCast(c, CRPrint).oRpt
        r.ExportOptions.DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = Lasernet1.mTempFolder & "report.txt"}
        r.Export()
        c.Close()
    End Sub

    ' Contas a Receber (PCF570), aging map with freeze: the open invoice in T0000570, the client 30+ days late frozen (X).
    <Fact>
    Public Sub Receivables_ageing_report_freezes_late_clients()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF570_Saldos_a_Receber)(Sub() Tool(f580.MainMenu05, "miContasReceber"),
                                                      Sub(p)
                                                          ' Freeze is checked with a 30-day limit. The one
                                                          ' message that follows is answered by Report's
                                                          ' messages argument of 1.
                                                          p.sFreeze.Checked = True : p.sDias.Text = "30"
                                                          p.btnPrint.PerformClick()
                                                      End Sub, 1)
        ' Recorded texts are the title, then " | ", then the message. Here the message names the
        ' single frozen client on its second line.
        Assert.Contains("GARTAREL | Congelou 1 Clientes:" & vbCrLf & Cli, Dialogs.Seen)
        Assert.Equal({"F0000001"}, Rows(Lasernet1.mTempFolder & "T0000570", "NUMERO"))
        Assert.Contains("F0000001", text)
        ' The client record's C_STATUS becomes X.
        Assert.Equal({"X"}, Rows(Lasernet1.fNORVALIA, "C_STATUS"))
    End Sub

    ' Lista de Cobranças (PCF572) since January: the receipt in T0000572 and the export.
    <Fact>
    Public Sub Collections_list_report()
        Paid()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF572_Lista_de_Cobranças)(Sub() Tool(f580.MainMenu05, "miCobranças"),
                                                        Sub(p)
                                                            ' The start date is early enough to include the
                                                            ' receipt Paid adds.
                                                            p.sDateFrom.Value = New Date(2026, 1, 1)
                                                            p.btnPrint.PerformClick()
                                                        End Sub)
        Assert.Equal({"REC00001"}, Rows(Lasernet1.mTempFolder & "T0000572", "RECNUM"))
        Assert.Contains("REC00001", text)
    End Sub

    ' Lista de Recibos (PCF573) since January: the paid invoice of the receipt in T0000573.
    <Fact>
    Public Sub Receipts_list_report()
        Paid()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF573_Lista_de_Recibos)(Sub() Tool(f580.MainMenu05, "miPrtRecibos"),
                                                      Sub(p)
                                                          p.sDateFrom.Value = New Date(2026, 1, 1)
                                                          p.btnPrint.PerformClick()
                                                      End Sub)
        ' DOCUM holds the invoice the receipt paid, found through the fPCFRPG link.
        Assert.Equal({"F0000001"}, Rows(Lasernet1.mTempFolder & "T0000573", "DOCUM"))
        Assert.Contains("REC00001", text)
    End Sub

    ' Saldos (PCF574, CR_PCF574B): the client's balance of the open invoice.
    <Fact>
    Public Sub Client_balances_report()
        ' A ledger entry of 100 for the client's invoice.
        Add(Lasernet1.fPCFCUR, "C_CLIENT", Cli, "C_TYPE", "F", "C_DOCUM", "F0000001", "C_ENTRY_DT", "15/01/2026", "C_VALUE", "100", "C_MODO", "EUR")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        ' No client is chosen; the report runs on the dialog's defaults.
        Dim text = Report(Of PCF574_Print_CC_Clientes)(Sub() Tool(f580.MainMenu05, "miSaldos"), Sub(p) p.btnPrint.PerformClick())
        Assert.Equal({"100"}, Rows(Lasernet1.mTempFolder & "T0000574", "VALOR"))
        Assert.Contains(Cli, text)
    End Sub

    ' Saldos for the client chosen in the combo, another client's entry before it in the ledger: only the chosen one.
    <Fact>
    Public Sub Client_balances_report_of_one_client()
        ' C0000's entry of 50 comes first in the ledger. A report that ignored the choice would
        ' also hold 50.
        Add(Lasernet1.fPCFCUR, "C_CLIENT", "C0000", "C_TYPE", "F", "C_DOCUM", "F0000000", "C_ENTRY_DT", "15/01/2026", "C_VALUE", "50", "C_MODO", "EUR")
        Add(Lasernet1.fPCFCUR, "C_CLIENT", Cli, "C_TYPE", "F", "C_DOCUM", "F0000001", "C_ENTRY_DT", "15/01/2026", "C_VALUE", "100", "C_MODO", "EUR")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Report(Of PCF574_Print_CC_Clientes)(Sub() Tool(f580.MainMenu05, "miSaldos"),
                                            Sub(p)
                                                p.sCliCode.Text = Cli
                                                p.btnPrint.PerformClick()
                                            End Sub)
        ' Only the chosen client's 100 is in the temp table.
        Assert.Equal({"100"}, Rows(Lasernet1.mTempFolder & "T0000574", "VALOR"))
    End Sub

    ' Mapa de Comissões (PCF575) since January: Calcula, then Imprime; the paid invoice counted in T0000575 (under 95 days).
    <Fact>
    Public Sub Collections_totals_commission_report()
        Paid()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF575_Print_Total_de_Cobranças)(Sub() Tool(f580.MainMenu05, "miMapTotCob"),
                                                              Sub(p)
                                                                  p.sDateFrom.Value = New Date(2026, 1, 1)
                                                                  ' Calc fills the figures first; Print uses them.
                                                                  p.btnCalc.PerformClick()
                                                                  p.btnPrint.PerformClick()
                                                              End Sub)
        ' The paid invoice counts its 100 in ACCUM1.
        Assert.Equal({"100"}, Rows(Lasernet1.mTempFolder & "T0000575", "ACCUM1"))
        Assert.Contains("100", text)
    End Sub

    ' Previsão de Cobranças (PCF576): Calcula, then Detalhe: the open invoice in T0000576A.
    <Fact>
    Public Sub Collections_forecast_reports()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF576_Print_Previsão_de_Cobranças)(Sub() Tool(f580.MainMenu05, "miPrevisao"),
                                                                 Sub(p)
                                                                     ' Calc, then the detail print, then Close, so the
                                                                     ' dialog does not stay open after its answers run.
                                                                     p.btnCalc.PerformClick()
                                                                     p.btnPrintDet.PerformClick()
                                                                     p.Close()
                                                                 End Sub)
        Assert.Equal({"F0000001"}, Rows(Lasernet1.mTempFolder & "T0000576A", "DOCNUM"))
        Assert.Contains("F0000001", text)
    End Sub

    ' Previsão de Cobranças: Calcula, Detalhe, then Resumo: the summary (T0000576) still holds the open invoice's 100.
    <Fact>
    Public Sub Collections_forecast_summary_after_the_detail()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF576_Print_Previsão_de_Cobranças)
                           p.btnCalc.PerformClick()
                           ' Each print opens its own CRPrint, so an Export answer is queued
                           ' before each button. Both write the same report file.
                           Dialogs.Answer(AddressOf Export)
                           p.btnPrintDet.PerformClick()
                           Dialogs.Answer(AddressOf Export)
                           p.btnPrintSum.PerformClick()
                           p.Close()
                       End Sub)
        Tool(f580.MainMenu05, "miPrevisao")
        ' Each bucket column must hold exactly one record, since Single throws otherwise. The sum
        ' of all buckets is the whole open amount, 100, whichever bucket the invoice lands in.
        Dim total = {"ACCUM0", "ACCUM1", "ACCUM2", "ACCUM3", "ACCUM4", "ACCUM5", "ACCUM6", "ACCUM99"}.Sum(Function(a) CDbl(Rows(Lasernet1.mTempFolder & "T0000576", a).Single()))
        Assert.Equal(100.0, total)
    End Sub

    ' Folha de Pré-datados (PCF577): a post-dated cheque due next week in T0000577.
    <Fact>
    Public Sub Post_dated_cheques_report()
        ' Dates are taken from Today, so the cheque is due one week ahead on whatever day the test
        ' runs. "dd/MM/yyyy" is the day-first form Add's date fields take.
        Add(Lasernet1.fPCFREC, "R_RECNUM", "REC00002", "R_CLIENT", Cli, "R_TYPE", "P", "R_DOCUM", "777777", "R_ENTRY_DT", Format(Today, "dd/MM/yyyy"),
            "R_VENC_DT", Format(Today.AddDays(7), "dd/MM/yyyy"), "R_VALUE", "80", "R_MODO", "EUR")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF577_Lista_de_Predatados)(Sub() Tool(f580.MainMenu05, "miFolha"), Sub(p) p.btnPrint.PerformClick())
        Assert.Equal({"777777"}, Rows(Lasernet1.mTempFolder & "T0000577", "CHEQUE"))
        Assert.Contains("777777", text)
    End Sub

    ' Folha de Pré-datados from a Sunday: a cheque due that Sunday counts in week 1 (the Monday before to it).
    <Fact>
    Public Sub Post_dated_cheques_from_a_Sunday()
        ' DayOfWeek counts Sunday as 0. On a Sunday this adds 7, and on a Wednesday (3) it adds 4,
        ' so it always gives the coming Sunday, one to seven days ahead, never today.
        Dim sunday = Today.AddDays(7 - Today.DayOfWeek)
        Add(Lasernet1.fPCFREC, "R_RECNUM", "REC00002", "R_CLIENT", Cli, "R_TYPE", "P", "R_DOCUM", "777777", "R_ENTRY_DT", Format(Today, "dd/MM/yyyy"),
            "R_VENC_DT", Format(sunday, "dd/MM/yyyy"), "R_VALUE", "80", "R_MODO", "EUR")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim week1 As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, PCF577_Lista_de_Predatados)
                           ' The start is set to that Sunday, Calc fills the week totals, and sR1
                           ' (week 1) is read before Cancel closes the dialog.
                           p.sInicio.Value = sunday
                           p.btnCalc.PerformClick()
                           week1 = Trim(p.sR1.Text)
                           p.btnCancel.PerformClick()
                       End Sub)
        Tool(f580.MainMenu05, "miFolha")
        ' The 80 cheque appears in week 1 as "80,00".
        Assert.True(week1 = "80,00", week1 & " " & String.Join("; ", Dialogs.Seen))
    End Sub

    ' Mapa de Seguro de Crédito (PCF578, main menu of the receivables list) for January: the invoice in T0000578.
    <Fact>
    Public Sub Credit_insurance_map_report()
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim text = Report(Of PCF578_Mapa_Seguro_Credito)(Sub() Tool(f590.MainMenu05, "miCesce"),
                                                         Sub(p)
                                                             ' The range covers the invoice's date.
                                                             p.sDateFrom.Value = New Date(2026, 1, 1) : p.sDateTo.Value = New Date(2026, 1, 31)
                                                             p.btnPrint.PerformClick()
                                                         End Sub)
        Assert.Equal({"F0000001"}, Rows(Lasernet1.mTempFolder & "T0000578", "NUMERO"))
        Assert.Contains("F0000001", text)
    End Sub

    ' Emite Recibo Provisório (PCF530) for the open invoice: the receipt's rows in F0000REC.
    <Fact>
    Public Sub Provisional_receipt_of_an_invoice()
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim text = Report(Of PCF530_Recibo_Provisório)(Sub() f590.miRecProv.PerformClick(),
                                                       Sub(p)
                                                           ' The invoice number is typed, printed, and the
                                                           ' dialog returns; Report's export answer handles the
                                                           ' print.
                                                           p.sNumber.Text = "F0000001"
                                                           p.btnPrint.PerformClick()
                                                           p.btnReturn.PerformClick()
                                                       End Sub)
        ' Contains rather than Equal, since F0000REC may hold more rows than the one checked.
        Assert.Contains("F0000001", Rows(Lasernet1.mTempFolder & "F0000REC", "R_DOCUM"))
        Assert.Contains("F0000001", text)
    End Sub

    ' Visualiza Detalhes (PCF591) of the invoice's row; Visualiza Recibo (PCF592) of the receipt.
    <Fact>
    Public Sub Receivable_view_through_PCF591()
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        Dim seen As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim v = DirectCast(d, PCF591_View_Item)
                           ' sFalta shows what is still owed, which here is the whole 100.
                           seen = Trim(v.sNumber.Text) & "|" & Trim(v.sCliName.Text) & "|" & Trim(v.sFalta.Text)
                           v.btnReturn.PerformClick()
                       End Sub)
        f590.miView.PerformClick()
        f590.Grid1.Row = 1
        Raise(f590.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(seen = "F0000001|Cliente Um|100", seen & " " & String.Join("; ", Dialogs.Seen))
    End Sub

    <Fact>
    Public Sub Receipt_view_through_PCF592()
        Paid()
        Dim seen As String = Nothing
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dialogs.Answer(Sub(d)
                           Dim v = DirectCast(d, PCF592_View_Item_Recebido)
                           ' Receipt number, cheque and value, each trimmed before joining.
                           seen = Trim(v.sRecibo.Text) & "|" & Trim(v.sPagNum.Text) & "|" & Trim(v.sValue.Text)
                           v.btnReturn.PerformClick()
                       End Sub)
        f580.miView.PerformClick()
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("REC00001|123456|100", seen)
    End Sub

    ' Visualiza Recibo (PCF592) of a pre-dated cheque: the pre-dated cheque's labels.
    <Fact>
    Public Sub Post_dated_cheque_view_through_PCF592()
        Add(Lasernet1.fPCFREC, "R_RECNUM", "REC00002", "R_CLIENT", Cli, "R_TYPE", "P", "R_DOCUM", "777777", "R_ENTRY_DT", "10/01/2026",
            "R_VENC_DT", "10/02/2026", "R_VALUE", "80")
        Dim seen As String = Nothing
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dialogs.Answer(Sub(d)
                           Dim v = DirectCast(d, PCF592_View_Item_Recebido)
                           ' For a type-P receipt, the labels read "Data Pagamento" and "Depositar
                           ' em".
                           seen = v.Label6.Text & "|" & v.Label8.Text
                           v.btnReturn.PerformClick()
                       End Sub)
        f580.miView.PerformClick()
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("Data Pagamento|Depositar em", seen)
    End Sub

    ' Exporta (PCF590 toolbar): the list written as an Excel file in the user's documents.
    <Fact>
    Public Sub Receivables_list_exported_to_Excel()
        Dim f590 = DirectCast(Open("A Receber"), PCF590_Lista)
        ' The file is deleted first, so the later Exists check proves this run wrote it.
        Dim file = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Contas a Receber.xls")
        IO.File.Delete(file)
        ' OK for the first message, then No to the question about opening Excel.
        Dialogs.Press("OK") : Dialogs.Press("No")
        Tool(f590.Toolbar1, "Exporta")
        Assert.True(IO.File.Exists(file), String.Join("; ", Dialogs.Seen))
        ' Read through code page 1252, so accented text in the file compares as written.
        Dim bytes = Text.Encoding.GetEncoding(1252).GetString(IO.File.ReadAllBytes(file))
        IO.File.Delete(file)
        Assert.Contains("Cliente Um", bytes)
        ' Texts with that title are split on "|", and the part after the bar is the message.
        ' Exactly one must be present: the question about opening Excel.
        Assert.Equal({"Criou o ficheiro. Abre o Excel?"}, Dialogs.Seen.Where(Function(x) x.StartsWith("Dranovik")).Select(Function(x) x.Split("|"c)(1).Trim()))
    End Sub

    ' Conta Corrente (PCF574, CR_PCFCCC) of the client this year: opening balance, the invoice and its receipt in T0000CCF.
    <Fact>
    Public Sub Client_current_account_report()
        ' Invoice of 100, then a receipt of 40.
        Add(Lasernet1.fPCFCUR, "C_CLIENT", Cli, "C_TYPE", "F", "C_DOCUM", "F0000001", "C_ENTRY_DT", "15/01/2026", "C_VALUE", "100", "C_MODO", "EUR")
        Add(Lasernet1.fPCFCUR, "C_CLIENT", Cli, "C_TYPE", "R", "C_DOCUM", "REC00001", "C_ENTRY_DT", "20/01/2026", "C_VALUE", "40", "C_MODO", "EUR")
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF574_Print_CC_Clientes)(Sub() Tool(f580.MainMenu05, "miContaCorrente"),
                                                       Sub(p)
                                                           ' Index 0 of the combo is the only client added.
                                                           p.sCliCode.SelectedIndex = 0 ' the client picked from the list
                                                           p.btnPrint.PerformClick()
                                                       End Sub)
        ' TIPO and BALANCO are zipped row by row: the opening line B at 0, the invoice bringing it
        ' to 100, and the receipt bringing it to 100 − 40 = 60.
        Assert.Equal({"B|0", "F|100", "R|60"}, Rows(Lasernet1.mTempFolder & "T0000CCF", "TIPO").Zip(Rows(Lasernet1.mTempFolder & "T0000CCF", "BALANCO"), Function(a, b) a & "|" & b))
        Assert.Contains("REC00001", text)
    End Sub

    ' Previsão de Cobranças (PCF576): Calcula, then Sumário: the overdue invoice in the overdue total of T0000576.
    <Fact>
    Public Sub Collections_forecast_summary_report()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        Dim text = Report(Of PCF576_Print_Previsão_de_Cobranças)(Sub() Tool(f580.MainMenu05, "miPrevisao"),
                                                                 Sub(p)
                                                                     p.btnCalc.PerformClick()
                                                                     p.btnPrintSum.PerformClick()
                                                                     p.Close()
                                                                 End Sub)
        ' ACCUM0 holds the invoice's 100, the overdue part.
        Assert.Equal({"100"}, Rows(Lasernet1.mTempFolder & "T0000576", "ACCUM0"))
        Assert.Contains("100", text)
    End Sub

    ' Recibo (PCF580 toolbar), double-click on the receipt, Imprime on the print panel: the receipt (its cheque) in F0000REC,
    ' printed once.
    <Fact>
    Public Sub Receipt_printed_from_the_receipts_list()
        Paid()
        Dim f580 = DirectCast(Open("Recebido"), PCF580_Lista)
        ' The tool and the double-click show NicePanel1 with its print button, rather than opening
        ' a dialog.
        Tool(f580.Toolbar1, "Recibo")
        f580.Grid1.Row = 1
        Raise(f580.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(f580.NicePanel1.Visible)
        ' Queued before btnPrint so the preview is exported and closed.
        Dialogs.Answer(AddressOf Export)
        f580.btnPrint.PerformClick()
        Assert.Equal({"REC00001|123456"}, Rows(Lasernet1.mTempFolder & "F0000REC", "R_RECNUM").Zip(Rows(Lasernet1.mTempFolder & "F0000REC", "R_DOCUM"), Function(a, b) a & "|" & b))
        Assert.Contains("REC00001", IO.File.ReadAllText(Lasernet1.mTempFolder & "report.txt"))
        ' Exactly one preview was shown, so the receipt was printed once.
        Assert.Single(Dialogs.Seen.Where(Function(x) x.StartsWith("Lasernet 2000 - Visualização de Mapa")))
        ' The panel hides again after printing.
        Assert.False(f580.NicePanel1.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        ' Copied with ToList, since disposing a form removes it from OpenForms during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' Closes any table left open, for example after an exception between an sx_Use and its
        ' sx_Close.
        sx_CloseAll()
    End Sub
End Class
