' Customers (NORVALIA and its screens), reached as the user does: login, the first list, toolbar "Clientes";
' the main menu adds a customer, a context menu item searches, a toolbar key arms the grid and a double click opens the card.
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

    ' Opens the customers list from the first list's toolbar and runs the job in it.
    Private Sub Customers(job As Action(Of NORVALIA))
        Dim err As Exception = Nothing
        Dialogs.Answer(Sub(f)
                           Try
                               job(DirectCast(f, NORVALIA))
                           Catch ex As Exception
                               err = ex
                           End Try
                           If Not f.IsDisposed Then f.DialogResult = DialogResult.Cancel
                       End Sub)
        Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, "Clientes")
        If err IsNot Nothing Then Throw New Exception(String.Join("; ", Dialogs.Seen), err)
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
        Dim err As Exception = Nothing
        Dialogs.Answer(Sub(f)
                           Try
                               answer(f)
                           Catch ex As Exception
                               err = ex
                           End Try
                           If Not f.IsDisposed Then f.Dispose()
                       End Sub)
        Tool(l.Toolbar1, key)
        l.Grid2.Row = 1
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(l.Grid2, {EventArgs.Empty})
        If err IsNot Nothing Then Throw New Exception("in " & key, err)
    End Sub

    Private Shared Function Field(tag As String, key As String, fld As String) As String
        XUSE(Lasernet1.fNORVALIA, "SHARE") : sx_SetOrder(sx_TagArea(tag)) : sx_Seek(key)
        Field = If(sx_Found(), Trim(sx_GetString(fld)), Nothing)
        sx_Close()
    End Function

    ' "Novo Cliente" writes the customer; the search by tax number (mFindInd "Nif") starts the list at it;
    ' "Ficha" and a double click open its card, where Edita, a change and Guardar save it.
    <Fact>
    Public Sub New_customer_found_by_NIF_and_its_card_saves()
        Dim first = ""
        Customers(Sub(l)
                      AddCustomer(l)
                      FindByNif(l)
                      Run(l, "Ficha", Sub(f)
                                          Dim c = DirectCast(f, NORVALIA_Ficha)
                                          first = Trim(c.sCliCode.Text)
                                          c.btnEdita.PerformClick()
                                          c.sCity.Text = "Porto"
                                          Dialogs.Press("OK")
                                          c.btnSave.PerformClick()
                                      End Sub)
                  End Sub)
        Assert.Equal("Nif", Lasernet1.mFindInd)
        Assert.Equal(Code, first)
        Assert.Equal("Cliente de Teste", Field("NORVALIA1", Code, "C_NAME"))
        Assert.Equal("Porto", Field("NORVALIA3", "123456789", "C_CITY"))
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

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
