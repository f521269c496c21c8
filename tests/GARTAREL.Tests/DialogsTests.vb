' The dialogs reached from their callers as the user does: the supervisor's password (PCF122, a price
' below cost), the calculator and calendar (list toolbar), the references table (main menu), the price input of a
' product with no list price (PCF120, a product dropped on the lines) and the customers' Descobre (NORVALIA).
Imports System.Reflection
Imports Apollo.ApolloAPI
Imports GARTAREL
Imports Infragistics.Win.UltraWinToolbars

''' <summary>
''' Each test runs against a fresh instance. The constructor logs in and seeds the tables through
''' the data engine, and Dispose closes every form and table, so nothing carries from one test to
''' the next.
''' </summary>
Public Class DialogsTests
    Implements IDisposable

    ''' <summary>
    ''' Kept as a field so Dispose can release the login form after the test.
    ''' </summary>
    Private ReadOnly Login As New PCFSYS_Login
    ''' <summary>
    ''' The product seeded with list price 10 and P_EPMC 20, so a line of 1 at 10 is priced below
    ''' it.
    ''' </summary>
    Private Const Code As String = "ABC000000001"

    Public Sub New()
        ' pt-PT makes "7,5" and the seeded numbers parse with a comma decimal. It also makes the
        ' long date read "segunda-feira, 9 março 2026", matching the asserted texts.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        TestEnv.NewWinRoot()
        Assert.True(GARTAREL_Start.xInicializa())
        Login.Show()
        Login.sOper.Text = "ADM" : Login.sPass.Text = "1234"
        ' The list form only appears once the message loop runs, so the loop below pumps events
        ' until it is visible.
        Login.btnEntrar.PerformClick()
        Dim t = Stopwatch.StartNew()
        ' The loop gives up after 20 seconds without failing. A list that never showed then breaks
        ' the first use of F180 instead.
        Do Until (TypeOf Lasernet1.F180 Is PCF180_Lista AndAlso Lasernet1.F180.Visible) OrElse t.Elapsed.TotalSeconds > 20
            Application.DoEvents() : Threading.Thread.Sleep(20)
        Loop
        ' Only the second customer's name contains "BET", so a Descobre filter on it must leave
        ' exactly one row.
        Put(Lasernet1.fNORVALIA, "C_CLIENT", "00000001", "C_NAME", "ALFA LDA", "C_SIN", "123456789", "C_COUNTRY", "PORTUGAL", "C_METHOD", "01", "C_STATUS", "A")
        Put(Lasernet1.fNORVALIA, "C_CLIENT", "00000002", "C_NAME", "BETA SA", "C_STATUS", "A")
        ' P_VEN1E 10 against P_EPMC 20 is what makes the supervisor's password appear in the
        ' below-cost test.
        Put(Lasernet1.fPCFPRO, "P_PRODUCT", Code, "P_NAME", "PRODUTO UM", "P_IVA_TP", "N", "#P_IVA", "23", "#P_VEN1E", "10", "#P_EPMC", "20")
        ' No P_VEN1E is written, so this product's list price stays 0. Its code also starts with
        ' "ZZZ", unlike Code.
        Put(Lasernet1.fPCFPRO, "P_PRODUCT", "ZZZ000000001", "P_NAME", "SEM PRECO", "P_IVA_TP", "N", "#P_IVA", "23")
        ' The single open invoice that Lines opens. With one record, row 1 of the grid in number
        ' order is always it.
        Put(Lasernet1.fPCFFCT, "F_TYPE", "F", "F_NUMBER", "ZZ000001", "F_CLIENT", "00000001", "F_NAME", "ALFA LDA", "F_STATUS", "A",
            "F_STOCK_TP", "N", "F_MOEDA", "EUR", "=F_INV_DT", Format(Today, "dd/MM/yyyy"))
    End Sub

    ''' <summary>
    ''' A form of another type in Lasernet1.F180 makes this cast throw.
    ''' </summary>
    Private Shared Function F180() As PCF180_Lista
        Return DirectCast(Lasernet1.F180, PCF180_Lista)
    End Function

    Private Shared Sub Tool(m As UltraToolbarsManager, key As String)
        ' ClickTool is not public, so it is called through reflection to fire the tool as a user
        ' click does.
        GetType(UltraToolbarsManager).GetMethod("ClickTool", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, {m.Tools(key)})
    End Sub

    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        ' Calls a protected On* method of Control by name, so the event runs the form's own
        ' handlers without real input.
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ' Appends one record: field/value pairs, a "#" before a name writes a number, "=" a date.
    Private Shared Sub Put(table As String, ParamArray fv() As String)
        ' The alias is built from the tick count. The table is closed before returning, so each
        ' alias is live only during one call.
        sx_Use(table, "T" & Environment.TickCount, OPEN_READWRITE, SDEFOX)
        sx_AppendBlank()
        ' Pairs are read two at a time; an odd count of arguments makes fv(i + 1) run past the end
        ' and throw.
        For i = 0 To fv.Length - 1 Step 2
            If fv(i).StartsWith("#") Then
                ' CDbl follows the pt-PT culture set in the constructor, so a decimal must be
                ' written with a comma.
                sx_PutDouble(fv(i).Substring(1), CDbl(fv(i + 1)))
            ElseIf fv(i).StartsWith("=") Then
                sx_PutDateString(fv(i).Substring(1), fv(i + 1))
            Else
                sx_PutString(fv(i), fv(i + 1))
            End If
        Next
        sx_Commit() : sx_Close()
    End Sub

    ' One field of every record of a table.
    Private Shared Function Col(table As String, fld As String) As List(Of String)
        Col = New List(Of String)
        ' An empty table leaves the list empty, which is how a count of 0 proves nothing was
        ' written.
        sx_Use(table, "R" & Environment.TickCount, OPEN_READWRITE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            ' A "#" field is turned back to text with CStr under pt-PT, so 7.5 reads as "7,5".
            ' Strings are trimmed so padded values equal plain text.
            Col.Add(If(fld.StartsWith("#"), CStr(sx_GetDouble(fld.Substring(1))), Trim(sx_GetString(fld))))
            sx_Skip(1)
        Loop
        sx_Close()
    End Function

    ' Runs the job in the next modal form; errors are kept and thrown after, with the dialogs seen.
    Private Shared Sub Job(open As Action, job As Action(Of Form))
        Dim err As Exception = Nothing
        ' The handler is registered before open runs, so it is in place when the modal form
        ' appears.
        Dialogs.Answer(Sub(f)
                           Try
                               job(f)
                           Catch ex As Exception
                               ' The failure is only kept here, so the form below still gets
                               ' disposed and the modal call can return.
                               err = ex
                           End Try
                           ' Disposing the form ends its modal loop when the job did not close it.
                           If Not f.IsDisposed Then f.Dispose()
                       End Sub)
        open()
        ' The caught error becomes the inner exception; the message lists the dialogs seen.
        If err IsNot Nothing Then Throw New Exception(String.Join("; ", Dialogs.Seen), err)
    End Sub

    ' The lines (PCF120) of the open invoice ZZ000001: Detalhes on the list, Enter on the document.
    Private Shared Sub Lines(work As Action(Of PCF120))
        Dim g = DirectCast(Dialogs.Find(Of Control)(F180, Function(c) c.Name = "Grid1"), C1.Win.C1FlexGrid.C1FlexGrid)
        ' Number order puts the only invoice, ZZ000001, on row 1.
        F180.mxSeqNum.PerformClick()
        g.Row = 1
        F180.mxDetails.PerformClick()
        ' Enter is sent as ChrW(13) through OnKeyPress, the same path a key typed on the grid
        ' takes.
        Job(Sub() Raise(g, "OnKeyPress", New KeyPressEventArgs(ChrW(13))), Sub(f) work(DirectCast(f, PCF120)))
    End Sub

    ' A line of 1 at 10 of a product that costs 20 asks the supervisor: a wrong password is refused and the line is
    ' not written; ADM / 1234 lets it through.
    <Fact>
    Public Sub Price_below_cost_needs_the_supervisors_password()
        ' before starts at -1 so the assert on it fails if the count was never taken.
        Dim refused = True, before = -1
        Lines(Sub(w)
                  Job(Sub()
                          Raise(w.Grid1, "OnKeyPress", New KeyPressEventArgs("A"c))
                      End Sub,
                      Sub(f)
                          Dim a = DirectCast(f, PCF122)
                          a.sProduct.Text = Code
                          ' Return on the product field fills the line from the product record.
                          Raise(a.sProduct, "OnKeyDown", New KeyEventArgs(Keys.Return))
                          a.sQuant.Text = "1" : a.sUnit.Text = "10"
                          ' Zero discounts keep the price at 10, below the product's 20.
                          a.sDesct1.Text = "0" : a.sDesct2.Text = "0" : a.sDesct3.Text = "0" : a.sDesct4.Text = "0"
                          a.sTaxaIva.EditText = "23"
                          Job(AddressOf a.btnSave.PerformClick, Sub(p)
                                                                    Dim pw = DirectCast(p, PCFSYS_Pede_Password)
                                                                    pw.sOper.Text = "ADM" : pw.sPass.Text = "9999"
                                                                    ' Queued before OK so the refusal message is
                                                                    ' answered.
                                                                    Dialogs.Press("OK")
                                                                    pw.btnOK.PerformClick()
                                                                    ' The attempt counts as refused only if the password
                                                                    ' form stayed open and no authorisation was granted.
                                                                    refused = Not pw.IsDisposed AndAlso Not Lasernet1.mAutorizado
                                                                    ' Cancel closes the password form so the refused
                                                                    ' save returns without a line.
                                                                    pw.btnCancel.PerformClick()
                                                                End Sub)
                          ' Taken between the refused and the accepted save, so it must still be
                          ' 0.
                          before = Col(Lasernet1.fPCFMOV, "A_PRODUCT").Count
                          Job(AddressOf a.btnSave.PerformClick, Sub(p)
                                                                    Dim pw = DirectCast(p, PCFSYS_Pede_Password)
                                                                    pw.sOper.Text = "ADM" : pw.sPass.Text = "1234"
                                                                    pw.btnOK.PerformClick()
                                                                End Sub)
                      End Sub)
                  w.Enabled = True
                  w.btnReturn.PerformClick()
              End Sub)
        Assert.True(refused, String.Join("; ", Dialogs.Seen))
        Assert.Equal(0, before)
        Assert.True(Lasernet1.mAutorizado)
        Assert.Equal({Code}, Col(Lasernet1.fPCFMOV, "A_PRODUCT"))
    End Sub

    ' The list's toolbar: Calc computes 12+3, Calend shows today and then the date picked.
    <Fact>
    Public Sub Calculator_and_calendar_from_the_toolbar()
        Dim sum = "", shown = "", picked = ""
        Job(Sub() Tool(F180.Toolbar1, "Calc"), Sub(f)
                                                   Dim c = DirectCast(f, PCFCAL)
                                                   ' Keys 1, 2, +, 3 and = give 12 + 3, so the display
                                                   ' must read 15.
                                                   For Each k In {"1", "2", "+", "3", "="}
                                                       c.xKey(k)
                                                   Next
                                                   sum = c.sDisplay.Text
                                               End Sub)
        Job(Sub() Tool(F180.Toolbar1, "Calend"), Sub(f)
                                                     Dim c = DirectCast(f, PCFCLD)
                                                     shown = c.lDate.Text
                                                     ' 9 March 2026 is a Monday, so the pt-PT long date
                                                     ' of the picked day starts with "segunda-feira".
                                                     c.Calendar1.SetDate(New Date(2026, 3, 9))
                                                     picked = c.lDate.Text
                                                     c.btnReturn.PerformClick()
                                                 End Sub)
        Assert.Equal("15", sum)
        Assert.Equal(Format(Today, "dddd, d MMMM yyyy"), shown)
        Assert.Equal("segunda-feira, 9 março 2026", picked)
    End Sub

    ' Main menu > Referências: a supplier's reference of a product is added to PCFRFA and listed.
    <Fact>
    Public Sub Reference_added_from_the_main_menu()
        Dim listed = 0
        Job(Sub() Tool(F180.MainMenu01, "miBaseTabRefs"), Sub(f)
                                                              Dim r = DirectCast(f, PCFTAB_Referencias)
                                                              r.btnAdd.PerformClick()
                                                              r.sRef.Text = "REF-9" : r.sEmbala.Text = "CX" : r.sProduct.Text = Code
                                                              r.btnSave.PerformClick()
                                                              ' Read while the form is still open, after the save
                                                              ' has refreshed its list.
                                                              listed = r.ListView1.Items.Count
                                                          End Sub)
        Assert.Equal(1, listed)
        ' The three fields of the first PCFRFA record are joined with spaces. An empty table makes
        ' (0) throw.
        Assert.Equal({"REF-9 CX " & Code}, {String.Join(" ", Col(Lasernet1.fPCFRFA, "C_REF")(0), Col(Lasernet1.fPCFRFA, "C_EMBALA")(0), Col(Lasernet1.fPCFRFA, "C_PRODUCT")(0))})
    End Sub

    ' A product with no list price dropped on the lines: the price typed in PCFK26_Inputbox is the line's.
    <Fact>
    Public Sub Price_asked_when_the_list_price_is_zero()
        Lines(Sub(w)
                  ' "ZZZ" matches the product with no list price and not Code, so Grid2's first
                  ' row is that product.
                  w.sProduct.Text = "ZZZ"
                  w.btnFam.PerformClick()
                  w.Grid2.Rows(0).Activate()
                  ' One args object serves both the drag-over and the drop, as in a single drag.
                  Dim d = New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                  Raise(w.Grid1, "OnDragOver", d)
                  ' Queued before the drop, whose question is answered Yes.
                  Dialogs.Press("Yes")
                  ' The price input box opens during the drop, so its answer must be registered
                  ' before OnDragDrop is raised.
                  Dialogs.Answer(Sub(f)
                                     DirectCast(f, PCFK26_Inputbox).sUnit.Text = "7,5"
                                     DirectCast(f, PCFK26_Inputbox).btnOK.PerformClick()
                                 End Sub)
                  Raise(w.Grid1, "OnDragDrop", d)
                  ' The lines form is enabled again only after the drop's work is done.
                  Assert.True(Jobs.Until(Function() w.Enabled))
                  w.btnReturn.PerformClick()
              End Sub)
        Assert.Equal({"7,5"}, Col(Lasernet1.fPCFMOV, "#A_UNIT"))
    End Sub

    ' Customers (toolbar "Clientes") > Descobre "BET": the list shows only BETA SA.
    <Fact>
    Public Sub Customers_list_filtered_by_Descobre()
        Dim codes As New List(Of String)
        Job(Sub() Tool(F180.Toolbar1, "Clientes"), Sub(f)
                                                       Dim l = DirectCast(f, NORVALIA)
                                                       ' Registered before mxDescobre so the search dialog
                                                       ' is answered as it opens.
                                                       Dialogs.Answer(Sub(d)
                                                                          DirectCast(d, NORVALIA_Descobre).sScan.Text = "BET"
                                                                          DirectCast(d, NORVALIA_Descobre).btnOK.PerformClick()
                                                                      End Sub)
                                                       l.mxDescobre.PerformClick()
                                                       ' Row 0 is the header, so data rows start at 1.
                                                       ' Column 3 holds the customer code.
                                                       For r = 1 To l.Grid2.Rows.Count - 1
                                                           codes.Add(Trim(l.Grid2.GetData(r, 3)))
                                                       Next
                                                       ' Setting DialogResult on a modal form closes it.
                                                       f.DialogResult = DialogResult.Cancel
                                                   End Sub)
        Assert.Equal({"00000002"}, codes)
    End Sub

    ' Indexing rebuilds each tag of a table with several under its own name: the receivables' seven (PCFREC3 of the
    ' post-dated list, PCFREC4 of the receipts ...).
    <Fact>
    Public Sub Indexing_keeps_every_tag_of_a_table()
        Dim f As New PCFSYS_Indexação
        f.Show()
        f.UltraButton1.PerformClick()
        f.btnReturn.PerformClick()
        ' The tag file is read as text. Each tag name is looked for between "TAG" and a tab, so
        ' PCFREC1 does not also match PCFREC10.
        Dim cdx = IO.File.ReadAllText(Lasernet1.mPath1 & "PCFREC.CDX")
        For n = 1 To 7
            Assert.Contains("TAG" & vbTab & "PCFREC" & n & vbTab, cdx)
        Next
        Assert.Contains("TAG" & vbTab & "PCFREC3" & vbTab & "DTOS(R_VENC_DT)+R_CLIENT" & vbTab, cdx)
    End Sub

    ' Documents archive (toolbar "Scanner") with no documents: Ver and a click on the grid open nothing.
    <Fact>
    Public Sub Empty_archive_views_nothing()
        Job(Sub() Tool(F180.Toolbar1, "Scanner"), Sub(f)
                                                     Dim l = DirectCast(f, PCFSYS_List_Documents)
                                                     ' OnActivated is declared on Form, not Control, so
                                                     ' Raise cannot reach it. The form's activation work
                                                     ' is run here directly.
                                                     GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(l, {EventArgs.Empty})
                                                     l.btnView.PerformClick()
                                                     Raise(l.Grid3, "OnClick", EventArgs.Empty)
                                                     l.btnReturn.PerformClick()
                                                 End Sub)
        ' The archive form is the only dialog counted, so neither Ver nor the grid click opened
        ' anything.
        Assert.True(Dialogs.Seen.Count = 1, String.Join("; ", Dialogs.Seen)) ' the archive itself
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Login.Dispose()
        ' Copied first, because disposing a form removes it from OpenForms while it is being
        ' enumerated.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' Lasernet1 is shared by every test instance, so its filter is reset here.
        Lasernet1.mFilter = ""
        ' Closes tables any test left open before the next test opens them again.
        sx_CloseAll()
    End Sub
End Class
