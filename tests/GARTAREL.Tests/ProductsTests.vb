' Products (PCFPRO_Lista and its screens), reached as the user does: login, the first list, toolbar "Prod";
' a context menu item arms the grid and a double click on the product runs it (xDecideWhatToDo).
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Infragistics.Win.UltraWinToolbars

Public Class ProductsTests
    Implements IDisposable

    Private ReadOnly Login As New PCFSYS_Login
    Private Const Code As String = "ABC000000001"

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

    ' Clicks a toolbar tool by its key, as a click on it does.
    Private Shared Sub Tool(m As UltraToolbarsManager, key As String)
        GetType(UltraToolbarsManager).GetMethod("ClickTool", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, {m.Tools(key)})
    End Sub

    Private Shared Function Grid(l As PCFPRO_Lista) As C1.Win.C1FlexGrid.C1FlexGrid
        Return CType(l.Controls.Find("Grid2", True)(0), C1.Win.C1FlexGrid.C1FlexGrid)
    End Function

    ' Opens the products list from the first list's toolbar, runs the job in it, then leaves the list
    ' (DialogResult: a dialog that disposes itself leaves its owner disabled under Mono, and Close is then ignored).
    Private Sub Products(job As Action(Of PCFPRO_Lista))
        Dim err As Exception = Nothing
        Dialogs.Answer(Sub(f)
                           Try
                               job(DirectCast(f, PCFPRO_Lista))
                           Catch ex As Exception
                               err = ex
                           End Try
                           If Not f.IsDisposed Then f.DialogResult = DialogResult.Cancel
                       End Sub)
        Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, "Prod")
        If err IsNot Nothing Then Throw New Exception(String.Join("; ", Dialogs.Seen), err)
    End Sub

    ' Arms the grid with a context menu item (xi...) or a toolbar key and double-clicks the first product: the dialog opened gets the answer.
    Private Shared Sub Run(l As PCFPRO_Lista, item As String, answer As Action(Of Form), Optional row As Integer = 1)
        Dialogs.Answer(Sub(f)
                           Try
                               answer(f)
                           Finally
                               If Not f.IsDisposed Then f.Dispose()
                           End Try
                       End Sub)
        If item.StartsWith("xi") Then DirectCast(Grid(l).ContextMenuStrip.Items.Find(item, True)(0), ToolStripMenuItem).PerformClick() Else Tool(l.Toolbar1, item)
        Grid(l).Row = row
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Grid(l), {EventArgs.Empty})
    End Sub

    ' The new product through "Novo Produto" (main menu), then the list shows it.
    Private Shared Sub AddProduct(l As PCFPRO_Lista)
        AddProduct(l, Code, "Parafuso")
    End Sub

    Private Shared Sub AddProduct(l As PCFPRO_Lista, cod As String, name As String)
        Dialogs.Answer(Sub(n)
                           Dim nv = DirectCast(n, PCFPRO_Novo)
                           nv.sProduct.Text = cod : nv.sDescr1.Text = name : nv.sVen1E.Text = "2,5"
                           Dialogs.Press("OK")
                           nv.btnSave.PerformClick()
                       End Sub)
        Tool(l.MainMenuPro, "Novo Produto")
    End Sub

    Private Shared Function Field(table As Object, tag As String, key As String, fld As String) As String
        XUSE(table, "SHARE") : sx_SetOrder(sx_TagArea(tag)) : sx_Seek(key)
        Field = If(sx_Found(), sx_GetString(fld), Nothing)
        sx_Close()
    End Function

    <Fact>
    Public Sub New_product_is_listed_and_its_card_saves()
        Products(Sub(l)
                     AddProduct(l)
                     Tool(l.Toolbar1, "Limpa")
                     Tool(l.Toolbar1, "Bobines") ' the list's own handler only arms the grid: no coil table opens
                     Assert.Empty(Application.OpenForms.OfType(Of PCFTAB_Bobines)())
                     Assert.Equal(Code, Trim(Grid(l).GetData(1, 1)))
                     Assert.Equal("Parafuso", Trim(Grid(l).GetData(1, 2)))
                     Run(l, "xiView", Sub(f)
                                          Dim c = DirectCast(f, PCFPRO_Ficha_Produto)
                                          Assert.Equal("Parafuso", Trim(c.sName.Text))
                                          Assert.False(c.sIvaTp.Checked) ' "IVA incluído": the new product's price is without VAT ("+")
                                          c.sName.Text = "Parafuso M8"
                                          c.sStkIni.Text = "10" ' the initial stock typed: the current stock follows (10 + 0 in - 0 out)
                                          Assert.Equal(10.0, CDbl(c.sStkAct.Text))
                                          Dialogs.Press("Yes") : Dialogs.Press("OK")
                                          c.btnSave.PerformClick()
                                          c.btnReturn.PerformClick()
                                      End Sub)
                 End Sub)
        Assert.Equal("Parafuso M8", Trim(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_NAME")))
        Assert.Equal(2.5, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_VEN1E")))
        Assert.Equal("+", Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_IVA_TP"))
        Assert.Equal("P", Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_MATSER")) ' the kind the new product got (Material)
    End Sub

    ' "Novo Produto" with the rate 6 picked in the VAT list and the kind "Serviço": the product keeps both.
    <Fact>
    Public Sub New_product_keeps_the_chosen_VAT_rate_and_kind()
        Products(Sub(l)
                     Dialogs.Answer(Sub(n)
                                        Dim nv = DirectCast(n, PCFPRO_Novo)
                                        nv.sProduct.Text = Code : nv.sDescr1.Text = "Montagem" : nv.sVen1E.Text = "2,5"
                                        nv.sTaxaIva.SelectedIndex = 1 : nv.sMatSer.CheckedIndex = 1
                                        Dialogs.Press("OK")
                                        nv.btnSave.PerformClick()
                                    End Sub)
                     Tool(l.MainMenuPro, "Novo Produto")
                 End Sub)
        Assert.Equal(6.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_IVA")))
        Assert.Equal("S", Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_MATSER"))
    End Sub

    ' The card's picture: "Escolher" takes a jpg through the file dialog, "Guardar" copies it to PIMAGES\PRO_<code>.jpg
    ' and records it in P_PHOTO, "Apagar" deletes the file and clears P_PHOTO.
    <Fact>
    Public Sub Card_picture_chosen_saved_and_deleted()
        Dim pic = Path.Combine(Path.GetTempPath(), "foto.jpg"), saved = "", afterSave = "", afterDelete = "x"
        Using b As New Drawing.Bitmap(8, 8)
            b.Save(pic, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Products(Sub(l)
                     AddProduct(l) : Tool(l.Toolbar1, "Limpa")
                     Run(l, "xiView", Sub(f)
                                          Dim c = DirectCast(f, PCFPRO_Ficha_Produto)
                                          c.UltraPage2.SelectedTab = c.UltraPage2.Tabs("PNotas")
                                          Dialogs.Answer(Sub(d)
                                                             Dialogs.Find(Of ComboBox)(d, Function(x) x.Text = "").Text = pic
                                                             Dialogs.Find(Of Button)(d, Function(x) x.Text = "Open").PerformClick()
                                                         End Sub)
                                          c.btnGetImage.PerformClick()
                                          saved = c.sPhoto.Text
                                          Dialogs.Press("OK")
                                          c.btnSavePic.PerformClick()
                                          afterSave = Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_PHOTO")
                                          Assert.True(File.Exists(saved))
                                          c.btnDeletePic.PerformClick()
                                      End Sub)
                 End Sub)
        Assert.EndsWith("PRO_" & Code & ".jpg", saved)
        Assert.Equal(saved, Trim(afterSave))
        Assert.False(File.Exists(saved))
        Assert.Equal("", Trim(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_PHOTO")))
    End Sub

    ' "Apagar" on the card of a product that has no picture: there is no file to delete and the card goes on.
    <Fact>
    Public Sub Card_picture_deleted_when_there_is_none()
        Dim done = False
        Products(Sub(l)
                     AddProduct(l) : Tool(l.Toolbar1, "Limpa")
                     Run(l, "xiView", Sub(f)
                                          Dim c = DirectCast(f, PCFPRO_Ficha_Produto)
                                          c.UltraPage2.SelectedTab = c.UltraPage2.Tabs("PNotas")
                                          c.btnDeletePic.PerformClick()
                                          done = True
                                      End Sub)
                 End Sub)
        Assert.True(done, String.Join("; ", Dialogs.Seen))
        Assert.Equal("", Trim(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_PHOTO")))
    End Sub

    ' The product's quotes and generic information open on it from the list's toolbar, and the manufacturing list, with no error.
    <Fact>
    Public Sub Product_screens_open_on_the_product()
        Dim opened As New List(Of String)
        Products(Sub(l)
                     AddProduct(l) : AddSale() : Tool(l.Toolbar1, "Limpa")
                     For Each k In {"Orçamentos", "GenericProd"}
                         Run(l, k, Sub(f) opened.Add(f.GetType().Name))
                     Next
                     Dialogs.Answer(Sub(f)
                                        opened.Add(f.GetType().Name & DirectCast(f, PCFPRO_Fabrico_Lista).Grid1.Cols.Count & DirectCast(f, PCFPRO_Fabrico_Lista).Grid2.Cols.Count)
                                        f.Dispose()
                                    End Sub)
                     Tool(l.Toolbar1, "Compostos")
                 End Sub)
        Assert.Equal("", String.Join("; ", Dialogs.Seen.Skip(3).Where(Function(x) Not x.Contains("|"))))
        Assert.Equal({"PCFPRO_Orçamentos", "PCFPRO_Generic_Info", "PCFPRO_Fabrico_Lista68"}, opened)
    End Sub

    ' Search by name (PCFPRO_Pesquisa seeks it in capitals; the list starts at the product found) and by a piece of the name (Descobre).
    <Fact>
    Public Sub Search_by_name_and_by_part_of_the_name()
        Dim found = "", filtered As New List(Of String)
        Products(Sub(l)
                     AddProduct(l) : AddProduct(l, "ABC000000002", "ANILHA") : AddProduct(l, "ABC000000003", "Porca M8")
                     Dialogs.Answer(Sub(f)
                                        DirectCast(f, PCFPRO_Pesquisa).sChave.Text = "anilha"
                                        DirectCast(f, PCFPRO_Pesquisa).btnOK.PerformClick()
                                    End Sub)
                     l.xiFindName.PerformClick()
                     found = Trim(Grid(l).GetData(1, 2))
                     Dialogs.Answer(Sub(f)
                                        DirectCast(f, PCFPRO_Descobre).sScan.Text = "M8"
                                        DirectCast(f, PCFPRO_Descobre).btnOK.PerformClick()
                                    End Sub)
                     l.xiDescobre.PerformClick()
                     For r = 1 To Grid(l).Rows.Count - 1
                         filtered.Add(Trim(Grid(l).GetData(r, 1)))
                     Next
                 End Sub)
        Assert.Equal("ANILHA", found)
        Assert.Equal({"ABC000000003"}, filtered)
    End Sub

    ' A family picked in the list's family box (the test's own family ABC of PCFFAM): its products are listed, no other.
    <Fact>
    Public Sub Family_picked_lists_its_products()
        Dim listed As New List(Of String)
        XUSE(Lasernet1.fPCFFAM, "RW") : sx_AppendBlank() : sx_PutString("F_CODE", "ABC") : sx_PutString("F_NAME", "Parafusos") : sx_Commit() : sx_Close()
        Products(Sub(l)
                     AddProduct(l) : AddProduct(l, "XYZ000000001", "Porca")
                     l.sGen.SelectedIndex = 0 : Invoke(l.sGen, "OnSelectionChangeCommitted", EventArgs.Empty)
                     For r = 1 To Grid(l).Rows.Count - 1
                         listed.Add(Trim(Grid(l).GetData(r, 1)))
                     Next
                 End Sub)
        Assert.Equal({Code}, listed)
    End Sub

    ' A sale of 3 at 4,5 from warehouse A this month (the test's own record of PCFMOV).
    Private Shared Sub AddSale()
        XUSE(Lasernet1.fPCFMOV, "RW")
        sx_AppendBlank()
        Dim v = {"A_PRODUCT", Code, "A_TYPE", "2", "A_NUMBER", "00000001", "A_CLIENT", "C0000001", "A_STOCK_TP", "S", "A_LOC", "A", "A_DOC_TP", "F", "A_STATUS", "C"}
        For i = 0 To v.Length - 1 Step 2
            sx_PutString(v(i), v(i + 1))
        Next
        sx_PutDateString("A_DATE", Today.ToShortDateString) : sx_PutDouble("A_QUANT", 3) : sx_PutDouble("A_UNIT", 4.5)
        sx_Commit() : sx_Close()
    End Sub

    <Fact>
    Public Sub Stock_per_warehouse_last_prices_and_recalc()
        Dim stock = "", prices As DataTable = Nothing
        Products(Sub(l)
                     AddProduct(l) : AddSale() : Tool(l.Toolbar1, "Limpa")
                     Run(l, "Armazens", Sub(f) stock = DirectCast(f, PCFPRO_Armazens).sM1.Text & "/" & DirectCast(f, PCFPRO_Armazens).sA1.Text)
                     Run(l, "xiUltimos", Sub(f) prices = CType(DirectCast(f, PCFPRO_Ultimos_Preços).Grid4.DataSource, DataTable).Copy())
                     Dialogs.Answer(Sub(f)
                                        Dim r = DirectCast(f, PCFPRO_Recalc)
                                        r.sMes.Text = Today.ToString("MM") : r.sAno.Text = Today.Year.ToString
                                        Dialogs.Press("OK")
                                        r.btnCalcula.PerformClick()
                                        r.Dispose()
                                    End Sub)
                     l.xiRecalc.PerformClick()
                 End Sub)
        Assert.Equal("-3/-3", stock)
        Assert.Equal("00000001", Trim(prices.Rows(0)("Docum")))
        Assert.Equal("Número de registos processados:1", Dialogs.Seen.Last().Split("|"c)(1).Trim())
        XUSE(Lasernet1.fPCFSTA, "SHARE") : sx_SetOrder(sx_TagArea("PCFSTA1")) : sx_Seek("P1" & Code.PadRight(16) & Today.Year) ' the product code as its field holds it
        Assert.Equal(3.0, sx_GetDouble("V" & Today.ToString("MM")))
        sx_Close()
    End Sub

    ' A client (the test's own record of NORVALIA) asks a quick quotation (toolbar "Orç Rápido", modeless): client code
    ' and Enter, family and Enter, double click on the product, quantity 4, "Guardar Item".
    Private Function QuoteItem() As PCFPRO_SpeedQuote
        Products(AddressOf AddProduct)
        XUSE(Lasernet1.fNORVALIA, "RW") : sx_AppendBlank() : sx_PutString("C_CLIENT", "C0000001") : sx_PutString("C_NAME", "Cliente Um") : sx_Commit() : sx_Close()
        Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, "Orç Rápido")
        Dim q = Application.OpenForms.OfType(Of PCFPRO_SpeedQuote)().Single()
        Dim enter = New KeyPressEventArgs(ChrW(13))
        q.sCusto.Text = "0" : q.sPrazoEnt.Text = "0" ' a numeric PowerEdit reads 0 when blank; the edit stand-in starts it empty
        q.sOrcCliCode.SelectedIndex = q.sOrcCliCode.FindString("C0000001") ' the customer picked in the open list, which closes
        Invoke(q.sOrcCliCode, "OnDropDownClosed", EventArgs.Empty)
        q.sGen.Text = "ABC"
        Invoke(q.sGen, "OnKeyPress", enter)
        Invoke(q.GridProds, "OnDoubleClick", EventArgs.Empty)
        q.sQuant.Text = "4"
        q.btnSaveItem.PerformClick()
        Return q
    End Function

    ' The quick quotation saved ("Salva", Yes, confirm) writes the client's quote and its line.
    <Fact>
    Public Sub Quick_quotation_writes_the_quote()
        Dim q = QuoteItem()
        Dialogs.Press("Yes")
        q.btnSave.PerformClick()
        q.btnConfirm.PerformClick()
        Dim num = Field(Lasernet1.fPCFORC, "PCFORC2", "C0000001", "K_ORCAM")
        Assert.True(num IsNot Nothing, String.Join("; ", Dialogs.Seen))
        XUSE(Lasernet1.fPCFITE, "SHARE") : sx_SetOrder(sx_TagArea("PCFITE1")) : sx_Seek(num)
        Assert.Equal(Code, Trim(sx_GetString("I_PRODUCT")))
        Assert.Equal(4.0, sx_GetDouble("I_QUANT"))
        Assert.Equal(2.5, sx_GetDouble("I_UNIT"))
        sx_Close()
    End Sub

    ' The quick quotation kept as a temporary quote ("Guarda Orçamento Temporário", Yes, the name OT_OBRA1): its file is
    ' written in the temp folder and offered by "Carrega".
    <Fact>
    Public Sub Quick_quotation_kept_as_temporary_quote()
        Dim q = QuoteItem()
        Dialogs.Press("Yes") : Dialogs.Press("OK", "ot_obra1")
        q.miSaveTemp.PerformClick()
        Assert.True(File.Exists(Lasernet1.mTempFolder & "OT_OBRA1.DBF"), String.Join("; ", Dialogs.Seen))
        sx_Use(Lasernet1.mTempFolder & "OT_OBRA1", "OTX", OPEN_READONLY, SDEFOX)
        Assert.Equal(Code, sx_GetString("PRODUTO"))
        sx_Close()
    End Sub

    ' The quick quotation printed ("Imprime"): the report's rows are the quote's lines.
    <Fact>
    Public Sub Quick_quotation_printed()
        Dim q = QuoteItem()
        Dim text = Exported(Sub() q.btnPrint.PerformClick())
        Assert.Contains(Code, text)
        Assert.Contains("Parafuso", text)
    End Sub

    ' Imprime › Etiquetas de Códigos de Barra (context menu) and a double click on the first product: its label is
    ' printed (CR_PCFLBL, selected on its code), the other product's is not.
    <Fact>
    Public Sub Product_label_printed()
        Dim export = ""
        Products(Sub(l)
                     AddProduct(l) : AddProduct(l, "ABC000000002", "Porca") : Tool(l.Toolbar1, "Limpa")
                     export = Jobs.ReportExport()
                     l.xiPrintLabel.PerformClick()
                     Grid(l).Row = 1
                     Jobs.Raise(Grid(l), "OnDoubleClick", EventArgs.Empty)
                 End Sub)
        Assert.True(File.Exists(export), String.Join("; ", Dialogs.Seen))
        Dim text = File.ReadAllLines(export)
        Assert.Contains("[pcfpro] 1 linhas", text)
        Assert.Contains(text, Function(r) r.Contains("| " & Code & " |") AndAlso r.Contains("| Parafuso |"))
    End Sub

    ' A structure (toolbar "Compostos", "Adiciona"): products of family ABC listed, the screw dragged into the components,
    ' the kit onto the output; then "Aplica Transformação" on it for 2 kits: the screws go out of stock, the kits come in.
    <Fact>
    Public Sub Structure_created_and_applied_moves_stock()
        Products(Sub(l) Kits(l))
        Assert.Equal("Kit de parafusos", Trim(Field(Lasernet1.fPCFTRS, "PCFTRS1", "STR00001", "T_DESCR")))
        Assert.Equal(-2.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_QUAN_A")))
        Assert.Equal(2.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", "ABC000000002", "P_QUAN_A")))
        XUSE(Lasernet1.fPCFMOV, "SHARE")
        Assert.Equal(2, sx_RecCount())
        sx_GoTop()
        Assert.Equal({"3", Code, "2"}, {sx_GetString("A_TYPE"), Trim(sx_GetString("A_PRODUCT")), CStr(sx_GetDouble("A_QUANT"))})
        sx_Close()
    End Sub

    ' The transformation viewed ("Visualiza" on it), its first line (the kits made) deleted (Elimina uma Linha, Yes):
    ' the kits leave the stock again.
    <Fact>
    Public Sub Transformation_line_deleted_returns_the_stock()
        Dim lines = 0
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Answer(Sub(f)
                                                       Dim v = DirectCast(f, PCFPRO_Fabrico_Trans_View)
                                                       v.miDelete.PerformClick() : v.Grid1.Row = 1
                                                       Dialogs.Press("Yes")
                                                       Invoke(v.Grid1, "OnDoubleClick", EventArgs.Empty)
                                                       lines = v.Grid1.Rows.Count - 1
                                                       v.btnReturn.PerformClick()
                                                   End Sub)
                                    fl.btnView.PerformClick() : fl.Grid2.Row = 1
                                    Invoke(fl.Grid2, "OnDoubleClick", EventArgs.Empty)
                                End Sub))
        Assert.Equal(1, lines)
        Assert.Equal(0.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", "ABC000000002", "P_QUAN_A")))
    End Sub

    ' A new structure whose screw costs 6 (edited in its line), then made 2 at a time (the quantity typed after the
    ' lines): the kit's unit cost kept in the structure is 6 / 2 = 3.
    <Fact>
    Public Sub Structure_unit_cost_follows_the_quantity_made()
        Products(Sub(l)
                     AddProduct(l) : AddProduct(l, "ABC000000002", "Kit")
                     Dialogs.Answer(Sub(f)
                                        Dialogs.Answer(Sub(n)
                                                           Dim nw = DirectCast(n, PCFPRO_Fabrico_New)
                                                           nw.sNomeEstrutura.Text = "Kit de parafusos" : nw.sProduct.Text = "ABC"
                                                           Invoke(nw.sProduct, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                                                           Drop(nw.Grid2, 0, nw.Grid1) : Drop(nw.Grid2, 1, nw.GroupBox1)
                                                           nw.Grid1.SetData(1, 4, "6")
                                                           Invoke(nw.Grid1, "OnCellEndEdit", New DataGridViewCellEventArgs(4, 0))
                                                           nw.sQuant.Text = "2"
                                                           Dialogs.Press("OK")
                                                           nw.btnApply.PerformClick()
                                                       End Sub)
                                        DirectCast(f, PCFPRO_Fabrico_Lista).btnAdd.PerformClick()
                                        f.Dispose()
                                    End Sub)
                     Tool(l.Toolbar1, "Compostos")
                 End Sub)
        Assert.Equal(3.0, Val(Field(Lasernet1.fPCFTRI, "PCFTRI1", "STR00001O", "I_UNIT")))
    End Sub

    ' The structure applied a second time, the first transformation viewed, "Seguinte" to the second, its name
    ' changed and "Aplica": the second transformation is renamed, the first keeps its name.
    <Fact>
    Public Sub Transformation_renamed_after_moving_to_the_next()
        Dim names As New List(Of String)
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Answer(Sub(a)
                                                       Dialogs.Press("OK")
                                                       DirectCast(a, PCFPRO_Fabrico_Aplica_Transformação).btnApply.PerformClick()
                                                   End Sub)
                                    fl.btnCria.PerformClick() : fl.Grid1.Row = 1
                                    Invoke(fl.Grid1, "OnDoubleClick", EventArgs.Empty)
                                    Assert.True(Jobs.Until(Function() fl.Enabled))
                                    Dialogs.Answer(Sub(f)
                                                       Dim v = DirectCast(f, PCFPRO_Fabrico_Trans_View)
                                                       v.btnNext.PerformClick()
                                                       v.sTranName.Text = "Segunda"
                                                       Dialogs.Press("OK")
                                                       v.btnApply.PerformClick()
                                                       v.btnReturn.PerformClick()
                                                   End Sub)
                                    fl.btnView.PerformClick() : fl.Grid2.Row = 1
                                    Invoke(fl.Grid2, "OnDoubleClick", EventArgs.Empty)
                                End Sub))
        XUSE(Lasernet1.fPCFTRA, "SHARE") : sx_SetOrder(sx_TagArea("PCFTRA1")) : sx_GoTop()
        While Not sx_Eof()
            names.Add(Trim(sx_GetString("T_DESCR"))) : sx_Skip(1)
        End While
        sx_Close()
        Assert.Equal({"Kit de parafusos", "Segunda"}, names)
    End Sub

    ' The structure modified ("Modifica" on it): the screw's quantity edited to 3 in the lines, "Salva": the structure's
    ' lines are rewritten with it.
    <Fact>
    Public Sub Structure_modified_keeps_the_new_quantity()
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Answer(Sub(f)
                                                       Dim m = DirectCast(f, PCFPRO_Fabrico_Modify)
                                                       m.Grid1.SetData(1, 3, "3")
                                                       m.Grid1.GetType().GetMethod("OnCellEndEdit", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m.Grid1, {New DataGridViewCellEventArgs(3, 0)})
                                                       Dialogs.Press("OK")
                                                       m.btnApply.PerformClick()
                                                   End Sub)
                                    fl.ModificaToolStripMenuItem.PerformClick() : fl.Grid1.Row = 1
                                    Invoke(fl.Grid1, "OnDoubleClick", EventArgs.Empty)
                                End Sub))
        Assert.Equal(3.0, Val(Field(Lasernet1.fPCFTRI, "PCFTRI1", "STR00001I", "I_QUANT")))
        Assert.Equal(1.0, Val(Field(Lasernet1.fPCFTRI, "PCFTRI1", "STR00001O", "I_QUANT")))
    End Sub

    ' The structures' list printed ("Imprime" in the structures' menu, Imprime): the report's rows are the kit's lines.
    <Fact>
    Public Sub Structures_list_printed()
        Dim text = ""
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Answer(Sub(f) DirectCast(f, PCFPRO_Fabrico_Print).btnPrint.PerformClick())
                                    text = Exported(Sub() fl.ImprimeToolStripMenuItem.PerformClick())
                                End Sub))
        Assert.Contains("Consumo", text)
        Assert.Contains(Code, text)
        Assert.Contains("Produz", text)
    End Sub

    ' The transformations' list printed ("Imprime" in the transformations' menu, Imprime): the report's rows are the
    ' transformation's movements. Printed again with a "Desde" of 3 characters: the warning, and the screen stays open
    ' for the correction (no report).
    <Fact>
    Public Sub Transformations_list_printed()
        Dim text = "", stays = False
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Answer(Sub(f) DirectCast(f, PCFPRO_Fabrico_Trans_Print).btnPrint.PerformClick())
                                    text = Exported(Sub() fl.ImprimeToolStripMenuItem1.PerformClick())
                                    Dialogs.Answer(Sub(f)
                                                       Dim p = DirectCast(f, PCFPRO_Fabrico_Trans_Print)
                                                       p.sFrom.Text = "123" : Dialogs.Press("OK") : p.btnPrint.PerformClick()
                                                       stays = Not p.IsDisposed
                                                       If stays Then p.btnDesiste.PerformClick()
                                                   End Sub)
                                    fl.ImprimeToolStripMenuItem1.PerformClick()
                                End Sub))
        Assert.Contains(Code, text)
        Assert.Contains("ABC000000002", text)
        Assert.True(stays, String.Join("; ", Dialogs.Seen))
    End Sub

    ' Runs a job that ends in the report preview (CRPrint) and gives back what the report exports.
    Private Shared Function Exported(job As Action) As String
        Dim export = Lasernet1.mTempFolder & "R.txt", text = ""
        Dialogs.Answer(Sub(f)
                           Dim rpt = CType(DirectCast(f, CRPrint).CRView1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                           rpt.ExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                           rpt.ExportOptions.DestinationOptions = New CrystalDecisions.Shared.DiskFileDestinationOptions With {.DiskFileName = export}
                           rpt.Export()
                           text = File.ReadAllText(export)
                           f.Close()
                       End Sub)
        job()
        Return text
    End Function

    ' The structure viewed ("Visualiza" on it): its component and the product it makes.
    <Fact>
    Public Sub Structure_viewed()
        Dim shown = ""
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Answer(Sub(f)
                                                       Dim v = DirectCast(f, PCFPRO_Fabrico_View)
                                                       shown = Trim(v.Grid1.GetData(1, 1)) & " " & Trim(v.sProd.Text) & " " & Trim(v.sNomeEstrutura.Text)
                                                       v.btnReturn.PerformClick()
                                                   End Sub)
                                    fl.VisualizaToolStripMenuItem.PerformClick() : fl.Grid1.Row = 1
                                    Invoke(fl.Grid1, "OnDoubleClick", EventArgs.Empty)
                                End Sub))
        Assert.Equal(Code & " ABC000000002 Kit de parafusos", shown)
    End Sub

    ' A transformation made by hand (transformations' menu "Adiciona"): the screw dragged into its lines, the kit onto
    ' the output, "Salva": the transformation is kept, the screw goes out of stock and the kit comes in.
    <Fact>
    Public Sub Transformation_by_hand_consumes_the_lines()
        Products(Sub(l)
                     AddProduct(l) : AddProduct(l, "ABC000000002", "Kit")
                     Dialogs.Answer(Sub(f)
                                        Dialogs.Answer(Sub(n)
                                                           Dim t = DirectCast(n, PCFPRO_Fabrico_Trans_New)
                                                           t.sNomeTransf.Text = "Acerto" : t.sProduct.Text = "ABC"
                                                           t.sQuant.Text = "x" : t.sQuant.Text = "1" ' a slip of the key first
                                                           Invoke(t.sProduct, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                                                           Drop(t.Grid2, 0, t.Grid1) : Drop(t.Grid2, 1, t.GroupBox1)
                                                           Dialogs.Press("OK")
                                                           t.btnApply.PerformClick()
                                                       End Sub)
                                        DirectCast(f, PCFPRO_Fabrico_Lista).AdicionaToolStripMenuItem1.PerformClick()
                                        f.Dispose()
                                    End Sub)
                     Tool(l.Toolbar1, "Compostos")
                 End Sub)
        Dim num = Field(Lasernet1.fPCFTRA, "PCFTRA1", "", "T_NUMBER")
        Assert.Equal("Acerto", Trim(Field(Lasernet1.fPCFTRA, "PCFTRA1", num, "T_DESCR")))
        Assert.Equal(Code, Trim(Field(Lasernet1.fPCFMOV, "PCFMOVA", num & "3", "A_PRODUCT")))
        Assert.Equal("ABC000000002", Trim(Field(Lasernet1.fPCFMOV, "PCFMOVA", num & "0", "A_PRODUCT")))
        Assert.Equal(-1.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_QUAN_A")))
        Assert.Equal(1.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", "ABC000000002", "P_QUAN_A")))
    End Sub

    ' A client order from a quote (Encomendas Cli, "Adiciona a partir de Orçamento", the quote, Salva): PCFORC_Create
    ' reserves the next order number and shows the quote; Desiste gives the number back.
    <Fact>
    Public Sub Order_from_quote_reserves_and_gives_back_its_number()
        Dim shown = "", reserved = ""
        Dim encNum = Function() As String
                         XUSE(Lasernet1.fPCFCNF, "SHARE") : sx_GoTop()
                         Dim v = Trim(sx_GetString("R_ENCNUM"))
                         sx_Close()
                         Return v
                     End Function
        XUSE(Lasernet1.fPCFORC, "RW") : sx_AppendBlank() : sx_PutString("K_ORCAM", "ORC00007") : sx_PutString("K_CLIENT", "C0000001")
        sx_PutString("K_NAME", "Cliente Um") : sx_PutString("K_STATUS", "A") : sx_Commit() : sx_Close()
        Dialogs.Find(Of Button)(Lasernet1.F180, Function(b) b.Text = "Encomendas Cli").PerformClick()
        Assert.True(Jobs.Until(Function() Lasernet1.FL80 IsNot Nothing AndAlso Lasernet1.FL80.Visible))
        Dialogs.Answer(Sub(f)
                           Dim c = DirectCast(f, PCF132_Copia_Orçamento)
                           Dialogs.Answer(Sub(o)
                                              Dim oc = DirectCast(o, PCFORC_Create)
                                              shown = oc.sEncNum.Text & " " & Trim(oc.sOrcam.Text) & " " & oc.sCliNm.Text
                                              reserved = encNum()
                                              oc.btnCancel.PerformClick()
                                          End Sub)
                           c.Grid2.ActiveRow = c.Grid2.Rows(0)
                           c.btnSave.PerformClick()
                           f.DialogResult = DialogResult.Cancel
                       End Sub)
        CType(Lasernet1.FL80, PCFL80_Lista).miAdddeOrc.PerformClick()
        Assert.Equal("ENC00001 ORC00007 Cliente Um (C0000001)", shown)
        Assert.Equal("ENC00001", reserved)
        Assert.Equal("ENC00000", encNum())
        ' OK: the order header takes the client's tax number and address from the client file; the number stays taken.
        XUSE(Lasernet1.fNORVALIA, "RW") : sx_AppendBlank() : sx_PutString("C_CLIENT", "C0000001") : sx_PutString("C_SIN", "501234567") : sx_PutString("C_CITY", "Porto") : sx_Commit() : sx_Close()
        Dialogs.Answer(Sub(f)
                           Dialogs.Answer(Sub(o)
                                              DirectCast(o, PCFORC_Create).btnOK.PerformClick()
                                              If Not o.IsDisposed Then DirectCast(o, PCFORC_Create).btnCancel.PerformClick() ' the user leaves with Desiste
                                          End Sub)
                           DirectCast(f, PCF132_Copia_Orçamento).Grid2.ActiveRow = DirectCast(f, PCF132_Copia_Orçamento).Grid2.Rows(0)
                           DirectCast(f, PCF132_Copia_Orçamento).btnSave.PerformClick()
                           f.DialogResult = DialogResult.Cancel
                       End Sub)
        CType(Lasernet1.FL80, PCFL80_Lista).miAdddeOrc.PerformClick()
        Assert.Equal("501234567 Porto", Trim(Field(Lasernet1.fPCFECL, "PCFECL1", "ENC00001", "E_SIN")) & " " & Trim(Field(Lasernet1.fPCFECL, "PCFECL1", "ENC00001", "E_CITY")))
        Assert.Equal("ENC00001", encNum())
    End Sub

    ' PCFACT_New (a new CRM activity; no screen of the program opens it, so the test does): client chosen and Enter,
    ' type and technician, "Salva": the activity is written under the next activity number.
    <Fact>
    Public Sub New_activity_is_saved_under_the_next_number()
        XUSE(Lasernet1.fNORVALIA, "RW") : sx_AppendBlank() : sx_PutString("C_CLIENT", "C0000001") : sx_PutString("C_NAME", "Cliente Um") : sx_Commit() : sx_Close()
        XUSE(Lasernet1.fPCFTAB, "RW") : sx_AppendBlank() : sx_PutString("T_TABELA", "K") : sx_PutString("T_CODE", "VIS") : sx_Commit() : sx_Close()
        Dim num = ""
        Using a As New PCFACT_New
            Dialogs.Answer(Sub(f)
                               a.sCliCode.SelectedIndex = 0
                               Invoke(a.sCliCode, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                               a.sTypeAct.SelectedIndex = 0 : a.sVend.Text = "V1" : a.sDescr.Text = "Visita"
                               num = a.lNumber.Text
                               a.btnSave.PerformClick() : a.btnCancel.PerformClick()
                           End Sub)
            a.ShowDialog()
        End Using
        Assert.Equal("ACT00001", num)
        Assert.Equal("Cliente Um", Trim(Field(Lasernet1.fPCFMKT, "PCFMKT2", num, "K_NAME")))
        Assert.Equal("VIS", Trim(Field(Lasernet1.fPCFMKT, "PCFMKT2", num, "K_TYPE_ACT")))
    End Sub

    ' PCFACT_New opened by two users in turn (ACT00001, then ACT00002), the first leaving with "Cancela": the one opened
    ' next takes ACT00003, not the number the second still holds.
    <Fact>
    Public Sub Activity_number_held_by_another_form_is_not_given_again()
        Dim a As New PCFACT_New, b As New PCFACT_New, c As New PCFACT_New
        a.Show() : b.Show()
        Dim held = {a.lNumber.Text, b.lNumber.Text}
        a.btnCancel.PerformClick()
        c.Show()
        Assert.Equal({"ACT00001", "ACT00002", "ACT00003"}, {held(0), held(1), c.lNumber.Text})
    End Sub

    ' "Bobines" on the product: its coil (500 in, 120 cut for a client; the test's own records of PCFBOB/PCFCOR) is listed
    ' with what is left; choosing it lists its cuts with the client's name.
    <Fact>
    Public Sub Coils_of_the_product_and_their_cuts()
        Dim coil = "", cuts = ""
        Products(Sub(l)
                     AddProduct(l) : Tool(l.Toolbar1, "Limpa")
                     XUSE(Lasernet1.fNORVALIA, "RW") : sx_AppendBlank() : sx_PutString("C_CLIENT", "C0000001") : sx_PutString("C_NAME", "Cliente Um") : sx_Commit() : sx_Close()
                     XUSE(Lasernet1.fPCFBOB, "RW") : sx_AppendBlank() : sx_PutString("B_PRODUCT", Code) : sx_PutString("B_BOBINE", "BOB001")
                     sx_PutDouble("B_QTY_INI", 500) : sx_PutDouble("B_CORTES", 120) : sx_Commit() : sx_Close()
                     XUSE(Lasernet1.fPCFCOR, "RW") : sx_AppendBlank() : sx_PutString("C_PRODUCT", Code) : sx_PutString("C_BOBINE", "BOB001")
                     sx_PutString("C_TYPE", "-") : sx_PutString("C_CLIENT", "C0000001") : sx_PutDouble("C_QUANT", 120) : sx_Commit() : sx_Close()
                     Run(l, "Bobines", Sub(f)
                                           Dim b = DirectCast(f, PCFPRO_Bobines), r = CType(b.UltraGrid1.DataSource, DataTable).Rows(0)
                                           coil = Trim(r("Matricula")) & " " & r("Actual")
                                           b.UltraGrid1.ActiveRow = b.UltraGrid1.Rows(0)
                                           Dim c = CType(b.UltraGrid2.DataSource, DataTable).Rows(0)
                                           cuts = Trim(c("Nome")) & " " & c("Cortes") & " " & c("Actual")
                                       End Sub)
                 End Sub)
        Assert.Equal("BOB001 380", coil)
        Assert.Equal("Cliente Um 120 380", cuts)
    End Sub

    ' The generic information of the company that has its own screen for it (PCFPRO_Generic_Info_Mig, chosen by the
    ' company's NIF, read at the start): a client's open order of the product is listed under the client orders, and
    ' the 5 ordered by clients take the virtual stock to -5.
    <Fact>
    Public Sub Generic_information_lists_the_client_orders()
        sx_Use(Lasernet1.fPCFCNF, "C", OPEN_READWRITE, SDEFOX) : sx_PutString("R_CONTRIB", "502884347") : sx_Commit() : sx_Close()
        Assert.True(GARTAREL_Start.xInicializa())
        Dim rows = -1, virt = ""
        Products(Sub(l)
                     AddProduct(l)
                     XUSE(Lasernet1.fPCFPRO, "RW") : sx_SetOrder(sx_TagArea("PCFPRO1")) : sx_Seek(Code) : sx_PutDouble("P_ENC_CLI", 5.0) : sx_Commit() : sx_Close()
                     Jobs.AddRecord(Lasernet1.fPCFICL, "I_STATUS", "A", "I_CLIENT", "C0000001", "I_NUMBER", "00000001", "I_PRODUCT", Code, "I_QUANT", 5.0,
                                    "I_DATE", Format(Today, "yyyy/MM/dd"))
                     Tool(l.Toolbar1, "Limpa")
                     Run(l, "GenericProd", Sub(f)
                                               rows = DirectCast(f, PCFPRO_Generic_Info_Mig).GridEncCli.Rows.Count
                                               virt = DirectCast(f, PCFPRO_Generic_Info_Mig).sStkVirtual.Text
                                           End Sub)
                 End Sub)
        Assert.Equal(1, rows)
        Assert.Equal("-5", virt)
    End Sub

    ' "Transacções" on the product: the sale of 3 (AddSale) is listed as an output to the client, the stock after it -3.
    <Fact>
    Public Sub Transactions_list_the_sale()
        Dim row = ""
        Products(Sub(l)
                     AddProduct(l) : AddSale() : Tool(l.Toolbar1, "Limpa")
                     XUSE(Lasernet1.fNORVALIA, "RW") : sx_AppendBlank() : sx_PutString("C_CLIENT", "C0000001") : sx_PutString("C_NAME", "Cliente Um") : sx_Commit() : sx_Close()
                     Run(l, "Transacções", Sub(f)
                                               Dim r = CType(DirectCast(f, PCFPRO_Transacções).UltraGrid1.DataSource, DataTable).Rows(0)
                                               row = String.Join("|", {"Doc", "Nome", "Documento", "Saída", "Stock"}.Select(Function(c) Trim(r(c).ToString())))
                                           End Sub)
                 End Sub)
        Assert.Equal("F|Cliente Um|00000001|3|-3", row)
    End Sub

    ' The transformation deleted (transformations' menu "Elimina", Yes): its header and movements go, the stock is as before.
    <Fact>
    Public Sub Transformation_deleted_reverses_its_stock()
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Press("Yes")
                                    fl.ToolStripMenuItem1.PerformClick() : fl.Grid2.Row = 1
                                    Invoke(fl.Grid2, "OnDoubleClick", EventArgs.Empty)
                                End Sub))
        Assert.Null(Field(Lasernet1.fPCFTRA, "PCFTRA1", "", "T_NUMBER"))
        Assert.Null(Field(Lasernet1.fPCFMOV, "PCFMOVD", "", "A_NUMBER"))
        Assert.Equal(0.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_QUAN_A")))
        Assert.Equal(0.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", "ABC000000002", "P_QUAN_A")))
    End Sub

    ' The structure deleted (structures' menu "Elimina", Yes, OK): its header and lines go.
    <Fact>
    Public Sub Structure_deleted_with_its_lines()
        Products(Sub(l) Kits(l, Sub(fl)
                                    Dialogs.Press("Yes") : Dialogs.Press("OK")
                                    fl.EliminaToolStripMenuItem.PerformClick() : fl.Grid1.Row = 1
                                    Invoke(fl.Grid1, "OnDoubleClick", EventArgs.Empty)
                                End Sub))
        Assert.Null(Field(Lasernet1.fPCFTRS, "PCFTRS1", "STR00001", "T_IDENT"))
        Assert.Null(Field(Lasernet1.fPCFTRI, "PCFTRI1", "STR00001", "I_IDENT"))
    End Sub

    ' In the manufacturing list (toolbar "Compostos"): the kit's structure made of one screw, applied for 2 kits, then more.
    Private Sub Kits(l As PCFPRO_Lista, Optional more As Action(Of PCFPRO_Fabrico_Lista) = Nothing)
        AddProduct(l) : AddProduct(l, "ABC000000002", "Kit")
        Dialogs.Answer(Sub(f)
                           Dim fl = DirectCast(f, PCFPRO_Fabrico_Lista)
                           Dialogs.Answer(Sub(n)
                                              Dim nw = DirectCast(n, PCFPRO_Fabrico_New)
                                              nw.sNomeEstrutura.Text = "Kit de parafusos"
                                              nw.sProduct.Text = "ABC"
                                              Invoke(nw.sProduct, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                                              Drop(nw.Grid2, 0, nw.Grid1) : Drop(nw.Grid2, 1, nw.GroupBox1)
                                              Dialogs.Press("OK")
                                              nw.btnApply.PerformClick()
                                          End Sub)
                           fl.btnAdd.PerformClick()
                           Assert.True(Jobs.Until(Function() fl.Enabled)) ' Mono leaves it disabled under the disposed dialog
                           Dialogs.Answer(Sub(a)
                                              DirectCast(a, PCFPRO_Fabrico_Aplica_Transformação).sQuant.Text = "x" ' a slip of the key first
                                              DirectCast(a, PCFPRO_Fabrico_Aplica_Transformação).sQuant.Text = "2"
                                              Dialogs.Press("OK")
                                              DirectCast(a, PCFPRO_Fabrico_Aplica_Transformação).btnApply.PerformClick()
                                          End Sub)
                           fl.btnCria.PerformClick() : fl.Grid1.Row = 1
                           Invoke(fl.Grid1, "OnDoubleClick", EventArgs.Empty)
                           Assert.True(Jobs.Until(Function() fl.Enabled))
                           more?.Invoke(fl)
                           f.Dispose()
                       End Sub)
        Tool(l.Toolbar1, "Compostos")
    End Sub

    ' A kit of a screw and a nut (Actividades -> PCFR90 -> Adiciona (PCFR92): both dragged into the components, the kit's
    ' code and name, Guardar): "Explosão" on the kit lists both by name, "Implosão" on the screw lists the kit.
    <Fact>
    Public Sub Explode_and_implode_a_structure()
        Dim comps = "", used = ""
        Products(Sub(l)
                     AddProduct(l) : AddProduct(l, "ABC000000002", "Porca")
                 End Sub)
        Dialogs.Answer(Sub(f)
                           Jobs.Answer(Of PCFR92_Actividade_New)(Sub(n)
                                                                     n.sProduct.Text = "ABC" : n.btnFam.PerformClick()
                                                                     Drop(n.Grid2, 0, n.Grid5) : Drop(n.Grid2, 1, n.Grid5)
                                                                     n.sProd.Text = "ABC000000000" : n.sName.Text = "Kit"
                                                                     Dialogs.Press("OK") : Dialogs.Press("OK")
                                                                     n.btnSaveStru.PerformClick()
                                                                     n.btnReturn.PerformClick()
                                                                 End Sub)
                           DirectCast(f, PCFR90_Lista_Actividades).miAdd.PerformClick()
                           If Not f.IsDisposed Then f.DialogResult = DialogResult.Cancel
                       End Sub)
        Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, "Actividades")
        Products(Sub(l)
                     Tool(l.Toolbar1, "Limpa")
                     Run(l, "xiExplode", Sub(f) comps = String.Join(", ", CType(DirectCast(f, PCFPRO_Explode_Implode).UltraGrid1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) Trim(r("Produto")) & " " & Trim(r("Nome")))))
                     Run(l, "xiimplode", Sub(f) used = Trim(CType(DirectCast(f, PCFPRO_Explode_Implode).UltraGrid1.DataSource, DataTable).Rows(0)("Nome")), 2)
                 End Sub)
        Assert.Equal(Code & " Parafuso, ABC000000002 Porca", comps)
        Assert.Equal("Kit", used)
    End Sub

    ' "Actualiza Pesos": the weights file PESOS.DBF in the data folder (the test's own) is loaded; "Actualiza" writes the
    ' copper and total weights into the product whose supplier reference starts with the file's code.
    <Fact>
    Public Sub Weights_file_updates_the_product()
        Dim found = ""
        Products(Sub(l)
                     AddProduct(l)
                     XUSE(Lasernet1.fPCFPRO, "RW") : sx_GoTop() : sx_PutString("P_REF", "R1234-X") : sx_Commit() : sx_Close()
                     sx_CreateNew(Lasernet1.mPath1 & "PESOS.DBF", "PESOS", SDEFOX, 5)
                     sx_CreateField("CODE", "C", 5, 0) : sx_CreateField("NOME", "C", 30, 0) : sx_CreateField("COBRE", "N", 12, 3)
                     sx_CreateField("PESO", "N", 12, 3) : sx_CreateField("P_CODE", "C", 16, 0)
                     sx_CreateExec() : sx_AppendBlank() : sx_PutString("CODE", "R1234") : sx_PutDouble("COBRE", 1.5) : sx_PutDouble("PESO", 2)
                     sx_Commit() : sx_Close()
                     Dialogs.Answer(Sub(f)
                                        Dim p = DirectCast(f, PCFPRO_ActualizaPesos)
                                        p.btnLoad.PerformClick() : p.btnActualiza.PerformClick()
                                        found = Trim(p.Grid1.GetData(1, 2))
                                        p.Dispose()
                                    End Sub)
                     l.xiActualizaPesos.PerformClick()
                 End Sub)
        Assert.Equal(Code, found)
        Assert.Equal(1.5, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_WEIGHT")))
        Assert.Equal(2.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_WEIGHT2")))
    End Sub

    ' "Capacidades": two coil sizes with their capacities and minimum units, "Salva", Yes: the capacities are kept in
    ' PCFCAP and the product's minimum stock becomes their sum (2 x 500 + 1 x 1000).
    <Fact>
    Public Sub Capacities_saved_set_the_minimum_stock()
        Products(Sub(l)
                     AddProduct(l) : Tool(l.Toolbar1, "Limpa")
                     Run(l, "xiCapacidades", Sub(f)
                                                 Dim c = DirectCast(f, PCFPRO_Capacidades)
                                                 c.sCap1.Text = "500" : c.sMin1.Text = "2" : c.sCap2.Text = "1000" : c.sMin2.Text = "1"
                                                 Dialogs.Press("Yes") : Dialogs.Press("OK")
                                                 c.btnSave.PerformClick()
                                             End Sub)
                 End Sub)
        Assert.Equal(500.0, Val(Field(Lasernet1.fPCFCAP, "PCFCAP1", Code, "C_CAP1")))
        Assert.Equal(2000.0, Val(Field(Lasernet1.fPCFPRO, "PCFPRO1", Code, "P_STK_MIN")))
    End Sub

    ' "Capacidades": a capacity of 500 with 2 units minimum and the next size's capacity cleared, "Sugere": the 1000
    ' short (no stock) is 2 whole units of 500, and the cleared box counts as none.
    <Fact>
    Public Sub Capacities_suggest_whole_units()
        Dim units = ""
        Products(Sub(l)
                     AddProduct(l) : Tool(l.Toolbar1, "Limpa")
                     Run(l, "xiCapacidades", Sub(f)
                                                 Dim c = DirectCast(f, PCFPRO_Capacidades)
                                                 c.sCap1.Text = "500" : c.sMin1.Text = "2" : c.sCap2.Text = ""
                                                 Dialogs.Press("OK")
                                                 c.btnSugere.PerformClick()
                                                 units = c.sSg1.Text
                                             End Sub)
                 End Sub)
        Assert.Equal("2", units)
    End Sub

    ' "Stocks Fábrica" (PCFPRO_Leon): the generic references are built into PCFTAB ("X") from the products on first
    ' use; choosing the generic lists its products with a supplier reference, choosing one shows it.
    <Fact>
    Public Sub Factory_stocks_screen_lists_generic_products()
        Dim gens = "", name = ""
        Products(Sub(l)
                     AddProduct(l)
                     XUSE(Lasernet1.fPCFPRO, "RW") : sx_GoTop() : sx_PutString("P_REF_GEN", "GEN1") : sx_PutString("P_REF", "R1234") : sx_Commit() : sx_Close()
                     Dialogs.Answer(Sub(f)
                                        Dim x = DirectCast(f, PCFPRO_Leon)
                                        gens = String.Join(",", x.sGen.Items.Cast(Of Object)().Select(Function(i) Trim(i.ToString())))
                                        x.sGen.SelectedIndex = 0 : Invoke(x.sGen, "OnSelectionChangeCommitted", EventArgs.Empty)
                                        x.cbProd.SelectedIndex = 0 : Invoke(x.cbProd, "OnSelectionChangeCommitted", EventArgs.Empty)
                                        name = x.sProdName.Text
                                        x.btnGetData.PerformClick() : x.btnReturn.PerformClick()
                                    End Sub)
                     Tool(l.Toolbar1, "Stocks Fábrica")
                 End Sub)
        Assert.Equal("GEN1", gens)
        Assert.Equal("Parafuso", name)
        Assert.Equal("GEN1", Trim(Field(Lasernet1.fPCFTAB, "PCFTAB1", "X", "T_CODE")))
    End Sub

    Private Shared Sub Invoke(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ' Drags row r of an UltraGrid onto a control: the grid's row becomes active, then the target gets DragOver and DragDrop.
    Private Shared Sub Drop(g As Infragistics.Win.UltraWinGrid.UltraGrid, r As Integer, target As Control)
        g.ActiveRow = g.Rows(r)
        Dim e As New DragEventArgs(New DataObject(), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        Invoke(target, "OnDragOver", e) : Invoke(target, "OnDragDrop", e)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
