' The jobs of PCF0N (PCFN01_Main_Ver4) through the form's own handlers, on documents of 2025 that the test writes
' with the Apollo calls: an invoice (2 lines, 23% and 6%), a credit note, a receipt of the invoice and a quote.
Imports System.Xml
Imports Apollo.ApolloAPI
Imports PCF0N

Public Class SaftTests
    Implements IDisposable

    ''' <summary>
    ''' The form under test, built and shown by the constructor; every test drives its buttons and
    ''' fields.
    ''' </summary>
    Private ReadOnly F As PCFN01_Main_Ver4
    ''' <summary>
    ''' Rec, Doc and Field prefix table names with this data folder.
    ''' </summary>
    Private Const Data = "C:\PCFFILES\DATA\"
    Private Shared ReadOnly Nov10 As New Date(2025, 11, 10)

    Public Sub New()
        ' pt-PT makes the comma the decimal separator and puts the day first in dates, as typed
        ' later in "129,36" and "10/11/2025".
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        sx_SetCentury(-1) : sx_SetDateFormat(2)
        Rec("NORVALIA", "C_CLIENT", "00000001", "C_NAME", "Cliente Um", "C_SIN", "123456789", "C_COUNTRY", "PORTUGAL", "C_ADDR_1", "Rua A", "C_CITY", "Porto", "C_POSTAL", "4000-001")
        Rec("PCFPRO", "P_PRODUCT", "P1", "P_NAME", "Produto Um", "P_STK_INI", 10.0, "P_EPMC", 4.0, "P_UN", "UN")
        Rec("PCFPRO", "P_PRODUCT", "P2", "P_NAME", "Produto Dois", "P_STK_INI", 5.0, "P_EPMC", 2.0, "P_UN", "UN")
        ' Invoice FT-00001: P1 2 × 50 = 100 at 23% gives 23 VAT, and P2 3 × 2 = 6 at 6% gives
        ' 0.36, so the net is 106, the VAT 23.36 and the total 129.36.
        Doc("F", "FT-00001", 123 + 6.36, 23 + 0.36, {"P1", 2.0, 50.0, 23.0}, {"P2", 3.0, 2.0, 6.0})
        ' Credit note NC-00001: P1 1 × 20 = 20 at 23% gives 4.6 VAT and 24.6 in all.
        Doc("C", "NC-00001", 24.6, 4.6, {"P1", 1.0, 20.0, 23.0})
        ' A receipt of the whole invoice total, 129.36; the PCFRPG record below ties it to
        ' FT-00001 with bases of 100 at 23% and 6 at 6%.
        Rec("PCFREC", "R_TYPE", "R", "R_RECNUM", "25000001", "R_CLIENT", "00000001", "R_ENTRY_DT", Nov10, "R_DATE", Nov10, "R_TRANSF", "D", "R_VALUE", 129.36, "R_STATUS", "B", "R_STAT_DT", Nov10, "R_SERIE", "REC25")
        Rec("PCFRPG", "R_TYPE", "R", "R_RECNUM", "25000001", "R_CLIENT", "00000001", "R_DATE", Nov10, "R_DOC_TP", "F", "R_DOCUM", "FT-00001", "R_AMOUNT", 129.36, "R_TOTLIQ", 129.36, "R_INCID23", 100.0, "R_INCID06", 6.0, "R_DOC_DT", Nov10)
        ' Quote OR-00001: P1 4 × 20 = 80 gross, 18.4 VAT and 98.4 total; its one item follows in
        ' PCFITE.
        Rec("PCFORC", "K_ORCAM", "OR-00001", "K_CLIENT", "00000001", "K_NAME", "Cliente Um", "K_ORC_DT", Nov10, "K_DATE", Nov10, "K_TIME", "10:00:00", "K_STATUS", "B", "K_STAT_DT", Nov10, "K_STAT_HR", "10:00:00", "K_OPER", "ADM", "K_GROSS", 80.0, "K_TOTLIQ", 98.4, "K_IVA", 18.4, "K_MOEDA", "EUR", "K_CAMBIO", 1.0, "K_SERIE", "ORC25")
        Rec("PCFITE", "I_ORCAM", "OR-00001", "I_LINHA", "001", "I_PRODUCT", "P1", "I_DESC_1", "Produto Um", "I_QUANT", 4.0, "I_UNIT", 20.0, "I_IVA", 23.0, "I_IVA_TP", "+", "I_MOEDA", "EUR", "I_CAMBIO", 1.0, "I_DATE", Nov10, "I_CLIENT", "00000001")
        ' The form takes a data folder from the program's command line, here the test host's: it is given none
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            SetValue(PCF0N.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)({}))
        F = New PCFN01_Main_Ver4
        F.Show()
        ' With the monthly option off and the year at 2025, the period covers the whole year that
        ' holds every document dated Nov10.
        F.cbMensal.Checked = False
        F.sAno.SelectedIndex = F.sAno.Items.IndexOf("2025")
    End Sub

    ' Appends one record to a table of the data folder: field, value pairs (Date, Double or text).
    Private Shared Sub Rec(table As String, ParamArray fv As Object())
        ' Opens the table under Data, appends a blank record and fills it pair by pair before
        ' committing.
        sx_Use(Data & table, table, 0, 2)
        sx_AppendBlank()
        ' fv must hold name and value pairs; with an odd count, fv(i + 1) runs past the end and
        ' throws.
        For i = 0 To fv.Length - 1 Step 2
            ' The value's runtime type picks the put call: a Date goes in as a date, a Double as a
            ' number and anything else as text.
            If TypeOf fv(i + 1) Is Date Then
                sx_PutDateString(CStr(fv(i)), fv(i + 1))
            ElseIf TypeOf fv(i + 1) Is Double Then
                sx_PutDouble(CStr(fv(i)), CDbl(fv(i + 1)))
            Else
                sx_PutString(CStr(fv(i)), fv(i + 1))
            End If
        Next
        ' Committed and closed at once, so no work area stays open between the setup's writes.
        sx_Commit() : sx_Close()
    End Sub

    ' A sales document of 10/11/2025 (header in PCFFCT, lines {product, quantity, unit price, VAT %} in PCFMOV).
    Private Shared Sub Doc(type As String, number As String, total As Double, iva As Double, ParamArray lines As Object()())
        ' Every document is status B for customer 00000001, dated Nov10 at 10:00:00, in EUR at
        ' rate 1 and at location 00; total and iva are the caller's figures and are not derived
        ' from the lines.
        Rec("PCFFCT", "F_TYPE", type, "F_NUMBER", number, "F_STATUS", "B", "F_CLIENT", "00000001", "F_NAME", "Cliente Um", "F_SIN", "123456789", "F_INV_DT", Nov10, "F_DATE", Nov10, "F_TIME", "10:00:00",
            "F_STAT_DT", Nov10, "F_STAT_HR", "10:00:00", "F_OPER", "ADM", "F_STAT_OP", "ADM", "F_TOTLIQ", total, "F_IVA", iva, "F_MOEDA", "EUR", "F_CAMBIO", 1.0, "F_LOCAL", "00", "F_SERIE", "FT25")
        ' Lines are numbered from 001, so the invoice's P2 line is A_LINHA "002"; every line has
        ' A_TYPE "2", stock type S and unit UN.
        For n = 0 To lines.Length - 1
            Dim l = lines(n)
            Rec("PCFMOV", "A_TYPE", "2", "A_DOC_TP", type, "A_NUMBER", number, "A_LINHA", Format(n + 1, "000"), "A_PRODUCT", l(0), "A_DESC_1", "Produto", "A_QUANT", l(1), "A_UNIT", l(2), "A_IVA", l(3),
                "A_IVA_TP", "+", "A_MOEDA", "EUR", "A_CAMBIO", 1.0, "A_DATE", Nov10, "A_CLIENT", "00000001", "A_STOCK_TP", "S", "A_UN", "UN")
        Next
    End Sub

    ' The value of the first element of this name under the section (SalesInvoices, Payments ...).
    Private Shared Function Val(x As XmlDocument, section As String, name As String) As String
        ' The SAF-T elements sit in this namespace, so the XPath needs the s prefix; names without
        ' a prefix would match nothing.
        Dim ns As New XmlNamespaceManager(x.NameTable)
        ns.AddNamespace("s", "urn:OECD:StandardAuditFile-Tax:PT_1.04_01")
        ' The first match anywhere in the document under that section; ?. gives Nothing when the
        ' path is absent, which fails the Equal asserts.
        Return x.SelectSingleNode("//s:" & section & "/s:" & name, ns)?.InnerText
    End Function

    <Fact>
    Public Sub Extrai_writes_the_year_and_Valida_accepts_it()
        ' The file is removed first, so the Exists check below proves that this run wrote it.
        If File.Exists(F.sFich.Text) Then File.Delete(F.sFich.Text)
        F.btnExtract.PerformClick()
        ' The form's log text becomes the failure message.
        Assert.True(File.Exists(F.sFich.Text), F.sLog.Text)
        Dim x As New XmlDocument
        x.Load(F.sFich.Text)
        ' SalesInvoices holds the invoice and the credit note: the credit note's net of 20 is the
        ' debit and the invoice's net of 106 the credit.
        Assert.Equal("2", Val(x, "SalesInvoices", "NumberOfEntries"))
        Assert.Equal("20", Val(x, "SalesInvoices", "TotalDebit"))
        Assert.Equal("106", Val(x, "SalesInvoices", "TotalCredit"))
        ' WorkingDocuments holds the one quote, with its net of 80 as credit.
        Assert.Equal("1", Val(x, "WorkingDocuments", "NumberOfEntries"))
        Assert.Equal("80", Val(x, "WorkingDocuments", "TotalCredit"))
        ' The receipt's bases, 100 + 6 = 106, make the Payments debit.
        Assert.Equal("1", Val(x, "Payments", "NumberOfEntries"))
        Assert.Equal("106", Val(x, "Payments", "TotalDebit"))
        Assert.Equal("2", F.sNumDoc_Inv.Text)
        ' The answer is given before Valida, whose run shows a message box.
        Dialogs.Press("OK")
        F.btnValida.PerformClick()
        Assert.Contains("validado com SUCESSO", F.sLog.Text)
    End Sub

    <Fact>
    Public Sub Extrai_writes_the_country_of_a_customer_abroad()
        ' NORVALIA holds only the constructor's customer, so the country change lands on it.
        sx_Use(Data & "NORVALIA", "NORVALIA", 0, 2)
        sx_PutString("C_COUNTRY", "Espanha") : sx_Commit() : sx_Close()
        If File.Exists(F.sFich.Text) Then File.Delete(F.sFich.Text)
        F.btnExtract.PerformClick()
        Dim x As New XmlDocument
        x.Load(F.sFich.Text)
        ' The country name "Espanha" is written to the file as the code ES.
        Assert.Equal("ES", Val(x, "BillingAddress", "Country"))
    End Sub

    <Fact>
    Public Sub Extrai_writes_a_receipt_invoice_with_its_customer_address_and_load_time()
        ' a fatura-recibo at the customer's address (location 00), loaded on 10/11/2025 at no hour given
        Doc("$", "FR-00001", 12.3, 2.3, {"P1", 1.0, 10.0, 23.0})
        ' The fatura-recibo was appended last, so GoBottom reaches it to set its load date.
        sx_Use(Data & "PCFFCT", "PCFFCT", 0, 2)
        sx_GoBottom() : sx_PutDateString("F_CARG_DT", Nov10) : sx_Commit() : sx_Close()
        If File.Exists(F.sFich.Text) Then File.Delete(F.sFich.Text)
        F.btnExtract.PerformClick()
        Dim x As New XmlDocument, ns As New XmlNamespaceManager(x.NameTable)
        x.Load(F.sFich.Text)
        ns.AddNamespace("s", "urn:OECD:StandardAuditFile-Tax:PT_1.04_01")
        ' Number FR-00001 appears in the file as "FR 2025/00001".
        Dim fr = x.SelectSingleNode("//s:Invoice[s:InvoiceNo='FR 2025/00001']", ns)
        ' The city comes from the customer's C_CITY, and a load date with no hour becomes
        ' midnight.
        Assert.Equal("Porto|2025-11-10T00:00:00Z", fr.SelectSingleNode("s:ShipTo/s:Address/s:City", ns).InnerText & "|" & fr.SelectSingleNode("s:MovementStartTime", ns).InnerText)
    End Sub

    <Fact>
    Public Sub Extrai_stops_at_Cancel()
        ' Cancel clicked as the export starts (handled at the customers' first pause): no later section is written
        If File.Exists(F.sFich.Text) Then File.Delete(F.sFich.Text)
        ' BeginInvoke posts the Cancel click, and PerformClick on Extrai runs synchronously, so
        ' the posted click can run only while the export pumps messages.
        F.BeginInvoke(CType(Sub() F.btnCancel.PerformClick(), MethodInvoker))
        F.btnExtract.PerformClick()
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("Extracção interrompida pelo Operador"))
        ' The file still exists, but it ends before the sales section.
        Assert.DoesNotContain("SalesInvoices", File.ReadAllText(F.sFich.Text))
    End Sub

    <Fact>
    Public Sub Valida_of_a_cut_short_file_reports_it_invalid()
        ' an export stopped halfway leaves the file unclosed
        File.WriteAllText(F.sFich.Text, "<?xml version=""1.0""?><AuditFile><Header>")
        ' The answer for Valida's message box is given ahead.
        Dialogs.Press("OK")
        F.btnValida.PerformClick()
        ' The unclosed Header makes the file invalid XML, and Valida reports this in its log.
        Assert.Contains("CONTEM ERROS", F.sLog.Text)
    End Sub

    <Fact>
    Public Sub A_receipt_made_in_GARTAREL_is_exported_with_its_lines_and_totals()
        ' the invoice's tax bases as GARTAREL's invoicing writes them: 100 at 23%, 6 at 6%
        sx_Use(Data & "PCFFCT", "PCFFCT", 0, 2)
        sx_PutDouble("F_INCID23", 100) : sx_PutDouble("F_INCID06", 6) : sx_Commit() : sx_Close()
        ' GARTAREL: A Receber, Cobrança of the client's row; the invoice dropped on the receipt of 10/11/2025, closed
        Assert.True(GARTAREL.GARTAREL_Start.xInicializa())
        Dim login As New GARTAREL.PCFSYS_Login
        login.Show()
        login.sOper.Text = "ADM" : login.sPass.Text = "1234"
        login.btnEntrar.PerformClick()
        ' The test waits for GARTAREL's main window, F180, after the login; the dialogs seen so
        ' far explain a timeout.
        Assert.True(Until(Function() GARTAREL.Lasernet1.F180 IsNot Nothing AndAlso GARTAREL.Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
        ' A Receber opens the list that is then held in F590.
        Dialogs.Find(Of Button)(GARTAREL.Lasernet1.F180, Function(b) b.Text = "A Receber").PerformClick()
        ' F590 is read anew on each call, because it is filled in while the message loop runs.
        Dim list = Function() TryCast(GARTAREL.Lasernet1.F590, GARTAREL.PCF590_Lista)
        ' The wait needs more than one row: row 0 heads the grid, so the customer's row must be
        ' listed too.
        Assert.True(Until(Function() list() IsNot Nothing AndAlso list().Grid1.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        ' The handler for the Cobrança dialog is set before the double click below that opens it.
        Dialogs.Answer(Sub(d)
                           Dim p = DirectCast(d, GARTAREL.PCF510_Cobrança)
                           ' A receipt of 10 November 2025 for 129,36, the invoice total, written
                           ' with pt-PT's decimal comma.
                           p.sDate.Text = "10/11/2025" : p.sValor.Text = "129,36" : p.sCheque.Text = "123456" : p.sBank.EditText = "BCP"
                           ' The invoice row is made active in Grid2; then a drag-over and a drop
                           ' onto Grid1 move it to the receipt, with DragOver first, as in a real
                           ' drag.
                           p.Grid2.ActiveRow = p.Grid2.Rows(0)
                           Raise(p.Grid1, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
                           Raise(p.Grid1, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                           ' No is given ahead for the question that Fecha's close shows.
                           Dialogs.Press("No")
                           p.btnFecha.PerformClick()
                       End Sub)
        Dim bar = list().Toolbar1
        ' ClickTool is a non-public method of the toolbar, called by reflection to choose the
        ' Cobrança tool as a click would.
        bar.GetType().GetMethod("ClickTool", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(bar, {bar.Tools("Cobrança")})
        ' Row 1 is the first data row, the customer's row.
        list().Grid1.Row = 1
        ' The double click opens the Cobrança dialog that the handler above fills and closes.
        Raise(list().Grid1, "OnDoubleClick", EventArgs.Empty)
        ' PCF0N: Extrai of 2025
        F.btnExtract.PerformClick()
        ' The constructor's 2025 period takes in the receipt made through GARTAREL.
        Dim x As New XmlDocument, ns As New XmlNamespaceManager(x.NameTable)
        x.Load(F.sFich.Text)
        ns.AddNamespace("s", "urn:OECD:StandardAuditFile-Tax:PT_1.04_01")
        Dim pay = x.SelectSingleNode("//s:Payment[s:PaymentRefNo='R REC/00001']", ns)
        Assert.True(pay IsNot Nothing, String.Join("; ", Dialogs.Seen))
        ' The payment has two lines, and both come from FT-00001.
        Assert.Equal({"FT-00001", "FT-00001"}, pay.SelectNodes("s:Line/s:SourceDocumentID/s:OriginatingON", ns).Cast(Of XmlNode).Select(Function(n) n.InnerText).ToArray())
        ' The net of 106.00 is the bases 100 + 6; the gross of 129.36 adds the VAT of 23 + 0.36.
        Assert.Equal("106.00|129.36", pay.SelectSingleNode("s:DocumentTotals/s:NetTotal", ns).InnerText & "|" & pay.SelectSingleNode("s:DocumentTotals/s:GrossTotal", ns).InnerText)
        ' The status date is today's, the day the receipt was closed.
        Assert.StartsWith(Today.ToString("yyyy-MM-dd") & "T", pay.SelectSingleNode("s:DocumentStatus/s:PaymentStatusDate", ns).InnerText)
    End Sub

    ' Pumps the message loop until the condition holds (20 s at most).
    Private Shared Function Until(cond As Func(Of Boolean)) As Boolean
        ' The wait is capped at 20 seconds, and the condition is checked before each pump.
        Dim t = Stopwatch.StartNew()
        Do Until cond() OrElse t.Elapsed.TotalSeconds > 20
            ' DoEvents lets timers and posted messages run, and the short sleep keeps the loop
            ' from spinning.
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        ' The condition is checked once more, so a condition met on the last pump still counts and
        ' a timeout gives False.
        Return cond()
    End Function

    ' Raises a control's own event (OnDoubleClick, OnDragDrop ...) as Windows Forms does.
    Private Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        ' The method is looked up on Control but invoked on c, so overrides in c's own class run
        ' and its event handlers fire.
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ' A table's field of the record whose tag key is seeked (the first record when key is Nothing).
    Private Shared Function Field(table As String, tag As String, key As String, fld As String) As String
        ' A name with a drive colon is a full path; any other name is taken under Data. The table
        ' is opened under the alias T.
        sx_Use(If(table.Contains(":"), table, Data & table), "T", 1, 2)
        ' Without a tag the natural order stays, so a key of Nothing gives the first record
        ' written.
        If tag IsNot Nothing Then sx_SetOrder(sx_TagArea(tag))
        If key Is Nothing Then sx_GoTop() Else sx_Seek(key)
        Field = Trim(sx_GetString(fld))
        sx_Close()
    End Function

    ' A click on a control that shows no button (a label, a panel, a button hidden until a job runs).
    Private Shared Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub Totals_panel_XML_view_and_the_log_menu()
        F.btnExtract.PerformClick()
        ' After Extrai the totals panel is shown, with one receipt counted.
        Assert.True(F.NicePanel2.Visible)
        Assert.Equal("1", F.sNumDoc_Rec.Text)
        ' Clicks on the label and on the panel itself leave the panel open; OK hides it.
        Click(F.Label7) : Click(F.NicePanel2)
        Assert.True(F.NicePanel2.Visible)
        F.btnOK.PerformClick()
        Assert.False(F.NicePanel2.Visible)
        ' Yes is given ahead for View's question, and Cancel for the print dialog.
        Dialogs.Press("Yes")
        F.btnView.PerformClick()
        Dialogs.Press("Cancel")
        F.miPrint.PerformClick()
        F.CopyToolStripMenuItem.PerformClick()
        F.LimpaVisualizaçãoToolStripMenuItem.PerformClick()
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("XML Notepad"))
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("copiado"))
        Assert.Equal(4, Dialogs.Seen.Count)
    End Sub

    <Fact>
    Public Sub Verifica_corrects_the_suppliers()
        ' A supplier whose SIN contains spaces, which Verifica rewrites as "501964843".
        Rec("PCFFOR", "F_SUPPLIER", "F0001", "F_NAME", "Fornecedor", "F_SIN", "501 964 843")
        ' the invoice with a global discount of 5%, its second line with a line discount and no unit
        sx_Use(Data & "PCFFCT", "PCFFCT", 0, 2) : sx_PutDouble("F_DOWN", 5) : sx_Commit() : sx_Close()
        sx_Use(Data & "PCFMOV", "PCFMOV", 0, 2) : sx_Go(2) : sx_PutDouble("A_DESCT", 10) : sx_PutString("A_UN", "") : sx_Commit() : sx_Close()
        F.btnVerify.PerformClick()
        ' the company's missing fax and registry are its own errors, not the clients'
        Assert.Contains("Ficheiro de Clientes OK", F.sLog.Text)
        ' CORRIGIDO marks the supplier's corrected SIN.
        Assert.Contains("CORRIGIDO", F.sLog.Text)
        Assert.Equal("501964843", Field("PCFFOR", "PCFFOR1", Nothing, "F_SIN"))
        Assert.Contains("FT-00001/002 P2 Desconto Global e desconto de Linha simultaneos", F.sLog.Text)
        Assert.Contains("FT-00001 linha 002: Unidades de venda em branco", F.sLog.Text)
    End Sub

    <Fact>
    Public Sub Verifica_of_a_year_without_documents_checks_none()
        ' the first invoice after the period (2024), with a value the check reports, is not checked
        Rec("PCFFCT", "F_TYPE", "F", "F_NUMBER", "FT-00002", "F_STATUS", "B", "F_STOCK_TP", "S", "F_CLIENT", "00000001", "F_NAME", "Cliente Um", "F_INV_DT", Nov10.AddDays(-1), "F_DIV", 5.0)
        ' The 2024 period holds no document, and FT-00002, dated 9 November 2025, falls after it.
        F.sAno.SelectedIndex = F.sAno.Items.IndexOf("2024")
        F.btnVerify.PerformClick()
        Assert.DoesNotContain("FT-00002", F.sLog.Text)
    End Sub

    <Fact>
    Public Sub Inventario_writes_the_stock_files_and_shows_them()
        ' The inventory files are written to the user's documents folder.
        Dim shown As String = Nothing, docs = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        For Each x In {"xml", "csv"}
            ' Both outputs are deleted first; File.Delete does nothing when a file is absent.
            File.Delete(Path.Combine(docs, "Inventario_2025_509999905." & x))
        Next
        F.btnInventory.PerformClick()
        ' The inventory panel opens on the constructor's year.
        Assert.Equal("2025", F.sYearInv.Text)
        F.rbPCFPRO.Checked = True
        ' Two OK answers are given ahead for messages of the run.
        Dialogs.Press("OK") : Dialogs.Press("OK")
        ' Handles the PCFN20_Show_DBF window that shows the result: it records two labels and the
        ' grid's row count, then works the toolbar to close it.
        Dialogs.Answer(Sub(d)
                           Dim t = DirectCast(d, PCFN20_Show_DBF)
                           t.ToolStripButton3.PerformClick()
                           shown = t.Label1.Text & "|" & t.Label6.Text & "|" & t.Grid1.Rows.Count
                           Dialogs.Press("OK") : Dialogs.Press("No")
                           t.ToolStripButton1.PerformClick()
                           t.ToolStripButton2.PerformClick()
                       End Sub)
        ' Gera, inside NicePanel3, starts the run with the choices made above.
        Dialogs.Find(Of Button)(F.NicePanel3, Function(b) b.Text = "Gera").PerformClick()
        Dim csv = File.ReadAllLines(Path.Combine(docs, "Inventario_2025_509999905.csv"))
        ' The heading line is skipped; P1's 9 matches 10 − 2 sold + 1 credited, and P2's 2 matches
        ' 5 − 3.
        Assert.Equal({"M;P1;Produto Um;P1;9;UN", "M;P2;Produto Dois;P2;2;UN"}, csv.Skip(1).ToArray())
        ' The same quantity of 9 appears in the XML.
        Assert.Contains("<ns:ClosingStockQuantity>9</ns:ClosingStockQuantity>", File.ReadAllText(Path.Combine(docs, "Inventario_2025_509999905.xml")))
        Assert.True("11|2|3" = shown, String.Join("; ", Dialogs.Seen))
        Assert.True(File.Exists(Path.Combine(docs, "Inventario.xls")), String.Join("; ", Dialogs.Seen))
    End Sub

    <Fact>
    Public Sub Inventario_valorizado_writes_the_stock_values()
        Dim xml = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Inventario_2025_509999905.xml")
        File.Delete(xml)
        F.btnInventory.PerformClick()
        ' The valued option adds stock values to the XML.
        F.rbPCFPRO.Checked = True : F.rbValorizado.Checked = True
        Dialogs.Press("OK") : Dialogs.Press("OK")
        Dialogs.Answer(Sub(d) DirectCast(d, PCFN20_Show_DBF).ToolStripButton2.PerformClick())
        Dialogs.Find(Of Button)(F.NicePanel3, Function(b) b.Text = "Gera").PerformClick()
        ' P1's closing value is 9 × its average cost of 4 = 36.
        Assert.Contains("<ns:ClosingStockValue>36</ns:ClosingStockValue>", File.ReadAllText(xml))
        ' the main window takes clicks again: the panel reopens and its Fecha closes it
        F.btnInventory.PerformClick()
        ' The panel shows again after the run, so the form accepts the click.
        Assert.True(F.NicePanel3.Visible)
        Dialogs.Find(Of Button)(F.NicePanel3, Function(b) b.Text = "Fecha").PerformClick()
        Assert.False(F.NicePanel3.Visible)
    End Sub

    <Fact>
    Public Sub Extrai_of_the_default_period_holds_its_quotes_and_receipts()
        ' a quote and a receipt by transfer in the month the form opens on (the one before this)
        Dim d = New Date(Today.Year, Today.Month, 10).AddMonths(-1)
        ' A receipt by transfer (R_TRANSF "T") dated d; for example, on 15 March d is 10 February.
        ' It pays 24.6 of FT-00001.
        Rec("PCFREC", "R_TYPE", "R", "R_RECNUM", "26000001", "R_CLIENT", "00000001", "R_ENTRY_DT", d, "R_DATE", d, "R_TRANSF", "T", "R_VALUE", 24.6, "R_STATUS", "B", "R_STAT_DT", d, "R_SERIE", "REC26")
        Rec("PCFRPG", "R_TYPE", "R", "R_RECNUM", "26000001", "R_CLIENT", "00000001", "R_DATE", d, "R_DOC_TP", "F", "R_DOCUM", "FT-00001", "R_AMOUNT", 24.6, "R_TOTLIQ", 24.6, "R_INCID23", 20.0, "R_DOC_DT", Nov10)
        ' Quote OR-00002 dated d: P1 2 × 20 = 40 gross, 9.2 VAT and 49.2 total.
        Rec("PCFORC", "K_ORCAM", "OR-00002", "K_CLIENT", "00000001", "K_NAME", "Cliente Um", "K_ORC_DT", d, "K_DATE", d, "K_TIME", "10:00:00", "K_STATUS", "B", "K_STAT_DT", d, "K_STAT_HR", "10:00:00", "K_OPER", "ADM", "K_GROSS", 40.0, "K_TOTLIQ", 49.2, "K_IVA", 9.2, "K_MOEDA", "EUR", "K_CAMBIO", 1.0, "K_SERIE", "ORC26")
        Rec("PCFITE", "I_ORCAM", "OR-00002", "I_LINHA", "001", "I_PRODUCT", "P1", "I_DESC_1", "Produto Um", "I_QUANT", 2.0, "I_UNIT", 20.0, "I_IVA", 23.0, "I_IVA_TP", "+", "I_MOEDA", "EUR", "I_CAMBIO", 1.0, "I_DATE", d, "I_CLIENT", "00000001")
        ' A second, freshly built form, whose monthly option and year keep the defaults that F's
        ' setup changed.
        Using g As New PCFN01_Main_Ver4
            g.Show()
            If File.Exists(g.sFich.Text) Then File.Delete(g.sFich.Text)
            g.btnExtract.PerformClick()
            Dim x As New XmlDocument
            x.Load(g.sFich.Text)
            ' The quote of d is listed, with its net of 40 as credit.
            Assert.Equal("1", Val(x, "WorkingDocuments", "NumberOfEntries"))
            Assert.Equal("40", Val(x, "WorkingDocuments", "TotalCredit"))
            Assert.Equal("1", Val(x, "Payments", "NumberOfEntries"))
            ' A transfer is written as payment mechanism TB.
            Assert.Equal("TB", Val(x, "PaymentMethod", "PaymentMechanism"))
        End Using
    End Sub

    <Fact>
    Public Sub Recalc_rewrites_the_quotes()
        sx_Use(Data & "PCFORC", "PCFORC", 0, 2)
        ' OR-00001, the first record, gets a gross of 0 and rounding 2, so the recalculation's
        ' result shows.
        sx_PutDouble("K_GROSS", 0) : sx_PutDouble("K_ROUND", 2) : sx_Commit() : sx_Close()
        ' the next quote of the series, not signed (the first of a series is not checked)
        Rec("PCFORC", "K_ORCAM", "OR-00002", "K_CLIENT", "00000001", "K_ORC_DT", Nov10, "K_DATE", Nov10, "K_TIME", "11:00:00", "K_STATUS", "B", "K_TOTLIQ", 12.3, "K_SERIE", "ORC25")
        ' an open quote keeps its totals
        Rec("PCFORC", "K_ORCAM", "OR-00003", "K_CLIENT", "00000001", "K_ORC_DT", Nov10, "K_STATUS", "A", "K_GROSS", 50.0, "K_TOTDES", 5.0, "K_TOTLIQ", 55.35, "K_SERIE", "ORC25")
        ' OR-00003's item: 5 × 10 = 50 less 10% = 5, the figures its header already holds.
        Rec("PCFITE", "I_ORCAM", "OR-00003", "I_LINHA", "001", "I_PRODUCT", "P1", "I_QUANT", 5.0, "I_UNIT", 10.0, "I_DESCT", 10.0, "I_IVA", 23.0, "I_IVA_TP", "+", "I_DATE", Nov10)
        ' a quote of the next year, past the period's end, is left as it was
        Rec("PCFORC", "K_ORCAM", "OR-00004", "K_CLIENT", "00000001", "K_ORC_DT", New Date(2026, 1, 10), "K_STATUS", "B", "K_SERIE", "ORC26")
        F.btnRecalc.PerformClick()
        ' K_TAXA stays empty on the 2026 quote and becomes "T" on OR-00001.
        Assert.Equal("", Field("PCFORC", "PCFORC1", "OR-00004", "K_TAXA"))
        Assert.Equal("T", Field("PCFORC", "PCFORC1", "OR-00001", "K_TAXA"))
        ' the first quote keeps the company's 2 decimals
        Assert.Equal("2", Field("PCFORC", "PCFORC1", "OR-00001", "K_ROUND"))
        ' 4 × 20 = 80, rewritten with two decimals.
        Assert.Equal("80.00", Field("PCFORC", "PCFORC1", "OR-00001", "K_GROSS"))
        ' Status A keeps the gross of 50 and the discount of 5.
        Assert.Equal("50.00|5.00", Field("PCFORC", "PCFORC1", "OR-00003", "K_GROSS") & "|" & Field("PCFORC", "PCFORC1", "OR-00003", "K_TOTDES"))
        ' its signature is made again, with the start's key: openssl verifies it against the signed text
        Dim sig = Path.GetTempFileName(), signed = Path.GetTempFileName()
        ' K_HASH is the signature in base64; its decoded bytes go to a file for openssl.
        File.WriteAllBytes(sig, Convert.FromBase64String(Field("PCFORC", "PCFORC1", "OR-00002", "K_HASH")))
        ' The signed text goes to a file as code page 1252 bytes, for openssl to hash.
        File.WriteAllBytes(signed, Text.Encoding.GetEncoding(1252).GetBytes(Field("PCFORC", "PCFORC1", "OR-00002", "K_HASH_STR")))
        Dim key = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "c", "L2000Temp", "L2000Pri.pem")
        ' -prverify checks the SHA-1 signature with the key file; openssl must be on the PATH, and
        ' its output is read to the end.
        Dim p = Process.Start(New ProcessStartInfo("openssl", "dgst -sha1 -prverify """ & key & """ -signature """ & sig & """ """ & signed & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Equal("Verified OK", p.StandardOutput.ReadToEnd().Trim())
    End Sub

    <Fact>
    Public Sub Recalc_stops_its_signature_check_at_Cancel()
        ' Verifica leaves Cancel shown; a click on it during Recalc (handled at the check's first pause) stops the check
        F.btnVerify.PerformClick()
        ' The Cancel click is posted the same way as in Extrai_stops_at_Cancel, to run while
        ' Recalc pumps messages.
        F.BeginInvoke(CType(Sub() F.btnCancel.PerformClick(), MethodInvoker))
        F.btnRecalc.PerformClick()
        Assert.Contains("Interrompido pelo Operador", F.sLog.Text)
    End Sub

    <Fact>
    Public Sub Recalc_of_a_year_without_quotes_leaves_the_later_ones()
        ' the first quote after the period (2024), with no time and not signed, is left as it was
        Rec("PCFORC", "K_ORCAM", "OR-00002", "K_CLIENT", "00000001", "K_ORC_DT", Nov10.AddDays(-1), "K_STATUS", "B", "K_SERIE", "ORC25")
        F.sAno.SelectedIndex = F.sAno.Items.IndexOf("2024")
        F.btnRecalc.PerformClick()
        ' K_TIME stays empty on OR-00002.
        Assert.Equal("", Field("PCFORC", "PCFORC1", "OR-00002", "K_TIME"))
    End Sub

    <Fact>
    Public Sub Recalc_of_a_quote_of_a_million()
        Rec("PCFORC", "K_ORCAM", "OR-00002", "K_CLIENT", "00000001", "K_ORC_DT", Nov10, "K_DATE", Nov10, "K_TIME", "11:00:00", "K_STATUS", "B", "K_SERIE", "ORC25")
        Rec("PCFITE", "I_ORCAM", "OR-00002", "I_LINHA", "001", "I_PRODUCT", "P1", "I_QUANT", 1000.0, "I_UNIT", 1000.0, "I_IVA", 23.0, "I_IVA_TP", "+", "I_DATE", Nov10, "I_OBRA", "OB-1")
        F.btnRecalc.PerformClick()
        ' 1000 × 1000 = 1000000.00 is kept in full in K_GROSS.
        Assert.Equal("1000000.00", Field("PCFORC", "PCFORC1", "OR-00002", "K_GROSS"))
        ' the item keeps its work number
        Assert.Equal("OB-1", Field("PCFITE", "PCFITE1", "OR-00002", "I_OBRA"))
    End Sub

    <Fact>
    Public Sub Company_panel_sets_the_folder_the_period_and_stops()
        ' The data is copied, so the new folder holds the same tables.
        Directory.CreateDirectory("C:\PCFFILES\DATA2")
        For Each t In Directory.GetFiles("C:\PCFFILES\DATA")
            File.Copy(t, "C:\PCFFILES\DATA2\" & Path.GetFileName(t))
        Next
        F.sPath.Text = "C:\PCFFILES\DATA2"
        ' The folder is taken when the pointer leaves sPath; OnMouseLeave is raised by reflection.
        GetType(Control).GetMethod("OnMouseLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(F.sPath, {EventArgs.Empty})
        ' PCFDIR's D_PATH1 stores the folder with a trailing backslash.
        Assert.Equal("C:\PCFFILES\DATA2\", Field("C:\L2000Temp\PCFDIR", Nothing, Nothing, "D_PATH1"))
        ' SAFT2's table paths follow the new folder.
        Assert.Equal("C:\PCFFILES\DATA2\PCFCNF", SAFT2.fPCFCNF)
        F.cbMensal.Checked = True
        ' The monthly file name ends in six digits before .xml.
        Assert.Matches("SAF_509999905_\d{6}\.xml$", F.sFich.Text)
        F.sRound.Text = "2"
        ' Cancel raises SAFT2's shared stop flag even with no job running.
        Click(F.btnCancel)
        Assert.True(SAFT2.mStop)
        ' mStop is shared, so it is reset for the tests that run after this one.
        SAFT2.mStop = False
    End Sub

    <Fact>
    Public Sub My_Docs_opens_the_documents_folder()
        ' the file manager is a host: the start's explorer.exe in C:\Windows (on the PATH) hands the folder to the desktop
        F.btnMyDocuments.PerformClick()
        ' The form stays open after the click.
        Assert.True(F.Visible)
    End Sub

    <Fact>
    Public Sub EFatura_starts_the_browser_at_the_portal()
        ' the browser is a host: a stand-in msedge.exe where the code looks second (64-bit Program Files) notes its arguments
        Dim dir = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "c", "Program Files", "Microsoft", "Edge", "Application")
        Dim edge = Path.Combine(dir, "msedge.exe"), seen = Path.Combine(dir, "args.txt")
        Directory.CreateDirectory(dir)
        File.Delete(edge)   ' the start's, which hands the address to the desktop's browser
        ' A shell script that writes its arguments to args.txt.
        File.WriteAllText(edge, "#!/bin/sh" & vbLf & "echo ""$*"" > """ & seen & """" & vbLf)
        ' The script needs execute permission before the form runs it.
        Process.Start("chmod", "+x """ & edge & """").WaitForExit()
        F.btneFactura.PerformClick()
        Dim t = Stopwatch.StartNew()
        ' The browser is started without a wait, so the test polls for up to 5 seconds for its
        ' arguments.
        Do Until File.Exists(seen) OrElse t.ElapsedMilliseconds > 5000 : Threading.Thread.Sleep(50) : Loop
        Assert.Equal("https://faturas.portaldasfinancas.gov.pt/home.action", File.ReadAllText(seen).Trim())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies OpenForms, because disposing a form removes it from the collection being
        ' walked.
        For Each w In Application.OpenForms.Cast(Of Form)().ToList()
            w.Dispose()
        Next
        ' Closes any table left open, for example by a test that failed between sx_Use and
        ' sx_Close.
        sx_CloseAll()
    End Sub
End Class
