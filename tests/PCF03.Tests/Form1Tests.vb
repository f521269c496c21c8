' PCF03's jobs from Form1, each through the form's own menu items and buttons.
Imports PCF03
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

''' <summary>
''' xUnit builds a new instance for each fact, so every test gets its own temp root, one-page PDF
''' and shown Form1, and Dispose closes that form afterwards.
''' </summary>
Public Class Form1Tests
    Implements IDisposable
    Private ReadOnly Temp As String, Pdf As String, F As Form1

    ' A temp WINROOT with the start data, a one-page PDF in C:\L2000Temp and Form1 shown on it.
    Public Sub New()
        Temp = Path.Combine(NewWinRoot(), "c", "L2000Temp")
        Pdf = Path.Combine(Temp, "doc.pdf")
        Using d As New PdfDocument
            d.AddPage()
            d.Save(Pdf)
        End Using
        F = New Form1
        F.Show()
        ' DoEvents lets the form finish the work Show queued before a test starts clicking.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        F.Dispose()
    End Sub

    ''' <summary>
    ''' Matches any recorded dialog whose text ends with "| " and then the given text.
    ''' </summary>
    Private Shared Function Said(text As String) As Boolean
        Return Dialogs.Seen.Any(Function(s) s.EndsWith("| " & text))
    End Function

    Private Sub Open()
        ' The answer is registered before the click because the open dialog runs inside
        ' PerformClick, where the test could not reach it afterwards. The editable (DropDown)
        ' combo box is taken as the file-name field.
        Dialogs.Answer(Sub(d)
                           Dialogs.Find(Of ComboBox)(d, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Pdf
                           d.AcceptButton.PerformClick()
                       End Sub)
        F.AbrirFicheiroToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ArgumentOpensItsPdf()
        ' The host's first command-line argument serves as the base name, and the PDF is copied
        ' under that name. The assertion then checks that a fresh Form1 has loaded that file once
        ' it is shown.
        Dim a = Environment.GetCommandLineArgs()(1)
        File.Copy(Pdf, Path.Combine(Temp, a & ".pdf"))
        Using g As New Form1
            g.Show()
            Assert.EndsWith(a & ".pdf", g.PdfViewer1.FilePath)
        End Using
    End Sub

    <Fact>
    Public Sub AbrirFicheiroOpensThePdf()
        Open()
        Assert.Equal(Pdf, F.PdfViewer1.FilePath)
    End Sub

    <Fact>
    Public Sub SigningRefusesTheSeededTaxNumber()
        Open()
        F.InserirAssinaturaDigitalToolStripMenuItem.PerformClick()
        ' The refusal must name the seeded number, and no "_signed" copy may appear beside the
        ' source.
        Assert.True(Said("509999905 invalido"))
        Assert.False(File.Exists(Path.Combine(Temp, "doc_signed.pdf")))
    End Sub

    <Fact>
    Public Sub ProtectingWritesACopyThatNeedsThePassword()
        Open()
        F.ProtegerPorPasswordToolStripMenuItem.PerformClick()
        Assert.True(F.NicePanel1.Visible)
        F.sOwnerPass.Text = "dono"
        F.sUserPass.Text = "leitor"
        ' The No is queued before the save so that whatever question the save asks is answered
        ' without blocking.
        Dialogs.Press("No")
        F.btnSave.PerformClick()
        Dim copy = Path.Combine(Temp, "doc_protected.pdf")
        Assert.Equal(copy, F.PdfViewer1.FilePath)
        ' Opening the copy without a password must fail, while the user password "leitor" opens
        ' it. Its single page matches the page added in the constructor.
        Assert.ThrowsAny(Of Exception)(Sub() PdfReader.Open(copy, PdfDocumentOpenMode.Import).Dispose())
        Using d = PdfReader.Open(copy, "leitor", PdfDocumentOpenMode.Import)
            Assert.Equal(1, d.PageCount)
        End Using
    End Sub

    <Fact>
    Public Sub MailAttachesTheShownPdf()
        Open()
        Dim text = ""
        Dialogs.Answer(Sub(d)
                           ' Takes the text of the first TextBox found in the mail dialog and
                           ' closes the dialog so the click can return.
                           text = Dialogs.Find(Of TextBox)(d, Function(t) True).Text
                           d.Close()
                       End Sub)
        F.ToolStripMenuItem1.PerformClick()
        Assert.Contains("Anexos: " & Pdf, text)
    End Sub

    <Fact>
    Public Sub ConfigurationSavesTheFourSettings()
        ' Form2 edits the config of PCF03.exe in the startup folder, which under a test is the test host's: the
        ' program and its config are put there for the test.
        Dim here = Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath), cfg = Path.Combine(Application.StartupPath, "PCF03.exe.config")
        ' Copies overwrite any leftovers, and the Finally block deletes both files so later tests
        ' start without them.
        File.Copy(Path.Combine(here, "PCF03.exe"), Path.Combine(Application.StartupPath, "PCF03.exe"), True)
        File.Copy(Path.Combine(here, "PCF03.exe.config"), cfg, True)
        Try
            F.ConfiguraçãoToolStripMenuItem.PerformClick()
            ' Single also asserts that exactly one Form2 is open.
            Dim c = Application.OpenForms.OfType(Of Form2)().Single()
            c.TextBox1.Text = "C:\Pasta" : c.TextBox2.Text = "C:\Pasta\a.pfx" : c.TextBox3.Text = "user" : c.TextBox4.Text = "pw"
            Assert.Equal("*"c, c.TextBox4.PasswordChar)
            c.btnSave.PerformClick()
            ' Keys come from the key attributes, and a duplicate key would make ToDictionary
            ' throw.
            Dim v = XDocument.Load(cfg).Descendants("add").ToDictionary(Function(e) e.@key, Function(e) e.@value)
            ' the password is written protected, not as typed, and read back as typed
            Assert.NotEqual("pw", v("Pw"))
            Assert.Equal({"C:\Pasta", "C:\Pasta\a.pfx", "user", "pw"}, {v("TempFolder"), v("PfxFile"), v("UserID"), Form2.xUnprotect(v("Pw"))})
            Assert.True(Said("Dados guardados na App.config"))
            c.btnExit.PerformClick()
        Finally
            File.Delete(cfg) : File.Delete(Path.Combine(Application.StartupPath, "PCF03.exe"))
        End Try
    End Sub

    <Fact>
    Public Sub ConfigurationSavesAKeyTheFileLacks()
        Dim here = Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath), cfg = Path.Combine(Application.StartupPath, "PCF03.exe.config")
        File.Copy(Path.Combine(here, "PCF03.exe"), Path.Combine(Application.StartupPath, "PCF03.exe"), True)
        ' The Pw entry is stripped, so the save has to create the key rather than update it.
        File.WriteAllText(cfg, File.ReadAllText(Path.Combine(here, "PCF03.exe.config")).Replace("<add key=""Pw"" value=""CERTIFICATE_PASSWORD"" />", ""))
        Try
            F.ConfiguraçãoToolStripMenuItem.PerformClick()
            Dim c = Application.OpenForms.OfType(Of Form2)().Single()
            c.TextBox4.Text = "pw"
            c.btnSave.PerformClick()
            Dim v = XDocument.Load(cfg).Descendants("add").ToDictionary(Function(e) e.@key, Function(e) e.@value)
            Assert.Equal("pw", Form2.xUnprotect(v("Pw")))
            c.btnExit.PerformClick()
        Finally
            File.Delete(cfg) : File.Delete(Path.Combine(Application.StartupPath, "PCF03.exe"))
        End Try
    End Sub

    <Fact>
    Public Sub SaidaEndsTheProgram()
        F.SaídaToolStripMenuItem.PerformClick()
        ' DoEvents lets the close requested by the menu item run before visibility is checked.
        Application.DoEvents()
        Assert.False(F.Visible)
    End Sub
End Class
