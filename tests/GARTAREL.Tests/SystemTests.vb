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
        c.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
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

    ' Registration: with no database yet, "Cria BD" refuses a wrong activation code and creates nothing.
    <Fact>
    Public Sub Registration_refuses_a_wrong_activation_code()
        IO.File.Move(Lasernet1.mPath1 & "PCFCNF.DBF", Lasernet1.mPath1 & "PCFCNF.OLD")
        Dim cria As Boolean
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFSYS_Registo)
                           f.sActiv.Text = "12345"
                           f.btnCriaFich.PerformClick()
                           cria = f.btnCriaFich.Enabled
                           d.Close()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miRegisto")
        Assert.Contains(Dialogs.Seen, Function(x) x.Contains("Código de Activação Inválido."))
        Assert.False(cria)
        Assert.False(IO.File.Exists(Lasernet1.mPath1 & "PCFCNF.DBF"))
    End Sub

    ' Barcodes: two added through BAR_Nova, one renamed through Modifica and a double-click (BAR_Modify), one deleted.
    <Fact>
    Public Sub Barcodes_add_modify_delete()
        Dim nova = Sub(refe As String, barras As String)
                       Dialogs.Answer(Sub(d)
                                          Dim n = DirectCast(d, BAR_Nova)
                                          n.sProd.Text = refe : n.sBarras.Text = barras : n.sNome.Text = "Produto " & refe : n.sEmbala.Text = "UN"
                                          n.btnConfirma.PerformClick()
                                      End Sub)
                   End Sub
        ' shown modeless here (the main menu shows it modal): Mono's outer modal loop never ends once a dialog
        ' opened inside it has closed itself with Dispose
        Dim f As New PCFTAB_Codigos_de_Barra
        f.Show()
        nova("REF00001", "5601234500011") : f.AdicionaToolStripMenuItem.PerformClick()
        nova("REF00002", "5601234500028") : f.AdicionaToolStripMenuItem.PerformClick()
        Dialogs.Answer(Sub(m)
                           DirectCast(m, BAR_Modify).sNome.Text = "Mudado"
                           DirectCast(m, BAR_Modify).btnConfirma.PerformClick()
                       End Sub)
        f.ModificaToolStripMenuItem.PerformClick() : f.Grid5.Row = 1 : Raise(f.Grid5, "OnDoubleClick", EventArgs.Empty)
        f.EliminaToolStripMenuItem.PerformClick() : f.Grid5.Row = 2 : Raise(f.Grid5, "OnDoubleClick", EventArgs.Empty)
        f.btnReturn.PerformClick()
        Assert.Equal({"REF00001"}, Rows(Lasernet1.fPSIBAR, "B_REF"))
        Assert.Equal({"Mudado"}, Rows(Lasernet1.fPSIBAR, "B_NOME"))
        Assert.Equal({"5601234500011"}, Rows(Lasernet1.fPSIBAR, "B_BARRAS"))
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
    ' and the operator's own files copied from the F0000 templates.
    <Fact>
    Public Sub New_operator_added()
        sx_Use(Lasernet1.fPCFCNF, "C", OPEN_READWRITE, SDEFOX) : sx_PutString("R_OPER_ID", "0001") : sx_Commit() : sx_Close()
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFOPE_New)
                           f.sOper.Text = "OP2" : f.sName.Text = "Operador Dois" : f.sPass.Text = "2222" : f.sPassEnc.Text = "3333" : f.sPC.Text = "PC2"
                           f.btnSave.PerformClick()
                           f.btnReturn.PerformClick()
                       End Sub)
        Dim n As New PCFOPE_New
        n.ShowDialog()
        Assert.Equal({"0002"}, Rows(Lasernet1.fPCFOPE, "O_OPER_ID", "O_OPER='OP2'"))
        Assert.Equal({"Operador Dois"}, Rows(Lasernet1.fPCFOPE, "O_NAME", "O_OPER='OP2'"))
        Assert.Equal({"Operador Dois"}, Rows(Lasernet1.fPCFOPP, "O_NAME", "O_OPER='OP2'"))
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

    ' Warehouses (codes A to J only) and payment methods: an entry added and modified, and one refused or deleted.
    <Fact>
    Public Sub Warehouses_and_payment_methods()
        Dim save = Sub(c As AxPOWEREDITLib.AxPowerEdit, n As AxPOWEREDITLib.AxPowerEdit, code As String, name As String)
                       c.Text = code : n.Text = name : Raise(n, "OnKeyDown", New KeyEventArgs(Keys.Return))
                   End Sub
        Dialogs.Answer(Sub(d)
                           Dim f = DirectCast(d, PCFTAB_Armazens)
                           f.mxAdd.PerformClick() : save(f.sCode, f.sName, "K", "Fora")
                           f.mxAdd.PerformClick() : save(f.sCode, f.sName, "A", "Central")
                           f.mxMod.PerformClick() : f.Grid1.Row = 1 : Raise(f.Grid1, "OnClick", EventArgs.Empty)
                           save(f.sCode, f.sName, "A", "Central Norte")
                           f.btnReturn.PerformClick()
                       End Sub)
        Tool(DirectCast(Lasernet1.F180, PCF180_Lista).MainMenu01, "miBaseTabWareh")
        Assert.Equal({"Central Norte"}, Rows(Lasernet1.fPCFARM, "A_NAME"))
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

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
