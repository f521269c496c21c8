' Bank jobs of GARTAREL from its start: Bancos -> the bank's card on the start panel -> menu items of the
' movements grid; the tables (PCFCBA movements) after.
Imports GARTAREL

Public Class BankTests
    Implements IDisposable

    ' Adiciona uma Nova Entrada (panel, Salva) and Transferência (PCFS20) on bank B1: one movement, and the
    ' transfer's pair T on B1 and Z on B2.
    <Fact>
    Public Sub Bank_movement_and_transfer()
        Jobs.OpenList(Of PCF180_Lista)("")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B1", "B_NAME", "BANCO UM", "B_ACCT_TP", "1")
        Jobs.AddRecord(Lasernet1.fPCFBAN, "B_CODE", "B2", "B_NAME", "BANCO DOIS", "B_ACCT_TP", "1")
        ' what the navigator group "Bancos" does (PCF180_Lista.8.vb; no list's designer has that group yet)
        Lasernet1.m_next_prg = "PCFS80"
        Assert.True(Jobs.Until(Function() TypeOf Lasernet1.FS80 Is PCFS80_Lista_Transacções AndAlso Lasernet1.FS80.Visible), String.Join("; ", Dialogs.Seen))
        Dim l = DirectCast(Lasernet1.FS80, PCFS80_Lista_Transacções)
        Jobs.Click(Dialogs.Find(Of Control)(l, Function(c) c.Name.StartsWith("BkNm") AndAlso c.Text.Contains("BANCO UM")))
        l.miAdd.PerformClick()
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

    Public Sub Dispose() Implements IDisposable.Dispose
        Jobs.CloseAll()
    End Sub
End Class
