' The jobs of WELNORIA (utilities): the operator logs in through Login6, the navigator (Login6's Timer1) opens each list,
' the list's menus, keys and dialogs do the job, and the tables or files hold the result.
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports WELNORIA

Public Class WelnoriaTests
    Implements IDisposable

    ''' <summary>
    ''' The login form stays open for the whole test: its Timer1 drives the navigator, and Dispose
    ''' stops it.
    ''' </summary>
    Private ReadOnly Login As Login6

    Public Sub New()
        ' pt-PT sets the number and date formats the forms read and write, so Val below gets field
        ' text and not culture-formatted input.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        ' Login6 takes a first command-line argument as the data folder: the test host's own arguments are not one
        For Each app As Object In {WELNORIA.My.MyProject.Application, PCF0N.My.MyProject.Application}
            GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .SetValue(app, New ObjectModel.ReadOnlyCollection(Of String)({}))
        Next
        Login = New Login6
        Login.Show()
        ' Focus moves from sOper to sPass as a user's tab would, so the form's enter and leave
        ' handlers run before the password is typed.
        Login.sOper.Text = "ADM"
        Login.ActiveControl = Login.sOper
        Login.ActiveControl = Login.sPass
        Login.sPass.Text = "1234"
        ' Enter (character 13) typed into the password submits the login.
        Key(Login.sPass, ChrW(13))
        ' The login is done once the hub, FMNU, is visible and Login is hidden; the dialogs seen
        ' explain a timeout.
        Assert.True(Until(Function() Lasernet1.FMNU IsNot Nothing AndAlso Lasernet1.FMNU.Visible AndAlso Not Login.Visible), String.Join("; ", Dialogs.Seen))
    End Sub

    ' Pumps the message loop (Login6's timer, the forms' events) until the condition holds.
    Private Shared Function Until(cond As Func(Of Boolean)) As Boolean
        Dim t = Stopwatch.StartNew()
        ' The wait is capped at 20 seconds; each pump lets Login6's timer tick.
        Do Until cond() OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        ' The condition is checked once more, so a timeout gives False.
        Return cond()
    End Function

    ' A key typed into a control, through its own KeyPress handlers.
    Private Shared Sub Key(c As Control, ch As Char)
        ' OnKeyPress is protected on Control; invoking it on c runs c's overrides and its KeyPress
        ' handlers.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ch)})
    End Sub

    ' The list that the navigator's group opens (through Login6.Timer1).
    Private Function Open(Of T As Form)(group As String, f As Func(Of Form)) As T
        ' The visible form that is not Login: the hub or the list that is open now.
        Dim from = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Visible AndAlso x IsNot Login)
        Until(Function() from.Enabled) ' a list under a dialog that just closed is enabled again by Login6's timer
        ' The navigator's button whose caption is the group name.
        Dialogs.Find(Of Button)(from, Function(b) b.Text = group).PerformClick()
        ' Done when f returns a visible T and the form clicked from is disposed, meaning the new
        ' list has replaced it.
        Assert.True(Until(Function() TypeOf f() Is T AndAlso f().Visible AndAlso from.IsDisposed), String.Join("; ", Dialogs.Seen))
        Return DirectCast(f(), T)
    End Function

    ' Records of a table (path without .DBF), counted as the program opens it.
    Private Shared Function Count(table As String, Optional where As Func(Of Boolean) = Nothing) As Integer
        ' XUSE opens the table in shared mode, the way the program opens its tables.
        XUSE(table, "SHARE")
        sx_GoTop()
        Do Until sx_Eof()
            ' where reads fields of the current record, for example Function()
            ' Trim(sx_GetString("T_OPER")) <> "".
            If where Is Nothing OrElse where() Then Count += 1
            sx_Skip(1)
        Loop
        ' Count starts at 0 as the function's Integer result, so an empty table gives 0.
        sx_Close()
    End Function

    ' A record appended to a table: field, value pairs (a Double goes in with sx_PutDouble, a Date as a date).
    Private Shared Sub Add(table As String, ParamArray fv() As Object)
        ' Appended and filled through the same shared open as Count.
        XUSE(table, "SHARE") : sx_AppendBlank()
        ' fv must hold name and value pairs; an odd count makes fv(i + 1) run past the end.
        For i = 0 To fv.Length - 1 Step 2
            ' Double is tested first; a Date goes through sx_PutDateString, and anything else is
            ' written as text.
            If TypeOf fv(i + 1) Is Double Then
                sx_PutDouble(fv(i), fv(i + 1))
            ElseIf TypeOf fv(i + 1) Is Date Then
                sx_PutDateString(fv(i), fv(i + 1))
            Else
                sx_PutString(fv(i), fv(i + 1))
            End If
        Next
        sx_Commit() : sx_Close()
    End Sub

    ' A field of the first record of a table (whose key, when given, is found by the tag).
    Private Shared Function Field(table As String, name As String, Optional tag As String = Nothing, Optional key As String = Nothing) As String
        XUSE(table, "SHARE")
        ' With a tag, the order is set and the key is seeked; without one, the first record in
        ' natural order is used.
        If tag IsNot Nothing Then sx_SetOrder(sx_TagArea(tag)) : sx_Seek(key) Else sx_GoTop()
        Field = Trim(sx_GetString(name))
        sx_Close()
    End Function

    ' Answers the next dialog: the action on it, which ends with the dialog's own button that closes it.
    Private Shared Sub Answer(Of T As Form)(a As Action(Of T))
        ' The cast fails if another form is the next dialog, and the test fails there.
        Dialogs.Answer(Sub(f) a(DirectCast(f, T)))
    End Sub

    ' The hub on one of its tabs (Util, Cont; Config and User are disabled pages).
    Private Function Hub(Optional tab As String = "Util") As PCFMNU_Menu_de_Utilitarios
        ' FMNU is the hub once the login is done.
        Dim h = DirectCast(Lasernet1.FMNU, PCFMNU_Menu_de_Utilitarios)
        ' Selecting the tab shows its buttons before one is clicked.
        h.UltraTab1.SelectedTab = h.UltraTab1.Tabs(tab)
        Return h
    End Function

    ' Clicks the menu item with this caption in the form's menus (the toolbar manager's tools show as menu items).
    Private Shared Sub Menu(f As Form, caption As String)
        Dim found As ToolStripItem = Nothing
        ' look walks the items and every drop-down level below them; the first item whose caption
        ' matches, with & mnemonics removed, wins.
        Dim look As Action(Of ToolStripItemCollection) = Sub(items)
                                                             ' ToList copies the items, so a change during the
                                                             ' walk does not break the loop.
                                                             For Each i As ToolStripItem In items.Cast(Of ToolStripItem)().ToList()
                                                                 If found Is Nothing AndAlso i.Text.Replace("&", "") = caption Then found = i
                                                                 If TypeOf i Is ToolStripDropDownItem Then look(DirectCast(i, ToolStripDropDownItem).DropDownItems)
                                                             Next
                                                         End Sub
        ' all starts with the form and grows while it is walked: each control adds its children,
        ' which gives every control of the form in breadth-first order.
        Dim all As New List(Of Control)({f})
        For n = 0 To Integer.MaxValue
            ' The loop ends when n catches up with the list's end; Integer.MaxValue only bounds
            ' it.
            If n >= all.Count Then Exit For
            all.AddRange(all(n).Controls.Cast(Of Control)())
        Next
        ' Only the ToolStrips among those controls are searched.
        For Each t In all.OfType(Of ToolStrip)()
            look(t.Items)
        Next
        ' With no match, found is Nothing and the call throws, which fails the test.
        found.PerformClick()
    End Sub

    ' The choice with this caption of an option set, as the user sees it: inside the set's area.
    Private Shared Function Choice(o As Control, caption As String) As RadioButton
        ' The first radio button placed directly in o with this caption; if there is none, First
        ' throws.
        Dim rb = o.Controls.OfType(Of RadioButton)().First(Function(x) x.Text = caption)
        ' A choice drawn outside its set's client area fails with a message naming both.
        Assert.True(o.ClientRectangle.Contains(rb.Bounds), caption & " is outside " & o.Name)
        Return rb
    End Function

    <Fact>
    Public Sub Navigator_opens_the_operators_and_a_delete_removes_one()
        ' An operator, ZZZ, added beside ADM, to be deleted.
        XUSE(fPCFOPE, "SHARE") : sx_AppendBlank() : sx_PutString("O_OPER", "ZZZ") : sx_PutString("O_NAME", "Apagar") : sx_Commit() : sx_Close()
        Dim ope = Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
        ' Three rows: a heading row and the two operators.
        Assert.Equal(3, ope.Grid1.Rows.Count)
        ' E is typed first; then the row holding ZZZ in column 2 is picked from the two data rows.
        Key(ope.Grid1, "E"c)
        ope.Grid1.Row = Enumerable.Range(1, 2).First(Function(r) Trim(ope.Grid1.GetData(r, 2)) = "ZZZ")
        ' Yes is given ahead for the confirmation that the Enter brings.
        Dialogs.Press("Yes")
        Key(ope.Grid1, ChrW(13))
        ' One record is left, ADM, and the grid drops to two rows.
        Assert.Equal(1, Count(fPCFOPE))
        Assert.Equal(2, ope.Grid1.Rows.Count)
    End Sub

    <Fact>
    Public Sub Operators_add_a_standard_operator_and_Modifica_shows_it()
        Dim ope = Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
        Answer(Of PCFOPE_New)(Sub(f)
                                  f.sOper.Text = "NOV" : f.sName.Text = "Novo Operador" : f.sPass.Text = "9999" : f.sDept.Text = "VEN" : f.sExt.Text = "214"
                                  f.sWELNORIA2.Checked = True : f.sPCF0M1.Checked = True
                                  ' The option is picked through Choice, which also checks that it
                                  ' lies inside sAuth1.
                                  Choice(f.sAuth1, "Só leitura").PerformClick()
                                  f.btnSave.PerformClick()
                                  f.btnReturn.PerformClick()
                              End Sub)
        ' The menu item opens PCFOPE_New, which the handler above fills and saves.
        ope.OperadorStandardToolStripMenuItem.PerformClick()
        ' The new operator is seeked as "NOV " on the PCFOPE tag.
        Assert.Equal("Novo Operador", Field(fPCFOPE, "O_NAME", "PCFOPE", "NOV "))
        ' the list again: the navigator away and back (the list shows the new operator), then Modifica on it
        Open(Of PCFLOG_Lista)("Actividades", Function() Lasernet1.FLOG)
        ope = Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
        ope.ModificaToolStripMenuItem.PerformClick()
        ' Rows 1 to Count − 1, the data rows, are searched for NOV in column 2.
        ope.Grid1.Row = Enumerable.Range(1, ope.Grid1.Rows.Count - 1).First(Function(r) Trim(ope.Grid1.GetData(r, 2)) = "NOV")
        Dim shown = ""
        Answer(Of PCFOPE_Modify)(Sub(f)
                                     ' The dialog's settings are read back joined by "|"; the
                                     ' expected "VEN|214|False|True|True|False|True" is exactly
                                     ' what the New dialog set.
                                     shown = String.Join("|", Trim(f.sDept.Text), Trim(f.sExt.Text), f.sWELNORIA1.Checked, f.sWELNORIA2.Checked, f.sPCF0M1.Checked, f.sPCF0M2.Checked,
                                                         Choice(f.sAuth1, "Só leitura").Checked)
                                     f.btnReturn.PerformClick()
                                 End Sub)
        ' Enter on the picked row opens the Modify dialog.
        Key(ope.Grid1, ChrW(13))
        Assert.Equal("VEN|214|False|True|True|False|True", shown)
        ' The navigator still opens another list after the job.
        Open(Of PCFLOG_Lista)("Actividades", Function() Lasernet1.FLOG)
    End Sub

    <Fact>
    Public Sub Log_purge_deletes_the_entries_before_the_date()
        ' VB date literals are month first, so this old entry is dated 2 January 2020.
        Add(fPCFLOG, "H_DATE", #1/2/2020#, "H_OPER", "ADM", "H_ACTION", "Velho")
        Add(fPCFLOG, "H_DATE", Today, "H_OPER", "ADM", "H_ACTION", "Novo")
        Dim log = Open(Of PCFLOG_Lista)("Actividades", Function() Lasernet1.FLOG)
        Answer(Of PCFLOG_Limpa)(Sub(f) f.btnClean.PerformClick())
        log.LimpaFicheiroToolStripMenuItem.PerformClick()
        ' One entry is deleted, and today's "Novo" entry stays.
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("1 registos eliminados"))
        Assert.Equal(1, Count(fPCFLOG))
        Assert.Equal("Novo", Field(fPCFLOG, "H_ACTION"))
        Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
    End Sub

    <Fact>
    Public Sub Log_print_writes_the_report_table()
        Add(fPCFLOG, "H_DATE", Today, "H_OPER", "ADM", "H_SYST", "WIN", "H_ACTION", "Entrou")
        Dim log = Open(Of PCFLOG_Lista)("Actividades", Function() Lasernet1.FLOG)
        Answer(Of PCFLOG_Print)(Sub(f)
                                    f.btnPrint.PerformClick()
                                    f.btnReturn.PerformClick()
                                End Sub)
        log.ImprimeListaDeActividadesToolStripMenuItem.PerformClick()
        ' The report table T0000LOG in the temp folder holds the entry's action in ACCAO.
        Assert.Equal("Entrou", Field(mTempFolder & "T0000LOG", "ACCAO"))
        Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
    End Sub

    Private Function Inventory() As PCFIVL_Lista
        ' P1 has a stock of 5 at an average cost of 2.5; P2 has no stock.
        Add(fPCFPRO, "P_PRODUCT", "P1", "P_NAME", "Parafuso", "P_STK_INI", 5.0, "P_EPMC", 2.5)
        Add(fPCFPRO, "P_PRODUCT", "P2", "P_NAME", "Porca", "P_STK_INI", 0.0, "P_EPMC", 1.0)
        Return Open(Of PCFIVL_Lista)("Inventários", Function() Lasernet1.FIVL)
    End Function

    <Fact>
    Public Sub Inventory_generate_takes_the_products_with_stock()
        Dim inv = Inventory()
        Answer(Of PCFINV_Gera_Inventário)(Sub(f) f.btnGera.PerformClick())
        inv.GeraInventárioToolStripMenuItem.PerformClick()
        ' Only P1, which has stock, is taken, and its unit value comes from P_EPMC 2.5.
        Assert.Equal(1, Count(fPCFINV))
        Assert.Equal("P1", Field(fPCFINV, "I_PRODUCT"))
        ' VB's Val reads the field text with a period as the decimal point, whatever the culture.
        Assert.Equal(2.5, Val(Field(fPCFINV, "I_UNIT")))
        Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
    End Sub

    <Fact>
    Public Sub Inventory_find_recalc_and_clear()
        Dim inv = Inventory()
        ' Three items valued at 9 each; A1 and Z9 have no product record.
        For Each p In {"A1", "P1", "Z9"}
            Add(fPCFINV, "I_PRODUCT", p, "I_UNIT", 9.0)
        Next
        Answer(Of PCFINV_Find)(Sub(f)
                                   f.sChave.Text = "P1"
                                   f.btnOK.PerformClick()
                               End Sub)
        inv.miFindProduto.PerformClick()
        ' The find brings P1 to row 1 of the grid.
        Assert.Equal("P1", Trim(inv.Grid1.GetData(1, 1)))
        ' Yes is given ahead for the recalculation's question.
        Dialogs.Press("Yes")
        inv.RecalculaPMCsToolStripMenuItem.PerformClick()
        ' P1 takes its product's 2.5, and A1, which has no product, gets 0.
        Assert.Equal(2.5, Val(Field(fPCFINV, "I_UNIT", "PCFINV1", "P1")))
        Assert.Equal(0.0, Val(Field(fPCFINV, "I_UNIT", "PCFINV1", "A1")))
        Dialogs.Press("Yes")
        inv.ApagaItensDoInventárioToolStripMenuItem.PerformClick()
        ' Clearing empties the table.
        Assert.Equal(0, Count(fPCFINV))
        Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
    End Sub

    <Fact>
    Public Sub Hub_semaphores_clean_up()
        ' A lock and an operator tied to terminal T9, both cleared by the cleanup.
        Add(fPCFLOK, "L_TYPE", "F", "L_DOCUM", "FAT00001")
        Add(fPCFOPE, "O_OPER", "OUT", "O_TERMID", "T9")
        Dialogs.Press("Yes")
        Hub().btnSemaforos.PerformClick()
        Assert.Equal(0, Count(fPCFLOK))
        Assert.Equal("", Field(fPCFOPE, "O_TERMID", "PCFOPE", "OUT "))
    End Sub

    <Fact>
    Public Sub Hub_semaphores_release_every_other_terminal()
        ' Two terminals held by other operators.
        Add(fPCFTER, "T_TERMID", "T8", "T_OPER", "OUT")
        Add(fPCFTER, "T_TERMID", "T9", "T_OPER", "OUT2")
        Dialogs.Press("Yes")
        Hub().btnSemaforos.PerformClick()
        ' No terminal keeps an operator.
        Assert.Equal(0, Count(fPCFTER, Function() Trim(sx_GetString("T_OPER")) <> ""))
    End Sub

    <Fact>
    Public Sub Hub_price_adjustment()
        Add(fPCFPRO, "P_PRODUCT", "P1", "P_VEN1E", 10.0)
        Answer(Of PCFPRC_Ajusta_Preços)(Sub(f)
                                             ' With a variation of 10, P_VEN1E 10 becomes P_VEN2E
                                             ' 10 × 1.10 = 11.
                                             f.sO1.Checked = True : f.sD2.Checked = True : f.sVar.Text = "10"
                                             f.btnAjusta.PerformClick()
                                             f.btnReturn.PerformClick()
                                         End Sub)
        Dialogs.Press("Yes")
        Hub().btnAjusta.PerformClick()
        Assert.Equal(11.0, Val(Field(fPCFPRO, "P_VEN2E")))
        Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
    End Sub

    <Fact>
    Public Sub Hub_opens_the_SAFT_export()
        ' PCF0N's form is closed through its Exit as soon as it shows.
        Answer(Of PCF0N.PCFN01_Main_Ver4)(Sub(f) f.btnExit.PerformClick())
        Hub().btnSAFT4.PerformClick()
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("SAF-T"))
        Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
    End Sub

    <Fact>
    Public Sub Inventory_modify_an_item()
        Dim inv = Inventory()
        ' One item, P1, with a quantity of 1.
        Add(fPCFINV, "I_PRODUCT", "P1", "I_QUANT", 1.0, "I_DATE", Today)
        ' Product order first; then Modifica, row 1 and Enter open the dialog.
        inv.miSeqProduto.PerformClick()
        inv.ModificaToolStripMenuItem.PerformClick()
        inv.Grid1.Row = 1
        Answer(Of PCFINV_Modify)(Sub(f)
                                     f.sQuant.Text = "7"
                                     f.btnSave.PerformClick()
                                     f.btnCancel.PerformClick()
                                 End Sub)
        Key(inv.Grid1, ChrW(13))
        ' The saved quantity of 7 is in the table.
        Assert.Equal(7.0, Val(Field(fPCFINV, "I_QUANT")))
    End Sub

    <Fact>
    Public Sub Inventory_add_item_saves_the_row_picked_once()
        Dim inv = Inventory()
        Answer(Of PCFINV_Add_Item)(Sub(f)
                                       ' a prefix that lists both products; the second row is picked
                                       f.sProd.Text = "P"
                                       ' Rows(1) is the second of the two products listed, P2, and
                                       ' the double click picks it.
                                       f.Grid1.ActiveRow = f.Grid1.Rows(1)
                                       GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Grid1, {EventArgs.Empty})
                                       f.btnSave.PerformClick()
                                       ' Save again with nothing picked: "Nada para fazer Save"
                                       f.btnSave.PerformClick()
                                       f.btnCancel.PerformClick()
                                   End Sub)
        inv.AdicionaToolStripMenuItem.PerformClick()
        ' One item is saved: the second Save found nothing picked.
        Assert.Equal(1, Count(fPCFINV))
        Assert.Equal("P2", Field(fPCFINV, "I_PRODUCT"))
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("Nada para fazer Save"))
    End Sub

    <Fact>
    Public Sub Inventory_delete_removes_only_the_row_picked_while_armed()
        ' The items are added before the list opens, so the list shows them.
        For Each p In {"A1", "B1", "C1"}
            Add(fPCFINV, "I_PRODUCT", p)
        Next
        Dim inv = Inventory()
        ' Elimina arms the grid, and Enter on row 1 deletes that row.
        inv.EliminaToolStripMenuItem.PerformClick()
        inv.Grid1.Row = 1
        Key(inv.Grid1, ChrW(13))
        ' the grid is no longer armed: Enter on another row deletes nothing
        inv.Grid1.Row = 2
        Key(inv.Grid1, ChrW(13))
        ' Deleted records are hidden only for this count and shown again straight after, so later
        ' counts are not affected.
        sx_SetDeleted(True)
        Dim left = Count(fPCFINV)
        sx_SetDeleted(False)
        ' Two of the three items are left.
        Assert.Equal(2, left)
    End Sub

    <Fact>
    Public Sub Inventory_print_writes_the_report_table()
        Dim inv = Inventory()
        Add(fPCFINV, "I_PRODUCT", "P1", "I_NAME", "Parafuso", "I_QUANT", 4.0, "I_UNIT", 2.0)
        Answer(Of PCFUTL_Inventario)(Sub(f) f.btnPrint.PerformClick())
        inv.ImprimeToolStripMenuItem.PerformClick()
        ' One report line for the one item.
        Assert.Equal(1, Count(mTempFolder & "T0000IV1"))
    End Sub

    <Fact>
    Public Sub Inventory_products_for_the_psion()
        Dim inv = Inventory()
        Answer(Of PCFINV_Cria_PSIPRO)(Sub(f)
                                         ' Both options are turned off before generating.
                                         f.sRefs.Checked = False : f.sZeros.Checked = False
                                         f.miGera.PerformClick()
                                         f.btnReturn.PerformClick()
                                     End Sub)
        inv.ProdutosParaPsionToolStripMenuItem.PerformClick()
        ' Both products are written to PSIPRO.
        Assert.Equal(2, Count(fPSIPRO))
    End Sub

    <Fact>
    Public Sub Psion_transfers_stop_at_the_handheld_not_connected()
        ' no handheld is attached: each transfer, both ways, stops at the connection and says so
        Dim inv = Inventory()
        Answer(Of PCFINV_Cria_PSIPRO)(Sub(f)
                                         f.miTransfInv.PerformClick()
                                         f.btnReturn.PerformClick()
                                     End Sub)
        inv.ProdutosParaPsionToolStripMenuItem.PerformClick()
        Answer(Of PCFINV_Integra_Inventário)(Sub(f)
                                                 f.btnImport.PerformClick()
                                                 f.btnReturn.PerformClick()
                                             End Sub)
        inv.IntegraStocksToolStripMenuItem.PerformClick()
        ' Three such messages across the two dialogs.
        Assert.Equal(3, Dialogs.Seen.Where(Function(d) d.Contains("Psion Desconectado não pode transferir")).Count())
    End Sub

    <Fact>
    Public Sub Inventory_integrates_the_psion_counts()
        Dim inv = Inventory()
        ' A handheld count of 12 for P2.
        Add(fPSIINV, "I_PRODUCT", "P2", "I_NAME", "Porca", "I_BARRAS", "560123", "I_QUANT", 12.0)
        Answer(Of PCFINV_Integra_Inventário)(Sub(f) f.btnIntegra.PerformClick())
        Dialogs.Press("Yes")
        inv.IntegraStocksToolStripMenuItem.PerformClick()
        ' The handheld count becomes P2's quantity.
        Assert.Equal(12.0, Val(Field(fPCFINV, "I_QUANT", "PCFINV1", "P2")))
    End Sub

    <Fact>
    Public Sub Inventory_integrates_the_psion_file_chosen_in_the_dialog()
        ' a PSIINV.DBF in another folder, chosen with "..."; the default PSIINV stays empty
        Dim other = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "Psion")
        Directory.CreateDirectory(other)
        ' The default PSIINV.DBF is copied for its structure, and the record is added only to the
        ' copy.
        File.Copy(fPSIINV & ".DBF", Path.Combine(other, "PSIINV.DBF"))
        Add(Path.Combine(other, "PSIINV"), "I_PRODUCT", "P1", "I_NAME", "Parafuso", "I_QUANT", 4.0)
        Dim inv = Inventory()
        Answer(Of PCFINV_Integra_Inventário)(Sub(f)
                                                 ' The file dialog's handler is set before "..."
                                                 ' opens it: the file name is typed into its combo
                                                 ' box, then Open is clicked.
                                                 Dialogs.Answer(Sub(d)
                                                                    Dialogs.Find(Of ComboBox)(d, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Path.Combine(other, "PSIINV.DBF")
                                                                    Dialogs.Find(Of Button)(d, Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                                                End Sub)
                                                 f.btnFileDialog.PerformClick()
                                                 ' Yes is given ahead for Integra's question.
                                                 Dialogs.Press("Yes")
                                                 f.btnIntegra.PerformClick()
                                             End Sub)
        inv.IntegraStocksToolStripMenuItem.PerformClick()
        ' The quantity of 4 comes from the chosen file.
        Assert.Equal(4.0, Val(Field(fPCFINV, "I_QUANT", "PCFINV1", "P1")))
    End Sub

    <Fact>
    Public Sub Operators_modify_and_profile()
        Dim ope = Open(Of PCFOPE_Lista)("Operadores", Function() Lasernet1.FOPE)
        ope.ModificaToolStripMenuItem.PerformClick()
        ' Row 1 is ADM.
        ope.Grid1.Row = 1
        Answer(Of PCFOPE_Modify)(Sub(f)
                                     f.sName.Text = "Administrador Geral"
                                     f.btnSave.PerformClick()
                                     f.btnReturn.PerformClick()
                                 End Sub)
        Key(ope.Grid1, ChrW(13))
        ' ADM is the first record.
        Assert.Equal("Administrador Geral", Field(fPCFOPE, "O_NAME"))
        Answer(Of PCFOPE_Profile)(Sub(f)
                                      f.sEmailAddr.Text = "adm@example.com"
                                      f.btnChange.PerformClick()
                                  End Sub)
        ' The profile is reached through the toolbar's menu item.
        Menu(ope, "O Meu Perfíl")
        ' The profile's address is saved in O_ML_ADDR.
        Assert.Equal("adm@example.com", Field(fPCFOPE, "O_ML_ADDR"))
    End Sub

    <Fact>
    Public Sub Hub_reindex_asks_then_rebuilds_the_indexes()
        ' the products' index file is lost; the indexer that the hub starts (the start's e:\xpcf\pcfcdx.exe) makes it anew
        Add(fPCFPRO, "P_PRODUCT", "P1", "P_NAME", "Parafuso", "P_BARRAS", "5601234567890")
        ' Deleting the CDX drops every index of PCFPRO.
        File.Delete(fPCFPRO & ".CDX")
        Dialogs.Press("Yes")
        Hub().btnIndex.PerformClick()
        Assert.Contains(Dialogs.Seen, Function(d) d.Contains("Reindexa a Base de Dados?"))
        ' The indexer runs on its own, so the test polls until a barcode seek on tag PCFPRO5 finds
        ' P1.
        Assert.True(Until(Function() Field(fPCFPRO, "P_NAME", "PCFPRO5", "5601234567890") = "Parafuso"))
    End Sub

    <Fact>
    Public Sub Hub_pdf_to_excel()
        ' a one-page PDF with one line of text, written by hand (objects, then the cross-reference of their offsets)
        Dim text = "BT /F1 12 Tf 72 712 Td (P1 Parafuso 2,50) Tj ET"
        ' Five objects: the catalog, the page tree, the page, the content stream and the font.
        ' Length is the stream text's character count, which equals its bytes in ASCII.
        Dim objs = {"<</Type/Catalog/Pages 2 0 R>>", "<</Type/Pages/Kids[3 0 R]/Count 1>>",
                    "<</Type/Page/Parent 2 0 R/MediaBox[0 0 612 792]/Contents 4 0 R/Resources<</Font<</F1 5 0 R>>>>>>",
                    "<</Length " & text.Length & ">>stream" & vbLf & text & vbLf & "endstream", "<</Type/Font/Subtype/Type1/BaseFont/Helvetica>>"}
        Dim pdf As New Text.StringBuilder("%PDF-1.4" & vbLf), offs As New List(Of Integer)
        For i = 0 To objs.Length - 1
            ' Each offset is taken before its object is appended; pdf.Length counts characters,
            ' which equal bytes because the text is ASCII.
            offs.Add(pdf.Length) : pdf.Append(i + 1 & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
        Next
        ' The cross-reference starts here, and startxref must point at it.
        Dim xref = pdf.Length
        ' "0 6" means entry 0, the head of the free list, followed by the five objects.
        pdf.Append("xref" & vbLf & "0 6" & vbLf & "0000000000 65535 f " & vbLf)
        For Each o In offs
            ' Each entry has ten digits, generation 00000 and n, making 20 bytes with its line
            ' feed.
            pdf.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        ' Size 6 counts the five objects plus entry 0.
        pdf.Append("trailer<</Size 6/Root 1 0 R>>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        File.WriteAllText(mTempFolder & "Pcf258.pdf", pdf.ToString())
        Dialogs.Press("Yes")
        ' the spreadsheet is then opened with its program: handed to the desktop's opener (xdg-open)
        Hub().btnPdfToExcel.PerformClick()
        ' The Excel file sits beside the PDF under the same name.
        Assert.True(File.Exists(mTempFolder & "Pcf258.xlsx"))
    End Sub

    <Fact>
    Public Sub Hub_supplier_price_list_from_Excel()
        ' a four-column sheet has no units, English name or discount class columns: the product keeps its own
        Add(fPCFPRO, "P_PRODUCT", "P1", "P_NAME", "Parafuso", "P_REF_GEN", "GEN-P1", "P_VEN1E", 1.0, "P_UNIT", "UN", "P_NAME_ENG", "Screw", "P_DESCT_CD", "A")
        Dim xlsx = Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "Tabela.xlsx")
        ' NPOI builds the workbook that is written as .xlsx below.
        Dim wb As New NPOI.XSSF.UserModel.XSSFWorkbook, sh = wb.CreateSheet("Folha1")
        For r = 0 To 1
            Dim row = sh.CreateRow(r)
            ' Row 0 holds the headings; row 1 holds reference GEN-P1, product P1, price 3.25 and
            ' name Parafuso Inox.
            row.CreateCell(0).SetCellValue(If(r = 0, "Ref", "GEN-P1")) : row.CreateCell(1).SetCellValue(If(r = 0, "Produto", "P1"))
            If r = 0 Then row.CreateCell(2).SetCellValue("Preco") Else row.CreateCell(2).SetCellValue(3.25)
            row.CreateCell(3).SetCellValue(If(r = 0, "Nome", "Parafuso Inox"))
        Next
        Using fs = File.Create(xlsx)
            wb.Write(fs)
        End Using
        Answer(Of PCFACP_Actualiza_Produtos_Excel)(Sub(f)
                                                        ' the file dialog: the file name typed, then Open; products found by their generic reference
                                                        Dialogs.Answer(Sub(d)
                                                                           Dialogs.Find(Of ComboBox)(d, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = xlsx
                                                                           Dialogs.Find(Of Button)(d, Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                                                       End Sub)
                                                        f.btnFileDialog.PerformClick()
                                                        ' Products are matched by their generic reference.
                                                        f.RefGen.Checked = True
                                                        Dialogs.Press("Yes")
                                                        f.btnActualiza.PerformClick()
                                                        f.btnReturn.PerformClick()
                                                    End Sub)
        Hub().miImportaExcel.PerformClick()
        ' The price and the name are replaced from the sheet.
        Assert.Equal(3.25, Val(Field(fPCFPRO, "P_VEN1E")))
        Assert.Equal("Parafuso Inox", Field(fPCFPRO, "P_NAME"))
        ' Fields with no column in the sheet keep their values.
        Assert.Equal("UN|Screw|A", Field(fPCFPRO, "P_UNIT") & "|" & Field(fPCFPRO, "P_NAME_ENG") & "|" & Field(fPCFPRO, "P_DESCT_CD"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped first, so the navigator opens nothing while the forms are disposed.
        Login.Timer1.Enabled = False
        ' Every open form except Login; ToList copies the collection before disposing changes it.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot Login).ToList()
            f.Dispose()
        Next
        ' Closes any table left open by a test that stopped partway.
        sx_CloseAll()
    End Sub
End Class
