<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL83_Pedidos_ao_Armazém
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

    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents miSuspend As System.Windows.Forms.MenuItem
    Friend WithEvents miReactiva As System.Windows.Forms.MenuItem
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents miVazias As System.Windows.Forms.MenuItem
    Friend WithEvents btnLabels As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZap As Infragistics.Win.Misc.UltraButton
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintLista As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintPed As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Grid5 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents miPri1 As System.Windows.Forms.MenuItem
    Friend WithEvents miPri2 As System.Windows.Forms.MenuItem
    Friend WithEvents miPri3 As System.Windows.Forms.MenuItem
    Friend WithEvents miZapMenu As System.Windows.Forms.MenuItem
    Friend WithEvents miZap As System.Windows.Forms.MenuItem
    Friend WithEvents miZapAnteriores As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Psion1 As System.Windows.Forms.MenuItem
    Friend WithEvents Psion2 As System.Windows.Forms.MenuItem
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Psion4 As System.Windows.Forms.MenuItem
    Friend WithEvents Psion5 As System.Windows.Forms.MenuItem
    Friend WithEvents Psion6 As System.Windows.Forms.MenuItem
    Friend WithEvents Psion9 As System.Windows.Forms.MenuItem
    Friend WithEvents Psion3 As System.Windows.Forms.MenuItem
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFL83_Pedidos_ao_Armazém))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.Grid5 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.miSuspend = New System.Windows.Forms.MenuItem()
        Me.miReactiva = New System.Windows.Forms.MenuItem()
        Me.miDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.miPrintLista = New System.Windows.Forms.MenuItem()
        Me.miPrintPed = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.miZapMenu = New System.Windows.Forms.MenuItem()
        Me.miZap = New System.Windows.Forms.MenuItem()
        Me.miZapAnteriores = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.miVazias = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.miPri1 = New System.Windows.Forms.MenuItem()
        Me.miPri2 = New System.Windows.Forms.MenuItem()
        Me.miPri3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.Psion1 = New System.Windows.Forms.MenuItem()
        Me.Psion2 = New System.Windows.Forms.MenuItem()
        Me.Psion3 = New System.Windows.Forms.MenuItem()
        Me.Psion4 = New System.Windows.Forms.MenuItem()
        Me.Psion5 = New System.Windows.Forms.MenuItem()
        Me.Psion6 = New System.Windows.Forms.MenuItem()
        Me.Psion9 = New System.Windows.Forms.MenuItem()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnLabels = New Infragistics.Win.Misc.UltraButton()
        Me.btnZap = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.Label22 = New System.Windows.Forms.Label()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel2
        '
        Appearance6.BackColor = System.Drawing.Color.SeaShell
        Appearance6.BackColor2 = System.Drawing.Color.DarkCyan
        Appearance6.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance6.ForeColor = System.Drawing.Color.White
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance6
        Me.UltraLabel2.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel2.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel2.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel2.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(960, 48)
        Me.UltraLabel2.TabIndex = 229
        Me.UltraLabel2.Text = "Lista de Pedidos ao Armazém"
        '
        'Grid5
        '
        Me.Grid5.ColumnInfo = resources.GetString("Grid5.ColumnInfo")
        Me.Grid5.ContextMenu = Me.ContextMenu1
        Me.Grid5.Location = New System.Drawing.Point(8, 64)
        Me.Grid5.Name = "Grid5"
        Me.Grid5.Rows.DefaultSize = 17
        Me.Grid5.Size = New System.Drawing.Size(960, 424)
        Me.Grid5.StyleInfo = resources.GetString("Grid5.StyleInfo")
        Me.Grid5.TabIndex = 248
        Me.Grid5.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSuspend, Me.miReactiva, Me.miDelete, Me.MenuItem4, Me.miPrintLista, Me.miPrintPed, Me.MenuItem2, Me.miZapMenu, Me.MenuItem1, Me.miVazias, Me.MenuItem3, Me.MenuItem5})
        '
        'miSuspend
        '
        Me.miSuspend.Index = 0
        Me.miSuspend.Text = "Suspende um Pedido (passa a X)"
        '
        'miReactiva
        '
        Me.miReactiva.Index = 1
        Me.miReactiva.Text = "Reactiva um Pedido (passa a A)"
        '
        'miDelete
        '
        Me.miDelete.Index = 2
        Me.miDelete.Text = "Elimina Pedido"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'miPrintLista
        '
        Me.miPrintLista.Index = 4
        Me.miPrintLista.Text = "Imprime Listagem"
        '
        'miPrintPed
        '
        Me.miPrintPed.Index = 5
        Me.miPrintPed.Text = "Imprime Pedido"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 6
        Me.MenuItem2.Text = "-"
        '
        'miZapMenu
        '
        Me.miZapMenu.Index = 7
        Me.miZapMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miZap, Me.miZapAnteriores})
        Me.miZapMenu.Text = "Limpa Ficheiro"
        '
        'miZap
        '
        Me.miZap.Index = 0
        Me.miZap.Text = "Todos os Pedidos"
        '
        'miZapAnteriores
        '
        Me.miZapAnteriores.Index = 1
        Me.miZapAnteriores.Text = "Dias anteriores"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 8
        Me.MenuItem1.Text = "-"
        '
        'miVazias
        '
        Me.miVazias.Index = 9
        Me.miVazias.Text = "Lista de Bobines vazias"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 10
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPri1, Me.miPri2, Me.miPri3})
        Me.MenuItem3.Text = "Altera prioridade"
        '
        'miPri1
        '
        Me.miPri1.Index = 0
        Me.miPri1.Text = "Prioridade 1"
        '
        'miPri2
        '
        Me.miPri2.Index = 1
        Me.miPri2.Text = "Prioridade 2"
        '
        'miPri3
        '
        Me.miPri3.Index = 2
        Me.miPri3.Text = "Prioridade 3"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 11
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Psion1, Me.Psion2, Me.Psion3, Me.Psion4, Me.Psion5, Me.Psion6, Me.Psion9})
        Me.MenuItem5.Text = "Elimina Ficheiro de Pedidos"
        '
        'Psion1
        '
        Me.Psion1.Index = 0
        Me.Psion1.Text = "Psion 1"
        '
        'Psion2
        '
        Me.Psion2.Index = 1
        Me.Psion2.Text = "Psion 2"
        '
        'Psion3
        '
        Me.Psion3.Index = 2
        Me.Psion3.Text = "Psion 3"
        '
        'Psion4
        '
        Me.Psion4.Index = 3
        Me.Psion4.Text = "Psion 4"
        '
        'Psion5
        '
        Me.Psion5.Index = 4
        Me.Psion5.Text = "Psion 5"
        '
        'Psion6
        '
        Me.Psion6.Index = 5
        Me.Psion6.Text = "Psion 6"
        '
        'Psion9
        '
        Me.Psion9.Index = 6
        Me.Psion9.Text = "Psion 9"
        '
        'btnReturn
        '
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnReturn.Appearance = Appearance7
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(348, 496)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 249
        Me.btnReturn.Text = "Retorna"
        '
        'btnLabels
        '
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnLabels.Appearance = Appearance8
        Me.btnLabels.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnLabels.Location = New System.Drawing.Point(16, 496)
        Me.btnLabels.Name = "btnLabels"
        Me.btnLabels.Size = New System.Drawing.Size(96, 44)
        Me.btnLabels.TabIndex = 250
        Me.btnLabels.Text = "Etiquetas"
        '
        'btnZap
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnZap.Appearance = Appearance9
        Me.btnZap.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZap.Location = New System.Drawing.Point(128, 496)
        Me.btnZap.Name = "btnZap"
        Me.btnZap.Size = New System.Drawing.Size(96, 44)
        Me.btnZap.TabIndex = 251
        Me.btnZap.Text = "Limpa"
        '
        'btnPrint
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnPrint.Appearance = Appearance10
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(240, 496)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 252
        Me.btnPrint.Text = "Imprime"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(880, 512)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 24)
        Me.Label22.TabIndex = 253
        Me.Label22.Text = "PCFL83"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCFL83_Pedidos_ao_Armazém
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(978, 549)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnZap)
        Me.Controls.Add(Me.btnLabels)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Grid5)
        Me.Controls.Add(Me.UltraLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFL83_Pedidos_ao_Armazém"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Pedidos ao Armazém"
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
