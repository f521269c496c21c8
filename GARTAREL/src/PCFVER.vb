''' <summary>
''' Shows an about window whose labels are filled on load from shared values, with a version line
''' stamped from the executable's creation time. Escape disposes the form, and the link label opens
''' a web page in Internet Explorer.
''' </summary>
Public Class PCFVER
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub PCFVER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lDescr.Text = xLang("Sistema de Gestão Comercial", "Business Management System", "Sistema de Gestion Comercial", "???")
        lContact.Text = "Tel: 21 000-0000      Fax: 21 000-0001      Email: geral@empresa.example"
        GroupBox1.Text = xLang("Este programa é licenciado a", "This program is licensed to", "Este programa és licenciado a", "???")
        lCompany.Text = mCompany
        lCompanyId.Text = xLang("Contribuinte ", "VAT Number ", "Contribuyente ", "???") & mContrib
        Dim xPath As Object
        ' Only the exact development value selects the fixed drive path; any other value builds
        ' the path under mPrgFolder.
        If mEnvironment = "Desenvolvimento" Then
            xPath = "E:\AA2000\GARTAREL\bin\Reactor\GARTAREL.exe"
        Else
            xPath = mPrgFolder & "\Beldavel\LaserWin\GARTAREL.exe"
        End If
        ' If the file is missing, lVersion keeps its designer text. The date shown is the creation
        ' time, not the last write time.
        If IO.File.Exists(CStr(xPath)) Then lVersion.Text = "Versão 8.0 (" & IO.File.GetCreationTime(CStr(xPath)).ToString & ")"
    End Sub

    Private Sub PCFVER_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Dispose both closes the form and frees it.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("IExplore.exe", "www.produto.example")
    End Sub

End Class
