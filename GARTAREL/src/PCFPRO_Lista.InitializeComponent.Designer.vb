Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Lista))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Encomendas")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orçamentos")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transacções")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Serie")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ultimos")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Armazens")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Compostos")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Componentes")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Stocks Fábrica")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("GenericProd")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Retorna")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ultimos")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Serie")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Armazens")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Componentes")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Stocks Fábrica")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("GenericProd")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Limpa")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Retorna")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Encomendas")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transacções")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orçamentos")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Bobines")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Compostos")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Novo Produto")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Listagens")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Novo Produto")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Preços")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Listagens")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Preços")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Stocks")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Stocks Minímos")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Stocks por Armazém")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Ecovalores")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiquetas de Códigos de Barra")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Catálogo com Fotos")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Stocks")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Stocks Minímos")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Stocks por Armazém")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Ecovalores")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiquetas de Códigos de Barra")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Catálogo com Fotos")
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.xiView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.xiEnc = New System.Windows.Forms.ToolStripMenuItem
        Me.xiOrc = New System.Windows.Forms.ToolStripMenuItem
        Me.xiBob = New System.Windows.Forms.ToolStripMenuItem
        Me.xiTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.xiArm = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.xiPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.xiPrintPrc = New System.Windows.Forms.ToolStripMenuItem
        Me.xiPrintStk = New System.Windows.Forms.ToolStripMenuItem
        Me.xiPrintStkMin = New System.Windows.Forms.ToolStripMenuItem
        Me.xiPrintStkArm = New System.Windows.Forms.ToolStripMenuItem
        Me.xiPrintEcovalores = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.xiPrintLabel = New System.Windows.Forms.ToolStripMenuItem
        Me.xiPrintCatalogo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.xPrintRotação = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.xiLast = New System.Windows.Forms.ToolStripMenuItem
        Me.xiMem = New System.Windows.Forms.ToolStripMenuItem
        Me.xiRecalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.xiSeq = New System.Windows.Forms.ToolStripMenuItem
        Me.xiSeqCod = New System.Windows.Forms.ToolStripMenuItem
        Me.xiSeqName = New System.Windows.Forms.ToolStripMenuItem
        Me.xiSeqRef = New System.Windows.Forms.ToolStripMenuItem
        Me.xiSeqRefGen = New System.Windows.Forms.ToolStripMenuItem
        Me.xiFind = New System.Windows.Forms.ToolStripMenuItem
        Me.xiFindCod = New System.Windows.Forms.ToolStripMenuItem
        Me.xiFindName = New System.Windows.Forms.ToolStripMenuItem
        Me.xiDescobre = New System.Windows.Forms.ToolStripMenuItem
        Me.xiFindRef = New System.Windows.Forms.ToolStripMenuItem
        Me.xiFindRefGen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.xiArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.xiFabrico = New System.Windows.Forms.ToolStripMenuItem
        Me.xiSerials = New System.Windows.Forms.ToolStripMenuItem
        Me.xiExplode = New System.Windows.Forms.ToolStripMenuItem
        Me.xiimplode = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.xiUltimos = New System.Windows.Forms.ToolStripMenuItem
        Me.xiSpeedQuote = New System.Windows.Forms.ToolStripMenuItem
        Me.xiCapacidades = New System.Windows.Forms.ToolStripMenuItem
        Me.xiGeneric = New System.Windows.Forms.ToolStripMenuItem
        Me.xiActualizaPesos = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnLimpa = New Infragistics.Win.Misc.UltraButton
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.PCFPRO_Lista_Fill_Panel = New System.Windows.Forms.Panel
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel = New System.Windows.Forms.Panel
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.sGen = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbSem = New System.Windows.Forms.RadioButton
        Me.rbCom = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbGen = New System.Windows.Forms.RadioButton
        Me.rbCod = New System.Windows.Forms.RadioButton
        Me.rbForn = New System.Windows.Forms.RadioButton
        Me.rbName = New System.Windows.Forms.RadioButton
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenuPro = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFPRO_Lista_Fill_Panel.SuspendLayout()
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenuPro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid2
        '
        Me.Grid2.AllowEditing = False
        Me.Grid2.BackColor = System.Drawing.Color.LightYellow
        Me.Grid2.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.Light3D
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveDown
        Me.Grid2.Location = New System.Drawing.Point(151, 82)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 45
        Me.Grid2.Rows.DefaultSize = 18
        Me.Grid2.Rows.MaxSize = 25
        Me.Grid2.Rows.MinSize = 16
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(1197, 539)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 1
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiView, Me.ToolStripSeparator1, Me.xiEnc, Me.xiOrc, Me.xiBob, Me.xiTrans, Me.xiArm, Me.ToolStripSeparator2, Me.xiPrint, Me.ToolStripSeparator3, Me.xiLast, Me.xiMem, Me.xiRecalc, Me.ToolStripSeparator4, Me.xiSeq, Me.xiFind, Me.ToolStripSeparator5, Me.xiArquivo, Me.xiFabrico, Me.xiSerials, Me.xiExplode, Me.xiimplode, Me.ToolStripSeparator7, Me.xiUltimos, Me.xiSpeedQuote, Me.xiCapacidades, Me.xiGeneric, Me.xiActualizaPesos})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(261, 590)
        '
        'xiView
        '
        Me.xiView.Image = CType(resources.GetObject("xiView.Image"), System.Drawing.Image)
        Me.xiView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiView.Name = "xiView"
        Me.xiView.Size = New System.Drawing.Size(260, 24)
        Me.xiView.Text = "Visualiza Ficha de Produto"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(257, 6)
        '
        'xiEnc
        '
        Me.xiEnc.Image = CType(resources.GetObject("xiEnc.Image"), System.Drawing.Image)
        Me.xiEnc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiEnc.Name = "xiEnc"
        Me.xiEnc.Size = New System.Drawing.Size(260, 24)
        Me.xiEnc.Text = "Encomendas"
        '
        'xiOrc
        '
        Me.xiOrc.Image = CType(resources.GetObject("xiOrc.Image"), System.Drawing.Image)
        Me.xiOrc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiOrc.Name = "xiOrc"
        Me.xiOrc.Size = New System.Drawing.Size(260, 24)
        Me.xiOrc.Text = "Orçamentos"
        '
        'xiBob
        '
        Me.xiBob.Image = CType(resources.GetObject("xiBob.Image"), System.Drawing.Image)
        Me.xiBob.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiBob.Name = "xiBob"
        Me.xiBob.Size = New System.Drawing.Size(260, 24)
        Me.xiBob.Text = "Bobines, Rolos e Peças"
        '
        'xiTrans
        '
        Me.xiTrans.Image = CType(resources.GetObject("xiTrans.Image"), System.Drawing.Image)
        Me.xiTrans.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiTrans.Name = "xiTrans"
        Me.xiTrans.Size = New System.Drawing.Size(260, 24)
        Me.xiTrans.Text = "Transacções"
        '
        'xiArm
        '
        Me.xiArm.Image = CType(resources.GetObject("xiArm.Image"), System.Drawing.Image)
        Me.xiArm.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiArm.Name = "xiArm"
        Me.xiArm.Size = New System.Drawing.Size(260, 24)
        Me.xiArm.Text = "Stocks por Armazém"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(257, 6)
        '
        'xiPrint
        '
        Me.xiPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiPrintPrc, Me.xiPrintStk, Me.xiPrintStkMin, Me.xiPrintStkArm, Me.xiPrintEcovalores, Me.ToolStripSeparator8, Me.xiPrintLabel, Me.xiPrintCatalogo, Me.ToolStripSeparator6, Me.xPrintRotação})
        Me.xiPrint.Image = CType(resources.GetObject("xiPrint.Image"), System.Drawing.Image)
        Me.xiPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiPrint.Name = "xiPrint"
        Me.xiPrint.Size = New System.Drawing.Size(260, 24)
        Me.xiPrint.Text = "Imprime"
        '
        'xiPrintPrc
        '
        Me.xiPrintPrc.Name = "xiPrintPrc"
        Me.xiPrintPrc.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintPrc.Text = "Lista de Preços"
        '
        'xiPrintStk
        '
        Me.xiPrintStk.Name = "xiPrintStk"
        Me.xiPrintStk.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintStk.Text = "Lista de Stocks"
        '
        'xiPrintStkMin
        '
        Me.xiPrintStkMin.Name = "xiPrintStkMin"
        Me.xiPrintStkMin.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintStkMin.Text = "Lista de Stocks Minímos"
        '
        'xiPrintStkArm
        '
        Me.xiPrintStkArm.Name = "xiPrintStkArm"
        Me.xiPrintStkArm.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintStkArm.Text = "Lista de Stocks por Armazém"
        '
        'xiPrintEcovalores
        '
        Me.xiPrintEcovalores.Name = "xiPrintEcovalores"
        Me.xiPrintEcovalores.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintEcovalores.Text = "Lista de Ecovalores"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(228, 6)
        '
        'xiPrintLabel
        '
        Me.xiPrintLabel.Name = "xiPrintLabel"
        Me.xiPrintLabel.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintLabel.Text = "Etiquetas de Códigos de Barra"
        '
        'xiPrintCatalogo
        '
        Me.xiPrintCatalogo.Name = "xiPrintCatalogo"
        Me.xiPrintCatalogo.Size = New System.Drawing.Size(231, 22)
        Me.xiPrintCatalogo.Text = "Catálogo com Fotos"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(228, 6)
        '
        'xPrintRotação
        '
        Me.xPrintRotação.Name = "xPrintRotação"
        Me.xPrintRotação.Size = New System.Drawing.Size(231, 22)
        Me.xPrintRotação.Text = "Rotação de Stocks"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(257, 6)
        '
        'xiLast
        '
        Me.xiLast.Image = CType(resources.GetObject("xiLast.Image"), System.Drawing.Image)
        Me.xiLast.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiLast.Name = "xiLast"
        Me.xiLast.Size = New System.Drawing.Size(260, 24)
        Me.xiLast.Text = "Último Código"
        '
        'xiMem
        '
        Me.xiMem.Image = CType(resources.GetObject("xiMem.Image"), System.Drawing.Image)
        Me.xiMem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiMem.Name = "xiMem"
        Me.xiMem.Size = New System.Drawing.Size(260, 24)
        Me.xiMem.Text = "Memoriza Código"
        '
        'xiRecalc
        '
        Me.xiRecalc.Image = CType(resources.GetObject("xiRecalc.Image"), System.Drawing.Image)
        Me.xiRecalc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiRecalc.Name = "xiRecalc"
        Me.xiRecalc.Size = New System.Drawing.Size(260, 24)
        Me.xiRecalc.Text = "Recalcula Vendas Mensais"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(257, 6)
        '
        'xiSeq
        '
        Me.xiSeq.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiSeqCod, Me.xiSeqName, Me.xiSeqRef, Me.xiSeqRefGen})
        Me.xiSeq.Image = CType(resources.GetObject("xiSeq.Image"), System.Drawing.Image)
        Me.xiSeq.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiSeq.Name = "xiSeq"
        Me.xiSeq.Size = New System.Drawing.Size(260, 24)
        Me.xiSeq.Text = "Sequência"
        '
        'xiSeqCod
        '
        Me.xiSeqCod.Name = "xiSeqCod"
        Me.xiSeqCod.Size = New System.Drawing.Size(208, 22)
        Me.xiSeqCod.Text = "Código"
        '
        'xiSeqName
        '
        Me.xiSeqName.Name = "xiSeqName"
        Me.xiSeqName.Size = New System.Drawing.Size(208, 22)
        Me.xiSeqName.Text = "Nome"
        '
        'xiSeqRef
        '
        Me.xiSeqRef.Name = "xiSeqRef"
        Me.xiSeqRef.Size = New System.Drawing.Size(208, 22)
        Me.xiSeqRef.Text = "Referência de Fornecedor"
        '
        'xiSeqRefGen
        '
        Me.xiSeqRefGen.Name = "xiSeqRefGen"
        Me.xiSeqRefGen.Size = New System.Drawing.Size(208, 22)
        Me.xiSeqRefGen.Text = "Referência Genérica"
        '
        'xiFind
        '
        Me.xiFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiFindCod, Me.xiFindName, Me.xiDescobre, Me.xiFindRef, Me.xiFindRefGen})
        Me.xiFind.Image = CType(resources.GetObject("xiFind.Image"), System.Drawing.Image)
        Me.xiFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiFind.Name = "xiFind"
        Me.xiFind.Size = New System.Drawing.Size(260, 24)
        Me.xiFind.Text = "Pesquisa"
        '
        'xiFindCod
        '
        Me.xiFindCod.Name = "xiFindCod"
        Me.xiFindCod.Size = New System.Drawing.Size(214, 22)
        Me.xiFindCod.Text = "Código"
        '
        'xiFindName
        '
        Me.xiFindName.Name = "xiFindName"
        Me.xiFindName.Size = New System.Drawing.Size(214, 22)
        Me.xiFindName.Text = "Nome"
        '
        'xiDescobre
        '
        Me.xiDescobre.Name = "xiDescobre"
        Me.xiDescobre.Size = New System.Drawing.Size(214, 22)
        Me.xiDescobre.Text = "Descobre (parte do Nome)"
        '
        'xiFindRef
        '
        Me.xiFindRef.Name = "xiFindRef"
        Me.xiFindRef.Size = New System.Drawing.Size(214, 22)
        Me.xiFindRef.Text = "Referência de Fornecedor"
        '
        'xiFindRefGen
        '
        Me.xiFindRefGen.Name = "xiFindRefGen"
        Me.xiFindRefGen.Size = New System.Drawing.Size(214, 22)
        Me.xiFindRefGen.Text = "Referência Genérica"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(257, 6)
        '
        'xiArquivo
        '
        Me.xiArquivo.Image = CType(resources.GetObject("xiArquivo.Image"), System.Drawing.Image)
        Me.xiArquivo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiArquivo.Name = "xiArquivo"
        Me.xiArquivo.Size = New System.Drawing.Size(260, 24)
        Me.xiArquivo.Text = "Arquivo Electrónico"
        '
        'xiFabrico
        '
        Me.xiFabrico.Image = CType(resources.GetObject("xiFabrico.Image"), System.Drawing.Image)
        Me.xiFabrico.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiFabrico.Name = "xiFabrico"
        Me.xiFabrico.Size = New System.Drawing.Size(260, 24)
        Me.xiFabrico.Text = "Produtos Compostos / Actividades"
        '
        'xiSerials
        '
        Me.xiSerials.Image = CType(resources.GetObject("xiSerials.Image"), System.Drawing.Image)
        Me.xiSerials.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiSerials.Name = "xiSerials"
        Me.xiSerials.Size = New System.Drawing.Size(260, 24)
        Me.xiSerials.Text = "Números de Série"
        '
        'xiExplode
        '
        Me.xiExplode.Image = CType(resources.GetObject("xiExplode.Image"), System.Drawing.Image)
        Me.xiExplode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiExplode.Name = "xiExplode"
        Me.xiExplode.Size = New System.Drawing.Size(260, 24)
        Me.xiExplode.Text = "Visualiza Componentes (Explosão)"
        '
        'xiimplode
        '
        Me.xiimplode.Image = CType(resources.GetObject("xiimplode.Image"), System.Drawing.Image)
        Me.xiimplode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiimplode.Name = "xiimplode"
        Me.xiimplode.Size = New System.Drawing.Size(260, 24)
        Me.xiimplode.Text = "Visualiza Utilização (Implosão)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(257, 6)
        '
        'xiUltimos
        '
        Me.xiUltimos.Image = CType(resources.GetObject("xiUltimos.Image"), System.Drawing.Image)
        Me.xiUltimos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiUltimos.Name = "xiUltimos"
        Me.xiUltimos.Size = New System.Drawing.Size(260, 24)
        Me.xiUltimos.Text = "Últimos Preços"
        '
        'xiSpeedQuote
        '
        Me.xiSpeedQuote.Image = CType(resources.GetObject("xiSpeedQuote.Image"), System.Drawing.Image)
        Me.xiSpeedQuote.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiSpeedQuote.Name = "xiSpeedQuote"
        Me.xiSpeedQuote.Size = New System.Drawing.Size(260, 24)
        Me.xiSpeedQuote.Text = "Orçamento Rápido"
        '
        'xiCapacidades
        '
        Me.xiCapacidades.Image = CType(resources.GetObject("xiCapacidades.Image"), System.Drawing.Image)
        Me.xiCapacidades.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiCapacidades.Name = "xiCapacidades"
        Me.xiCapacidades.Size = New System.Drawing.Size(260, 24)
        Me.xiCapacidades.Text = "Capacidades"
        '
        'xiGeneric
        '
        Me.xiGeneric.Image = CType(resources.GetObject("xiGeneric.Image"), System.Drawing.Image)
        Me.xiGeneric.Name = "xiGeneric"
        Me.xiGeneric.Size = New System.Drawing.Size(260, 24)
        Me.xiGeneric.Text = "Informação Genérica"
        '
        'xiActualizaPesos
        '
        Me.xiActualizaPesos.Name = "xiActualizaPesos"
        Me.xiActualizaPesos.Size = New System.Drawing.Size(260, 24)
        Me.xiActualizaPesos.Text = "Actualiza Pesos"
        '
        'btnLimpa
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnLimpa.Appearance = Appearance3
        Me.btnLimpa.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnLimpa.Location = New System.Drawing.Point(69, 79)
        Me.btnLimpa.Name = "btnLimpa"
        Me.btnLimpa.Size = New System.Drawing.Size(42, 38)
        Me.btnLimpa.TabIndex = 421
        Me.ToolTip1.SetToolTip(Me.btnLimpa, "Limpa Filtro")
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Location = New System.Drawing.Point(1348, 82)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(21, 539)
        Me.VScroll1.TabIndex = 87
        '
        'PCFPRO_Lista_Fill_Panel
        '
        Me.PCFPRO_Lista_Fill_Panel.Controls.Add(Me.PCFPRO_Lista_Fill_Panel_Fill_Panel)
        Me.PCFPRO_Lista_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFPRO_Lista_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFPRO_Lista_Fill_Panel.Location = New System.Drawing.Point(0, 49)
        Me.PCFPRO_Lista_Fill_Panel.Name = "PCFPRO_Lista_Fill_Panel"
        Me.PCFPRO_Lista_Fill_Panel.Size = New System.Drawing.Size(1369, 645)
        Me.PCFPRO_Lista_Fill_Panel.TabIndex = 96
        '
        'PCFPRO_Lista_Fill_Panel_Fill_Panel
        '
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.Grid2)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.NicePanel1)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.VScroll1)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.StatusBar1)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Location = New System.Drawing.Point(0, 0)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Name = "PCFPRO_Lista_Fill_Panel_Fill_Panel"
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Size = New System.Drawing.Size(1369, 645)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.TabIndex = 96
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Standard
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.GroupBox3)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Left
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFPRO"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = ""
        Me.NicePanel1.HeaderVisible = False
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 82)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(151, 539)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleLine
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.MiddleCenter
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Standard
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Plain
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 415
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnLimpa)
        Me.GroupBox3.Controls.Add(Me.sGen)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 283)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 128)
        Me.GroupBox3.TabIndex = 420
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filtro"
        '
        'sGen
        '
        Me.sGen.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sGen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.sGen.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sGen.Location = New System.Drawing.Point(12, 40)
        Me.sGen.MaxMRUItems = 30
        Me.sGen.Name = "sGen"
        Me.sGen.Size = New System.Drawing.Size(101, 21)
        Me.sGen.TabIndex = 421
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 420
        Me.Label1.Text = "Família"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbTodos)
        Me.GroupBox2.Controls.Add(Me.rbSem)
        Me.GroupBox2.Controls.Add(Me.rbCom)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 164)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 105)
        Me.GroupBox2.TabIndex = 420
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stock"
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(12, 19)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 423
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbSem
        '
        Me.rbSem.AutoSize = True
        Me.rbSem.Location = New System.Drawing.Point(12, 69)
        Me.rbSem.Name = "rbSem"
        Me.rbSem.Size = New System.Drawing.Size(77, 17)
        Me.rbSem.TabIndex = 425
        Me.rbSem.Text = "Sem Stock"
        Me.rbSem.UseVisualStyleBackColor = True
        '
        'rbCom
        '
        Me.rbCom.AutoSize = True
        Me.rbCom.Location = New System.Drawing.Point(12, 42)
        Me.rbCom.Name = "rbCom"
        Me.rbCom.Size = New System.Drawing.Size(77, 17)
        Me.rbCom.TabIndex = 424
        Me.rbCom.Text = "Com Stock"
        Me.rbCom.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbGen)
        Me.GroupBox1.Controls.Add(Me.rbCod)
        Me.GroupBox1.Controls.Add(Me.rbForn)
        Me.GroupBox1.Controls.Add(Me.rbName)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(126, 125)
        Me.GroupBox1.TabIndex = 420
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sequência"
        '
        'rbGen
        '
        Me.rbGen.AutoSize = True
        Me.rbGen.Location = New System.Drawing.Point(9, 96)
        Me.rbGen.Name = "rbGen"
        Me.rbGen.Size = New System.Drawing.Size(92, 17)
        Me.rbGen.TabIndex = 423
        Me.rbGen.Text = "Refª Genérica"
        Me.rbGen.UseVisualStyleBackColor = True
        '
        'rbCod
        '
        Me.rbCod.AutoSize = True
        Me.rbCod.Checked = True
        Me.rbCod.Location = New System.Drawing.Point(9, 22)
        Me.rbCod.Name = "rbCod"
        Me.rbCod.Size = New System.Drawing.Size(58, 17)
        Me.rbCod.TabIndex = 420
        Me.rbCod.TabStop = True
        Me.rbCod.Text = "Código"
        Me.rbCod.UseVisualStyleBackColor = True
        '
        'rbForn
        '
        Me.rbForn.AutoSize = True
        Me.rbForn.Location = New System.Drawing.Point(9, 72)
        Me.rbForn.Name = "rbForn"
        Me.rbForn.Size = New System.Drawing.Size(103, 17)
        Me.rbForn.TabIndex = 422
        Me.rbForn.Text = "Refª Fornecedor"
        Me.rbForn.UseVisualStyleBackColor = True
        '
        'rbName
        '
        Me.rbName.AutoSize = True
        Me.rbName.Location = New System.Drawing.Point(9, 45)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(53, 17)
        Me.rbName.TabIndex = 421
        Me.rbName.Text = "Nome"
        Me.rbName.UseVisualStyleBackColor = True
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 82)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 539)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.PCFPRO_Lista_Fill_Panel_Fill_Panel
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(68, 167)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(1372, 112)
        ButtonTool2.InstanceProps.RecentlyUsed = False
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.RightOfImage
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Office2003
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        Appearance47.Image = resources.GetObject("Appearance40.Image")
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool19.SharedPropsInternal.Caption = "Preços"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Verifica Ultimos Preços para um Produto"
        Appearance45.Image = resources.GetObject("Appearance45.Image")
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool20.SharedPropsInternal.Caption = "Nº Série"
        ButtonTool20.SharedPropsInternal.ToolTipText = "Números de Série para um Produto"
        Appearance46.Image = resources.GetObject("Appearance46.Image")
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool21.SharedPropsInternal.Caption = "Armazéns"
        ButtonTool21.SharedPropsInternal.ToolTipText = "Stocks por Armazém"
        Appearance48.Image = resources.GetObject("Appearance47.Image")
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        ButtonTool22.SharedPropsInternal.Caption = "Componentes"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Composição de um Produto Composto"
        Appearance49.Image = resources.GetObject("Appearance50.Image")
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        ButtonTool23.SharedPropsInternal.Caption = "Fábrica"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Stocks da Fábrica"
        Appearance50.Image = resources.GetObject("Appearance48.Image")
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool24.SharedPropsInternal.Caption = "Informação"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Informação Genérica sobre um Produto"
        Appearance39.Image = resources.GetObject("Appearance39.Image")
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool25.SharedPropsInternal.Caption = "Pg Up"
        Appearance42.Image = resources.GetObject("Appearance42.Image")
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool26.SharedPropsInternal.Caption = "Pg Dn"
        Appearance41.Image = resources.GetObject("Appearance49.Image")
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance41
        ButtonTool27.SharedPropsInternal.Caption = "Filtro off"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Limpa Filtro"
        Appearance44.Image = resources.GetObject("Appearance44.Image")
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool28.SharedPropsInternal.Caption = "Retorna"
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool29.SharedPropsInternal.Caption = "Ajuda"
        Appearance24.Image = resources.GetObject("Appearance24.Image")
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool30.SharedPropsInternal.Caption = "Ficha"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Visualiza Ficha de Produto"
        Appearance25.Image = resources.GetObject("Appearance25.Image")
        ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool31.SharedPropsInternal.Caption = "Encomendas"
        ButtonTool31.SharedPropsInternal.ToolTipText = "Encomendas para um Produto"
        Appearance26.Image = resources.GetObject("Appearance26.Image")
        ButtonTool32.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool32.SharedPropsInternal.Caption = "Transacções"
        ButtonTool32.SharedPropsInternal.ToolTipText = "Transacções para um Produto"
        Appearance27.Image = resources.GetObject("Appearance27.Image")
        ButtonTool33.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool33.SharedPropsInternal.Caption = "Orçamentos"
        ButtonTool33.SharedPropsInternal.ToolTipText = "Orçamentos para um Produto"
        Appearance28.Image = resources.GetObject("Appearance28.Image")
        ButtonTool34.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool34.SharedPropsInternal.Caption = "Bobines"
        ButtonTool34.SharedPropsInternal.ToolTipText = "Bobines para um Produto"
        Appearance30.Image = resources.GetObject("Appearance30.Image")
        ButtonTool35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool35.SharedPropsInternal.Caption = "Compostos"
        ButtonTool35.SharedPropsInternal.ToolTipText = "Gestão de fabríco de Produtos Compostos"
        Appearance31.Image = resources.GetObject("Appearance31.Image")
        ButtonTool36.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool36.SharedPropsInternal.Caption = "Scanner"
        ButtonTool36.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        ButtonTool37.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool37.SharedPropsInternal.Caption = "Menu"
        ButtonTool37.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance33.Image = resources.GetObject("Appearance33.Image")
        ButtonTool38.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool38.SharedPropsInternal.Caption = "Teclado"
        ButtonTool38.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1369, 82)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 539)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1369, 82)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 621)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1369, 0)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 621)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance16.Image = resources.GetObject("Appearance16.Image")
        UltraStatusPanel1.Appearance = Appearance16
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.[Date]
        Appearance17.Image = resources.GetObject("Appearance17.Image")
        UltraStatusPanel2.Appearance = Appearance17
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Image
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.None
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.None
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "LaserWin"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0 (25/12/2003)"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licenciado a:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright Beldavel, Lda. 2012"
        UltraStatusPanel8.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1369, 24)
        Me.StatusBar1.TabIndex = 416
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 49)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Left"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 645)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenuPro
        '
        'MainMenuPro
        '
        Me.MainMenuPro.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenuPro.DesignerFlags = 1
        Me.MainMenuPro.DockWithinContainer = Me
        Me.MainMenuPro.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenuPro.LockToolbars = True
        Me.MainMenuPro.ShowFullMenusDelay = 0
        Me.MainMenuPro.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.WindowsVista
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.FloatingLocation = New System.Drawing.Point(987, 465)
        UltraToolbar2.FloatingSize = New System.Drawing.Size(107, 72)
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool39, PopupMenuTool1})
        UltraToolbar2.Text = "UltraToolbar1"
        Me.MainMenuPro.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        ButtonTool40.SharedPropsInternal.Caption = "Novo Produto"
        ButtonTool40.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        ButtonTool41.SharedPropsInternal.Caption = "Lista de Preços"
        ButtonTool41.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        PopupMenuTool2.SharedPropsInternal.Caption = "Listagens"
        ButtonTool47.InstanceProps.IsFirstInGroup = True
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48})
        ButtonTool49.SharedPropsInternal.Caption = "Lista de Stocks"
        ButtonTool50.SharedPropsInternal.Caption = "Lista de Stocks Minímos"
        ButtonTool51.SharedPropsInternal.Caption = "Lista de Stocks por Armazém"
        ButtonTool52.SharedPropsInternal.Caption = "Lista de Ecovalores"
        ButtonTool53.SharedPropsInternal.Caption = "Etiquetas de Códigos de Barra"
        ButtonTool54.SharedPropsInternal.Caption = "Catálogo com Fotos"
        Me.MainMenuPro.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool40, ButtonTool41, PopupMenuTool2, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54})
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1369, 49)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Right"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 645)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenuPro
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Top"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1369, 25)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenuPro
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 694)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1369, 0)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenuPro
        '
        'PCFPRO_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1369, 694)
        Me.Controls.Add(Me.PCFPRO_Lista_Fill_Panel)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(320, 320)
        Me.Name = "PCFPRO_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000 - Ficheiro de Produtos"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFPRO_Lista_Fill_Panel.ResumeLayout(False)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenuPro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
