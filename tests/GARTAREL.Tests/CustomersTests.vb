' Customers (NORVALIA and its screens), the CRM and the activities (PCFR90/92/93/55), reached as the user does: login,
' the first list, a toolbar key ("Clientes", "CRM", "Agenda", "Actividades"); in the customers list the main menu, a
' context menu item or a tool arms the grid and a double click opens the screen. Reports are checked through the rows
' the Crystal stand-in exports.
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Infragistics.Win.UltraWinToolbars

Public Class CustomersTests
    Implements IDisposable

    Private ReadOnly Login As New PCFSYS_Login
    Private Const Code As String = "C09001"

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Assert.True(GARTAREL_Start.xInicializa())
        Login.Show()
        Login.sOper.Text = "ADM" : Login.sPass.Text = "1234"
        Login.btnEntrar.PerformClick()
        Dim t = Stopwatch.StartNew()
        Do Until (TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible) OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Sub Tool(m As UltraToolbarsManager, key As String)
        GetType(UltraToolbarsManager).GetMethod("ClickTool", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, {m.Tools(key)})
    End Sub

    ' Opens the screen of a key of the first list's toolbar (Clientes, CRM, Agenda ...) and runs the job in it.
    Private Shared Sub Open(Of T As Form)(key As String, job As Action(Of T))
        Dim err As Exception = Nothing
        Dialogs.Answer(Sub(f)
                           Try
                               job(DirectCast(f, T))
                           Catch ex As Exception
                               err = ex
                           End Try
                           If Not f.IsDisposed Then f.DialogResult = DialogResult.Cancel
                       End Sub)
        Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, key)
        If err IsNot Nothing Then Throw New Exception(String.Join("; ", Dialogs.Seen), err)
    End Sub

    Private Sub Customers(job As Action(Of NORVALIA))
        Open("Clientes", job)
    End Sub

    ' Queues the answer to the next modal dialog, a form T (its errors are noted in Dialogs.Seen).
    Private Shared Sub Answer(Of T As Form)(a As Action(Of T))
        Jobs.Answer(a)
    End Sub

    ' The customer and its local 00, as "Novo Cliente" writes them.
    Private Shared Sub Customer()
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", Code, "C_NAME", "Cliente de Teste", "C_STATUS", "A", "C_CONTACT", "Ana", "C_VEND", "01", "C_ADDR_1", "Rua da Praia 5")
        Jobs.AddRecord(Lasernet1.fPCFALT, "A_CLIENT", Code, "A_LOCAL", "00", "A_NAME", "Cliente de Teste", "A_LOC_NM", "LOCAL 00")
    End Sub

    ' Mono leaves a form disabled under a dialog that disposed itself; the start's dispatch timer enables it again.
    Private Shared Sub Enabled(f As Form)
        Assert.True(Jobs.Until(Function() f.Enabled))
    End Sub

    Private Shared Sub DoubleClick(c As Control, row As Integer)
        CallByName(c, "Row", CallType.Let, row)
        Jobs.Raise(c, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ' "Novo Cliente" of the list's main menu writes the customer and its local 00.
    Private Shared Sub AddCustomer(l As NORVALIA)
        Dialogs.Answer(Sub(f)
                           Dim n = DirectCast(f, NORVALIA_Novo)
                           n.sCliCode.Text = Code : n.sCliNm.Text = "Cliente de Teste" : n.sSin.Text = "123456789"
                           n.sCity.Text = "Lisboa" : n.sCountry.Text = "PORTUGAL"
                           Dialogs.Press("OK")
                           n.btnSave.PerformClick()
                       End Sub)
        Tool(l.MainMenu01, "Novo Cliente")
    End Sub

    ' The search by tax number (context menu of the list): the list starts at the customer found.
    Private Shared Sub FindByNif(l As NORVALIA)
        Dialogs.Answer(Sub(f)
                           DirectCast(f, NORVALIA_Pesquisa).tbChave.Text = "123456789"
                           DirectCast(f, NORVALIA_Pesquisa).btnOK.PerformClick()
                       End Sub)
        l.mxFindContrib.PerformClick()
    End Sub

    ' Arms the grid with a toolbar key and double-clicks the first row: the screen opened gets the answer.
    Private Shared Sub Run(l As NORVALIA, key As String, answer As Action(Of Form))
        Run(l, Sub() Tool(l.Toolbar1, key), answer)
    End Sub

    ' Arms the grid (a tool or a context menu item) and double-clicks the first row.
    Private Shared Sub Run(l As NORVALIA, arm As Action, answer As Action(Of Form))
        Dim err As Exception = Nothing
        Dialogs.Answer(Sub(f)
                           Try
                               answer(f)
                           Catch ex As Exception
                               err = ex
                           End Try
                           If Not f.IsDisposed Then f.Dispose()
                       End Sub)
        arm()
        l.Grid2.Row = 1
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(l.Grid2, {EventArgs.Empty})
        If err IsNot Nothing Then Throw New Exception(String.Join("; ", Dialogs.Seen), err)
    End Sub

    Private Shared Function Field(tag As String, key As String, fld As String) As String
        XUSE(Lasernet1.fNORVALIA, "SHARE") : sx_SetOrder(sx_TagArea(tag)) : sx_Seek(key)
        Field = If(sx_Found(), Trim(sx_GetString(fld)), Nothing)
        sx_Close()
    End Function

    ' "Novo Cliente" writes the customer; the search by tax number (mFindInd "Nif") starts the list at it;
    ' "Ficha" and a double click open its card, where Edita (which opens the payment method too), a change (city, contact)
    ' and Guardar save it.
    <Fact>
    Public Sub New_customer_found_by_NIF_and_its_card_saves()
        Dim first = "", method = False
        Customers(Sub(l)
                      AddCustomer(l)
                      FindByNif(l)
                      Run(l, "Ficha", Sub(f)
                                          Dim c = DirectCast(f, NORVALIA_Ficha)
                                          first = Trim(c.sCliCode.Text)
                                          c.btnEdita.PerformClick()
                                          method = c.sMethod.Enabled
                                          c.sCity.Text = "Porto" : c.sContact.Text = "Rui"
                                          Dialogs.Press("OK")
                                          c.btnSave.PerformClick()
                                      End Sub)
                  End Sub)
        Assert.Equal("Nif", Lasernet1.mFindInd)
        Assert.Equal(Code, first)
        Assert.True(method)
        Assert.Equal("Cliente de Teste", Field("NORVALIA1", Code, "C_NAME"))
        Assert.Equal("Porto", Field("NORVALIA3", "123456789", "C_CITY"))
        Assert.Equal("Rui", Field("NORVALIA1", Code, "C_CONTACT"))
    End Sub

    ' Key "CRM" and a double click open the customer's activities; "Adiciona" adds two (Tipo1 in mode "A"),
    ' "Modifica" on the chosen row opens that one (mActivRec) and its change is saved on it alone.
    <Fact>
    Public Sub Activities_added_and_the_chosen_one_modified()
        Dim chosen = 0.0, loaded = ""
        Customers(Sub(l)
                      AddCustomer(l)
                      FindByNif(l)
                      Run(l, "CRM", Sub(f)
                                        Dim a = DirectCast(f, NORVALIA_Activities_List)
                                        For Each s In {"Primeira", "Segunda"}
                                            Dialogs.Answer(Sub(t)
                                                               Dim k = DirectCast(t, NORVALIA_CRM_Actividade_Tipo1)
                                                               k.sCliCode.Text = Code : k.sTypeAct.EditText = "VIS" : k.sVend.EditText = "01" : k.sAssunto.Text = s
                                                               k.sStart.Text = "09:00" : k.sEnd.Text = "10:00"
                                                               Dialogs.Press("OK")
                                                               k.btnSave.PerformClick()
                                                           End Sub)
                                            a.AdToolStripMenuItem.PerformClick()
                                        Next
                                        Assert.Equal(2, a.Grid1.Rows.Count)
                                        a.Grid1.ActiveRow = a.Grid1.Rows(0)
                                        chosen = CDbl(a.Grid1.Rows(0).Cells("Recno").Text)
                                        Dialogs.Answer(Sub(t)
                                                           Dim k = DirectCast(t, NORVALIA_CRM_Actividade_Tipo1)
                                                           loaded = Trim(k.sAssunto.Text)
                                                           k.sAssunto.Text = "Alterada"
                                                           Dialogs.Press("OK")
                                                           k.btnSave.PerformClick()
                                                           k.Dispose() ' after a change the form stays open on the record
                                                       End Sub)
                                        a.ModificaToolStripMenuItem.PerformClick()
                                    End Sub)
                  End Sub)
        XUSE(Lasernet1.fPCFMKT, "SHARE")
        sx_Go(CInt(chosen))
        Dim now = Trim(sx_GetString("K_ASSUNTO"))
        sx_Go(CInt(If(chosen = 1, 2, 1)))
        Dim other = Trim(sx_GetString("K_ASSUNTO"))
        sx_Close()
        Assert.NotEqual("", loaded)
        Assert.Equal("Alterada", now)
        Assert.Equal(If(loaded = "Primeira", "Segunda", "Primeira"), other)
    End Sub

    ' CRM (toolbar) -> Telefonema -> Tipo1 in mode "A" with type TEL -> Guardar; "Completo" and a double click on
    ' the row set its state to C.
    <Fact>
    Public Sub CRM_phone_call_added_and_completed()
        Customer()
        Jobs.AddRecord(Lasernet1.fPCFTAB, "T_TABELA", "K", "T_CODE", "TEL", "T_DESCR", "Telefonema")
        Dim rows = 0
        Open(Of NORVALIA_CRM_Lista_Actividades)("CRM", Sub(l)
                                                          Answer(Of NORVALIA_CRM_Actividade_Tipo1)(Sub(k)
                                                                                                       k.sCliCode.Text = Code : k.sVend.EditText = "01" : k.sAssunto.Text = "Ligar"
                                                                                                       k.sStart.Text = "09:00" : k.sEnd.Text = "10:00"
                                                                                                       Dialogs.Press("OK")
                                                                                                       k.btnSave.PerformClick()
                                                                                                       If Not k.IsDisposed Then k.Dispose()
                                                                                                   End Sub)
                                                          Tool(l.Toolbar1, "Telefonema")
                                                          rows = l.Grid1.Rows.Count - 1
                                                          l.miCompleto.PerformClick()
                                                          DoubleClick(l.Grid1, 1)
                                                      End Sub)
        Assert.True(rows = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({Code, "TEL", "Ligar", "C"}, Jobs.Records(Lasernet1.fPCFMKT, "K_CLIENT", "K_TYPE_ACT", "K_ASSUNTO", "K_STATUS").Single().Values.ToArray())
    End Sub

    ' CRM -> Campanhas -> Adiciona: Extrai picks the customers who bought products of the families typed, Gera writes
    ' the campaign, its items and one activity per customer; Visualiza and a double click show the campaign with its
    ' families and items; Lista prints the campaigns.
    <Fact>
    Public Sub Campaign_generated_viewed_and_listed()
        Customer()
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C09002", "C_NAME", "Outro Cliente", "C_STATUS", "A", "C_VEND", "01")
        Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "F", "A_CLIENT", Code, "A_PRODUCT", "AB0000000001", "A_NUMBER", "00000001")
        Dim items = 0, export = "", families = ""
        Open(Of NORVALIA_CRM_Lista_Actividades)("CRM", Sub(l)
            Answer(Of NORVALIA_CRM_Lista_Campanhas)(Sub(c)
                Answer(Of NORVALIA_CRM_Add_Campanha)(Sub(a)
                    a.sCampName.Text = "Primavera" : a.sVend.EditText = "01" : a.sFamilias.Text = "AB"
                    Dialogs.Press("OK")
                    a.btnExtract.PerformClick()
                    Dialogs.Press("Yes") : Dialogs.Press("OK")
                    a.btnGera.PerformClick()
                    a.btnReturn.PerformClick()
                End Sub)
                c.btnAdd.PerformClick()
                Enabled(c)
                Answer(Of NORVALIA_CRM_View_Campanha)(Sub(v)
                    items = v.Grid1.Rows.Count - 1 : families = Trim(v.sFamilias.Text)
                    v.btnReturn.PerformClick()
                End Sub)
                c.btnView.PerformClick()
                DoubleClick(c.Grid1, 1)
                Enabled(c)
                Answer(Of NORVALIA_CRM_Imprime_Campanhas)(Sub(p) p.btnPrint.PerformClick())
                export = ReportExport()
                c.btnPrintLista.PerformClick()
                Enabled(c)
                c.btnReturn.PerformClick()
            End Sub)
            Tool(l.Toolbar1, "Campanhas")
        End Sub)
        Assert.True(items = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal("AB", families)
        Assert.Equal({"CA-00001", "Primavera", "1"}, Jobs.Records(Lasernet1.fPCFCAM, "C_CAMPANHA", "C_CAMP_NM", "#C_ITEMS").Single().Values.ToArray())
        Assert.Equal({"CA-00001", Code, "Ana"}, Jobs.Records(Lasernet1.fPCFCAI, "C_CAMPANHA", "C_CLIENT", "C_CONTACT").Single().Values.ToArray())
        Assert.Equal({Code, "CA-00001", "ACT00001", "B"}, Jobs.Records(Lasernet1.fPCFMKT, "K_CLIENT", "K_CAMPANHA", "K_NUMBER", "K_STATUS").Single().Values.ToArray())
        Assert.Contains("Primavera", File.ReadAllText(export))
    End Sub

    ' Agenda (toolbar): an appointment made on a day of the schedule (a double click opens its editor) is kept in the
    ' operator's file by Guardar and shown on the next opening.
    <Fact>
    Public Sub Agenda_appointment_saved_and_shown_again()
        Open(Of NORVALIA_CRM_Agenda)("Agenda", Sub(a)
                                                   Dim days = a.C1Schedule1.Controls.OfType(Of ListView)().Single()
                                                   Answer(Of C1.Win.C1Schedule.AppointmentForm)(Sub(f)
                                                                                                    f.SubjectBox.Text = "Visita"
                                                                                                    f.SaveButton.PerformClick()
                                                                                                End Sub)
                                                   days.Items(0).Selected = True
                                                   Jobs.Raise(days, "OnDoubleClick", EventArgs.Empty)
                                                   a.btnSave.PerformClick()
                                               End Sub)
        Dim seen As New List(Of String)
        Open(Of NORVALIA_CRM_Agenda)("Agenda", Sub(a) seen = a.C1Schedule1.Controls.OfType(Of ListView)().Single().Items.Cast(Of ListViewItem)().Where(Function(i) i.SubItems.Count > 1).Select(Function(i) i.SubItems(1).Text).ToList())
        Assert.Contains("Visita", seen)
    End Sub

    ' Agenda (toolbar): its calendar draws the days of its first month.
    <Fact>
    Public Sub Agenda_calendar_shows_the_days()
        Dim ink = 0
        Open(Of NORVALIA_CRM_Agenda)("Agenda", Sub(a)
                                                   Dim c = a.C1Calendar1
                                                   ink = Jobs.Ink(c, New Drawing.Rectangle(0, c.Height \ 16, c.Width, c.Height \ 4 - c.Height \ 16))
                                               End Sub)
        Assert.True(ink > 300, "ink " & ink)
    End Sub

    ' Actividades -> PCFR90 -> Actividade Rápida (PCFR55): a product dragged in as component, the new code and name
    ' -> Guardar writes the structure (PCFEDP, E_TIPO X, saved today), its line (PCFEDI) and the new product at the
    ' component's price.
    <Fact>
    Public Sub Quick_activity_saved_with_its_product()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0, "P_CUSTO", 6.0)
        Dim act = "ACT000000001"
        Open(Of PCFR90_Lista_Actividades)("Actividades", Sub(l)
            Answer(Of PCFR55_Actividade_Rapida)(Sub(q)
                q.sProduct.Text = "P0"
                q.btnFam.PerformClick()
                Jobs.Raise(q.NicePanel2, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                q.sQ1.Text = "2"
                q.sProd.Text = act : q.sName.Text = "Montagem"
                Dialogs.Press("OK") : Dialogs.Press("OK")
                q.btnSaveActivity.PerformClick()
                q.btnCancelModPrc.PerformClick()
            End Sub)
            l.miActRapida.PerformClick()
        End Sub)
        Dim edp = Jobs.Records(Lasernet1.fPCFEDP, "E_TIPO", "E_ESTRUCT", "E_NAME", "#E_TABELA")
        Assert.True(edp.Count = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"X", act, "Montagem", "20"}, edp(0).Values.ToArray())
        Assert.Equal(Today.ToString("yyyyMMdd"), Jobs.Records(Lasernet1.fPCFEDP, "E_DATE1").Single()("E_DATE1"))
        Assert.Equal({act, "P001", "2", "10"}, Jobs.Records(Lasernet1.fPCFEDI, "I_ESTRUCT", "I_PROD1", "#I_QUANT", "#I_UNIT").Single().Values.ToArray())
        Assert.Contains(Jobs.Records(Lasernet1.fPCFPRO, "P_PRODUCT", "#P_VEN1E", "#P_VEN2E"), Function(r) r.Values.SequenceEqual({act, "20", "12"}))
    End Sub

    ' Actividades -> PCFR90 -> Adiciona (PCFR92): a product dragged into the components, code and name -> Guardar;
    ' the list shows it; Modifica and a double click open it in PCFR93, where a new quantity and Guardar save the
    ' line and recalculate the activity's price.
    <Fact>
    Public Sub Activity_added_and_modified()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0, "P_CUSTO", 6.0)
        Dim act = "ACT000000002", listed = 0
        Open(Of PCFR90_Lista_Actividades)("Actividades", Sub(l)
            Answer(Of PCFR92_Actividade_New)(Sub(n)
                n.sProduct.Text = "P0"
                n.btnFam.PerformClick()
                Jobs.Raise(n.Grid5, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                Jobs.Raise(n.Grid5, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                n.sProd.Text = act : n.sName.Text = "Montagem"
                Dialogs.Press("OK") : Dialogs.Press("OK")
                n.btnSaveStru.PerformClick()
                n.btnReturn.PerformClick()
            End Sub)
            l.miAdd.PerformClick()
            Enabled(l)
            listed = l.Grid4.Rows.Count - 1
            Answer(Of PCFR93_Actividade_Mod)(Sub(m)
                m.Grid5.SetData(1, 3, "3")
                Jobs.Raise(m.Grid5, "OnCellEndEdit", New DataGridViewCellEventArgs(3, 0))
                Dialogs.Press("OK")
                m.btnSaveStru.PerformClick()
                m.btnReturn.PerformClick()
            End Sub)
            l.miModify.PerformClick()
            DoubleClick(l.Grid4, 1)
        End Sub)
        Assert.True(listed = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({act, "P001", "3", "10"}, Jobs.Records(Lasernet1.fPCFEDI, "I_ESTRUCT", "I_PROD1", "#I_QUANT", "#I_UNIT").Single().Values.ToArray())
        Assert.Equal({act, "30"}, Jobs.Records(Lasernet1.fPCFEDP, "E_ESTRUCT", "#E_TABELA").Single().Values.ToArray())
    End Sub

    ' Actividades -> PCFR90 -> Adiciona (PCFR92): a product dragged into the components, code and name, then Imprime
    ' before Guardar: the activity is not saved, so it can't be printed (no other activity is printed instead).
    <Fact>
    Public Sub Activity_not_printed_before_it_is_saved()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0, "P_CUSTO", 6.0)
        Open(Of PCFR90_Lista_Actividades)("Actividades", Sub(l)
            Answer(Of PCFR92_Actividade_New)(Sub(n)
                n.sProduct.Text = "P0"
                n.btnFam.PerformClick()
                Jobs.Raise(n.Grid5, "OnDragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                Jobs.Raise(n.Grid5, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                n.sProd.Text = "ACT000000003" : n.sName.Text = "Montagem"
                n.btnPrint.PerformClick()
                n.btnReturn.PerformClick()
            End Sub)
            l.miAdd.PerformClick()
        End Sub)
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Actividade não definida"))
    End Sub

    ' Key "Conta Corrente" and a double click open the customer's account: each entry gets its running balance
    ' (C_BALANCE); Imprime prints the entries (T0000CCF, CR_PCFCCC). The receipt is in PTS, 40 euros on both.
    <Fact>
    Public Sub Account_balances_and_print()
        Customer()
        Jobs.AddRecord(Lasernet1.fPCFCUR, "C_CLIENT", Code, "C_TYPE", "F", "C_DOCUM", "FT1", "C_ENTRY_DT", "2026/01/10", "C_MODO", "EUR", "C_VALUE", 100.0)
        Jobs.AddRecord(Lasernet1.fPCFCUR, "C_CLIENT", Code, "C_TYPE", "R", "C_DOCUM", "RC1", "C_ENTRY_DT", "2026/01/20", "C_MODO", "PTS", "C_VALUE", 6655.44)
        Dim export = ""
        Customers(Sub(l) Run(l, "Conta Corrente", Sub(f)
                                                      export = ReportExport()
                                                      DirectCast(f, NORVALIA_Conta_Corrente).btnPrint.PerformClick()
                                                  End Sub))
        Assert.Equal({"FT1", "100", "RC1", "60"}, Jobs.Records(Lasernet1.fPCFCUR, "C_DOCUM", "#C_BALANCE").SelectMany(Function(r) r.Values).ToArray())
        Assert.True(File.Exists(export), String.Join("; ", Dialogs.Seen))
        Assert.Contains("RC1", File.ReadAllText(export))
        Assert.Equal({"100", "60"}, Jobs.Records(Lasernet1.mTempFolder & "T0000CCF", "#BALANCO").Select(Function(r) r.Values.Single()).ToArray())
    End Sub

    ' "Conta Corrente" -> Seguinte on the last customer: "Fim do Ficheiro", and Seguinte stays usable.
    <Fact>
    Public Sub Account_next_at_the_end_stays_enabled()
        Customer()
        Dim enabled = False
        Customers(Sub(l) Run(l, "Conta Corrente", Sub(f)
                                                      Dim c = DirectCast(f, NORVALIA_Conta_Corrente)
                                                      Dialogs.Press("OK")
                                                      c.btnNext.PerformClick()
                                                      enabled = c.btnNext.Enabled
                                                  End Sub))
        Assert.Contains(Dialogs.Seen, Function(m) m.Contains("Fim do Ficheiro"))
        Assert.True(enabled)
    End Sub

    ' "Ficha" and a double click open the card; Imprime prints it (CR_PCFGEN): the customer (T0000GEN), its open invoice
    ' (T0000FCT) and its sales by month (T0000VEN).
    <Fact>
    Public Sub Card_printed()
        Customer()
        Jobs.AddRecord(Lasernet1.fPCFFCT, "F_CLIENT", Code, "F_TYPE", "F", "F_NUMBER", "FAT00001", "F_STATUS", "B", "F_INV_DT", "2026/01/10", "F_PREV_DT", "2026/02/10", "F_TOTLIQ", 123.0)
        Dim export = ""
        Customers(Sub(l) Run(l, "Ficha", Sub(f)
                                             export = ReportExport()
                                             DirectCast(f, NORVALIA_Ficha).btnPrint.PerformClick()
                                         End Sub))
        Assert.True(File.Exists(export), String.Join("; ", Dialogs.Seen))
        Dim text = File.ReadAllText(export)
        Assert.Contains("[T0000GEN] 1 linhas", text)
        Assert.Contains(Code & " | Cliente de Teste", text)
        Assert.Contains(Code & " | FAT00001 | F | 10/01/2026 | 10/02/2026 | 123", text)
        Assert.Contains("[T0000VEN] 3 linhas", text)
    End Sub

    ' The card printed with an open credit note of 100 with 30 received: it lists -100, -30 received and -70 unpaid.
    <Fact>
    Public Sub Card_printed_with_a_credit_note_partly_received()
        Customer()
        Jobs.AddRecord(Lasernet1.fPCFFCT, "F_CLIENT", Code, "F_TYPE", "C", "F_NUMBER", "NC00001", "F_STATUS", "B", "F_INV_DT", "2026/01/10", "F_PREV_DT", "2026/02/10", "F_TOTLIQ", 100.0, "F_RECVD", 30.0)
        Dim export = ""
        Customers(Sub(l) Run(l, "Ficha", Sub(f)
                                             export = ReportExport()
                                             DirectCast(f, NORVALIA_Ficha).btnPrint.PerformClick()
                                         End Sub))
        Assert.True(File.Exists(export), String.Join("; ", Dialogs.Seen))
        Assert.Contains(Code & " | NC00001 | C | 10/01/2026 | 10/02/2026 | -100 | -30 | -70 |", File.ReadAllText(export))
    End Sub

    ' Context menu "Notas" and a double click open the customer's notes; Guardar keeps them in C_WARN.
    <Fact>
    Public Sub Notes_saved()
        Customer()
        Customers(Sub(l) Run(l, Sub() l.mxNotes.PerformClick(), Sub(f)
                                                                     Dim n = DirectCast(f, NORVALIA_Notas)
                                                                     n.sObs.Text = "Pagamento a 30 dias"
                                                                     n.btnSave.PerformClick()
                                                                 End Sub))
        Assert.Equal("Pagamento a 30 dias", Field("NORVALIA1", Code, "C_WARN"))
    End Sub

    ' Key "Locais": Adiciona, the local's code, name and address, Guardar: a second local of the customer.
    <Fact>
    Public Sub Delivery_local_added()
        Customer()
        Customers(Sub(l) Run(l, "Locais", Sub(f)
                                             Dim c = DirectCast(f, NORVALIA_Locais)
                                             c.btnAdd.PerformClick()
                                             c.sLocCode.Text = "01" : c.sLocNm.Text = "Armazém Norte" : c.sAddr1.Text = "Rua do Porto 1"
                                             c.btnSave.PerformClick()
                                         End Sub))
        Assert.Equal({"00", "01|Armazém Norte|Rua do Porto 1"}, Jobs.Records(Lasernet1.fPCFALT, "A_CLIENT", "A_LOCAL", "A_LOC_NM", "A_ADDR_1").
                     Where(Function(r) r("A_CLIENT") = Code).Select(Function(r) If(r("A_LOCAL") = "00", "00", String.Join("|", r("A_LOCAL"), r("A_LOC_NM"), r("A_ADDR_1")))).ToArray())
    End Sub

    ' Main menu "Etiquetas para Mailings" -> NORVALIA_Labels -> Imprime: one label per customer (T0000LBL) printed.
    <Fact>
    Public Sub Mailing_labels_printed()
        Customer()
        Dim export = ""
        Customers(Sub(l)
                      Answer(Of NORVALIA_Labels)(Sub(f)
                                                     Dialogs.Press("OK")
                                                     export = ReportExport()
                                                     f.btnPrint.PerformClick()
                                                 End Sub)
                      Tool(l.MainMenu01, "Etiquetas para Mailings")
                  End Sub)
        Assert.True(File.Exists(export), String.Join("; ", Dialogs.Seen))
        Assert.Contains("Cliente de Teste", File.ReadAllText(export))
    End Sub

    ' Key "Encomendas": the customer's open order lines (status A); Imprime prints those with a quantity still to deliver
    ' (T0000L33, CR_PCFL33); a line delivered in full is left out of the print.
    <Fact>
    Public Sub Orders_listed_and_pending_printed()
        Customer()
        For Each r In {({"P001", 5.0, 2.0}), ({"P002", 3.0, 3.0})}
            Jobs.AddRecord(Lasernet1.fPCFICL, "I_STATUS", "A", "I_CLIENT", Code, "I_NUMBER", "00000001", "I_PRODUCT", r(0), "I_QUANT", r(1), "I_ENTREGUE", r(2),
                           "I_DATE", "2026/01/10", "I_PREVISTA", "2026/01/20")
        Next
        Dim rows = 0, export = ""
        Customers(Sub(l) Run(l, "Encomendas", Sub(f)
                                                 Dim o = DirectCast(f, NORVALIA_Encomendas)
                                                 rows = o.UltraGrid1.Rows.Count
                                                 export = ReportExport()
                                                 o.btnPrint.PerformClick()
                                             End Sub))
        Assert.True(rows = 2, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"P001", "3"}, Jobs.Records(Lasernet1.mTempFolder & "T0000L33", "PRODUTO", "#FALTA").Single().Values.ToArray())
        Assert.Contains("P001", File.ReadAllText(export))
    End Sub

    ' Key "Informação Genérica": the customer's figures and its CRM activities (grid laid out by the form's column info).
    <Fact>
    Public Sub Generic_info_shows_the_activities()
        Customer()
        Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", Code, "K_NUMBER", "ACT00001", "K_TYPE_ACT", "VIS", "K_ASSUNTO", "Visita anual", "K_VEND", "01",
                       "K_DATE", "2026/02/01", "K_STATUS", "A", "K_STAT_DT", "2026/02/01", "K_ENTRY_DT", "2026/02/01")
        Dim act = "", name = ""
        Customers(Sub(l) Run(l, "Informação Genérica", Sub(f)
                                                           Dim g = DirectCast(f, NORVALIA_Generic_Info)
                                                           name = Trim(g.sCliName.Text)
                                                           If g.Grid1.Rows.Count = 2 Then act = Trim(g.Grid1.GetData(1, "Act")) & "|" & Trim(g.Grid1.GetData(1, 2))
                                                       End Sub))
        Assert.Equal("Cliente de Teste", name)
        Assert.Equal("VIS|Visita anual", act)
    End Sub

    ' "Informação Genérica" -> Seguinte: the next customer of the list is shown.
    <Fact>
    Public Sub Generic_info_steps_to_the_next_customer()
        Customer()
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C09002", "C_NAME", "Outro Cliente", "C_STATUS", "A")
        Dim name = ""
        Customers(Sub(l) Run(l, "Informação Genérica", Sub(f)
                                                           Dim g = DirectCast(f, NORVALIA_Generic_Info)
                                                           g.btnNext.PerformClick()
                                                           name = Trim(g.sCliName.Text)
                                                       End Sub))
        Assert.True(name = "Outro Cliente", name & "; " & String.Join("; ", Dialogs.Seen))
    End Sub

    ' CRM -> Imprime (NORVALIA_CRM_Imprime_Actividades): with "Completo" unticked and técnico V01 only his open activity of
    ' this month is printed (T0000ACT, CR_PCFACT).
    <Fact>
    Public Sub CRM_activities_printed_by_state()
        Customer()
        Dim d = Format(Today, "yyyy/MM/dd")
        For Each r In {({"ACT00001", "A", "Ligar", "V01"}), ({"ACT00002", "C", "Visitar", "V01"}), ({"ACT00003", "A", "Enviar", "V02"})}
            Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", Code, "K_NUMBER", r(0), "K_STATUS", r(1), "K_ASSUNTO", r(2), "K_VEND", r(3), "K_TYPE_ACT", "TEL", "K_DATE", d, "K_ENTRY_DT", d, "K_STAT_DT", d)
        Next
        Dim export = ""
        Open(Of NORVALIA_CRM_Lista_Actividades)("CRM", Sub(l)
                                                          Answer(Of NORVALIA_CRM_Imprime_Actividades)(Sub(p)
                                                                                                         p.sC.Checked = False : p.sVend.EditText = "V01"
                                                                                                         export = ReportExport()
                                                                                                         p.btnPrint.PerformClick()
                                                                                                     End Sub)
                                                          Tool(l.Toolbar1, "Imprime")
                                                      End Sub)
        Assert.Equal({"ACT00001", "Ligar"}, Jobs.Records(Lasernet1.mTempFolder & "T0000ACT", "NUMERO", "ASSUNTO").Single().Values.ToArray())
        Assert.Contains("Ligar", File.ReadAllText(export))
    End Sub

    ' Actividades -> PCFR90 -> Elimina, a double click and Yes: the activity and its lines are gone, another stays.
    <Fact>
    Public Sub Activity_deleted_with_its_lines()
        For Each a In {"ACT000000001", "ACT000000002"}
            Jobs.AddRecord(Lasernet1.fPCFEDP, "E_ESTRUCT", a, "E_NAME", "Montagem " & a.Last(), "E_DATE", "2026/01/10")
            Jobs.AddRecord(Lasernet1.fPCFEDI, "I_ESTRUCT", a, "I_NIVEL", "1", "I_PROD1", "P001", "I_QUANT", 1.0)
        Next
        Dim listed = 0
        Open(Of PCFR90_Lista_Actividades)("Actividades", Sub(l)
                                                             listed = l.Grid4.Rows.Count - 1
                                                             Dialogs.Press("Yes")
                                                             l.miDelete.PerformClick()
                                                             DoubleClick(l.Grid4, 1)
                                                         End Sub)
        Assert.True(listed = 2, String.Join("; ", Dialogs.Seen))
        Assert.Equal("ACT000000002", Jobs.Records(Lasernet1.fPCFEDP, "E_ESTRUCT").Single()("E_ESTRUCT"))
        Assert.Equal("ACT000000002", Jobs.Records(Lasernet1.fPCFEDI, "I_ESTRUCT").Single()("I_ESTRUCT"))
    End Sub

    ' Key "Transacções": the customer's sales lines (A_TYPE 2, net of discount); a purchase line is not among them.
    <Fact>
    Public Sub Transactions_listed()
        Customer()
        For Each r In {({"2", "F", "P001", 2.0}), ({"2", "C", "P002", 1.0}), ({"1", "F", "P003", 9.0})}
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", r(0), "A_DOC_TP", r(1), "A_CLIENT", Code, "A_PRODUCT", r(2), "A_NUMBER", "00000001", "A_STATUS", "C",
                           "A_DATE", "2026/01/10", "A_QUANT", r(3), "A_UNIT", 10.0, "A_DESCT", 10.0)
        Next
        Dim seen As New List(Of String)
        Customers(Sub(l) Run(l, "Transacções", Sub(f)
                                                  For Each row In DirectCast(f, NORVALIA_Transacções).UltraGrid1.Rows
                                                      seen.Add(row.Cells("Tipo").Text & " " & Trim(row.Cells("Product").Text) & " " & row.Cells("Valor").Text)
                                                  Next
                                              End Sub))
        Assert.Equal({"FCT P001 18,00", "CRE P002 9,00"}, seen.ToArray())
    End Sub

    ' Key "Orçamentos": the customer's quoted items counted by state (open, sent, accepted) with the accepted share
    ' charted; "Aceites" lists only the accepted one.
    <Fact>
    Public Sub Quoted_items_counted_and_filtered()
        Customer()
        For Each r In {({"P001", "A"}), ({"P002", "B"}), ({"P003", "C"})}
            Jobs.AddRecord(Lasernet1.fPCFITE, "I_CLIENT", Code, "I_PRODUCT", r(0), "I_STATUS", r(1), "I_ORCAM", "ORC1", "I_DATE", "2026/01/10", "I_QUANT", 1.0)
        Next
        Dim counts = "", accepted As New List(Of String)
        Customers(Sub(l) Run(l, "Orçamentos", Sub(f)
                                                 Dim o = DirectCast(f, NORVALIA_Orçamentos)
                                                 counts = String.Join(" ", o.sAbertos.Text, o.sEnviados.Text, o.sAceites.Text, o.Chart1.Visible)
                                                 o.rbAceites.Checked = True
                                                 For Each row In o.GridEncCli.Rows
                                                     accepted.Add(Trim(row.Cells("Produto").Text))
                                                 Next
                                             End Sub))
        Assert.Equal("1 2 1 True", counts)
        Assert.Equal({"P003"}, accepted.ToArray())
    End Sub

    ' Orçamentos list (PCFK80) -> Analisa Preços (NORVALIA_Análise_de_Preços): the customer, Calcula -> the prices it was
    ' given on delivery notes since the date (F0000ANP); Excel writes them to Análise_de_Preços.xls in My Documents.
    <Fact>
    Public Sub Price_analysis_calculated_and_sent_to_Excel()
        Dim k80 = Jobs.OpenList(Of PCFK80_Lista)("Orçamentos")
        Customer()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0)
        For Each d In {0, 2} ' two lines, 1 to be kept: the newest (9), not the one of two days ago (8)
            Jobs.AddRecord(Lasernet1.fPCFMOV, "A_TYPE", "2", "A_DOC_TP", "G", "A_STATUS", "C", "A_CLIENT", Code, "A_PRODUCT", "P001", "A_NUMBER", "0000000" & d,
                           "A_DATE", Format(Today.AddDays(-d), "yyyy/MM/dd"), "A_QUANT", 1.0, "A_UNIT", 9.0 - d / 2)
        Next
        Dim xls = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Análise_de_Preços.xls")
        If File.Exists(xls) Then File.Delete(xls)
        Dim rows = 0
        Answer(Of NORVALIA_Análise_de_Preços)(Sub(a)
                                                  a.sCli2.Text = Code.PadRight(8) & "Cliente de Teste" : a.sNumero.Text = "1"
                                                  a.btnCalc.PerformClick()
                                                  rows = a.Grid2.Rows.Count
                                                  Dialogs.Press("No")
                                                  a.btnExcel.PerformClick()
                                                  a.btnReturn.PerformClick()
                                              End Sub)
        k80.mxAnalisaPrecos.PerformClick()
        Assert.True(rows = 1, String.Join("; ", Dialogs.Seen))
        Assert.Equal({"P001", "9"}, Jobs.Records(Lasernet1.mTempFolder & "F0000ANP", "CODIGO", "#ULTIMO").Single().Values.ToArray())
        Assert.True(File.Exists(xls), String.Join("; ", Dialogs.Seen))
    End Sub

    ' CRM -> Estatisticas (NORVALIA_CRM_Stats) -> Calcula: the activities counted by state and charted.
    <Fact>
    Public Sub CRM_statistics_by_state()
        Dim d = Format(Today, "yyyy/MM/dd")
        For Each r In {({"ACT00001", "A"}), ({"ACT00002", "A"}), ({"ACT00003", "C"})}
            Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", Code, "K_NUMBER", r(0), "K_STATUS", r(1), "K_TYPE_ACT", "TEL", "K_DATE", d, "K_ENTRY_DT", d)
        Next
        Dim pts As New List(Of String)
        Open(Of NORVALIA_CRM_Lista_Actividades)("CRM", Sub(l)
                                                          Answer(Of NORVALIA_CRM_Stats)(Sub(st)
                                                                                            st.btnCalc.PerformClick()
                                                                                            For Each p In st.Chart1.Series("Stats").Points
                                                                                                pts.Add(p.AxisLabel & "=" & p.YValues(0))
                                                                                            Next
                                                                                            st.btnRetorna.PerformClick()
                                                                                        End Sub)
                                                          Tool(l.Toolbar1, "Estatisticas")
                                                      End Sub)
        Assert.Equal({"Aber=2", "Pend=0", "Fech=1", "Adia=0", "Canc=0", "Outr=0"}, pts.ToArray())
    End Sub

    ' Main menu "Lista de Clientes" (NORVALIA_Imprime) with a vendor -> Imprime: only that vendor's customers are
    ' printed (T0000CLI, CR_NORVALIA1).
    <Fact>
    Public Sub Customer_list_printed_for_a_vendor()
        Customer()
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C09002", "C_NAME", "Outro Cliente", "C_STATUS", "A", "C_VEND", "02")
        Dim export = ""
        Customers(Sub(l)
                      Answer(Of NORVALIA_Imprime)(Sub(f)
                                                      f.sVend.EditText = "01  " ' the code as the vendor list holds it (4 wide)
                                                      export = ReportExport()
                                                      f.btnPrint.PerformClick()
                                                  End Sub)
                      Tool(l.MainMenu01, "Lista de Clientes")
                  End Sub)
        Assert.Equal({Code}, Jobs.Records(Lasernet1.mTempFolder & "T0000CLI", "CODIGO").Select(Function(r) r("CODIGO")).ToArray())
        Assert.Contains("Cliente de Teste", File.ReadAllText(export))
    End Sub

    ' Context menu "Etiqueta de Endereço / Registo" and a double click (NORVALIA_Address) -> CTT: the registration form
    ' with the customer's name and address is printed (T0000LB2, CR_Registo_CTT).
    <Fact>
    Public Sub Address_registration_printed()
        Customer()
        Dim export = ""
        Customers(Sub(l) Run(l, Sub() l.mxPrintAddress.PerformClick(), Sub(f)
                                                                            export = ReportExport()
                                                                            DirectCast(f, NORVALIA_Address).btnCTT.PerformClick()
                                                                        End Sub))
        Assert.Equal({"Cliente de Teste", "Rua da Praia 5"}, Jobs.Records(Lasernet1.mTempFolder & "T0000LB2", "TO_NOME", "TO_MORADA").Single().Values.ToArray())
        Assert.Contains("Cliente de Teste", File.ReadAllText(export))
    End Sub

    ' Actividades -> PCFR90 -> Ficha, a double click: the chosen activity's card with its lines (T0000ACT) is printed
    ' (CR_PCFACT1, selected on its code).
    <Fact>
    Public Sub Activity_card_printed()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "P001", "P_NAME", "PRODUTO UM", "P_VEN1E", 10.0)
        For Each a In {"ACT000000001", "ACT000000002"}
            Jobs.AddRecord(Lasernet1.fPCFEDP, "E_ESTRUCT", a, "E_NAME", "Montagem " & a.Last(), "E_DATE", "2026/01/10")
            Jobs.AddRecord(Lasernet1.fPCFEDI, "I_ESTRUCT", a, "I_NIVEL", "1", "I_PROD1", "P001", "I_QUANT", 2.0)
        Next
        Dim export = ""
        Open(Of PCFR90_Lista_Actividades)("Actividades", Sub(l)
                                                             export = ReportExport()
                                                             l.miPrintFicha.PerformClick()
                                                             DoubleClick(l.Grid4, 1)
                                                         End Sub)
        Assert.Equal({"P001", "2"}, Jobs.Records(Lasernet1.mTempFolder & "T0000ACT", "PRODUTO", "#QUANT").Single().Values.ToArray())
        Dim text = File.ReadAllText(export)
        Assert.Contains("Montagem 1", text)
        Assert.DoesNotContain("Montagem 2", text)
    End Sub

    ' Actividades -> PCFR90 -> Imprime > Lista de Actividades (PCFMAP_Lista_de_Estruturas) -> Imprime: each activity with
    ' its product's name and price (F0000EDP) is printed (CR_PCFN90).
    <Fact>
    Public Sub Activity_list_printed()
        Jobs.AddRecord(Lasernet1.fPCFPRO, "P_PRODUCT", "ACT000000001", "P_NAME", "Montagem")
        Jobs.AddRecord(Lasernet1.fPCFEDP, "E_ESTRUCT", "ACT000000001", "E_NAME", "Montagem", "E_TABELA", 20.0, "E_DATE", "2026/01/10")
        Dim export = ""
        Open(Of PCFR90_Lista_Actividades)("Actividades", Sub(l)
                                                             Answer(Of PCFMAP_Lista_de_Estruturas)(Sub(m) Jobs.Click(m.btnPrint))
                                                             export = ReportExport()
                                                             l.miPrintList.PerformClick()
                                                         End Sub)
        Assert.Equal({"Montagem", "20"}, Jobs.Records(Lasernet1.mTempFolder & "F0000EDP", "NOME", "#TABELA").Single().Values.ToArray())
        Assert.Contains("Montagem", File.ReadAllText(export))
    End Sub

    ' CRM -> Campanhas -> Elimina, a double click and Yes: the campaign and its items are deleted, another stays.
    <Fact>
    Public Sub Campaign_deleted_with_its_items()
        For Each c In {"CA-00001", "CA-00002"}
            Jobs.AddRecord(Lasernet1.fPCFCAM, "C_CAMPANHA", c, "C_CAMP_NM", "Campanha " & c, "C_DATE", "2026/01/0" & c.Last(), "C_STATUS", "A")
            Jobs.AddRecord(Lasernet1.fPCFCAI, "C_CAMPANHA", c, "C_CLIENT", Code)
        Next
        Open(Of NORVALIA_CRM_Lista_Actividades)("CRM", Sub(l)
                                                          Answer(Of NORVALIA_CRM_Lista_Campanhas)(Sub(c)
                                                                                                      Dialogs.Press("Yes")
                                                                                                      c.btnDelete.PerformClick()
                                                                                                      DoubleClick(c.Grid1, 1)
                                                                                                      c.btnReturn.PerformClick()
                                                                                                  End Sub)
                                                          Tool(l.Toolbar1, "Campanhas")
                                                      End Sub)
        Assert.Equal("CA-00002", Jobs.Records(Lasernet1.fPCFCAM, "C_CAMPANHA").Single()("C_CAMPANHA"))
        Assert.Equal("CA-00002", Jobs.Records(Lasernet1.fPCFCAI, "C_CAMPANHA").Single()("C_CAMPANHA"))
    End Sub

    ' Key "CRM" and a double click (the customer's activities) -> Elimina on the chosen row and Yes: that activity
    ' alone is deleted and the list shows the other.
    <Fact>
    Public Sub Customer_activity_deleted()
        Customer()
        For Each n In {"ACT00001", "ACT00002"}
            Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", Code, "K_NUMBER", n, "K_ASSUNTO", "Assunto " & n, "K_ENTRY_DT", "2026/01/10")
        Next
        Dim chosen = "", left = 0
        Customers(Sub(l) Run(l, "CRM", Sub(f)
                                          Dim a = DirectCast(f, NORVALIA_Activities_List)
                                          a.Grid1.ActiveRow = a.Grid1.Rows(1)
                                          chosen = a.Grid1.Rows(1).Cells("Ident").Text
                                          Dialogs.Press("Yes")
                                          a.EliminaToolStripMenuItem.PerformClick()
                                          left = a.Grid1.Rows.Count
                                      End Sub))
        Assert.Equal(1, left)
        Assert.Equal(If(chosen = "ACT00001", "ACT00002", "ACT00001"), Jobs.Records(Lasernet1.fPCFMKT, "K_NUMBER").Single()("K_NUMBER"))
    End Sub

    ' Key "CRM" (the customer's activities) -> Seguinte: the next customer and his activities; Modifica opens his
    ' activity with the times and subject it was saved with.
    <Fact>
    Public Sub Customer_activities_follow_the_next_customer()
        Customer()
        Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", "C09002", "C_NAME", "Outro Cliente", "C_STATUS", "A")
        Jobs.AddRecord(Lasernet1.fPCFTAB, "T_TABELA", "K", "T_CODE", "VIS", "T_DESCR", "Visita")
        Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", Code, "K_NUMBER", "ACT00001", "K_ASSUNTO", "Primeiro", "K_ENTRY_DT", "2026/01/10")
        Jobs.AddRecord(Lasernet1.fPCFMKT, "K_CLIENT", "C09002", "K_NUMBER", "ACT00002", "K_ASSUNTO", "Segundo", "K_ENTRY_DT", "2026/01/10",
                       "K_TYPE_ACT", "VIS", "K_INICIO", "14:00", "K_FIM", "15:30", "K_PLANO", "N", "K_STATUS", "A")
        Dim shown = "", opened = ""
        Customers(Sub(l) Run(l, "CRM", Sub(f)
                                          Dim a = DirectCast(f, NORVALIA_Activities_List)
                                          a.btnNext.PerformClick()
                                          For Each r In a.Grid1.Rows
                                              shown &= r.Cells("Ident").Text
                                          Next
                                          Answer(Of NORVALIA_CRM_Actividade_Tipo1)(Sub(k) opened = String.Join("|", Trim(k.sAssunto.Text), Trim(k.sStart.Text), Trim(k.sEnd.Text), k.sPlano.Checked))
                                          a.ModificaToolStripMenuItem.PerformClick()
                                      End Sub))
        Assert.Equal("ACT00002", shown)
        Assert.Equal("Segundo|14:00|15:30|False", opened)
    End Sub

    ' Pesquisa > Parte do Nome, "Gama" and then "Alfa": each time the list starts at the customer found.
    <Fact>
    Public Sub Part_of_the_name_search_shows_the_customer_found()
        For Each c In {({"C001", "Alfa Lda"}), ({"C002", "Beta Lda"}), ({"C003", "Gama Lda"})}
            Jobs.AddRecord(Lasernet1.fNORVALIA, "C_CLIENT", c(0), "C_NAME", c(1), "C_STATUS", "A")
        Next
        Dim shown As New List(Of String)
        Customers(Sub(l)
                      For Each part In {"Gama", "Alfa"}
                          Answer(Of NORVALIA_Descobre)(Sub(d)
                                                           d.sScan.Text = part
                                                           d.btnOK.PerformClick()
                                                       End Sub)
                          l.mxDescobre.PerformClick()
                          shown.Add(Trim(CStr(l.Grid2.GetData(1, 2))))
                      Next
                  End Sub)
        Assert.Equal({"Gama Lda", "Alfa Lda"}, shown.ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Lasernet1.mFilter = "" ' a screen's filter (PCFR55 leaves "Fam") is not the next test's
        sx_CloseAll()
    End Sub
End Class
