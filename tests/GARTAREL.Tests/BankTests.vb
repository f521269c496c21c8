' Bank jobs of GARTAREL from its start: Bancos -> the bank's card on the start panel -> menu items of the
' movements grid; the tables (PCFCBA movements), the prints' temp tables and report exports after.
Imports GARTAREL

Public Class BankTests
    Implements IDisposable

    ' Adiciona uma Nova Entrada (panel, Salva) and Transferência (PCFS20) on bank B1: one movement, and the
    ' transfer's pair T on B1 and Z on B2.
    <Fact>
    Public Sub Bank_movement_and_transfer()
        Dim l = OpenBank()
        l.miAdd.PerformClick()
        Assert.True(l.NicePanel1.Visible)
        l.sPayee.Text = "F001" : l.sCheque1.Text = "CH001" : l.sDescr.Text = "PAGAMENTO" : l.sValor.Text = "100"
        Dialogs.Press("OK")
        Jobs.Click(l.btnSave)
        Jobs.Answer(Of PCFS20_Transferencia)(Sub(f)
                                                 f.sValor.Text = "50" : f.sCheque1.Text = "TR001" : f.sDescr.Text = "TRANSFERENCIA"
                                                 f.sBank.EditText = "B2"
                                                 Jobs.Click(f.btnSave)
                                             End Sub)
        l.miTransfer.PerformClick()
        Dim rows = Jobs.Records(Lasernet1.fPCFCBA, "C_BANK", "C_TYPE", "C_CHEQUE", "#C_AMOUNT").Select(Function(r) String.Join("/", r.Values)).ToList()
        Assert.Equal({"B1//CH001/100", "B1/T/TR001/50", "B2/Z/TR001/50"}, rows.ToArray())
        Assert.Contains("Entrada adicionada ao ficheiro", String.Join("; ", Dialogs.Seen))
    End Sub

    ' Adiciona uma Nova Entrada, a cheque number, Salva with Valor as the panel opens: refused with the form's own
    ' message, nothing written, the list still up.
    <Fact>
    Public Sub Bank_movement_without_value_refused()
        Dim l = OpenBank()
        l.miAdd.PerformClick()
        l.sCheque1.Text = "CH001"
        Dialogs.Press("OK")
        Jobs.Click(l.btnSave)
        Assert.Contains("Valor não pode ser igual a zero", String.Join("; ", Dialogs.Seen))
        Assert.Empty(Rows(Lasernet1.fPCFCBA, "C_CHEQUE"))
        Assert.True(l.Visible AndAlso l.NicePanel1.Visible)
    End Sub

    ' Bancos with banks B1 and B2 and these movements of B1 (cheque, type, amount, days before today, reconciliation
    ' number or ""), the navigator's group Bancos on the first list, then a click on B1's name on the start panel: its
    ' movements grid (temp T0000BAN).
    Private Shared Function OpenBank(ParamArray movs()() As Object) As PCFS80_Lista_Transacções
        Jobs.OpenList(Of PCF180_Lista)("")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B1", "B_NAME", "BANCO UM", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B2", "B_NAME", "BANCO DOIS", "B_ACCT_TP", "1")
        For Each m In movs
            Dim d = Format(Today.AddDays(-CInt(m(3))), "yyyy/MM/dd")
            Jobs.AddRecord(Lasernet1.fPCFCBA, "C_BANK", "B1", "C_CHEQUE", m(0), "C_TYPE", m(1), "C_AMOUNT", CDbl(m(2)), "C_ENTRY_DT", d, "C_PAY_DT", d,
                           "C_STATUS", If(CStr(m(4)) = "", "0", "1"), "C_EXTRATO", m(4), "C_EXTR_DT", Format(Today, "yyyy/MM/dd"))
        Next
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = "Bancos").PerformClick()
        Assert.True(Jobs.Until(Function() TypeOf Lasernet1.FS80 Is PCFS80_Lista_Transacções AndAlso Lasernet1.FS80.Visible), String.Join("; ", Dialogs.Seen))
        Dim l = DirectCast(Lasernet1.FS80, PCFS80_Lista_Transacções)
        Jobs.Click(Dialogs.Find(Of Control)(l, Function(c) c.Name.StartsWith("BkNm") AndAlso c.Text.Contains("BANCO UM")))
        Return l
    End Function

    Private Shared Function Rows(table As String, ParamArray fields() As String) As String()
        Return Jobs.Records(table, fields).Select(Function(r) String.Join("/", r.Values)).ToArray()
    End Function

    ' Fecha Conta, Nova Conta on the start panel -> PCFS10 (code, name, account type, opening balance) -> Salva: the new
    ' PCFBAN record with what was typed; a first Nova Conta under the existing code B1 is refused.
    <Fact>
    Public Sub Bank_new_account()
        Dim l = OpenBank()
        Jobs.Click(l.miClose)
        Jobs.Answer(Of PCFS10_Ficha_Banco)(Sub(f)
                                               f.sCode.Text = "B1" : f.sName.Text = "BANCO REPETIDO" : f.sAcctTp.EditText = "1"
                                               Dialogs.Press("OK")
                                               Jobs.Click(f.btnSave)
                                           End Sub)
        Jobs.Click(l.btnAdd1)
        Assert.Contains("Código de Banco já existe", String.Join("; ", Dialogs.Seen))
        Jobs.Answer(Of PCFS10_Ficha_Banco)(Sub(f)
                                               f.sCode.Text = "B3" : f.sName.Text = "BANCO TRES" : f.sAcctTp.EditText = "1"
                                               f.sBalInit.Text = "500" : f.sBalDt.Text = Today.ToShortDateString()
                                               Jobs.Click(f.btnSave)
                                           End Sub)
        Jobs.Click(l.btnAdd1)
        Assert.Equal({"B1/BANCO UM/0", "B2/BANCO DOIS/0", "B3/BANCO TRES/500"}, Rows(Lasernet1.fPCFBAN, "B_CODE", "B_NAME", "#B_BAL_INIT"))
    End Sub

    ' Bancos with an account whose type was never stored (B_ACCT_TP blank) beside B1 and B2: the start panel lists all
    ' three, the untyped one taken as type "1".
    <Fact>
    Public Sub Bank_account_without_type_listed()
        Jobs.OpenList(Of PCF180_Lista)("")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B1", "B_NAME", "BANCO UM", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B2", "B_NAME", "BANCO DOIS", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B3", "B_NAME", "CAIXA")
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = "Bancos").PerformClick()
        Assert.True(Jobs.Until(Function() TypeOf Lasernet1.FS80 Is PCFS80_Lista_Transacções AndAlso Lasernet1.FS80.Visible), String.Join("; ", Dialogs.Seen))
        Dim l = DirectCast(Lasernet1.FS80, PCFS80_Lista_Transacções)
        Assert.Equal({"BANCO DOIS", "BANCO UM", "CAIXA"}, {l.BkNm1.Text, l.BkNm2.Text, l.BkNm3.Text})
    End Sub

    ' A deposit (D), a letra deposit (L) and a cash withdrawal ($) on B1: Sumário shows the withdrawal as a debit and
    ' the balance 600; Fecha Conta, Recalcula Saldos on the start panel: B1's current balance is 600 too.
    <Fact>
    Public Sub Bank_summary_and_balances_recalculated()
        Dim l = OpenBank({"CH001", "D", 500, 2, ""}, {"CH002", "L", 300, 1, ""}, {"CH003", "$", 200, 0, ""})
        Dim shown As String = Nothing
        Jobs.Answer(Of PCFS30_Sumario)(Sub(f)
                                           shown = f.sTotDeb.Text & "/" & f.sSaldo.Text
                                           Jobs.Click(f.btnReturn)
                                       End Sub)
        l.miSumario.PerformClick()
        Assert.Equal("200,00/600,00", shown)
        Jobs.Click(l.miClose)
        Dialogs.Press("OK")
        Jobs.Click(l.btnRecalcUltraButton1)
        Assert.Contains("Recalculo de Bancos completo", String.Join("; ", Dialogs.Seen))
        Assert.Equal({"B1/600", "B2/0"}, Rows(Lasernet1.fPCFBAN, "B_CODE", "#B_BAL_ACT"))
    End Sub

    ' Modifica uma Entrada, a double click on the movement, a new amount in the panel, Salva: PCFCBA's record changed.
    <Fact>
    Public Sub Bank_movement_modified()
        Dim l = OpenBank({"CH001", "C", 100, 1, ""})
        l.miModify.PerformClick()
        l.Grid1.Row = 2
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(l.NicePanel1.Visible)
        Assert.Equal("CH001", Trim(l.sCheque1.Text))
        l.sValor.Text = "150" : l.sDescr.Text = "CORRIGIDO"
        Jobs.Click(l.btnSave)
        Assert.Equal({"CH001/C/CORRIGIDO/150"}, Rows(Lasernet1.fPCFCBA, "C_CHEQUE", "C_TYPE", "C_DESCR", "#C_AMOUNT"))
    End Sub

    ' Adiciona uma Nova Entrada (panel, Salva, Retorna), then Modifica on that new movement, a new amount, Salva: the
    ' movement added is the PCFCBA record changed.
    <Fact>
    Public Sub Bank_movement_added_then_modified()
        Dim l = OpenBank()
        l.miAdd.PerformClick()
        l.sCheque1.Text = "CH001" : l.sDescr.Text = "PAGAMENTO" : l.sValor.Text = "100"
        Dialogs.Press("OK")
        Jobs.Click(l.btnSave)
        Jobs.Click(l.btnReturn)
        l.miModify.PerformClick()
        l.Grid1.Row = 2
        Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("CH001", Trim(l.sCheque1.Text))
        l.sValor.Text = "150"
        Jobs.Click(l.btnSave)
        Assert.Equal({"CH001/150"}, Rows(Lasernet1.fPCFCBA, "C_CHEQUE", "#C_AMOUNT"))
    End Sub

    ' A movement's date changed in the grid as the user does it: a click on its Data cell and a key there bring up the
    ' grid's calendar on the cell, the day typed into it (Right to its day, 20), a click on the next cell: PCFCBA has it.
    <Fact>
    Public Sub Bank_movement_date_edited_in_the_grid()
        Dim l = OpenBank({"CH001", "C", 100, (Today - #1/15/2024#).Days, ""})
        Dim cell = l.Grid1.GetCellDisplayRectangle(2, 1, False), y = cell.Y + cell.Height \ 2
        SalesStart.ClickAndType(l.Grid1, "2", New Drawing.Point(cell.X + 10, y))
        Assert.True(l.sCalendar.Visible)
        SalesStart.Key(l.sCalendar, Keys.Right) : SalesStart.Key(l.sCalendar, Keys.D2, "2"c) : SalesStart.Key(l.sCalendar, Keys.D0, "0"c)
        SalesStart.ClickAndType(l.Grid1, "", New Drawing.Point(cell.Right + 10, y))
        Assert.False(l.sCalendar.Visible)
        Assert.Equal({"20240120"}, Rows(Lasernet1.fPCFCBA, "C_ENTRY_DT"))
    End Sub

    ' Pesquisa > Cheque, a number in the search panel, Pesquisa: the movements grid starts at that cheque.
    <Fact>
    Public Sub Bank_movement_found()
        Dim l = OpenBank({"CH001", "C", 100, 2, ""}, {"CH002", "D", 250, 1, ""}, {"CH003", "C", 70, 0, ""})
        l.miFindCheque.PerformClick()
        Assert.True(l.NicePanel2.Visible)
        l.sChequeFind.Text = "CH002"
        Jobs.Click(l.btnSearch2)
        Assert.Equal("CH002", Trim(l.Grid1.GetData(1, 5)))
    End Sub

    ' Reconciliação > Executa Reconciliação -> PCFS40: the unreconciled movements; the first ticked, a number, Salva:
    ' that movement reconciled under the number in PCFCBA, the other left open.
    <Fact>
    Public Sub Bank_reconciliation()
        Dim l = OpenBank({"CH001", "C", 100, 2, ""}, {"CH002", "D", 250, 0, ""})
        ' PCFS40 is up (and answered) while its Load still shows how many movements it took: the work waits for the grid
        Jobs.Answer(Of PCFS40_Reconciliação)(Sub(f) Later(Function() f.Grid2.Rows.Count = 3, Sub()
                                                                                                 Jobs.Raise(f.Grid2, "OnCellContentClick", New DataGridViewCellEventArgs(2, 0))
                                                                                                 f.sNumber.Text = "R001"
                                                                                                 Dialogs.Press("OK")
                                                                                                 f.miSave.PerformClick()
                                                                                             End Sub))
        Dialogs.Press("OK")
        l.miReconcile.PerformClick()
        Assert.Equal({"CH001/1/R001", "CH002/0/"}, Rows(Lasernet1.fPCFCBA, "C_CHEQUE", "C_STATUS", "C_EXTRATO"))
        Assert.Contains("Reconciliou 1 itens", String.Join("; ", Dialogs.Seen))
    End Sub

    ' Reconciliação > Executa Reconciliação -> PCFS40, Adiciona: a bank line with its payee, cheque and value, Salva; a
    ' number, Salva: the line is a new PCFCBA movement, reconciled under the number, with its payee.
    <Fact>
    Public Sub Bank_reconciliation_line_added()
        Dim l = OpenBank({"CH001", "C", 100, 1, ""})
        Jobs.Answer(Of PCFS40_Reconciliação)(Sub(f) Later(Function() f.Grid2.Rows.Count = 2, Sub()
                                                                                                 f.miAdd.PerformClick()
                                                                                                 f.sPayee.Text = "F001" : f.sCheque1.Text = "CH009" : f.sValor.Text = "40"
                                                                                                 Jobs.Click(f.btnSave)
                                                                                                 f.sNumber.Text = "R001"
                                                                                                 Dialogs.Press("OK")
                                                                                                 f.miSave.PerformClick()
                                                                                             End Sub))
        Dialogs.Press("OK")
        l.miReconcile.PerformClick()
        Assert.Equal({"CH001/0//", "CH009/1/R001/F001"}, Rows(Lasernet1.fPCFCBA, "C_CHEQUE", "C_STATUS", "C_EXTRATO", "C_PAYEE"))
    End Sub

    ' Reconciliação > Anula Reconciliação, a double click on a movement of reconciliation R001, Yes: every movement of R001
    ' open again in PCFCBA, the next reconciliation R002 kept, with soft seek left on as many screens leave it.
    <Fact>
    Public Sub Bank_reconciliation_undone()
        Dim l = OpenBank({"CH001", "C", 100, 2, "R001"}, {"CH002", "D", 250, 1, "R001"}, {"CH003", "C", 70, 0, "R002"})
        Apollo.ApolloAPI.sx_SetSoftSeek(True)
        Try
            Dialogs.Press("OK")
            l.miDeleteRecon.PerformClick()
            Dialogs.Press("Yes")
            l.Grid1.Row = 2
            Jobs.Raise(l.Grid1, "OnDoubleClick", EventArgs.Empty)
        Finally
            Apollo.ApolloAPI.sx_SetSoftSeek(False)
        End Try
        Assert.Equal({"CH001/0/", "CH002/0/", "CH003/1/R002"}, Rows(Lasernet1.fPCFCBA, "C_CHEQUE", "C_STATUS", "C_EXTRATO"))
    End Sub

    ' Reconciliação Global -> PCFS41: number and date (yesterday), Executa: every open movement up to that date reconciled.
    <Fact>
    Public Sub Bank_global_reconciliation()
        Dim l = OpenBank({"CH001", "C", 100, 2, ""}, {"CH002", "D", 250, 0, ""})
        Jobs.Answer(Of PCFS41_Reconciliação_Global)(Sub(f)
                                                         f.sNumber.Text = "G001" : f.sDate.Text = Today.AddDays(-1).ToShortDateString()
                                                         Dialogs.Press("OK")
                                                         Jobs.Click(f.btnSave)
                                                     End Sub)
        l.miReconGlobal.PerformClick()
        Assert.Equal({"CH001/1/G001", "CH002/0/"}, Rows(Lasernet1.fPCFCBA, "C_CHEQUE", "C_STATUS", "C_EXTRATO"))
    End Sub

    ' Imprime > Lista de Transacções -> PCFS50 (today only) -> Imprime: T0000S50 holds today's movements (payments as
    ' debits, deposits as credits; a letra deposit and a cash withdrawal named as such), the report exports them.
    <Fact>
    Public Sub Bank_transactions_list_print()
        Dim l = OpenBank({"CH000", "D", 1000, 40, ""}, {"CH001", "C", 100, 0, ""}, {"CH002", "D", 250, 0, ""}, {"CH003", "L", 70, 0, ""}, {"CH004", "$", 30, 0, ""})
        Jobs.Answer(Of PCFS50_Imprime_Transacções)(Sub(f)
                                                        f.sDateFrom.Value = Today : f.sDateTo.Value = Today
                                                        Jobs.Click(f.btnPrint)
                                                    End Sub)
        Dialogs.Press("OK")
        Dim export = ReportExport()
        l.miPrintTrans.PerformClick()
        Assert.Equal({"CH001/C/100/0", "CH002/D/0/250", "CH003/L/0/70", "CH004/$/30/0"}, Rows(Lasernet1.mTempFolder & "T0000S50", "CHEQUE", "TIPO", "#DEBITO", "#CREDITO"))
        Assert.Equal({"DEPOSITO - LETRA", "LEVANTAMENTO - CASH"}, Rows(Lasernet1.mTempFolder & "T0000S50", "TIPO_NM").Skip(2).ToArray())
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("CH002", File.ReadAllText(export))
    End Sub

    ' Imprime > Extracto de Conta -> PCFS51 (from today) -> Imprime: T0000S51 opens with the balance carried from the
    ' older movements and runs the balance through today's.
    <Fact>
    Public Sub Bank_statement_print()
        Dim l = OpenBank({"CH000", "D", 1000, 40, ""}, {"CH001", "C", 100, 0, ""}, {"CH002", "D", 250, 0, ""})
        Jobs.Answer(Of PCFS51_Imprime_Extrato)(Sub(f)
                                                    f.sStart.Value = Today
                                                    Jobs.Click(f.btnPrint)
                                                End Sub)
        Dialogs.Press("OK")
        Dim export = ReportExport()
        l.miPrintExtrato.PerformClick()
        Assert.Equal({"B/1000", "C/900", "D/1150"}, Rows(Lasernet1.mTempFolder & "T0000S51", "TIPO", "#SALDO"))
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("1150", File.ReadAllText(export))
    End Sub

    ' Imprime > Reconciliação Bancária -> PCFS52 (number R001) -> Imprime: T0000S52 holds that reconciliation's movements.
    <Fact>
    Public Sub Bank_reconciliation_print()
        Dim l = OpenBank({"CH001", "C", 100, 1, "R001"}, {"CH002", "D", 250, 0, "R001"}, {"CH003", "C", 70, 0, ""})
        Jobs.Answer(Of PCFS52_Imprime_Reconciliação)(Sub(f)
                                                          f.sNumber.Text = "R001"
                                                          Jobs.Click(f.btnPrint)
                                                      End Sub)
        Dialogs.Press("OK")
        Dim export = ReportExport()
        l.miPrintRecon.PerformClick()
        Assert.Equal({"CH001/R001/100/0", "CH002/R001/0/250"}, Rows(Lasernet1.mTempFolder & "T0000S52", "CHEQUE", "EXTRATO", "#DEBITO", "#CREDITO").OrderBy(Function(x) x).ToArray())
        Assert.True(File.Exists(export), String.Join(vbLf, Dialogs.Seen))
        Assert.Contains("CH001", File.ReadAllText(export))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
