' System screens (base tables, configuration, operators, indexing, data dictionary, registration, CRPrint):
' each job from the login and the list's main menu, through the screen's own handlers, checking the tables or
' files after.
Imports System.Reflection
Imports System.Windows.Forms
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Xunit

Public Class SystemTests
    Implements IDisposable

    Private ReadOnly Login As PCFSYS_Login

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Assert.True(GARTAREL_Start.xInicializa())
        Login = New PCFSYS_Login
        Login.Show()
        Login.sOper.Text = "ADM" : Login.sPass.Text = "1234"
        Login.btnEntrar.PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible), String.Join("; ", Dialogs.Seen))
    End Sub

    Private Shared Function Until(cond As Func(Of Boolean)) As Boolean
        Dim t = Stopwatch.StartNew()
        Do Until cond() OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        Return cond()
    End Function

    ' The form activated and its pending events run, as when the user comes back to it (its Activated handler reloads).
    Private Shared Sub Settle(f As Form)
        f.Activate()
        Dim t = Stopwatch.StartNew()
        Until(Function() t.ElapsedMilliseconds > 500)
    End Sub

    ' Field values of a table's live records matching a condition (all when Nothing).
    Private Shared Function Rows(table As String, field As String, Optional cond As String = Nothing) As List(Of String)
        Dim r As New List(Of String)
        sx_Use(table, "Q", OPEN_READONLY, SDEFOX)
        sx_SetDeleted(1)
        If cond IsNot Nothing Then sx_SetFilter(cond)
        sx_GoTop()
        Do Until sx_Eof()
            r.Add(Trim(sx_GetString(field)))
            sx_Skip(1)
        Loop
        sx_Close()
        Return r
    End Function

    ' A click on a main-menu or toolbar tool, raised by the toolbars manager as a click does.
    Private Shared Sub Tool(manager As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager, key As String)
        manager.GetType().GetMethod("ClickTool", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(manager, {manager.Tools(key)})
    End Sub

    ' Raises a control's own event (OnClick, OnKeyDown ...) as Windows Forms does.
    Private Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        Try
            c.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ' Families: add, modify, delete from the context menu and the grid, then the print preview and its PDF.
    <Fact>
    Public Sub Families_add_modify_delete_and_print()
        Dim preview As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Familias)
                           For Each c In {"F01", "F02"}
                               f.miAdd.PerformClick()
                               f.sCode.Text = c : f.sName.Text = "Familia " & c
                               Raise(f.sName, "OnKeyDown", New KeyEventArgs(Keys.Return))
                           Next
                           f.miMod.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           f.sName.Text = "Mudada" : Raise(f.sName, "OnKeyDown", New KeyEventArgs(Keys.Return))
                           Dialogs.Press("Yes")
                           f.miDel.PerformClick() : f.Grid1.Row = 2 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           Dialogs.Answer(Sub(p)
                                              preview = Dialogs.Find(Of TextBox)(p, Function(t) True).Text
                                              Tool(DirectCast(p, CRPrint).Toolbar3, "Email")
                                              p.Close() ' its X (Retorna disposes it, which Mono answers by leaving this form disabled)
                                          End Sub)
                           f.miPrint.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabFam")
        Assert.Equal({"F01"}, Rows(Lasernet1.fPCFFAM, "F_CODE"))
        Assert.Equal({"Mudada"}, Rows(Lasernet1.fPCFFAM, "F_NAME"))
        Assert.Contains("RepName: Tabela de Famílias", preview)
        Assert.Contains("F01 | Mudada", preview)
        Assert.True(IO.File.Exists(Lasernet1.mTempFolder & "CR_PCFFAM.pdf"), String.Join("; ", Dialogs.Seen))
    End Sub

    ' Families: a row picked for Modifica, then Adiciona: the new family is added beside the picked one.
    <Fact>
    Public Sub Families_add_after_a_modify_pick()
        Jobs.AddRecord(Lasernet1.fPCFFAM, "F_CODE", "F01", "F_NAME", "Familia F01")
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Familias)
                           f.miMod.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           f.miAdd.PerformClick()
                           f.sCode.Text = "F02" : f.sName.Text = "Familia F02" : Raise(f.sName, "OnKeyDown", New KeyEventArgs(Keys.Return))
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabFam")
        Assert.Equal({"F01", "F02"}, Rows(Lasernet1.fPCFFAM, "F_CODE"))
    End Sub

    ' Salespeople: one deleted (the table packed), then a new code and name typed and saved: added, the others kept.
    <Fact>
    Public Sub Salespeople_new_entry_after_a_delete()
        For Each c In {"V001", "V002", "V003"} : Jobs.AddRecord(Lasernet1.fPCFVEN, "A_CODE", c, "A_NAME", "Vendedor " & c) : Next
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Vendedores)
                           Dialogs.Press("Yes")
                           f.ToolStripMenuItem1.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           f.sCode.Text = "V009" : f.sName.Text = "Vendedor Novo" : f.btnSave.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabVend")
        Assert.Equal({"V002", "V003", "V009"}, Rows(Lasernet1.fPCFVEN, "A_CODE"))
    End Sub

    ' Configuration (PCFCNF) made permanent: PCFDIR gets the new reports folder and keeps the paths the screen doesn't show.
    <Fact>
    Public Sub Configuration_saved_in_PCFDIR()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFCNF)
                           f.txPath8.Text = "C:\PCFFILES\PROGRAM"
                           f.Check1.Checked = True
                           f.btnPerm.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miUtilConfig")
        Assert.Equal({"C:\PCFFILES\PROGRAM"}, Rows(Lasernet1.fPCFDIR, "D_PATH8"))
        Assert.Equal({"C:\PCFFILES\CORR"}, Rows(Lasernet1.fPCFDIR, "D_PATH4"))
        Assert.Equal({"C:\PCFFILES\RECH"}, Rows(Lasernet1.fPCFDIR, "D_PATH6"))
        Assert.Equal("C:\PCFFILES\PROGRAM\", Lasernet1.mPath8)
    End Sub

    ' Data dictionary: lists the data folder's tables, shows the chosen table's structure and saves it.
    <Fact>
    Public Sub Data_dictionary_lists_tables_and_saves_a_structure()
        Dim files As New List(Of String), fields As New List(Of String)
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFDCT_Dicionario_de_Dados)
                           For r = 1 To f.Grid1.Rows.Count - 1 : files.Add(Trim(CStr(f.Grid1.GetData(r, 1)))) : Next
                           f.Grid1.Row = files.IndexOf("PCFFAM") + 1
                           For r = 1 To f.Grid2.Rows.Count - 1 : fields.Add(Trim(CStr(f.Grid2.GetData(r, 2)))) : Next
                           f.miSaveStru.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miDataDict")
        Assert.Contains("PCFFAM", files)
        Assert.Equal({"F_CODE", "F_NAME"}, fields)
        Assert.Equal({"F_CODE", "F_NAME"}, Rows(Lasernet1.fPCFDCT, "D_FLD_NAM", "D_TYPE='2' .AND. D_FILE='PCFFAM'"))
    End Sub

    ' Indexing rebuilds every tag of the program's catalogue: a table whose tag file is gone gets it back.
    <Fact>
    Public Sub Indexing_rebuilds_the_tags()
        IO.File.Delete(Lasernet1.mPath1 & "PCFFAM.CDX")
        Dim f As New PCFSYS_Indexação
        f.Show()
        f.UltraButton1.PerformClick()
        Assert.Contains("F_CODE", IO.File.ReadAllText(Lasernet1.mPath1 & "PCFFAM.CDX"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Indexação completa!"))
        f.btnReturn.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' Registration: with no database yet, the machine's key (from its C: volume) is shown, and "Cria BD" refuses a code
    ' that is not the machine's (0, the code of a key 0) and creates nothing.
    <Fact>
    Public Sub Registration_refuses_a_wrong_activation_code()
        IO.File.Move(Lasernet1.mPath1 & "PCFCNF.DBF", Lasernet1.mPath1 & "PCFCNF.OLD")
        Dim cria As Boolean, chave = ""
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFSYS_Registo)
                           chave = f.sChave.Text
                           f.sActiv.Text = "0"
                           f.btnCriaFich.PerformClick()
                           cria = f.btnCriaFich.Enabled
                           d.Close()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miRegisto")
        Assert.NotEqual("0", chave)
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Código de Activação Inválido."))
        Assert.False(cria)
        Assert.False(IO.File.Exists(Lasernet1.mPath1 & "PCFCNF.DBF"))
    End Sub

    ' Barcodes: two added through BAR_Nova, one renamed through Modifica and a double-click (BAR_Modify), one deleted.
    ' BAR_Modify saves nothing while the product code is not of 8 characters or the barcode not of 13.
    <Fact>
    Public Sub Barcodes_add_modify_delete()
        Dim kept As New List(Of String)
        Dim nova = Sub(refe As String, barras As String)
                       Dialogs.Answer(Sub(d)
                                          Dim n = DirectCast(d, BAR_Nova)
                                          n.sProd.Text = refe : n.sBarras.Text = barras : n.sNome.Text = "Produto " & refe : n.sEmbala.Text = "UN"
                                          n.btnConfirma.PerformClick()
                                      End Sub)
                   End Sub
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Codigos_de_Barra)
                           nova("REF00001", "5601234500011") : f.AdicionaToolStripMenuItem.PerformClick()
                           nova("REF00002", "5601234500028") : f.AdicionaToolStripMenuItem.PerformClick()
                           Dialogs.Answer(Sub(m)
                                              Dim b = DirectCast(m, BAR_Modify)
                                              b.sProd.Text = "REF0001" : b.btnConfirma.PerformClick()
                                              b.sProd.Text = "REF00001" : b.sBarras.Text = "560123450001" : b.btnConfirma.PerformClick()
                                              kept.AddRange(Rows(Lasernet1.fPSIBAR, "B_REF").Concat(Rows(Lasernet1.fPSIBAR, "B_BARRAS")))
                                              b.sBarras.Text = "5601234500011" : b.sNome.Text = "Mudado" : b.btnConfirma.PerformClick()
                                          End Sub)
                           f.ModificaToolStripMenuItem.PerformClick() : f.Grid5.Row = 1 : Raise(f.Grid5, "OnDoubleClick", EventArgs.Empty)
                           f.EliminaToolStripMenuItem.PerformClick() : f.Grid5.Row = 2 : Raise(f.Grid5, "OnDoubleClick", EventArgs.Empty)
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBarras")
        Assert.Equal({"REF00001", "REF00002", "5601234500011", "5601234500028"}, kept)
        Assert.Equal({"REF00001"}, Rows(Lasernet1.fPSIBAR, "B_REF"))
        Assert.Equal({"Mudado"}, Rows(Lasernet1.fPSIBAR, "B_NOME"))
        Assert.Equal({"5601234500011"}, Rows(Lasernet1.fPSIBAR, "B_BARRAS"))
    End Sub

    ' A barcode already in the table (PSIBAR1 holds its first 12 digits) is refused by BAR_Nova with its message.
    <Fact>
    Public Sub Duplicate_barcode_refused()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Codigos_de_Barra)
                           For Each refe In {"REF00001", "REF00002"}
                               Dialogs.Answer(Sub(n)
                                                  Dim b = DirectCast(n, BAR_Nova)
                                                  b.sProd.Text = refe : b.sBarras.Text = "5601234500011" : b.sNome.Text = "Produto" : b.sEmbala.Text = "UN"
                                                  b.btnConfirma.PerformClick()
                                                  If Not b.IsDisposed Then b.btnDesiste.PerformClick()
                                              End Sub)
                               f.AdicionaToolStripMenuItem.PerformClick()
                           Next
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBarras")
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Esse Cod de Barras já existe"))
        Assert.Equal({"REF00001"}, Rows(Lasernet1.fPSIBAR, "B_REF"))
    End Sub

    ' Barcodes > Adiciona (BAR_Nova) with a 7-character code: its warning and nothing saved; then the barcode typed and
    ' Confirma: the code's warning again, nothing saved; then the code made 8 characters and Confirma: the entry saved
    ' and the dialog closed by its own Confirma.
    <Fact>
    Public Sub Barcode_added_after_its_warnings()
        Dim open = True, saved = -1
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Codigos_de_Barra)
                           Dialogs.Answer(Sub(b)
                                              Dim n = DirectCast(b, BAR_Nova)
                                              n.sProd.Text = "REF0001" : n.sNome.Text = "Produto REF0001"
                                              Dialogs.Press("OK")
                                              n.btnConfirma.PerformClick()
                                              n.sBarras.Text = "5601234500011"
                                              Dialogs.Press("OK")
                                              n.btnConfirma.PerformClick()
                                              saved = Rows(Lasernet1.fPSIBAR, "B_BARRAS").Count
                                              n.sProd.Text = "REF00001"
                                              n.btnConfirma.PerformClick()
                                          End Sub)
                           f.AdicionaToolStripMenuItem.PerformClick()
                           open = Application.OpenForms.OfType(Of BAR_Nova)().Any(Function(x) x.Visible)
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBarras")
        Assert.False(open)
        Assert.Equal(0, saved)
        Assert.Equal({"5601234500011"}, Rows(Lasernet1.fPSIBAR, "B_BARRAS"))
        Assert.Equal(2, Dialogs.Seen.Where(Function(x) x.Contains("Cod de Prod tem de ter 8 caracteres")).Count())
        Assert.DoesNotContain(Dialogs.Seen, Function(x) x.StartsWith("closed again"))
    End Sub

    ' The operator's own profile: new name, e-mail and password saved in PCFOPE (the password through xPass).
    <Fact>
    Public Sub Operator_profile_saved()
        Dim pass = Rows(Lasernet1.fPCFOPE, "O_PASS", "O_OPER='ADM'")
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFOPE_Profile)
                           f.sOperName.Text = "Administrador Novo" : f.sEmailAddr.Text = "adm@example.com" : f.sOperPass.Text = "4321"
                           f.btnChange.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miUtilProfile")
        Assert.Equal({"Administrador Novo"}, Rows(Lasernet1.fPCFOPE, "O_NAME", "O_OPER='ADM'"))
        Assert.Equal({"adm@example.com"}, Rows(Lasernet1.fPCFOPE, "O_ML_ADDR", "O_OPER='ADM'"))
        Assert.NotEqual(pass, Rows(Lasernet1.fPCFOPE, "O_PASS", "O_OPER='ADM'"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Dados do Operador foram guardados"))
    End Sub

    ' New operator (PCFOPE_New, opened from WELNORIA's operator list): PCFOPE and PCFOPP records, the next id from PCFCNF
    ' and the operator's own files copied from the F0000 templates; a scan that gave no image leaves no photo.
    <Fact>
    Public Sub New_operator_added()
        sx_Use(Lasernet1.fPCFCNF, "C", OPEN_READWRITE, SDEFOX) : sx_PutString("R_OPER_ID", "0001") : sx_Commit() : sx_Close()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFOPE_New)
                           f.sOper.Text = "OP2" : f.sName.Text = "Operador Dois" : f.sPass.Text = "2222" : f.sPassEnc.Text = "3333" : f.sPC.Text = "PC2"
                           f.UltraTabControl1.SelectedTab = f.UltraTabControl1.Tabs(1) : f.btnSavePic.PerformClick()
                           f.btnSave.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Dim n As New PCFOPE_New
        n.ShowDialog()
        Assert.Equal({"0002"}, Rows(Lasernet1.fPCFOPE, "O_OPER_ID", "O_OPER='OP2'"))
        Assert.Equal({"Operador Dois"}, Rows(Lasernet1.fPCFOPE, "O_NAME", "O_OPER='OP2'"))
        Assert.Equal({"Operador Dois"}, Rows(Lasernet1.fPCFOPP, "O_NAME", "O_OPER='OP2'"))
        Assert.Equal({""}, Rows(Lasernet1.fPCFOPP, "O_PHOTO", "O_OPER='OP2'"))
        Assert.Equal({"0002"}, Rows(Lasernet1.fPCFCNF, "R_OPER_ID"))
        Assert.True(IO.File.Exists(Lasernet1.mPath2 & "F0002COL.DBF"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Novo Operador adicionado ao sistema!"))
    End Sub

    ' Documents archive opened from the supplier-orders list (mCallFrom "E"): the order's own documents are listed.
    <Fact>
    Public Sub Documents_of_a_supplier_order()
        sx_Use(Lasernet1.fPCFENC, "E", OPEN_READWRITE, SDEFOX) : sx_AppendBlank()
        sx_PutString("E_NUMBER", "E0000007") : sx_PutString("E_NAME", "Fornecedor Um") : sx_Commit()
        Lasernet1.mPointer1 = sx_RecNo() : sx_Close()
        Lasernet2.xCreatePCFDOC()
        sx_Use(Lasernet1.fPCFDOC, "D", OPEN_READWRITE, SDEFOX)
        For Each t In {"E", "X"}
            sx_AppendBlank() : sx_PutString("TYPE", t) : sx_PutString("ID", "E0000007") : sx_PutString("DOCNUM", "DOC" & t) : sx_Commit()
        Next
        sx_Close()
        Dim header As String = Nothing, docs As New List(Of String)
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFSYS_List_Documents)
                           header = f.NicePanel1.HeaderText
                           Raise(f, "OnActivated", EventArgs.Empty) ' no window manager under Xvfb to activate it
                           For r = 1 To f.Grid3.Rows.Count - 1 : docs.Add(Trim(CStr(f.Grid3.GetData(r, 1)))) : Next
                           f.btnReturn.PerformClick()
                       End Sub)
        Lasernet1.mCallFrom = "E"
        Dim l As New PCFSYS_List_Documents
        l.ShowDialog()
        Assert.Equal("Arquivo de Documentos da Encomenda a Fornecedor E0000007", header)
        Assert.Equal({"DOCE"}, docs)
    End Sub

    ' Warehouses (codes A to J only; the start's A listed first) and payment methods: an entry added and modified, and one
    ' refused or deleted.
    <Fact>
    Public Sub Warehouses_and_payment_methods()
        Dim save = Sub(c As AxPOWEREDITLib.AxPowerEdit, n As AxPOWEREDITLib.AxPowerEdit, code As String, name As String)
                       c.Text = code : n.Text = name : Raise(n, "OnKeyDown", New KeyEventArgs(Keys.Return))
                   End Sub
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Armazens)
                           f.mxAdd.PerformClick() : save(f.sCode, f.sName, "K", "Fora")
                           f.mxAdd.PerformClick() : save(f.sCode, f.sName, "B", "Central")
                           f.mxMod.PerformClick() : f.Grid1.Row = 2 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           save(f.sCode, f.sName, "B", "Central Norte")
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabWareh")
        Assert.Equal({"ARMAZEM PRINCIPAL", "Central Norte"}, Rows(Lasernet1.fPCFARM, "A_NAME"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Código de Armazém tem de ser A a J"))
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Metodos_Pag)
                           f.miAdd.PerformClick() : save(f.sCode, f.sName, "CHQ", "Cheque")
                           f.miAdd.PerformClick() : save(f.sCode, f.sName, "NUM", "Numerário")
                           Dialogs.Press("Yes")
                           f.miDel.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabMet")
        Assert.Equal({"NUM"}, Rows(Lasernet1.fPCFMET, "C_CODE"))
    End Sub

    ' SMS: the first use creates PCFSMS; a company with no gateway account may not send; the list shows the operator's
    ' own messages, the gateway's balance gives the range of messages, the number check shows the gateway's answer, a
    ' message with no gateway id, or whose charge the gateway does not give, has no known cost and one is deleted.
    <Fact>
    Public Sub SMS_list_balance_cost_and_delete()
        Dim sms = Sub(job As Action(Of PCFSYS_SMS))
                      Dialogs.Answer(Sub(d) job(DirectCast(d, PCFSYS_SMS)))
                      Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miSMS")
                  End Sub
        sms(Sub(f)
                f.btnAdd.PerformClick()
                f.sPhone.Text = "912345678" : f.VerificaNúmeroToolStripMenuItem.PerformClick()
                f.btnReturn.PerformClick()
            End Sub)
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("necessário criar uma conta Clickatel"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("912345678 ERR: 001"))
        sx_Use(Lasernet1.fPCFSMS, "S", OPEN_READWRITE, SDEFOX)
        For Each o In {"ADM", "OP2", "ADM"}
            sx_AppendBlank() : sx_PutString("S_OPER", o) : sx_PutString("S_NAME", "Para " & o & sx_RecNo()) : sx_PutString("S_SMSID", If(sx_RecNo() = 3, "ID3", "")) : sx_Commit()
        Next
        sx_Close()
        Dim names As New List(Of String)
        sms(Sub(f)
                For r = 1 To f.Grid1.Rows.Count - 1 : names.Add(Trim(CStr(f.Grid1.GetData(r, 6)))) : Next
                f.VerificaSaldoToolStripMenuItem.PerformClick()
                f.miCustoSMS.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                f.miCustoSMS.PerformClick() : f.Grid1.Row = 2 : Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                Dialogs.Press("Yes")
                f.EliminaSMSToolStripMenuItem.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnDoubleClick", EventArgs.Empty)
                f.btnReturn.PerformClick()
            End Sub)
        Assert.Equal({"Para ADM1", "Para ADM3"}, names)
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("permite enviar entre 0 e 0 mensagens"))
        Assert.Equal(2, Dialogs.Seen.Where(Function(x) x.Contains("Custo desconhecido")).Count())
        Assert.Equal({"Para OP22", "Para ADM3"}, Rows(Lasernet1.fPCFSMS, "S_NAME"))
    End Sub

    ' Internet speed: with no connection to the outside the test stops at the probe and says so.
    <Fact>
    Public Sub Internet_speed_needs_a_connection()
        Dialogs.Answer(Sub(d)
                           DirectCast(d, PCFSYS_InternetSpeed).btnTest.PerformClick()
                           DirectCast(d, PCFSYS_InternetSpeed).btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miInternetSpeed")
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Ligação à Internet não parece estar disponível"))
    End Sub

    ' E-mail (toolbar key "Email"): the standard text PP1 edited and saved in the text editor (PCFWRD), chosen in the
    ' texts list, and the message handed to Outlook (shown, never sent; installed as the start's data writer registers
    ' it) with that body; the address book holds the customers' addresses.
    <Fact>
    Public Sub Email_with_a_standard_text_from_the_editor()
        IO.File.WriteAllText(Lasernet1.mPath9 & "\PP1.TXT", "Texto antigo")
        sx_Use(Lasernet1.fNORVALIA, "N", OPEN_READWRITE, SDEFOX) : sx_AppendBlank()
        sx_PutString("C_CLIENT", "00000001") : sx_PutString("C_NAME", "ALFA") : sx_PutString("C_PHONE3", "Alfa@Example.com") : sx_Commit() : sx_Close()
        Dim book As New List(Of String), body As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFEML)
                           For Each i In f.txtTo.Items : book.Add(i.ToString()) : Next
                           Dialogs.Answer(Sub(w)
                                              Dim e = DirectCast(w, PCFWRD)
                                              e.PedidoDePagementoTipo1ToolStripMenuItem.PerformClick()
                                              e.Editor.Text = "Pedimos o pagamento."
                                              e.SalvaToolStripMenuItem.PerformClick()
                                              e.SairToolStripMenuItem.PerformClick()
                                          End Sub)
                           f.btnTextos.PerformClick()
                           f.UltraComboEditor1.Value = "PP1"
                           body = f.txtBody.Text
                           f.txtTo.Text = "alfa@example.com"
                           f.btnOutlook.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).Toolbar1, "Email")
        Assert.Equal({"alfa@example.com"}, book)
        Assert.Equal("Pedimos o pagamento.", IO.File.ReadAllText(Lasernet1.mPath9 & "\PP1.TXT"))
        Assert.Equal("Pedimos o pagamento.", body.Trim())
        Dim mail = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Text.StartsWith("Mensagem (não enviada): Pedido de Pagamento"))
        Assert.Contains("Para: alfa@example.com", mail.Controls(0).Text)
        Assert.Contains("Pedimos o pagamento.", mail.Controls(0).Text)
    End Sub

    ' Teclado (toolbar): the virtual keyboard is started from the program folder (the start's stand-in) and the program
    ' goes on.
    <Fact>
    Public Sub Keyboard_starts_the_virtual_keyboard()
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).Toolbar1, "Teclado")
        Assert.True(Lasernet1.F180.Visible)
    End Sub

    ' Bonus: the supplier's purchase invoices of the chosen family within the dates get the bonus; other families,
    ' other suppliers and documents out of the dates keep theirs.
    <Fact>
    Public Sub Bonus_applied_to_a_suppliers_purchases()
        sx_Use(Lasernet1.fPCFFOR, "F", OPEN_READWRITE, SDEFOX) : sx_AppendBlank() : sx_PutString("F_SUPPLIER", "F0000001") : sx_PutString("F_NAME", "Fornecedor") : sx_Commit() : sx_Close()
        sx_Use(Lasernet1.fPCFFAM, "A", OPEN_READWRITE, SDEFOX) : sx_AppendBlank() : sx_PutString("F_CODE", "CAB") : sx_Commit() : sx_Close()
        sx_Use(Lasernet1.fPCFMOV, "M", OPEN_READWRITE, SDEFOX)
        For Each m In {"F0000001 CAB001 F " & Today.ToString("dd/MM/yyyy"), "F0000001 FIO001 F " & Today.ToString("dd/MM/yyyy"),
                       "F0000002 CAB001 F " & Today.ToString("dd/MM/yyyy"), "F0000001 CAB002 F 31/12/" & (Today.Year - 1)}
            Dim v = m.Split(" "c)
            sx_AppendBlank() : sx_PutString("A_TYPE", "1") : sx_PutString("A_CLIENT", v(0)) : sx_PutString("A_PRODUCT", v(1))
            sx_PutString("A_DOC_TP", v(2)) : sx_PutDateString("A_DATE", v(3)) : sx_Commit()
        Next
        sx_Close()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFUTL_Bonus)
                           f.sSupplier.EditText = "F0000001"
                           f.sFam1.Text = "CAB" : f.sBon1.Value = 2.5
                           f.sDateTo.Value = Today
                           f.btnRun.PerformClick()
                           f.btnCancel.PerformClick()
                       End Sub)
        sx_Use(Lasernet1.fPCFBAN, "B", OPEN_READWRITE, SDEFOX) : sx_AppendBlank() : sx_PutString("B_CODE", "B1") : sx_PutString("B_NAME", "BANCO") : sx_Commit() : sx_Close()
        Lasernet1.m_next_prg = "PCFS80" ' the navigator group "Bancos" (see BankTests): the list that has it in its menu
        Assert.True(Until(Function() Lasernet1.FS80 IsNot Nothing AndAlso Lasernet1.FS80.Visible), String.Join("; ", Dialogs.Seen))
        Tool(DirectCast(Lasernet1.FS80, PCFS80_Lista_Transacções).MainMenu0S, "miUtilBonus")
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Registos alterados: 1"))
        Assert.Equal({"2,5", "0", "0", "0"}, Rows(Lasernet1.fPCFMOV, "A_BONUS1").Select(Function(x) CDbl(Val(x)).ToString()))
    End Sub

    ' Mini report generator: the bar codes table chosen, two of its five fields ticked (a click on each tick), a filter,
    ' the extraction into the grid (those two columns, its rows drawn) and its Excel file in My Documents.
    <Fact>
    Public Sub Report_generator_extracts_and_exports()
        sx_Use(Lasernet1.fPSIBAR, "A", OPEN_READWRITE, SDEFOX)
        For Each c In {"1000000000001", "1000000000002", "2000000000001"}
            sx_AppendBlank() : sx_PutString("B_BARRAS", c) : sx_PutString("B_NOME", "Produto " & c) : sx_PutString("B_COR", "AZUL") : sx_Commit()
        Next
        sx_Close()
        Dim rows As New List(Of String), ink = 0
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFUTL_Report_Gen1)
                           f.sFile.SelectedIndex = Enumerable.Range(0, f.sFile.Items.Count).First(Function(i) f.sFile.ItemText(i, 0).StartsWith("PSIBAR"))
                           For r = 1 To f.Grid1.Rows.Count - 1
                               If {"B_BARRAS", "B_NOME"}.Contains(Trim(f.Grid1.GetData(r, 2))) Then Jobs.Raise(f.Grid1, "OnCellContentClick", New DataGridViewCellEventArgs(1, r - 1))
                           Next
                           f.sFiltro.Text = "B_BARRAS < '2'" : f.sMapName.Text = "Barras"
                           f.btnCriaFich.PerformClick()
                           rows.Add(f.Grid2.Cols(1).Caption.Trim() & "|" & f.Grid2.Cols(2).Caption.Trim() & "|" & (f.Grid2.Cols.Count - 1))
                           For r = 1 To f.Grid2.Rows.Count - 1 : rows.Add(Trim(CStr(f.Grid2.GetData(r, 1))) & "|" & Trim(CStr(f.Grid2.GetData(r, 2)))) : Next
                           ink = Jobs.Ink(f.Grid2, New Drawing.Rectangle(30, 19, 300, 32)) ' the two rows under the header
                           Dialogs.Press("No")
                           f.miExcel.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miReportGen1")
        Assert.Equal({"B_BARRAS|B_NOME|2", "1000000000001|Produto 1000000000001", "1000000000002|Produto 1000000000002"}, rows)
        Assert.True(ink > 100, "ink " & ink)
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Extraiu 2 registos"))
        Dim xls = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Barras.xls")
        Assert.True(IO.File.Exists(xls), String.Join("; ", Dialogs.Seen))
        IO.File.Delete(xls)
    End Sub

    ' Documents archive (toolbar key "Scanner"): the scanner is asked for and none answers; a PDF taken from a file is
    ' archived under the next document number (the file in the documents folder, a PCFDOC record), viewed (its pages
    ' counted; a subject added through Assuntos shows once in its combo) and deleted with its file.
    <Fact>
    Public Sub Document_archived_from_a_pdf_viewed_and_deleted()
        Dim pdf = IO.Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "c", "Temp", "fatura.pdf")
        IO.File.WriteAllText(pdf, "%PDF-1.4" & vbLf & "1 0 obj << /Type /Catalog /Pages 2 0 R >> endobj" & vbLf & "2 0 obj << /Type /Pages /Kids [3 0 R 4 0 R] /Count 2 >> endobj" & vbLf &
                             "3 0 obj << /Type /Page /Parent 2 0 R >> endobj" & vbLf & "4 0 obj << /Type /Page /Parent 2 0 R >> endobj" & vbLf & "%%EOF")
        IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "e", "Documentos_Legais")) ' the development machine's archive (mEnvironment "Desenvolvimento")
        Dim listed As New List(Of String), pages As New List(Of String), subjects As New List(Of String), archived As String = Nothing
        Dialogs.Answer(Sub(d)
                           Dim l = DirectCast(d, PCFSYS_List_Documents)
                           Dialogs.Answer(Sub(x)
                                              Dim f = DirectCast(x, PCFSYS_Scan)
                                              Dialogs.Press("Yes")
                                              f.btxFromScanner.PerformClick()
                                              Dialogs.Answer(Sub(o)
                                                                 Dialogs.Find(Of ComboBox)(o, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = pdf
                                                                 Dialogs.Find(Of Button)(o, Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                                             End Sub)
                                              f.btxFromDocument.PerformClick()
                                              f.sDescr.Text = "Fatura do fornecedor"
                                              f.btnSave.PerformClick()
                                              x.Close()
                                          End Sub)
                           l.btnAdd.PerformClick()
                           Raise(l, "OnActivated", EventArgs.Empty)
                           For r = 1 To l.Grid3.Rows.Count - 1 : listed.Add(Trim(CStr(l.Grid3.GetData(r, 1))) & "|" & Trim(CStr(l.Grid3.GetData(r, 4)))) : Next
                           archived = Rows(Lasernet1.fPCFDOC, "FILE").Single()
                           Dialogs.Answer(Sub(v)
                                              Dim f = DirectCast(v, PCFSYS_View_Document)
                                              Dialogs.Answer(Sub(t)
                                                                 Dim tb = DirectCast(t, PCFTAB_Tabelas)
                                                                 tb.AdicionaToolStripMenuItem.PerformClick() : tb.sCode.Text = "CON" : tb.sName.Text = "Contratos"
                                                                 Raise(tb.sName, "OnKeyDown", New KeyEventArgs(Keys.Return))
                                                                 tb.btnReturn.PerformClick()
                                                             End Sub)
                                              f.btnAssuntos.PerformClick() ' a subject added: the combo lists it once, with its one blank row
                                              For r = 0 To f.sAssunto.Items.Count - 1 : subjects.Add(Trim(f.sAssunto.ItemText(r, 0))) : Next
                                              f.btnReturn.PerformClick()
                                          End Sub)
                           Settle(l) ' as the user's click would
                           l.btnView.PerformClick() : l.Grid3.Row = 1 : Raise(l.Grid3, "OnClick", EventArgs.Empty)
                           pages.AddRange(Rows(Lasernet1.fPCFDOC, "PAGES"))
                           Until(Function() l.Enabled) : Settle(l)
                           Dialogs.Press("Yes")
                           l.btnDelete.PerformClick() : l.Grid3.Row = 1 : Raise(l.Grid3, "OnClick", EventArgs.Empty)
                           l.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).Toolbar1, "Scanner")
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Não consegue abrir o scanner"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("A entrada foi registada  com o número DOC00001"))
        Assert.Equal({"DOC00001|Fatura do fornecedor"}, listed)
        Assert.Equal("E:\Documentos_Legais\DOC00001.pdf", archived)
        Assert.Equal({"2"}, pages.Select(Function(x) CStr(Val(x))))
        Assert.Equal({"Contratos", ""}, subjects)
        Assert.Empty(Rows(Lasernet1.fPCFDOC, "DOCNUM"))
        Assert.False(IO.File.Exists(archived))
    End Sub

    ' The developer test nodes of the customer orders' navigator (PCFL80, shown where C:\OPENTEST.TXT exists) each open
    ' their screen.
    <Fact>
    Public Sub Test_nodes_open_their_screens()
        IO.File.WriteAllText(IO.Path.Combine(Environment.GetEnvironmentVariable("WINROOT"), "c", "OPENTEST.TXT"), "")
        Lasernet1.m_next_prg = "PCFL80"
        Assert.True(Until(Function() TypeOf Lasernet1.FL80 Is PCFL80_Lista AndAlso Lasernet1.FL80.Visible), String.Join("; ", Dialogs.Seen))
        Dim nav = DirectCast(Lasernet1.FL80, PCFL80_Lista).eBar
        Dim click = DirectCast(GetType(PureComponents.Navigator.Navigator).GetField("NodeMouseClickEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(nav), [Delegate])
        Dim opened As New List(Of String)
        For Each g As PureComponents.Navigator.Group In nav.Groups
            For Each n As PureComponents.Navigator.Node In g.Nodes
                If Not n.Text.StartsWith("Teste") OrElse n.Text.Contains("MDB") OrElse n.Text.Contains("Tabela") Then Continue For ' X, Y: Jet files
                Dialogs.Answer(Sub(d)
                                   opened.Add(d.GetType().Name) : d.Close()
                               End Sub)
                click.DynamicInvoke(EventArgs.Empty, n)
            Next
        Next
        Assert.Equal({"Teste_01_Gera_Codigo", "Teste_02_Send_SMS", "Teste3", "Teste4", "Teste_05_Word", "Teste_06_Velocidade", "Teste_07_Open_SSL",
                      "Teste_08_AS400", "Teste_09_xHarbour", "PCFSYS_Registo", "PCFPRO_Leon", "Teste_11_POS", "Teste_10_Memos"}, opened)
    End Sub

    ' Regions, customer types, departments, banks, currencies, salespeople (main menu) and capacities (orders list's menu): an entry
    ' added to each through its screen's Adiciona and the Enter on the last field.
    <Fact>
    Public Sub Base_tables_take_new_entries()
        Dim add = Sub(key As String, fill As Action(Of Form))
                      Dialogs.Answer(fill)
                      Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, key)
                  End Sub
        Dim enter = Sub(c As AxPOWEREDITLib.AxPowerEdit) Raise(c, "OnKeyDown", New KeyEventArgs(Keys.Return))
        add("miBaseTabReg", Sub(d)
                                Dim f = DirectCast(d, PCFTAB_Regions) : f.miAdd.PerformClick() : f.sCode.Text = "N" : f.sName.Text = "Norte" : enter(f.sName) : f.btnReturn.PerformClick()
                            End Sub)
        add("miBaseTabTipos", Sub(d)
                                  Dim f = DirectCast(d, PCFTAB_Tipos_Cli) : f.miAdd.PerformClick() : f.sCode.Text = "R" : f.sName.Text = "Revenda" : enter(f.sName) : f.btnReturn.PerformClick()
                              End Sub)
        add("miBaseTabDept", Sub(d)
                                 Dim f = DirectCast(d, PCFTAB_Departamentos) : f.miAdd.PerformClick() : f.sCode.Text = "VEN" : f.sName.Text = "Vendas" : enter(f.sName) : f.btnReturn.PerformClick()
                             End Sub)
        add("miBaseTabBan", Sub(d)
                                Dim f = DirectCast(d, PCFTAB_Bancos) : f.miAdd.PerformClick() : f.sCode.Text = "B1" : f.sName.Text = "Banco Um" : f.sAcctTp.Checked = True : enter(f.sFax) : f.btnReturn.PerformClick()
                            End Sub)
        add("miBaseTabMoe", Sub(d)
                                Dim f = DirectCast(d, PCFTAB_Moedas) : f.miAdd.PerformClick() : f.sMoeda.Text = "GBP" : f.sPais.Text = "Reino Unido" : f.sCambio.Text = "1,1" : enter(f.sData) : f.btnReturn.PerformClick()
                            End Sub)
        add("miBaseTabVend", Sub(d)
                                 Dim f = DirectCast(d, PCFTAB_Vendedores) : f.AdicionaToolStripMenuItem.PerformClick() : f.sCode.Text = "V001" : f.sName.Text = "Vendedor Um" : f.sDept.Text = "VEN" : f.btnSave.PerformClick() : f.btnReturn.PerformClick()
                             End Sub)
        Assert.Equal({"Norte"}, Rows(Lasernet1.fPCFREG, "R_NAME"))
        Assert.Equal({"Vendedor Um"}, Rows(Lasernet1.fPCFVEN, "A_NAME", "A_DEPT='VEN'"))
        Assert.Equal({"Revenda"}, Rows(Lasernet1.fPCFTIP, "T_NAME"))
        Assert.Equal({"Vendas"}, Rows(Lasernet1.fPCFDPT, "A_NAME"))
        Assert.Equal({"1"}, Rows(Lasernet1.fPCFBAN, "B_ACCT_TP"))
        Assert.Equal({"1,1"}, Rows(Lasernet1.fPCFCMB, "C_CAMBIO").Select(Function(x) CDbl(Val(x)).ToString()))
        Assert.Equal({"Reino Unido"}, Rows(Lasernet1.fPCFCMB, "C_PAIS"))
        Lasernet1.m_next_prg = "PCFL80"
        Assert.True(Until(Function() TypeOf Lasernet1.FL80 Is PCFL80_Lista AndAlso Lasernet1.FL80.Visible), String.Join("; ", Dialogs.Seen))
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Capacidades)
                           f.miAdd.PerformClick() : f.sDescr.Text = "Caixa 12" : f.sEmbala.Text = "CX" : enter(f.sEmbala)
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.FL80, PCFL80_Lista).MainMenu0L, "miCapacidades")
        Assert.Equal({"Caixa 12"}, Rows(Lasernet1.fPCFTCA, "T_DESCR"))
    End Sub

    ' Regions (main menu) › Imprime: the table of regions printed (CR_PCFREG), in the order of their codes.
    <Fact>
    Public Sub Regions_printed()
        Jobs.AddRecord(Lasernet1.fPCFREG, "R_CODE", "S", "R_NAME", "Sul")
        Jobs.AddRecord(Lasernet1.fPCFREG, "R_CODE", "N", "R_NAME", "Norte")
        Dim export = ""
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Regions)
                           export = Jobs.ReportExport()
                           f.miPrint.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabReg")
        Assert.True(File.Exists(export), String.Join("; ", Dialogs.Seen))
        Dim text = File.ReadAllLines(export)
        Assert.Contains("RepName: Tabela de Regiões", text)
        Assert.Equal({"R_CODE | R_NAME", "N | Norte", "S | Sul"}, text.SkipWhile(Function(l) l <> "[PCFREG] 2 linhas").Skip(1).ToArray())
    End Sub

    ' Generic references rebuilt from the products' P_REF_GEN (one entry per reference) and a reason for returns added
    ' to its own table of PCFTAB.
    <Fact>
    Public Sub Generic_references_reloaded_and_a_reason_added()
        sx_Use(Lasernet1.fPCFPRO, "P", OPEN_READWRITE, SDEFOX)
        For Each r In {"CABO1:GEN-A", "CABO2:GEN-A", "FIO1:GEN-B"}
            sx_AppendBlank() : sx_PutString("P_PRODUCT", r.Split(":"c)(0)) : sx_PutString("P_REF_GEN", r.Split(":"c)(1)) : sx_Commit()
        Next
        sx_Close()
        Dialogs.Answer(Sub(d)
                           DirectCast(d, PCFTAB_Tabelas).btnLoadRefGen.PerformClick()
                           DirectCast(d, PCFTAB_Tabelas).btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabGenericos")
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Tabelas)
                           f.AdicionaToolStripMenuItem.PerformClick() : f.sCode.Text = "AVA" : f.sName.Text = "Avariado"
                           Raise(f.sName, "OnKeyDown", New KeyEventArgs(Keys.Return))
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabMotivos")
        Assert.Equal({"GEN-A", "GEN-B"}, Rows(Lasernet1.fPCFTAB, "T_CODE", "T_TABELA='X'"))
        Assert.Equal({"Avariado"}, Rows(Lasernet1.fPCFTAB, "T_DESCR", "T_TABELA='M'"))
    End Sub

    ' Generic references: a code that starts a longer one already there ("GEN" beside "GEN-A") is added.
    <Fact>
    Public Sub Generic_reference_that_starts_another_added()
        Jobs.AddRecord(Lasernet1.fPCFTAB, "T_TABELA", "X", "T_CODE", "GEN-A", "T_DESCR", "GEN-A")
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Tabelas)
                           f.AdicionaToolStripMenuItem.PerformClick() : f.sCode.Text = "GEN" : f.sName.Text = "Genérico"
                           Raise(f.sName, "OnKeyDown", New KeyEventArgs(Keys.Return))
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabGenericos")
        Assert.Equal({"GEN-A", "GEN"}, Rows(Lasernet1.fPCFTAB, "T_CODE", "T_TABELA='X'"))
    End Sub

    ' Customers' discounts: the same customer's discount for the same family from the same day, added twice, is kept once.
    <Fact>
    Public Sub Customer_discount_added_twice_kept_once()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Descontos)
                           For i = 1 To 2
                               f.miAdd.PerformClick()
                               f.sClient.Text = "C0001" : f.sDesctCd.Text = "F01" : f.sDesct1.Text = "12,5"
                               f.btnSave.PerformClick()
                           Next
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseDesctCli")
        Assert.Equal({"C0001"}, Rows(Lasernet1.fPCFDES, "D_CLIENT"))
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Essa entrada já existe"))
    End Sub

    ' Customers' discounts (main menu): a family's discount for a customer, from today for a year, saved in PCFDES.
    <Fact>
    Public Sub Customer_discount_added()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Descontos)
                           f.miAdd.PerformClick()
                           f.sClient.Text = "C0001" : f.sDesctCd.Text = "F01" : f.sDesct1.Text = "12,5"
                           f.btnSave.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseDesctCli")
        Assert.Equal({"C0001"}, Rows(Lasernet1.fPCFDES, "D_CLIENT", "D_TYPE='C' .AND. D_DESCT_CD='F01' .AND. D_NIVEL='A'"))
        Assert.Equal({"12,5"}, Rows(Lasernet1.fPCFDES, "D_DESCT").Select(Function(x) CDbl(Val(x)).ToString()))
        Assert.Equal({DateAdd(DateInterval.Year, 1, Today).ToString("yyyyMMdd")}, Rows(Lasernet1.fPCFDES, "D_FIM"))
    End Sub

    ' Word print of a customer order (orders list, key W then Enter on the order): the operator's header, footer and
    ' template remembered in PCFOPE and the order's lines laid out in T0000WRD for Word.
    <Fact>
    Public Sub Order_prepared_for_Word()
        sx_Use(Lasernet1.fPCFECL, "E", OPEN_READWRITE, SDEFOX) : sx_AppendBlank()
        sx_PutString("E_NUMBER", "E0000001") : sx_PutString("E_CLIENT", "C0001") : sx_PutString("E_NAME", "Cliente") : sx_PutString("E_STATUS", "A") : sx_Commit() : sx_Close()
        sx_Use(Lasernet1.fPCFICL, "I", OPEN_READWRITE, SDEFOX)
        For Each p In {"CABO1", "FIO1"}
            sx_AppendBlank() : sx_PutString("I_NUMBER", "E0000001") : sx_PutString("I_PRODUCT", p) : sx_PutString("I_DESC_1", "Artigo " & p)
            sx_PutDouble("I_QUANT", 2) : sx_PutDouble("I_UNIT", 5) : sx_Commit()
        Next
        sx_Close()
        Dim texts = {"C:\L2000Temp\Cabec.txt", "C:\L2000Temp\Rodape.txt", "C:\L2000Temp\Modelo.dot"}
        For Each t In texts : IO.File.WriteAllText(t, "Texto") : Next
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = "Encomendas Cli").PerformClick()
        Assert.True(Until(Function() TypeOf Lasernet1.FL80 Is PCFL80_Lista AndAlso DirectCast(Lasernet1.FL80, PCFL80_Lista).Grid1.Rows.Count > 1), String.Join("; ", Dialogs.Seen))
        Dim l = DirectCast(Lasernet1.FL80, PCFL80_Lista)
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFPRT_Print_Word)
                           f.sHeader.Text = texts(0) : f.sBottom.Text = texts(1) : f.sTemplate.Text = texts(2) : f.sMemoriza.Checked = True
                           f.btnWord.PerformClick()
                       End Sub)
        SalesStart.Key(l.Grid1, Keys.W, "W"c)
        l.Grid1.Row = 1
        SalesStart.Key(l.Grid1, Keys.Enter, ChrW(13))
        Assert.Equal({texts(0)}, Rows(Lasernet1.fPCFOPE, "O_ECL_TX1", "O_OPER='ADM'"))
        Assert.Equal({"CABO1", "FIO1"}, Rows(Lasernet1.mTempFolder & "T0000WRD", "PRODUTO"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
