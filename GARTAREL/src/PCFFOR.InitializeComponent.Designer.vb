Partial Class PCFFOR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFFOR))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Encomendas")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Conta Corrente")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Faturas")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transacções")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Retorna")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Retorna")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool49_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ajuda")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool3_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool18_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Encomendas")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool8_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transacções")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool13_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool19_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Conta Corrente")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Locais")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool16_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool20_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Faturas")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool14_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool15_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool10_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool1_1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Teclado")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel9 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel10 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel11 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel12 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1_2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Novo Fornecedor")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Listagens")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Novo Fornecedor")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Fornecedores")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Listagens")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lista de Fornecedores")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha de Fornecedor")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiquetas para mailings")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiqueta de Endereço / Registo")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha de Fornecedor")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiquetas para mailings")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiqueta de Endereço / Registo")
        Me.ContextFor = New System.Windows.Forms.ContextMenu
        Me.miView = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.miEnc = New System.Windows.Forms.MenuItem
        Me.miTrans = New System.Windows.Forms.MenuItem
        Me.miFact = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.miPrintList = New System.Windows.Forms.MenuItem
        Me.miPrintFicha = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.miPrintEti = New System.Windows.Forms.MenuItem
        Me.miAddress = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.miStatus = New System.Windows.Forms.MenuItem
        Me.miDiversos = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.miMem = New System.Windows.Forms.MenuItem
        Me.miSeq = New System.Windows.Forms.MenuItem
        Me.miSeqFor = New System.Windows.Forms.MenuItem
        Me.miSeqNome = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindCod = New System.Windows.Forms.MenuItem
        Me.miFindName = New System.Windows.Forms.MenuItem
        Me.miDescobre = New System.Windows.Forms.MenuItem
        Me.miFindContrib = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miDesct = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.miArquivo = New System.Windows.Forms.MenuItem
        Me.miActivities = New System.Windows.Forms.MenuItem
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnLimpa = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbCongelados = New System.Windows.Forms.RadioButton
        Me.rbActivos = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbCod = New System.Windows.Forms.RadioButton
        Me.rbSin = New System.Windows.Forms.RadioButton
        Me.rbName = New System.Windows.Forms.RadioButton
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VisualizaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.EncomendasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransacçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FaturasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ImprimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SituaçãoContaCorrenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContaCorrenteDeDiversosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.MemorizaCódigoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SequênciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CódigoDeFornecedorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NomeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CódigoDeFornecedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DescobreParteDoNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NúmeroDeContribuinteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TabelaDeDescontosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArquivoElectrónicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActividadesCRMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.PCFFOR_Fill_Panel_Fill_Panel = New System.Windows.Forms.Panel
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel = New System.Windows.Forms.Panel
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.MainMenu01 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.PCFFOR_Fill_Panel = New System.Windows.Forms.Panel
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFFOR_Fill_Panel_Fill_Panel.SuspendLayout()
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFFOR_Fill_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextFor
        '
        Me.ContextFor.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miView, Me.MenuItem6, Me.miEnc, Me.miTrans, Me.miFact, Me.MenuItem9, Me.miPrint, Me.MenuItem34, Me.miStatus, Me.miDiversos, Me.MenuItem16, Me.miMem, Me.miSeq, Me.miFind, Me.MenuItem1, Me.miDesct, Me.MenuItem4, Me.miArquivo, Me.miActivities})
        '
        'miView
        '
        Me.miView.Index = 0
        Me.miView.Text = "Visualiza Ficha do Fornecedor"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "-"
        '
        'miEnc
        '
        Me.miEnc.Index = 2
        Me.miEnc.Text = "Encomendas"
        '
        'miTrans
        '
        Me.miTrans.Index = 3
        Me.miTrans.Text = "Transacções"
        '
        'miFact
        '
        Me.miFact.Index = 4
        Me.miFact.Text = "Faturas"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 5
        Me.MenuItem9.Text = "-"
        '
        'miPrint
        '
        Me.miPrint.Index = 6
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintList, Me.miPrintFicha, Me.MenuItem3, Me.miPrintEti, Me.miAddress})
        Me.miPrint.Text = "Imprime"
        '
        'miPrintList
        '
        Me.miPrintList.Index = 0
        Me.miPrintList.Text = "Lista de Fornecedores"
        '
        'miPrintFicha
        '
        Me.miPrintFicha.Index = 1
        Me.miPrintFicha.Text = "Ficha de Fornecedor"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'miPrintEti
        '
        Me.miPrintEti.Index = 3
        Me.miPrintEti.Text = "Etiquetas para mailimgs"
        '
        'miAddress
        '
        Me.miAddress.Index = 4
        Me.miAddress.Text = "Etiqueta de Endereço / Registo"
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 7
        Me.MenuItem34.Text = "-"
        '
        'miStatus
        '
        Me.miStatus.Index = 8
        Me.miStatus.Text = "Situação (Conta Corrente)"
        '
        'miDiversos
        '
        Me.miDiversos.Index = 9
        Me.miDiversos.Text = "Conta Corrente de Diversos"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 10
        Me.MenuItem16.Text = "-"
        '
        'miMem
        '
        Me.miMem.Index = 11
        Me.miMem.Text = "Memoriza Código"
        '
        'miSeq
        '
        Me.miSeq.Index = 12
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqFor, Me.miSeqNome})
        Me.miSeq.Text = "Sequência"
        '
        'miSeqFor
        '
        Me.miSeqFor.Index = 0
        Me.miSeqFor.Text = "Código de Fornecedor"
        '
        'miSeqNome
        '
        Me.miSeqNome.Index = 1
        Me.miSeqNome.Text = "Nome"
        '
        'miFind
        '
        Me.miFind.Index = 13
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindCod, Me.miFindName, Me.miDescobre, Me.miFindContrib})
        Me.miFind.Text = "Pesquisa"
        '
        'miFindCod
        '
        Me.miFindCod.Index = 0
        Me.miFindCod.Text = "Código de Fornecedor"
        '
        'miFindName
        '
        Me.miFindName.Index = 1
        Me.miFindName.Text = "Nome"
        '
        'miDescobre
        '
        Me.miDescobre.Index = 2
        Me.miDescobre.Text = "Descobre (parte do nome)"
        '
        'miFindContrib
        '
        Me.miFindContrib.Index = 3
        Me.miFindContrib.Text = "Número de Contribuinte"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 14
        Me.MenuItem1.Text = "-"
        '
        'miDesct
        '
        Me.miDesct.Index = 15
        Me.miDesct.Text = "Tabela de Descontos"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 16
        Me.MenuItem4.Text = "-"
        '
        'miArquivo
        '
        Me.miArquivo.Index = 17
        Me.miArquivo.Text = "Arquivo Electrónico"
        '
        'miActivities
        '
        Me.miActivities.Index = 18
        Me.miActivities.Text = "Actividades (CRM)"
        '
        'Grid2
        '
        Me.Grid2.AllowEditing = False
        Me.Grid2.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ContextMenu = Me.ContextFor
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.Location = New System.Drawing.Point(151, 0)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 37
        Me.Grid2.Rows.DefaultSize = 18
        Me.Grid2.Rows.MaxSize = 25
        Me.Grid2.Rows.MinSize = 16
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(1154, 661)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 81
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Appearance3
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnLimpa.Appearance = Appearance3
        Me.btnLimpa.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnLimpa.Location = New System.Drawing.Point(73, 76)
        Me.btnLimpa.Name = "btnLimpa"
        Me.btnLimpa.Size = New System.Drawing.Size(42, 38)
        Me.btnLimpa.TabIndex = 422
        Me.ToolTip1.SetToolTip(Me.btnLimpa, "Limpa Filtro")
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Actual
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
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(151, 661)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Etched
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Opaque
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rect
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 419
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnLimpa)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.sType)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 269)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 124)
        Me.GroupBox3.TabIndex = 421
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filtro"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 420
        Me.Label1.Text = "Tipo de Fornecedor"
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(10, 38)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(107, 21)
        Me.sType.TabIndex = 421
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbTodos)
        Me.GroupBox2.Controls.Add(Me.rbCongelados)
        Me.GroupBox2.Controls.Add(Me.rbActivos)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 105)
        Me.GroupBox2.TabIndex = 420
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Situação"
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
        'rbCongelados
        '
        Me.rbCongelados.AutoSize = True
        Me.rbCongelados.Location = New System.Drawing.Point(12, 69)
        Me.rbCongelados.Name = "rbCongelados"
        Me.rbCongelados.Size = New System.Drawing.Size(81, 17)
        Me.rbCongelados.TabIndex = 425
        Me.rbCongelados.Text = "Congelados"
        Me.rbCongelados.UseVisualStyleBackColor = True
        '
        'rbActivos
        '
        Me.rbActivos.AutoSize = True
        Me.rbActivos.Location = New System.Drawing.Point(12, 42)
        Me.rbActivos.Name = "rbActivos"
        Me.rbActivos.Size = New System.Drawing.Size(60, 17)
        Me.rbActivos.TabIndex = 424
        Me.rbActivos.Text = "Activos"
        Me.rbActivos.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbCod)
        Me.GroupBox1.Controls.Add(Me.rbSin)
        Me.GroupBox1.Controls.Add(Me.rbName)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(126, 108)
        Me.GroupBox1.TabIndex = 420
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sequência"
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
        'rbSin
        '
        Me.rbSin.AutoSize = True
        Me.rbSin.Location = New System.Drawing.Point(9, 72)
        Me.rbSin.Name = "rbSin"
        Me.rbSin.Size = New System.Drawing.Size(81, 17)
        Me.rbSin.TabIndex = 422
        Me.rbSin.Text = "Contribuinte"
        Me.rbSin.UseVisualStyleBackColor = True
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizaToolStripMenuItem, Me.ToolStripSeparator1, Me.EncomendasToolStripMenuItem, Me.TransacçõesToolStripMenuItem, Me.FaturasToolStripMenuItem, Me.ToolStripSeparator2, Me.ImprimeToolStripMenuItem, Me.ToolStripSeparator3, Me.SituaçãoContaCorrenteToolStripMenuItem, Me.ContaCorrenteDeDiversosToolStripMenuItem, Me.ToolStripSeparator4, Me.MemorizaCódigoToolStripMenuItem, Me.SequênciaToolStripMenuItem, Me.PesquisaToolStripMenuItem, Me.ToolStripSeparator5, Me.TabelaDeDescontosToolStripMenuItem, Me.ArquivoElectrónicoToolStripMenuItem, Me.ActividadesCRMToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(219, 320)
        '
        'VisualizaToolStripMenuItem
        '
        Me.VisualizaToolStripMenuItem.Name = "VisualizaToolStripMenuItem"
        Me.VisualizaToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.VisualizaToolStripMenuItem.Text = "Visualiza"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(215, 6)
        '
        'EncomendasToolStripMenuItem
        '
        Me.EncomendasToolStripMenuItem.Name = "EncomendasToolStripMenuItem"
        Me.EncomendasToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.EncomendasToolStripMenuItem.Text = "Encomendas"
        '
        'TransacçõesToolStripMenuItem
        '
        Me.TransacçõesToolStripMenuItem.Name = "TransacçõesToolStripMenuItem"
        Me.TransacçõesToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.TransacçõesToolStripMenuItem.Text = "Transacções"
        '
        'FaturasToolStripMenuItem
        '
        Me.FaturasToolStripMenuItem.Name = "FaturasToolStripMenuItem"
        Me.FaturasToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.FaturasToolStripMenuItem.Text = "Faturas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(215, 6)
        '
        'ImprimeToolStripMenuItem
        '
        Me.ImprimeToolStripMenuItem.Name = "ImprimeToolStripMenuItem"
        Me.ImprimeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ImprimeToolStripMenuItem.Text = "Imprime"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(215, 6)
        '
        'SituaçãoContaCorrenteToolStripMenuItem
        '
        Me.SituaçãoContaCorrenteToolStripMenuItem.Name = "SituaçãoContaCorrenteToolStripMenuItem"
        Me.SituaçãoContaCorrenteToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.SituaçãoContaCorrenteToolStripMenuItem.Text = "Situação (Conta Corrente)"
        '
        'ContaCorrenteDeDiversosToolStripMenuItem
        '
        Me.ContaCorrenteDeDiversosToolStripMenuItem.Name = "ContaCorrenteDeDiversosToolStripMenuItem"
        Me.ContaCorrenteDeDiversosToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ContaCorrenteDeDiversosToolStripMenuItem.Text = "Conta Corrente de Diversos"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(215, 6)
        '
        'MemorizaCódigoToolStripMenuItem
        '
        Me.MemorizaCódigoToolStripMenuItem.Name = "MemorizaCódigoToolStripMenuItem"
        Me.MemorizaCódigoToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.MemorizaCódigoToolStripMenuItem.Text = "Memoriza Código"
        '
        'SequênciaToolStripMenuItem
        '
        Me.SequênciaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CódigoDeFornecedorToolStripMenuItem1, Me.NomeToolStripMenuItem1})
        Me.SequênciaToolStripMenuItem.Name = "SequênciaToolStripMenuItem"
        Me.SequênciaToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.SequênciaToolStripMenuItem.Text = "Sequência"
        '
        'CódigoDeFornecedorToolStripMenuItem1
        '
        Me.CódigoDeFornecedorToolStripMenuItem1.Name = "CódigoDeFornecedorToolStripMenuItem1"
        Me.CódigoDeFornecedorToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.CódigoDeFornecedorToolStripMenuItem1.Text = "Código de Fornecedor"
        '
        'NomeToolStripMenuItem1
        '
        Me.NomeToolStripMenuItem1.Name = "NomeToolStripMenuItem1"
        Me.NomeToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.NomeToolStripMenuItem1.Text = "Nome"
        '
        'PesquisaToolStripMenuItem
        '
        Me.PesquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CódigoDeFornecedorToolStripMenuItem, Me.NomeToolStripMenuItem, Me.DescobreParteDoNomeToolStripMenuItem, Me.NúmeroDeContribuinteToolStripMenuItem})
        Me.PesquisaToolStripMenuItem.Name = "PesquisaToolStripMenuItem"
        Me.PesquisaToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.PesquisaToolStripMenuItem.Text = "Pesquisa"
        '
        'CódigoDeFornecedorToolStripMenuItem
        '
        Me.CódigoDeFornecedorToolStripMenuItem.Name = "CódigoDeFornecedorToolStripMenuItem"
        Me.CódigoDeFornecedorToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.CódigoDeFornecedorToolStripMenuItem.Text = "Código de Fornecedor"
        '
        'NomeToolStripMenuItem
        '
        Me.NomeToolStripMenuItem.Name = "NomeToolStripMenuItem"
        Me.NomeToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.NomeToolStripMenuItem.Text = "Nome"
        '
        'DescobreParteDoNomeToolStripMenuItem
        '
        Me.DescobreParteDoNomeToolStripMenuItem.Name = "DescobreParteDoNomeToolStripMenuItem"
        Me.DescobreParteDoNomeToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.DescobreParteDoNomeToolStripMenuItem.Text = "Descobre (parte do Nome)"
        '
        'NúmeroDeContribuinteToolStripMenuItem
        '
        Me.NúmeroDeContribuinteToolStripMenuItem.Name = "NúmeroDeContribuinteToolStripMenuItem"
        Me.NúmeroDeContribuinteToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.NúmeroDeContribuinteToolStripMenuItem.Text = "Número de Contribuinte"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(215, 6)
        '
        'TabelaDeDescontosToolStripMenuItem
        '
        Me.TabelaDeDescontosToolStripMenuItem.Name = "TabelaDeDescontosToolStripMenuItem"
        Me.TabelaDeDescontosToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.TabelaDeDescontosToolStripMenuItem.Text = "Tabela de Descontos"
        '
        'ArquivoElectrónicoToolStripMenuItem
        '
        Me.ArquivoElectrónicoToolStripMenuItem.Name = "ArquivoElectrónicoToolStripMenuItem"
        Me.ArquivoElectrónicoToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ArquivoElectrónicoToolStripMenuItem.Text = "Arquivo Electrónico"
        '
        'ActividadesCRMToolStripMenuItem
        '
        Me.ActividadesCRMToolStripMenuItem.Name = "ActividadesCRMToolStripMenuItem"
        Me.ActividadesCRMToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ActividadesCRMToolStripMenuItem.Text = "Actividades (CRM)"
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.PCFFOR_Fill_Panel_Fill_Panel
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.None
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(68, 167)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(1372, 112)
        ButtonTool3.InstanceProps.RecentlyUsed = False
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool49, ButtonTool3, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool8, ButtonTool13, ButtonTool16, ButtonTool1, ButtonTool10, ButtonTool14, ButtonTool15, ButtonTool47})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.BelowImage
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Hidden
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyInMenus
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool48.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool48.SharedPropsInternal.Caption = "Retorna"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool49_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool49_1.SharedPropsInternal.Caption = "Ajuda"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool3_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool3_1.SharedPropsInternal.Caption = "Ficha"
        ButtonTool3_1.SharedPropsInternal.ToolTipText = "Visualiza ficha de Fornecedor"
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool18_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool18_1.SharedPropsInternal.Caption = "Encomendas"
        ButtonTool18_1.SharedPropsInternal.ToolTipText = "Encomendas a um Fornecedor"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool8_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool8_1.SharedPropsInternal.Caption = "Transacções"
        ButtonTool8_1.SharedPropsInternal.ToolTipText = "Transacções para um Fornecedor"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool13_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool13_1.SharedPropsInternal.Caption = "Scanner"
        ButtonTool13_1.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documentos"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool19_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool19_1.SharedPropsInternal.Caption = "Conta Corrente"
        ButtonTool19_1.SharedPropsInternal.ToolTipText = "Conta Corrente de um Fornecedor"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool50.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool50.SharedPropsInternal.Caption = "Locais"
        ButtonTool50.SharedPropsInternal.ToolTipText = "Locais de recolha para um Fornecedor"
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool16_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool16_1.SharedPropsInternal.Caption = "CRM"
        ButtonTool16_1.SharedPropsInternal.ToolTipText = "Gestão de Actividades para um Fornecedor"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool20_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool20_1.SharedPropsInternal.Caption = "Faturas"
        ButtonTool20_1.SharedPropsInternal.ToolTipText = "Faturas para um Fornecedor"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool14_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool14_1.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool14_1.SharedPropsInternal.ToolTipText = "Página Anterior"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool15_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool15_1.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool15_1.SharedPropsInternal.ToolTipText = "Página Seguinte"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool10_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool10_1.SharedPropsInternal.Caption = "Menu"
        ButtonTool10_1.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool1_1.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool1_1.SharedPropsInternal.Caption = "Teclado"
        ButtonTool1_1.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool48, ButtonTool49_1, ButtonTool3_1, ButtonTool18_1, ButtonTool8_1, ButtonTool13_1, ButtonTool19_1, ButtonTool50, ButtonTool16_1, ButtonTool20_1, ButtonTool14_1, ButtonTool15_1, ButtonTool10_1, ButtonTool1_1})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        'PCFFOR_Fill_Panel_Fill_Panel
        '
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFFOR_Fill_Panel_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFFOR_Fill_Panel_Fill_Panel.Location = New System.Drawing.Point(0, 25)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Name = "PCFFOR_Fill_Panel_Fill_Panel"
        Me.PCFFOR_Fill_Panel_Fill_Panel.Size = New System.Drawing.Size(1326, 743)
        Me.PCFFOR_Fill_Panel_Fill_Panel.TabIndex = 0
        '
        'PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel
        '
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Controls.Add(Me.Grid2)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Controls.Add(Me.VScroll1)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Controls.Add(Me.NicePanel1)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Location = New System.Drawing.Point(0, 82)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Name = "PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel"
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Size = New System.Drawing.Size(1326, 661)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.TabIndex = 0
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Location = New System.Drawing.Point(1305, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(21, 661)
        Me.VScroll1.TabIndex = 421
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 82)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 661)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1326, 82)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 661)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1326, 82)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 743)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1326, 0)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 768)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        UltraStatusPanel5.Appearance = Appearance16
        UltraStatusPanel5.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel5.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        UltraStatusPanel6.Appearance = Appearance17
        UltraStatusPanel6.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.DateTime
        UltraStatusPanel6.Width = 60
        UltraStatusPanel7.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.OnOff
        UltraStatusPanel7.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel7.Width = 35
        UltraStatusPanel8.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.OnOff
        UltraStatusPanel8.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel8.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel8.Width = 40
        UltraStatusPanel9.Key = "SysName"
        UltraStatusPanel9.Text = "LaserWin"
        UltraStatusPanel10.Key = "Version"
        UltraStatusPanel10.Text = "Ver 1.0 (25/12/2003)"
        UltraStatusPanel10.Width = 120
        UltraStatusPanel11.Key = "Licence"
        UltraStatusPanel11.Text = "Licenciado a:"
        UltraStatusPanel11.Width = 370
        UltraStatusPanel12.Key = "Copyright"
        UltraStatusPanel12.Text = "Copyright Beldavel, Lda. 2012"
        UltraStatusPanel12.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8, UltraStatusPanel9, UltraStatusPanel10, UltraStatusPanel11, UltraStatusPanel12})
        Me.StatusBar1.Size = New System.Drawing.Size(1326, 24)
        Me.StatusBar1.TabIndex = 420
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'MainMenu01
        '
        Me.MainMenu01.DesignerFlags = 1
        Me.MainMenu01.DockWithinContainer = Me.PCFFOR_Fill_Panel
        Me.MainMenu01.ShowFullMenusDelay = 500
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1_2, PopupMenuTool1})
        UltraToolbar2.Text = "UltraToolbar1"
        Me.MainMenu01.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        ButtonTool12.SharedPropsInternal.Caption = "Novo Fornecedor"
        ButtonTool12.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        ButtonTool21.SharedPropsInternal.Caption = "Lista de Fornecedores"
        PopupMenuTool2.SharedPropsInternal.Caption = "Listagens"
        ButtonTool5.InstanceProps.IsFirstInGroup = True
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool2, ButtonTool4, ButtonTool5, ButtonTool6})
        ButtonTool7.SharedPropsInternal.Caption = "Ficha de Fornecedor"
        ButtonTool17.SharedPropsInternal.Caption = "Etiquetas para mailings"
        ButtonTool22.SharedPropsInternal.Caption = "Etiqueta de Endereço / Registo"
        Me.MainMenu01.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool12, ButtonTool21, PopupMenuTool2, ButtonTool7, ButtonTool17, ButtonTool22})
        '
        'PCFFOR_Fill_Panel
        '
        Me.PCFFOR_Fill_Panel.Controls.Add(Me.PCFFOR_Fill_Panel_Fill_Panel)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom)
        Me.PCFFOR_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFFOR_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFFOR_Fill_Panel.Location = New System.Drawing.Point(0, 0)
        Me.PCFFOR_Fill_Panel.Name = "PCFFOR_Fill_Panel"
        Me.PCFFOR_Fill_Panel.Size = New System.Drawing.Size(1326, 768)
        Me.PCFFOR_Fill_Panel.TabIndex = 421
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 25)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 743)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu01
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1326, 25)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 743)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu01
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1326, 25)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu01
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 768)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1326, 0)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu01
        '
        'PCFFOR
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1326, 792)
        Me.Controls.Add(Me.PCFFOR_Fill_Panel)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFFOR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000 - Lista de Fornecedores"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFFOR_Fill_Panel_Fill_Panel.ResumeLayout(False)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFFOR_Fill_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
