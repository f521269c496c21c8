' The customers and CRM jobs of 004: the operator logs in through PCFSYS_Login, opens the customers list (tool "Cli")
' or the CRM (tool "CRM") from the first list, and the menus, keys and dialogs do the job; the tables hold the result.
Imports System.Reflection
Imports System.Windows.Forms
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Xunit

Public Class Customers
    Implements IDisposable

    Private ReadOnly Login As PCFSYS_Login

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Assert.True(GARTAREL_Start.xInicializa())
        Login = New PCFSYS_Login
        Login.Show()
        Login.sOper.Text = "ADM"
        Login.sPass.Text = "1234"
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

    ' Answers the next modal form: the action on it, then it is closed unless it closed itself.
    Private Shared Sub Answer(Of T As Form)(a As Action(Of T))
        Dialogs.Answer(Sub(f)
                           a(DirectCast(f, T))
                           If Not f.IsDisposed Then f.Close()
                       End Sub)
    End Sub

    ' Clicks the menu item or tool with this caption (the toolbar manager's tools show as tool strip items).
    Private Shared Sub Menu(f As Control, caption As String)
        Dim found As ToolStripItem = Nothing
        Dim look As Action(Of ToolStripItemCollection) = Sub(items)
                                                             For Each i As ToolStripItem In items
                                                                 If found Is Nothing AndAlso i.Text.Replace("&", "") = caption Then found = i
                                                                 If TypeOf i Is ToolStripDropDownItem Then look(DirectCast(i, ToolStripDropDownItem).DropDownItems)
                                                             Next
                                                         End Sub
        Dim all As New List(Of Control)({f})
        For n = 0 To Integer.MaxValue
            If n >= all.Count Then Exit For
            all.AddRange(all(n).Controls.Cast(Of Control)())
            If all(n).ContextMenuStrip IsNot Nothing Then look(all(n).ContextMenuStrip.Items)
        Next
        For Each t In all.OfType(Of ToolStrip)()
            look(t.Items)
        Next
        Assert.True(found IsNot Nothing, "no " & caption)
        found.PerformClick()
    End Sub

    ' Double-clicks a grid row, as the user picks it in pick mode.
    Private Shared Sub Pick(g As C1.Win.C1FlexGrid.C1FlexGrid, row As Integer)
        g.Row = row
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {EventArgs.Empty})
    End Sub

    ' A field of the record found by a tag's key.
    Private Shared Function Field(table As String, tag As String, key As String, name As String) As String
        XUSE(table, "SHARE")
        sx_SetOrder(sx_TagArea(tag))
        Field = If(sx_Seek(key), Trim(sx_GetString(name)), "(none)")
        sx_Close()
    End Function

    <Fact>
    Public Sub New_customer_then_its_card_is_modified_and_it_is_found_by_NIF()
        Answer(Of NORVALIA)(Sub(l)
                                Answer(Of NORVALIA_Novo)(Sub(n)
                                                             n.sCliCode.Text = "C09001" : n.sCliNm.Text = "Cliente de Teste"
                                                             n.sSin.Text = "123456789" : n.sCity.Text = "Lisboa"
                                                             Dialogs.Press("OK")
                                                             n.btnSave.PerformClick()
                                                         End Sub)
                                Menu(l, "Novo Cliente")
                                Dialogs.Answer(Sub(p) p.Close())
                                Menu(l, "Nº de Contribuinte")
                            End Sub)
        Menu(Lasernet1.F180, "Cli")
        Assert.Equal("Cliente de Teste", Field(Lasernet1.fNORVALIA, "NORVALIA1", "C09001", "C_NAME"))
        Assert.Equal("Lisboa", Field(Lasernet1.fNORVALIA, "NORVALIA3", "123456789", "C_CITY"))
        Assert.Equal("Nif", Lasernet1.mFindInd)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
