' Quotes (Orçamentos, PCFK80_Lista), from the login and the navigator: a new quote (key A: PCFL11 → PCFK21,
' whose OK writes the header and opens the lines PCFK23), the chosen quote's lines (V → Itens, Enter → PCFK23,
' M and Enter on a line → PCFK25), status B and X on the chosen quote (Muda Situação, Enter → PCFK29), the search
' submenu (key P), copying another quote's lines (PCFK28), totals (T → PCFK70; the lines' T → PCFK27), printing
' (I → CR_PCFK70; quotes by operator, PCFMAP_K35) and follow-ups (F → PCFK40: add through PCFK41, print through
' PCFK42). On the lines: Adiciona and A (PCFK24), F5/F6/F7, a product dragged from the catalogue, a closed quote's
' refusal, Marca Aceite/Não Aceite, and the list after a product search.
' From the toolbar, the quick quotation (PCFPRO_SpeedQuote): an empty list double-clicked, a tier's discount tooltip, a
' temporary quote kept and loaded again.
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Xunit

' What the quote and order tests share: a start with one customer and one product, the list chosen in the
' navigator, keys given to the controls as the user types them, and table reads.
Public Class SalesStart
    Implements IDisposable
    Public Const Cli As String = "C0001", Prod As String = "CABO00000001"
    Private ReadOnly Login As PCFSYS_Login

    Public Sub New(group As String)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Assert.True(GARTAREL_Start.xInicializa())
        RemoveHandler Application.ThreadException, AddressOf Failed
        AddHandler Application.ThreadException, AddressOf Failed
        Put(Lasernet1.fNORVALIA, "C_CLIENT", Cli, "C_NAME", "Cliente de Teste", "C_CLASS", "1", "C_PLAFOND", 100000)
        Put(Lasernet1.fPCFPRO, "P_PRODUCT", Prod, "P_NAME", "Cabo de teste", "P_VEN1E", 10, "P_EPMC", 6, "P_IVA", 23, "P_IVA_TP", "+", "P_UN", "UN")
        Login = New PCFSYS_Login
        Login.Show()
        Login.sOper.Text = "ADM" : Login.sPass.Text = "1234"
        Login.btnEntrar.PerformClick()
        Assert.True(Until(Function() Lasernet1.F180 IsNot Nothing AndAlso Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = group).PerformClick()
    End Sub

    ' An exception in a form's event is kept with the dialogs seen (Mono would otherwise end the application).
    Private Shared Sub Failed(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Dialogs.Seen.Add("exception: " & e.Exception.ToString())
    End Sub

    ' Appends one record (field, value, field, value ...).
    Public Shared Sub Put(table As Object, ParamArray fv() As Object)
        DranovikX.XUSE(table, "RW")
        sx_AppendBlank()
        For i = 0 To fv.Length - 1 Step 2
            If TypeOf fv(i + 1) Is String Then sx_PutString(fv(i), fv(i + 1)) Else sx_PutDouble(fv(i), fv(i + 1))
        Next
        sx_Commit() : sx_Close()
    End Sub

    ' The records of a table as field → trimmed text, deleted ones left out.
    Public Shared Function Rows(table As Object, ParamArray fields() As String) As List(Of Dictionary(Of String, String))
        Dim r As New List(Of Dictionary(Of String, String))
        DranovikX.XUSE(table, "SHARE")
        sx_SetDeleted(True) : sx_GoTop()
        Do While sx_Eof() = 0
            r.Add(fields.ToDictionary(Function(f) f, Function(f) Trim(sx_GetString(f))))
            sx_Skip(1)
        Loop
        sx_Close()
        Return r
    End Function

    ' A key pressed on a control: its KeyDown, then for a character its KeyPress (as Windows Forms raises them).
    Public Shared Sub Key(c As Control, k As Keys, Optional ch As Char = Nothing)
        Try
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New KeyEventArgs(k)})
            If ch <> Nothing Then GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New KeyPressEventArgs(ch)})
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ' A click at the right end of a text box (or at a point of the control), then text typed there: the mouse's and the
    ' keyboard's window messages (WM_LBUTTONDOWN/UP, WM_CHAR) given to the box as Mono gives them (no window is active
    ' for SendKeys under Xvfb).
    Public Shared Sub ClickAndType(c As Control, text As String, Optional at As Drawing.Point = Nothing)
        If at.IsEmpty Then at = New Drawing.Point(c.Width - 3, c.Height \ 2)
        Dim xy = New IntPtr(at.Y << 16 Or at.X)
        Dim msgs = {Message.Create(c.Handle, &H201, New IntPtr(1), xy), Message.Create(c.Handle, &H202, IntPtr.Zero, xy)}.
            Concat(text.Select(Function(ch) Message.Create(c.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)))
        For Each m In msgs
            GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {m})
        Next
    End Sub

    Public Shared Function Num(s As String) As Double
        Return Val(s.Replace(",", "."))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class

Public Class QuotesTests
    Implements IDisposable
    Private ReadOnly S As New SalesStart("Orçamentos")
    Private ReadOnly FK80 As PCFK80_Lista

    Public Sub New()
        Assert.True(Jobs.Until(Function() Lasernet1.FK80 IsNot Nothing AndAlso Lasernet1.FK80.Visible), String.Join("; ", Dialogs.Seen))
        FK80 = Lasernet1.FK80
    End Sub

    <Fact>
    Public Sub New_quote_header_for_the_customer()
        Dialogs.Answer(Sub(f)
                           DirectCast(f, PCFL11).sCliCode.Text = SalesStart.Cli
                           DirectCast(f, PCFL11).btnOK.PerformClick()
                       End Sub)
        Dialogs.Answer(Sub(f)
                           ' the Referência, laid out as blanks, clicked and typed into
                           SalesStart.ClickAndType(DirectCast(f, PCFK21_OrcHdr_Add).sRef, "OBRA 12")
                           DirectCast(f, PCFK21_OrcHdr_Add).btnSave.PerformClick()
                       End Sub)
        SalesStart.Key(FK80.Grid1, Keys.A, "A"c)
        Dim hdr = SalesStart.Rows(Lasernet1.fPCFORC, "K_ORCAM", "K_CLIENT", "K_NAME", "K_STATUS", "K_REF").Single()
        Assert.Equal({"ORC00001", SalesStart.Cli, "Cliente de Teste", "A", "OBRA 12"}, hdr.Values.ToArray())
    End Sub

    ' V → Cabeçalho, Enter on the chosen quote → PCFK22, Modifica, USD chosen as the currency: the exchange rate box
    ' shows, and the rate typed there (1,1) is saved with the quote on Salva.
    <Fact>
    Public Sub Quote_header_modified_to_dollars_takes_its_rate()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A", "K_ORC_DT", Format(Today, "yyyyMMdd"),
                       "K_MOEDA", "EUR", "K_CAMBIO", 1)
        Dim shown = False
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        FK80.MenuItem6.PerformClick()
        Dialogs.Answer(Sub(f)
                           Dim k22 = DirectCast(f, PCFK22_OrcHdr_Mod)
                           k22.btnEdita.PerformClick()
                           k22.sMoeda.SelectedIndex = 1
                           shown = k22.sCambio.Visible
                           k22.sCambio.Text = "1,1"
                           Dialogs.Press("Yes")
                           k22.btnSave.PerformClick()
                           k22.btnReturn.PerformClick()
                       End Sub)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Dim hdr = SalesStart.Rows(Lasernet1.fPCFORC, "K_MOEDA", "K_CAMBIO").Single()
        Assert.True(shown, String.Join("; ", Dialogs.Seen))
        Assert.Equal("USD", hdr("K_MOEDA"))
        Assert.Equal(1.1, SalesStart.Num(hdr("K_CAMBIO")))
    End Sub

    <Fact>
    Public Sub Status_B_on_the_chosen_quote_and_its_lines()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 2)
        FK80.mxSeqNum.PerformClick()
        Assert.True(FK80.Grid1.Rows.Count > 1)
        FK80.Grid1.Row = 1
        FK80.mxStatusB.PerformClick()
        Dialogs.Answer(Sub(f) DirectCast(f, PCFK29_Muda_Situação).btnOK.PerformClick())
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Assert.Equal("B", SalesStart.Rows(Lasernet1.fPCFORC, "K_STATUS").Single()("K_STATUS"))
        Assert.Equal("B", SalesStart.Rows(Lasernet1.fPCFITE, "I_STATUS").Single()("I_STATUS"))
    End Sub

    <Fact>
    Public Sub Search_submenu_items_open_the_searches()
        Dim shown As New List(Of String)
        For Each mi In {FK80.miFindEnc2, FK80.miFindCli2, FK80.miFindDate2}
            Dialogs.Answer(Sub(f)
                               shown.Add(f.GetType().Name)
                               f.Close()
                           End Sub)
            mi.PerformClick()
        Next
        Assert.Equal({"PCFL84_Pesquisa", "PCFL85_Pesquisa_Cliente", "PCFL84_Pesquisa"}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub Lines_of_the_chosen_quote_modify_the_chosen_line()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        For q = 2 To 3
            SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", q, "I_UNIT", 10)
        Next
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        FK80.MenuItem7.PerformClick()
        Dim chosen As Integer
        Dialogs.Answer(Sub(f)
                           Dim k23 = DirectCast(f, PCFK23_ListItems)
                           k23.Grid1.Row = 2
                           chosen = CInt(k23.Grid1.GetData(2, k23.Grid1.Cols.Count - 1))
                           Dialogs.Answer(Sub(g)
                                              DirectCast(g, PCFK25_Modify).sQuant.Text = "7"
                                              DirectCast(g, PCFK25_Modify).btnSave.PerformClick()
                                          End Sub)
                           SalesStart.Key(k23.Grid1, Keys.M, "M"c)
                           SalesStart.Key(k23.Grid1, Keys.Enter, ChrW(13))
                           ' Mono leaves the lines disabled under the disposed PCFK25; the start re-enables them
                           Assert.True(Jobs.Until(Function() k23.Enabled))
                           k23.btnReturn.PerformClick()
                       End Sub)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Dim q7 = SalesStart.Rows(Lasernet1.fPCFITE, "I_QUANT").Select(Function(r) SalesStart.Num(r("I_QUANT"))).ToArray()
        Assert.True(chosen > 0, String.Join("; ", Dialogs.Seen))
        Assert.Equal(7, q7(chosen - 1))
        Assert.Equal(1, q7.Count(Function(x) x = 7))
    End Sub

    ' M and Enter on a line whose price includes VAT (I_IVA_TP "-"): PCFK25 shows it net of the 23% (12,30 → 10,00);
    ' BOB chosen as its packaging and Salva: the line keeps it.
    <Fact>
    Public Sub Line_with_VAT_included_modified_with_its_packaging()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 1, "I_UNIT", 12.3,
                       "I_IVA", 23, "I_IVA_TP", "-")
        Dim net = ""
        OnLines(1, Sub(k23)
                       Jobs.Answer(Of PCFK25_Modify)(Sub(k25)
                                                         net = k25.sComDesc.Text
                                                         k25.sEmbala.SelectedIndex = 1
                                                         k25.btnSave.PerformClick()
                                                     End Sub)
                       k23.Grid1.Row = 1
                       SalesStart.Key(k23.Grid1, Keys.M, "M"c)
                       SalesStart.Key(k23.Grid1, Keys.Enter, ChrW(13))
                   End Sub)
        Assert.True(net = "10,00", net & " " & String.Join("; ", Dialogs.Seen))
        Assert.Equal("BOB", SalesStart.Rows(Lasernet1.fPCFITE, "I_EMBALA").Single()("I_EMBALA"))
    End Sub

    ' M and Enter on a line of October 2010 (between the VAT changes of July 2010 and January 2011): PCFK25 offers
    ' that period's rates, 0, 6, 13 and 21.
    <Fact>
    Public Sub Line_of_2010_offered_the_rates_of_its_period()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 1, "I_UNIT", 10,
                       "I_IVA", 21, "I_IVA_TP", "+", "I_DATE", "20101015")
        Dim rates As New List(Of String)
        OnLines(1, Sub(k23)
                       Jobs.Answer(Of PCFK25_Modify)(Sub(k25)
                                                         For i = 0 To 3 : rates.Add(k25.sTaxaIva.ItemText(i, 0)) : Next
                                                         k25.btnCancel.PerformClick()
                                                     End Sub)
                       k23.Grid1.Row = 1
                       SalesStart.Key(k23.Grid1, Keys.M, "M"c)
                       SalesStart.Key(k23.Grid1, Keys.Enter, ChrW(13))
                   End Sub)
        Assert.True(rates.Count = 4, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"0", "6", "13", "21"}, rates.ToArray())
    End Sub

    ' Muda Situação > X and Enter on the chosen quote: the list shows it as X.
    <Fact>
    Public Sub Status_X_on_the_chosen_quote_shown_in_the_list()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        FK80.mxStatusX.PerformClick()
        Dialogs.Answer(Sub(f) DirectCast(f, PCFK29_Muda_Situação).btnOK.PerformClick())
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Assert.Equal("X", SalesStart.Rows(Lasernet1.fPCFORC, "K_STATUS").Single()("K_STATUS"))
        Assert.Equal("X", Trim(CStr(FK80.Grid1(1, 5))))
    End Sub

    ' Imprime > Orçamentos por Operador (PCFMAP_K35) with the years typed as 2015 and 2016, Imprime: T0000K35 counts
    ' the operator's quote of March 2016 under those years.
    <Fact>
    Public Sub Quotes_by_operator_of_the_typed_years()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A", "K_OPER", "ADM", "K_ORC_DT", "20160310")
        Jobs.Answer(Of PCFMAP_K35_Num_Orcamentos)(Sub(f)
                                                      f.sAno1.Text = "2015" : f.sAno2.Text = "2016"
                                                      Jobs.Click(f.btnPrint)
                                                  End Sub)
        Dim export = ReportExport()
        Jobs.Tool(FK80.MainMenu0K, "miOrcByOper")
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000K35", "OPER", "LAST_YR", "CURR_YR", "#M03_C", "#CURR_TOT")
        Assert.True(IO.File.Exists(export), String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ADM", "2015", "2016", "1", "1"}, rows.Single(Function(r) r("OPER") = "ADM").Values.ToArray())
    End Sub

    ' Copía Orçamento on the lines of an empty quote: PCFK28 takes the other quote's number and, confirmed, appends
    ' its two lines to this one, numbered 002 and 004.
    <Fact>
    Public Sub Copy_another_quotes_lines()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00008", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        For q = 2 To 3
            SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", q, "I_UNIT", 10)
        Next
        OnLines(2, Sub(k23)
                       Dialogs.Answer(Sub(f)
                                          DirectCast(f, PCFK28_Copia).sOrcNum.Text = "ORC00007"
                                          DirectCast(f, PCFK28_Copia).btnOK.PerformClick()
                                      End Sub)
                       Dialogs.Press("Yes") : Dialogs.Press("OK")
                       k23.m1Copia.PerformClick()
                   End Sub)
        Dim copied = SalesStart.Rows(Lasernet1.fPCFITE, "I_ORCAM", "I_LINHA", "I_QUANT").Where(Function(r) r("I_ORCAM") = "ORC00008").ToList()
        Assert.True(copied.Count = 2, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"002", "004"}, copied.Select(Function(r) r("I_LINHA")).ToArray())
        Assert.Equal({2.0, 3.0}, copied.Select(Function(r) SalesStart.Num(r("I_QUANT"))).ToArray())
    End Sub

    ' T → PCFK70 (Totais), by value, Calcula: this year's quote lines of type N summed net of discount per status
    ' (A 20, C 27 after 10%, X 5) in the third year's column chart.
    <Fact>
    Public Sub Totals_of_this_years_quotes_by_status()
        For Each l In {({"A", 2.0, 0.0}), ({"C", 3.0, 10.0}), ({"X", 1.0, 50.0})}
            SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_TYPE", "N", "I_DATE", Format(Today, "yyyyMMdd"), "I_STATUS", l(0),
                           "I_QUANT", l(1), "I_UNIT", 10, "I_DESCT", l(2), "I_IVA", 23)
        Next
        Dim pts As Double() = Nothing
        Dialogs.Answer(Sub(f)
                           Dim k70 = DirectCast(f, PCFK70_Totais)
                           k70.sCriterio.CheckedIndex = 1
                           k70.btnOK.PerformClick()
                           pts = k70.Chart1.Series("Default3").Points.Select(Function(p) p.YValues(0)).ToArray()
                           k70.btnCancel.PerformClick()
                       End Sub)
        SalesStart.Key(FK80.Grid1, Keys.T, "T"c)
        Assert.True(pts IsNot Nothing, String.Join("; ", Dialogs.Seen))
        Assert.Equal({20.0, 0, 27, 0, 5}, pts)
    End Sub

    ' I and Enter on the chosen quote, confirmed: its totals are recalculated, F0000ORC/F0000ORI get its header and
    ' lines, and CR_PCFK70 (exported here) shows them.
    <Fact>
    Public Sub Print_the_chosen_quote()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_NAME", "Cliente de Teste", "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 4, "I_UNIT", 10, "I_IVA", 23)
        Dialogs.Press("OK")
        Dim export = ReportExport()
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        SalesStart.Key(FK80.Grid1, Keys.I, "I"c)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Assert.True(IO.File.Exists(export), String.Join("; ", Dialogs.Seen))
        Dim text = IO.File.ReadAllText(export)
        Assert.Contains("CR_PCFK70.rpt", text)
        Assert.Contains("[F0000ORC] 1 linhas", text)
        Assert.Contains("[F0000ORI] 1 linhas", text)
        Assert.Contains("ORC00007", text) : Assert.Contains(SalesStart.Prod, text)
        Assert.Equal(49.2, SalesStart.Num(SalesStart.Rows(Lasernet1.fPCFORC, "K_TOTAL").Single()("K_TOTAL")))
    End Sub

    ' F and Enter on the chosen quote: PCFK40, Adiciona → PCFK41, Salva: the follow-up
    ' is written for the quote and shown in the list.
    <Fact>
    Public Sub Follow_up_added_to_the_chosen_quote()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_NAME", "Cliente de Teste", "K_STATUS", "B")
        Dim rows = 0
        ' PCFFLU made by the list's own routines (on first use PCFK40 makes it behind a message over its Load)
        Using k As New PCFK40_Lista_FollowUps
            k.xCreateFlu() : k.xIndexFlu()
        End Using
        Dialogs.Answer(Sub(f)
                           Dim k40 = DirectCast(f, PCFK40_Lista_FollowUps)
                           Dialogs.Answer(Sub(g)
                                              Dim k41 = DirectCast(g, PCFK41_Add_FollowUp)
                                              k41.sResult.EditText = "VAI ENCOMENDAR" : k41.sObs.Text = "Liga na segunda"
                                              k41.btnSave.PerformClick()
                                          End Sub)
                           Dialogs.Press("OK")
                           k40.btnAdd.PerformClick()
                           Assert.True(Jobs.Until(Function() k40.Enabled))
                           rows = k40.Grid1.Rows.Count - 1
                           k40.btnReturn.PerformClick()
                       End Sub)
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        SalesStart.Key(FK80.Grid1, Keys.F, "F"c)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Assert.True(rows = 1, String.Join("; ", Dialogs.Seen))
        Dim flu = SalesStart.Rows(Lasernet1.fPCFFLU, "F_ORCAM", "F_CLIENT", "F_OPER", "F_MEIO", "F_RESULT", "F_OBS", "F_SEGUE").Single()
        Assert.Equal({"ORC00007", SalesStart.Cli, "ADM", "TELEFONE", "VAI ENCOMENDAR", "Liga na segunda", "N"}, flu.Values.ToArray())
    End Sub

    ' T on the chosen quote's lines → PCFK27: gross, discount, net, VAT, total, cost and margin of its lines.
    <Fact>
    Public Sub Totals_of_the_chosen_quotes_lines()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        For Each l In {({2.0, 0.0}), ({3.0, 10.0})}
            SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", l(0), "I_UNIT", 10,
                           "I_DESCT", l(1), "I_IVA", 23, "I_IVA_TP", "+", "I_CUSTO", 6)
        Next
        Dim shown As String() = Nothing
        OnLines(1, Sub(k23)
                       Dialogs.Answer(Sub(f)
                                          Dim k27 = DirectCast(f, PCFK27_Totais)
                                          shown = {k27.TotGross.Text, k27.TotDesct.Text, k27.TotLiq.Text, k27.Iva.Text, k27.TotcomIva.Text, k27.Custo.Text, k27.Margem.Text}
                                          k27.btnReturn.PerformClick()
                                      End Sub)
                       SalesStart.Key(k23.Grid1, Keys.T, "T"c)
                   End Sub)
        Assert.True(shown IsNot Nothing, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"50,00", "3,00", "47,00", "10,81", "57,81", "30,00", "36,17 %"}, shown)
    End Sub

    ' On the chosen quote's lines, Orçamento em Excel (Cabos) → PCFK31: with no copper price feed to reach, it says so
    ' and still opens, its sheet holding the quote and its line.
    <Fact>
    Public Sub Excel_sheet_of_the_chosen_quote_opens_without_the_price_feed()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_NAME", "Cliente de Teste", "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 4, "I_UNIT", 10)
        Dim shown As String() = Nothing
        OnLines(1, Sub(k23)
                       ' the sheet is answered once its Load has filled the line (the message, unanswered, is closed)
                       Dialogs.Answer(Sub(f)
                                          Dim sh = DirectCast(f, PCFK31_Orçamento_Excel).FpSpread1.Sheets.Item(0)
                                          Later(Function() sh.Cells(14, 0).Text <> "",
                                                Sub()
                                                    shown = {Trim(sh.Cells(3, 1).Text), Trim(sh.Cells(14, 0).Text)}
                                                    DirectCast(f, PCFK31_Orçamento_Excel).btnReturn.PerformClick()
                                                End Sub)
                                      End Sub)
                       k23.m1Excel.PerformClick()
                   End Sub)
        Assert.True(shown IsNot Nothing, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ORC00007", SalesStart.Prod}, shown)
        Assert.Contains("GARTAREL | Não foi possível obter o preço actual do cobre", Dialogs.Seen)
    End Sub

    ' F and Enter → PCFK40, Imprime → PCFK42 (Lista de Follow Ups, from the first of last month to today), Imprime:
    ' T0000K42C holds the follow-up of the period with its quote's name, the older one is left out; CR_PCFK42C shows it.
    <Fact>
    Public Sub Follow_ups_of_the_period_printed()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_NAME", "Cliente de Teste", "K_STATUS", "B")
        Using k As New PCFK40_Lista_FollowUps
            k.xCreateFlu() : k.xIndexFlu()
        End Using
        For Each d In {Today, Today.AddDays(-70)}
            SalesStart.Put(Lasernet1.fPCFFLU, "F_ORCAM", "ORC00007", "F_CLIENT", SalesStart.Cli, "F_DATE", Format(d, "yyyyMMdd"), "F_OPER", "ADM", "F_RESULT", "VAI ENCOMENDAR")
        Next
        Dim export = ""
        Dialogs.Answer(Sub(f)
                           Dim k40 = DirectCast(f, PCFK40_Lista_FollowUps)
                           Dialogs.Answer(Sub(g) DirectCast(g, PCFK42_Print_FollowUps).btnPrint.PerformClick())
                           Dialogs.Press("OK")
                           export = ReportExport()
                           k40.btnPrint.PerformClick()
                           Assert.True(Jobs.Until(Function() k40.Enabled))
                           k40.btnReturn.PerformClick()
                       End Sub)
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        SalesStart.Key(FK80.Grid1, Keys.F, "F"c)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000K42C", "NUMERO", "CLIENTE", "NOME", "RESULT")
        Assert.True(rows.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ORC00007", SalesStart.Cli, "Cliente de Teste", "VAI ENCOMENDAR"}, rows.Single().Values.ToArray())
        Assert.Contains("[T0000K42C] 1 linhas", IO.File.ReadAllText(export))
    End Sub

    ' As above with Orçamentos para Follow Up chosen: T0000K42B holds the quote of 20 days ago with no follow-up, with its
    ' contact and telephone.
    <Fact>
    Public Sub Quotes_for_follow_up_printed()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00008", "K_CLIENT", SalesStart.Cli, "K_STATUS", "B", "K_ORC_DT", Format(Today.AddDays(-20), "yyyyMMdd"),
                       "K_DATE", Format(Today.AddDays(-20), "yyyyMMdd"), "K_CONTACT", "Sr. Silva", "K_PHONE", "212345678")
        Using k As New PCFK40_Lista_FollowUps
            k.xCreateFlu() : k.xIndexFlu()
        End Using
        Dialogs.Answer(Sub(f)
                           Dim k40 = DirectCast(f, PCFK40_Lista_FollowUps)
                           Dialogs.Answer(Sub(g)
                                              DirectCast(g, PCFK42_Print_FollowUps).sMapType2.Checked = True
                                              DirectCast(g, PCFK42_Print_FollowUps).btnPrint.PerformClick()
                                          End Sub)
                           Dialogs.Press("OK")
                           ReportExport()
                           k40.btnPrint.PerformClick()
                           Assert.True(Jobs.Until(Function() k40.Enabled))
                           k40.btnReturn.PerformClick()
                       End Sub)
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = 1
        SalesStart.Key(FK80.Grid1, Keys.F, "F"c)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000K42B", "NUMERO", "CONTACT", "TEL")
        Assert.True(rows.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ORC00008", "Sr. Silva", "212345678"}, rows.Single().Values.ToArray())
    End Sub

    ' Imprime > Itens de Orçamentos (PCFMAP_K33, as it opens: this year, every status), Imprime: T0000K33 holds the
    ' quote's line and CR_PCFK33 shows it.
    <Fact>
    Public Sub Lines_of_quotes_printed()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_NAME", "Cliente de Teste", "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_CLIENT", SalesStart.Cli, "I_PRODUCT", SalesStart.Prod, "I_TYPE", "N", "I_STATUS", "A",
                       "I_DATE", Format(Today, "yyyyMMdd"), "I_QUANT", 4, "I_UNIT", 10)
        Jobs.Answer(Of PCFMAP_K33_Itens_Orçamentos)(Sub(f) Jobs.Click(f.btnPrint))
        Dim export = ReportExport()
        Jobs.Tool(FK80.MainMenu0K, "miPrtItemsOrc")
        Dim rows = Jobs.Records(Lasernet1.mTempFolder & "T0000K33", "NUMERO", "PRODUTO", "#QUANT")
        Assert.True(rows.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"ORC00007", SalesStart.Prod, "4"}, rows.Single().Values.ToArray())
        Assert.Contains("[T0000K33] 1 linhas", IO.File.ReadAllText(export))
    End Sub

    ' Adiciona (btnAdd) and then the key A on the lines of an open quote → PCFK24: the product's code and Enter fill
    ' the line, OK writes it; two lines of type N, numbered 002 and 004.
    <Fact>
    Public Sub Lines_added_with_Adiciona_and_the_key_A()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        OnLines(1, Sub(k23)
                       For Each add As Action In {Sub() k23.btnAdd.PerformClick(), Sub() SalesStart.Key(k23.Grid1, Keys.A, "A"c)}
                           Jobs.Answer(Of PCFK24_AddItem)(Sub(k24)
                                                              k24.sProduct.Text = SalesStart.Prod
                                                              SalesStart.Key(k24.sProduct, Keys.Enter, ChrW(13))
                                                              k24.btnSave.PerformClick()
                                                          End Sub)
                           add()
                           Assert.True(Jobs.Until(Function() k23.Enabled))
                       Next
                   End Sub)
        Dim lines = SalesStart.Rows(Lasernet1.fPCFITE, "I_ORCAM", "I_PRODUCT", "I_LINHA", "I_TYPE")
        Assert.True(lines.Count = 2, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"002", "004"}, lines.Select(Function(r) r("I_LINHA")).ToArray())
        Assert.All(lines, Sub(r) Assert.Equal({"ORC00007", SalesStart.Prod, "N"}, {r("I_ORCAM"), r("I_PRODUCT"), r("I_TYPE")}))
    End Sub

    ' On the lines, F5, F6 and F7 open the customers, the suppliers and the products.
    <Fact>
    Public Sub F5_F6_F7_on_the_lines_open_customers_suppliers_products()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        Dim shown As New List(Of String)
        OnLines(1, Sub(k23)
                       For Each k In {Keys.F5, Keys.F6, Keys.F7}
                           Dialogs.Answer(Sub(f)
                                              shown.Add(f.GetType().Name)
                                              f.Close()
                                          End Sub)
                           SalesStart.Key(k23.Grid1, k)
                       Next
                   End Sub)
        Assert.Equal({"NORVALIA", "PCFFOR", "PCFPRO_Lista"}, shown.ToArray())
    End Sub

    ' A product found by its family (Fam) and dragged from the catalogue onto the lines, confirmed: a line of type N
    ' (what Totais de Orçamentos counts) at its list price.
    <Fact>
    Public Sub Product_dragged_from_the_catalogue_onto_the_lines()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        OnLines(1, Sub(k23)
                       k23.sProduct.Text = "CABO"
                       k23.btnFam.PerformClick()
                       Dim r = k23.Grid2.GetRowDisplayRectangle(0, False)
                       Dialogs.Press("Yes")
                       ' while the drag runs: over the lines, dropped there and the button released
                       Jobs.Later(Function() True, Sub()
                                                       Dim d = New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                                                       Jobs.Raise(k23.Grid1, "OnDragOver", d)
                                                       Jobs.Raise(k23.Grid1, "OnDragDrop", d)
                                                       ButtonReleased(k23.Grid2)
                                                   End Sub)
                       ' the button pressed on the product's row and the mouse moved: SelectionDrag
                       Jobs.Raise(k23.Grid2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 60, r.Y + 5, 0))
                       Jobs.Raise(k23.Grid2, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, r.X + 90, r.Y + 25, 0))
                   End Sub)
        Dim line = SalesStart.Rows(Lasernet1.fPCFITE, "I_ORCAM", "I_PRODUCT", "I_TYPE", "I_STATUS", "I_UNIT").Single()
        Assert.Equal({"ORC00007", SalesStart.Prod, "N", "A"}, line.Values.Take(4).ToArray())
        Assert.Equal(10, SalesStart.Num(line("I_UNIT")))
    End Sub

    ' The left button released, as the X server tells Mono: the message ends Mono's drag loop (DoDragDrop), which
    ' reads the mouse and keyboard messages only.
    Private Shared Sub ButtonReleased(c As Control)
        Dim swf = GetType(Control).Assembly
        Dim msg = [Enum].ToObject(swf.GetType("System.Windows.Forms.Msg"), &H202)
        swf.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.NonPublic, Nothing,
            {GetType(IntPtr), msg.GetType(), GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {c.Handle, msg, IntPtr.Zero, IntPtr.Zero})
    End Sub

    ' Adiciona on the lines of a closed quote (status C) is refused and PCFK24 does not open.
    <Fact>
    Public Sub Closed_quote_refuses_new_lines()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "C")
        OnLines(1, Sub(k23)
                       Dialogs.Press("OK")
                       k23.btnAdd.PerformClick()
                   End Sub)
        Assert.Contains(Dialogs.Seen, Function(m) m.Contains("Orçamento encontra-se Fechado. Não pode adicionar itens"))
        Assert.Empty(SalesStart.Rows(Lasernet1.fPCFITE, "I_ORCAM"))
    End Sub

    ' Marca Aceite/Não Aceite and Enter on a line: it is accepted (C); the same again: not accepted (X).
    <Fact>
    Public Sub Line_marked_accepted_and_not_accepted()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        SalesStart.Put(Lasernet1.fPCFITE, "I_ORCAM", "ORC00007", "I_PRODUCT", SalesStart.Prod, "I_STATUS", "A", "I_QUANT", 2, "I_UNIT", 10)
        Dim marks As New List(Of String)
        OnLines(1, Sub(k23)
                       For i = 1 To 2
                           k23.m1Stat.PerformClick()
                           k23.Grid1.Row = 1
                           SalesStart.Key(k23.Grid1, Keys.Enter, ChrW(13))
                           marks.Add(SalesStart.Rows(Lasernet1.fPCFITE, "I_STATUS").Single()("I_STATUS"))
                       Next
                       SalesStart.Key(k23.Grid1, Keys.Escape, ChrW(27))
                   End Sub)
        Assert.Equal({"C", "X"}, marks.ToArray())
    End Sub

    ' A product search (Fam) on a quote's lines, then back in the list the navigator's "Todos": it shows the quote.
    <Fact>
    Public Sub Quotes_listed_after_a_product_search_on_the_lines()
        SalesStart.Put(Lasernet1.fPCFORC, "K_ORCAM", "ORC00007", "K_CLIENT", SalesStart.Cli, "K_STATUS", "A")
        Dim found = 0
        OnLines(1, Sub(k23)
                       k23.sProduct.Text = "CABO"
                       k23.btnFam.PerformClick()
                       found = k23.Grid2.Rows.Count
                   End Sub)
        Dim click = DirectCast(GetType(PureComponents.Navigator.Navigator).GetField("NodeMouseClickEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(FK80.eBar), [Delegate])
        click.DynamicInvoke(EventArgs.Empty, FK80.eBar.Groups.SelectMany(Function(g) g.Nodes).First(Function(n) n.Text = "Todos"))
        Assert.Equal(1, found)
        Assert.Equal(2, FK80.Grid1.Rows.Count)
        Assert.Equal("ORC00007", Trim(CStr(FK80.Grid1(1, 3))))
    End Sub

    ' The quick quotation (toolbar "Orç Rápido", modeless); with a product, the customer picked in its list, family
    ' CABO and Enter, a double click on the product.
    Private Function SpeedQuote(Optional withProduct As Boolean = True) As PCFPRO_SpeedQuote
        Jobs.Tool(FK80.Toolbar1, "Orç Rápido")
        Dim q = Application.OpenForms.OfType(Of PCFPRO_SpeedQuote)().Single()
        If Not withProduct Then Return q
        q.sOrcCliCode.SelectedIndex = q.sOrcCliCode.FindString(SalesStart.Cli)
        Jobs.Raise(q.sOrcCliCode, "OnDropDownClosed", EventArgs.Empty)
        q.sGen.Text = "CABO"
        SalesStart.Key(q.sGen, Keys.Enter, ChrW(13))
        Jobs.Raise(q.GridProds, "OnDoubleClick", EventArgs.Empty)
        Return q
    End Function

    ' A double click on the quick quotation's product list before any search: nothing is chosen, the screen stays.
    <Fact>
    Public Sub Quick_quotation_double_click_on_the_empty_product_list()
        Dim q = SpeedQuote(False)
        Jobs.Raise(q.GridProds, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("", q.sProduct.Text)
        Assert.False(q.IsDisposed)
    End Sub

    ' A discount of 15% on the product of price 10: the first price tier's tooltip shows 15% (net 8,50 on 10).
    <Fact>
    Public Sub Quick_quotation_tier_tooltip_shows_the_discount()
        Dim q = SpeedQuote()
        q.sDesct1.Text = "15"
        Assert.Equal("15%", q.ToolTip1.GetToolTip(q.P1))
    End Sub

    ' A line kept as temporary quote OT_OBRA1 ("Guarda Orçamento Temporário", Yes, the name), the screen left; a new
    ' quick quotation loads it ("Carrega", OT_OBRA1, the load button): its line is shown and its file kept.
    <Fact>
    Public Sub Quick_quotation_loads_a_kept_temporary_quote()
        Dim q = SpeedQuote()
        q.btnSaveItem.PerformClick()
        Dialogs.Press("Yes") : Dialogs.Press("OK", "ot_obra1")
        q.miSaveTemp.PerformClick()
        q.btnReturn.PerformClick()
        q = SpeedQuote(False)
        q.miLoadTemp.PerformClick()
        q.sFile.SelectedIndex = q.sFile.FindItem(0, 0, "OT_OBRA1")
        q.btnLoadTemp.PerformClick()
        Assert.True(File.Exists(Lasernet1.mTempFolder & "OT_OBRA1.DBF"), String.Join("; ", Dialogs.Seen))
        Assert.Equal(SalesStart.Prod, Trim(CStr(q.Grid5.GetData(1, 1))))
    End Sub

    ' The lines (V → Detalhes, Enter) of the list's row in number order; the action gets PCFK23, which is then left.
    Private Sub OnLines(row As Integer, a As Action(Of PCFK23_ListItems))
        FK80.mxSeqNum.PerformClick()
        FK80.Grid1.Row = row
        FK80.MenuItem7.PerformClick()
        Dialogs.Answer(Sub(f)
                           Dim k23 = DirectCast(f, PCFK23_ListItems)
                           a(k23)
                           Assert.True(Jobs.Until(Function() k23.Enabled))
                           k23.btnReturn.PerformClick()
                       End Sub)
        SalesStart.Key(FK80.Grid1, Keys.Enter, ChrW(13))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
        Lasernet1.mFilter = "" ' the lines' product search (Fam) is not the next test's
    End Sub
End Class
