' Products (PCFPRO_Lista and its screens), reached as the user does: login, the first list, toolbar "Prod".
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Infragistics.Win.UltraWinToolbars

Public Class ProductsTests
    Implements IDisposable

    Private ReadOnly Login As New PCFSYS_Login

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Dim w As New Threading.Thread(Sub()
                                          Do
                                              Threading.Thread.Sleep(3000)
                                              Try
                                                  IO.File.AppendAllText("/tmp/a22/log.txt", Now.ToString("HH:mm:ss") & " " & String.Join("; ", Dialogs.Seen) & " || " & String.Join(",", Application.OpenForms.Cast(Of Form).Select(Function(x) x.Name & If(x.Modal, "*", ""))) & vbLf)
                                              Catch
                                              End Try
                                          Loop
                                      End Sub) With {.IsBackground = True}
        w.Start()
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

    Private Shared Function Field(Of T)(f As Form, name As String) As T
        Return DirectCast(f.GetType().GetField("_" & name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)?.GetValue(f) _
            , T)
    End Function

    ' Raises a control's protected event method (OnKeyPress, OnDoubleClick ...).
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ' Opens the products list from the first list's toolbar and runs the job inside it, then leaves the list.
    Private Sub Products(job As Action(Of PCFPRO_Lista))
        Dialogs.Answer(Sub(f)
                           Try
                               job(DirectCast(f, PCFPRO_Lista))
                           Catch ex As Exception
                               IO.File.AppendAllText("/tmp/a22/log.txt", ex.ToString & vbLf) : Throw
                           Finally
                               IO.File.AppendAllText("/tmp/a22/log.txt", "closing" & vbLf)
                               If Not f.IsDisposed Then f.DialogResult = DialogResult.Cancel
                           End Try
                       End Sub)
        Tool(CType(Lasernet1.F180, PCF180_Lista).Toolbar1, "Prod")
    End Sub

    Private Shared Function Grid(l As PCFPRO_Lista) As C1.Win.C1FlexGrid.C1FlexGrid
        Return CType(l.Controls.Find("Grid2", True)(0), C1.Win.C1FlexGrid.C1FlexGrid)
    End Function

    <Fact>
    Public Sub New_product_is_listed()
        Dim rows As New List(Of String)
        Products(Sub(l)
                     Dialogs.Answer(Sub(n)
                                        Dim nv = DirectCast(n, PCFPRO_Novo)
                                        nv.sProduct.Text = "ABC0000000000001" : nv.sDescr1.Text = "Parafuso" : nv.sVen1E.Text = "2,5"
                                        Dialogs.Press("OK")
                                        nv.btnSave.PerformClick()
                                        IO.File.AppendAllText("/tmp/a22/log.txt", "saved " & nv.IsDisposed & vbLf)
                                    End Sub)
                     Tool(l.MainMenuPro, "Novo Produto")
                     IO.File.AppendAllText("/tmp/a22/log.txt", "after novo" & vbLf)
                     Dim g = Grid(l)
                     For r = 0 To g.Rows.Count - 1
                         Dim s = ""
                         For c = 0 To g.Cols.Count - 1
                             s &= "|" & CStr(g.GetData(r, c))
                         Next
                         rows.Add(s)
                     Next
                 End Sub)
        Assert.Equal("", String.Join("; ", Dialogs.Seen) & vbLf & String.Join(vbLf, rows))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        sx_CloseAll()
    End Sub
End Class
