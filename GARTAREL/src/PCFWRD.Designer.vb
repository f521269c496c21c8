<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFWRD
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFWRD))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Editor = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SalvaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OpçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriarNovoFicheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbriFicheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PedidoDePagementoTipo1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PedidoDePagamentoTipo2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PedidoDePagamentoTipo3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.PagamentoDeFaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.EncomendaAFornecedorTipo1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncomendaAFornecedorTipo2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrçamentoTipo1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrçamentoTipo2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrçamentoTipo3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarComoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "doc1"
        '
        'Editor
        '
        Me.Editor.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Editor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Editor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Editor.HideSelection = False
        Me.Editor.Location = New System.Drawing.Point(0, 24)
        Me.Editor.MaxLength = 0
        Me.Editor.Multiline = True
        Me.Editor.Name = "Editor"
        Me.Editor.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Editor.Size = New System.Drawing.Size(707, 465)
        Me.Editor.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(112, 26)
        '
        'SalvaToolStripMenuItem
        '
        Me.SalvaToolStripMenuItem.Name = "SalvaToolStripMenuItem"
        Me.SalvaToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SalvaToolStripMenuItem.Text = "Salva"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpçõesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(707, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpçõesToolStripMenuItem
        '
        Me.OpçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CriarNovoFicheiroToolStripMenuItem, Me.AbriFicheiroToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator4, Me.GuardarToolStripMenuItem, Me.GuardarComoToolStripMenuItem, Me.ToolStripSeparator5, Me.SairToolStripMenuItem})
        Me.OpçõesToolStripMenuItem.Name = "OpçõesToolStripMenuItem"
        Me.OpçõesToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.OpçõesToolStripMenuItem.Text = "Opções"
        '
        'CriarNovoFicheiroToolStripMenuItem
        '
        Me.CriarNovoFicheiroToolStripMenuItem.Name = "CriarNovoFicheiroToolStripMenuItem"
        Me.CriarNovoFicheiroToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CriarNovoFicheiroToolStripMenuItem.Text = "Criar Novo Ficheiro"
        '
        'AbriFicheiroToolStripMenuItem
        '
        Me.AbriFicheiroToolStripMenuItem.Name = "AbriFicheiroToolStripMenuItem"
        Me.AbriFicheiroToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AbriFicheiroToolStripMenuItem.Text = "Abri Ficheiro"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PedidoDePagementoTipo1ToolStripMenuItem, Me.PedidoDePagamentoTipo2ToolStripMenuItem1, Me.PedidoDePagamentoTipo3ToolStripMenuItem1, Me.ToolStripSeparator8, Me.PagamentoDeFaturaToolStripMenuItem, Me.ToolStripSeparator7, Me.EncomendaAFornecedorTipo1ToolStripMenuItem, Me.EncomendaAFornecedorTipo2ToolStripMenuItem1, Me.ToolStripSeparator6, Me.OrçamentoTipo1ToolStripMenuItem1, Me.OrçamentoTipo2ToolStripMenuItem1, Me.OrçamentoTipo3ToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem1.Text = "Textos Standard"
        '
        'PedidoDePagementoTipo1ToolStripMenuItem
        '
        Me.PedidoDePagementoTipo1ToolStripMenuItem.Name = "PedidoDePagementoTipo1ToolStripMenuItem"
        Me.PedidoDePagementoTipo1ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.PedidoDePagementoTipo1ToolStripMenuItem.Text = "Pedido de Pagemento Tipo 1"
        '
        'PedidoDePagamentoTipo2ToolStripMenuItem1
        '
        Me.PedidoDePagamentoTipo2ToolStripMenuItem1.Name = "PedidoDePagamentoTipo2ToolStripMenuItem1"
        Me.PedidoDePagamentoTipo2ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.PedidoDePagamentoTipo2ToolStripMenuItem1.Text = "Pedido de Pagamento Tipo 2"
        '
        'PedidoDePagamentoTipo3ToolStripMenuItem1
        '
        Me.PedidoDePagamentoTipo3ToolStripMenuItem1.Name = "PedidoDePagamentoTipo3ToolStripMenuItem1"
        Me.PedidoDePagamentoTipo3ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.PedidoDePagamentoTipo3ToolStripMenuItem1.Text = "Pedido de Pagamento Tipo 3"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(236, 6)
        '
        'PagamentoDeFaturaToolStripMenuItem
        '
        Me.PagamentoDeFaturaToolStripMenuItem.Name = "PagamentoDeFaturaToolStripMenuItem"
        Me.PagamentoDeFaturaToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.PagamentoDeFaturaToolStripMenuItem.Text = "Pagamento de Fatura"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(236, 6)
        '
        'EncomendaAFornecedorTipo1ToolStripMenuItem
        '
        Me.EncomendaAFornecedorTipo1ToolStripMenuItem.Name = "EncomendaAFornecedorTipo1ToolStripMenuItem"
        Me.EncomendaAFornecedorTipo1ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.EncomendaAFornecedorTipo1ToolStripMenuItem.Text = "Encomenda a Fornecedor Tipo 1"
        '
        'EncomendaAFornecedorTipo2ToolStripMenuItem1
        '
        Me.EncomendaAFornecedorTipo2ToolStripMenuItem1.Name = "EncomendaAFornecedorTipo2ToolStripMenuItem1"
        Me.EncomendaAFornecedorTipo2ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.EncomendaAFornecedorTipo2ToolStripMenuItem1.Text = "Encomenda a Fornecedor Tipo 2"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(236, 6)
        '
        'OrçamentoTipo1ToolStripMenuItem1
        '
        Me.OrçamentoTipo1ToolStripMenuItem1.Name = "OrçamentoTipo1ToolStripMenuItem1"
        Me.OrçamentoTipo1ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.OrçamentoTipo1ToolStripMenuItem1.Text = "Orçamento Tipo 1"
        '
        'OrçamentoTipo2ToolStripMenuItem1
        '
        Me.OrçamentoTipo2ToolStripMenuItem1.Name = "OrçamentoTipo2ToolStripMenuItem1"
        Me.OrçamentoTipo2ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.OrçamentoTipo2ToolStripMenuItem1.Text = "Orçamento Tipo 2"
        '
        'OrçamentoTipo3ToolStripMenuItem1
        '
        Me.OrçamentoTipo3ToolStripMenuItem1.Name = "OrçamentoTipo3ToolStripMenuItem1"
        Me.OrçamentoTipo3ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.OrçamentoTipo3ToolStripMenuItem1.Text = "Orçamento Tipo 3"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(173, 6)
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'GuardarComoToolStripMenuItem
        '
        Me.GuardarComoToolStripMenuItem.Name = "GuardarComoToolStripMenuItem"
        Me.GuardarComoToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.GuardarComoToolStripMenuItem.Text = "Guardar Como ..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(173, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'PCFWRD
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(707, 489)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Editor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "PCFWRD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000 - Mini Processador de Texto"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Editor As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriarNovoFicheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbriFicheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarComoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PedidoDePagementoTipo1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PedidoDePagamentoTipo2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PedidoDePagamentoTipo3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PagamentoDeFaturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EncomendaAFornecedorTipo1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncomendaAFornecedorTipo2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrçamentoTipo1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrçamentoTipo2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrçamentoTipo3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SalvaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
End Class
