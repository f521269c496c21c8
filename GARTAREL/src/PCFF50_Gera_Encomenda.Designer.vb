Partial Class PCFF50_Gera_Encomenda
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento que se segue é necessário para o Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o edite com o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFF50_Gera_Encomenda))
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Matricula", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Actual", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Res", 2)
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.cbExclude = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.sTotArm = New System.Windows.Forms.TextBox
        Me.sTotFab = New System.Windows.Forms.TextBox
        Me.Grid7 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Grid6 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Grid3 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.btnPrtOK = New Infragistics.Win.Misc.UltraButton
        Me.btnPrtNo = New Infragistics.Win.Misc.UltraButton
        Me.rbSelected = New System.Windows.Forms.RadioButton
        Me.rbTudo = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.sMapName = New AxPOWEREDITLib.AxPowerEdit
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnExport = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.sLocal4 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit
        Me.sLocal3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sLocal2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sLocal1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sObs3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sObs2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.sObs1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.sDaysPP = New AxPOWEREDITLib.AxPowerEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnConfirm = New Infragistics.Win.Misc.UltraButton
        Me.btnDesiste = New Infragistics.Win.Misc.UltraButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.btnCriaEnc = New Infragistics.Win.Misc.UltraButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.btnProd = New Infragistics.Win.Misc.UltraButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.sTotal = New AxPOWEREDITLib.AxPowerEdit
        Me.btnAnalise = New Infragistics.Win.Misc.UltraButton
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miAnalise = New System.Windows.Forms.ToolStripMenuItem
        Me.miCriaNova = New System.Windows.Forms.ToolStripMenuItem
        Me.miZap = New System.Windows.Forms.ToolStripMenuItem
        Me.miQuantZero = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.miPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.miExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.miSelAll = New System.Windows.Forms.ToolStripMenuItem
        Me.TodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.Bobines16ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Bobines14ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Bobines13ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Bobines12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Bobines10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Bobines8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Bobines6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.PeçasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miUnSelAll = New System.Windows.Forms.ToolStripMenuItem
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.Grid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sLocal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDaysPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.cbExclude)
        Me.NicePanel1.Controls.Add(Me.Label17)
        Me.NicePanel1.Controls.Add(Me.NicePanel4)
        Me.NicePanel1.Controls.Add(Me.NicePanel3)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnExport)
        Me.NicePanel1.Controls.Add(Me.NicePanel2)
        Me.NicePanel1.Controls.Add(Me.btnCriaEnc)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.UltraProgressBar1)
        Me.NicePanel1.Controls.Add(Me.btnProd)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.sTotal)
        Me.NicePanel1.Controls.Add(Me.btnAnalise)
        Me.NicePanel1.Controls.Add(Me.Grid1)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Dim HI1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI1.Image = Nothing
        Me.NicePanel1.FooterImage = HI1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        Dim HI2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI2.ClipArt = PureComponents.NicePanel.ImageClipArt.LoginArea8BLBW
        HI2.Image = CType(resources1.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HI2
        Me.NicePanel1.HeaderText = "Encomenda Virtual"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1243, 732)
        Dim PCS1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim CS1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        CS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        CS1.BaseColor = System.Drawing.Color.Transparent
        CS1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        CS1.BorderStyle = PureComponents.NicePanel.BorderStyle.FixedSingle
        CS1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
        CS1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        CS1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        CS1.FlashItemBackColor = System.Drawing.Color.Red
        CS1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        CS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CS1.ForeColor = System.Drawing.Color.Black
        CS1.Shape = PureComponents.NicePanel.Shape.Office2003
        PCS1.ContainerStyle = CS1
        Dim PHS1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PHS1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS1.FlashForeColor = System.Drawing.Color.White
        PHS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PHS1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PHS1.Size = PureComponents.NicePanel.PanelHeaderSize.Half
        PCS1.FooterStyle = PHS1
        Dim PHS2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PHS2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS2.FlashForeColor = System.Drawing.Color.White
        PHS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PHS2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PHS2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PCS1.HeaderStyle = PHS2
        Me.NicePanel1.Style = PCS1
        Me.NicePanel1.TabIndex = 0
        '
        'cbExclude
        '
        Me.cbExclude.AutoSize = True
        Me.cbExclude.Location = New System.Drawing.Point(277, 692)
        Me.cbExclude.Name = "cbExclude"
        Me.cbExclude.Size = New System.Drawing.Size(167, 17)
        Me.cbExclude.TabIndex = 366
        Me.cbExclude.Text = "Excluir Clientes na Situação X"
        Me.cbExclude.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(1162, 697)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 24)
        Me.Label17.TabIndex = 365
        Me.Label17.Text = "PCFF50"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage8.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage8
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.sTotArm)
        Me.NicePanel4.Controls.Add(Me.sTotFab)
        Me.NicePanel4.Controls.Add(Me.Grid7)
        Me.NicePanel4.Controls.Add(Me.Grid6)
        Me.NicePanel4.Controls.Add(Me.Grid3)
        Me.NicePanel4.Controls.Add(Me.UltraButton1)
        Me.NicePanel4.Controls.Add(Me.UltraGrid1)
        Me.NicePanel4.Controls.Add(Me.UltraButton2)
        Dim HI8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI8.Image = Nothing
        Me.NicePanel4.FooterImage = HI8
        Me.NicePanel4.FooterText = ""
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        Dim HI10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI10.Image = CType(resources1.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HI10
        Me.NicePanel4.HeaderText = "Lista de Stocks"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(620, 49)
        Me.NicePanel4.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Self
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = True
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(586, 571)
        Dim PCS6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim CS6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        CS6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        CS6.BaseColor = System.Drawing.Color.Transparent
        CS6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        CS6.BorderStyle = PureComponents.NicePanel.BorderStyle.FixedSingle
        CS6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
        CS6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        CS6.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        CS6.FlashItemBackColor = System.Drawing.Color.Red
        CS6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        CS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CS6.ForeColor = System.Drawing.Color.Black
        CS6.Shape = PureComponents.NicePanel.Shape.Office2003
        PCS6.ContainerStyle = CS6
        Dim PHS11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS11.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS11.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PHS11.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS11.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS11.FlashForeColor = System.Drawing.Color.White
        PHS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PHS11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PHS11.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PCS6.FooterStyle = PHS11
        Dim PHS12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS12.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS12.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PHS12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS12.FlashForeColor = System.Drawing.Color.White
        PHS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PHS12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PHS12.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PCS6.HeaderStyle = PHS12
        Me.NicePanel4.Style = PCS6
        Me.NicePanel4.TabIndex = 364
        '
        'sTotArm
        '
        Me.sTotArm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sTotArm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTotArm.Location = New System.Drawing.Point(196, 539)
        Me.sTotArm.Name = "sTotArm"
        Me.sTotArm.ReadOnly = True
        Me.sTotArm.Size = New System.Drawing.Size(89, 20)
        Me.sTotArm.TabIndex = 284
        Me.sTotArm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sTotFab
        '
        Me.sTotFab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sTotFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTotFab.Location = New System.Drawing.Point(486, 541)
        Me.sTotFab.Name = "sTotFab"
        Me.sTotFab.ReadOnly = True
        Me.sTotFab.Size = New System.Drawing.Size(89, 20)
        Me.sTotFab.TabIndex = 283
        Me.sTotFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Grid7
        '
        Me.Grid7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid7.DisplayLayout.AddNewBox.Prompt = "Add ..."
        appearance15.BackColor = System.Drawing.Color.White
        Me.Grid7.DisplayLayout.Appearance = appearance15
        Me.Grid7.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        appearance16.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand3.Override.ActiveRowAppearance = appearance16
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand3.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand3.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid7.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid7.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        appearance17.BackColor = System.Drawing.Color.Transparent
        Me.Grid7.DisplayLayout.Override.CardAreaAppearance = appearance17
        appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance18.FontData.BoldAsString = "True"
        appearance18.FontData.Name = "Arial"
        appearance18.FontData.SizeInPoints = 10.0!
        appearance18.ForeColor = System.Drawing.Color.White
        appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid7.DisplayLayout.Override.HeaderAppearance = appearance18
        Me.Grid7.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid7.DisplayLayout.Override.NullText = ""
        appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid7.DisplayLayout.Override.RowSelectorAppearance = appearance19
        appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid7.DisplayLayout.Override.SelectedRowAppearance = appearance20
        Me.Grid7.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid7.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid7.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid7.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid7.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid7.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid7.Location = New System.Drawing.Point(297, 414)
        Me.Grid7.Name = "Grid7"
        Me.Grid7.Size = New System.Drawing.Size(284, 111)
        Me.Grid7.TabIndex = 282
        Me.Grid7.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'Grid6
        '
        Me.Grid6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid6.DisplayLayout.AddNewBox.Prompt = "Add ..."
        appearance21.BackColor = System.Drawing.Color.White
        Me.Grid6.DisplayLayout.Appearance = appearance21
        Me.Grid6.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        appearance22.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand4.Override.ActiveRowAppearance = appearance22
        UltraGridBand4.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand4.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand4.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand4.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid6.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Grid6.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        appearance23.BackColor = System.Drawing.Color.Transparent
        Me.Grid6.DisplayLayout.Override.CardAreaAppearance = appearance23
        appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance24.FontData.BoldAsString = "True"
        appearance24.FontData.Name = "Arial"
        appearance24.FontData.SizeInPoints = 10.0!
        appearance24.ForeColor = System.Drawing.Color.White
        appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid6.DisplayLayout.Override.HeaderAppearance = appearance24
        Me.Grid6.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid6.DisplayLayout.Override.NullText = ""
        appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid6.DisplayLayout.Override.RowSelectorAppearance = appearance25
        appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid6.DisplayLayout.Override.SelectedRowAppearance = appearance26
        Me.Grid6.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid6.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid6.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid6.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid6.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid6.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid6.Location = New System.Drawing.Point(298, 266)
        Me.Grid6.Name = "Grid6"
        Me.Grid6.Size = New System.Drawing.Size(284, 139)
        Me.Grid6.TabIndex = 281
        Me.Grid6.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'Grid3
        '
        Me.Grid3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid3.DisplayLayout.AddNewBox.Prompt = "Add ..."
        appearance27.BackColor = System.Drawing.Color.White
        Me.Grid3.DisplayLayout.Appearance = appearance27
        Me.Grid3.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        appearance28.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand5.Override.ActiveRowAppearance = appearance28
        UltraGridBand5.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand5.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand5.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand5.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.Grid3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        appearance29.BackColor = System.Drawing.Color.Transparent
        Me.Grid3.DisplayLayout.Override.CardAreaAppearance = appearance29
        appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance30.FontData.BoldAsString = "True"
        appearance30.FontData.Name = "Arial"
        appearance30.FontData.SizeInPoints = 10.0!
        appearance30.ForeColor = System.Drawing.Color.White
        appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = appearance30
        Me.Grid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid3.DisplayLayout.Override.NullText = ""
        appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid3.DisplayLayout.Override.RowSelectorAppearance = appearance31
        appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance32.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid3.DisplayLayout.Override.SelectedRowAppearance = appearance32
        Me.Grid3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid3.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid3.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid3.Location = New System.Drawing.Point(297, 46)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Size = New System.Drawing.Size(284, 212)
        Me.Grid3.TabIndex = 280
        Me.Grid3.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'UltraButton1
        '
        appearance33.Image = CType(resources1.GetObject("Appearance6.Image"), Object)
        Me.UltraButton1.Appearance = appearance33
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonToolButton
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Location = New System.Drawing.Point(448, 1)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(40, 40)
        Me.UltraButton1.TabIndex = 52
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        appearance34.BackColor = System.Drawing.Color.White
        Me.UltraGrid1.DisplayLayout.Appearance = appearance34
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 100
        appearance44.TextHAlignAsString = "Right"
        UltraGridColumn2.CellAppearance = appearance44
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 113
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Width = 58
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        appearance35.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand6.Override.ActiveRowAppearance = appearance35
        UltraGridBand6.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand6.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand6.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        appearance36.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = appearance36
        appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance37.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance37.FontData.BoldAsString = "True"
        appearance37.FontData.Name = "Arial"
        appearance37.FontData.SizeInPoints = 10.0!
        appearance37.ForeColor = System.Drawing.Color.White
        appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = appearance37
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorAppearance = appearance38
        appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = appearance39
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Location = New System.Drawing.Point(4, 44)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(286, 485)
        Me.UltraGrid1.TabIndex = 50
        '
        'UltraButton2
        '
        appearance40.Image = CType(resources1.GetObject("Appearance22.Image"), Object)
        Me.UltraButton2.Appearance = appearance40
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonToolButton
        Me.UltraButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton2.Location = New System.Drawing.Point(500, 1)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(40, 40)
        Me.UltraButton2.TabIndex = 49
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage9.Image = Nothing
        ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage9.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage9
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.btnPrtOK)
        Me.NicePanel3.Controls.Add(Me.btnPrtNo)
        Me.NicePanel3.Controls.Add(Me.rbSelected)
        Me.NicePanel3.Controls.Add(Me.rbTudo)
        Me.NicePanel3.Controls.Add(Me.Label7)
        Me.NicePanel3.Controls.Add(Me.sMapName)
        Dim HI9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI9.Image = Nothing
        Me.NicePanel3.FooterImage = HI9
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        Dim HI14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI14.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI14.Image = CType(resources1.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HI14
        Me.NicePanel3.HeaderText = "Critério de Selecção"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(171, 447)
        Me.NicePanel3.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Self
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(433, 144)
        Dim PCS11 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim CS11 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        CS11.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        CS11.BaseColor = System.Drawing.Color.Transparent
        CS11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        CS11.BorderStyle = PureComponents.NicePanel.BorderStyle.FixedSingle
        CS11.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
        CS11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        CS11.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        CS11.FlashItemBackColor = System.Drawing.Color.Red
        CS11.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        CS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CS11.ForeColor = System.Drawing.Color.Black
        CS11.Shape = PureComponents.NicePanel.Shape.Office2003
        PCS11.ContainerStyle = CS11
        Dim PHS21 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS21.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS21.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS21.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS21.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PHS21.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS21.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS21.FlashForeColor = System.Drawing.Color.White
        PHS21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PHS21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PHS21.Size = PureComponents.NicePanel.PanelHeaderSize.Half
        PCS11.FooterStyle = PHS21
        Dim PHS22 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS22.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS22.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS22.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS22.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PHS22.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS22.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS22.FlashForeColor = System.Drawing.Color.White
        PHS22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PHS22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PHS22.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PCS11.HeaderStyle = PHS22
        Me.NicePanel3.Style = PCS11
        Me.NicePanel3.TabIndex = 363
        '
        'btnPrtOK
        '
        appearance41.Image = CType(resources1.GetObject("Appearance7.Image"), Object)
        Me.btnPrtOK.Appearance = appearance41
        Me.btnPrtOK.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonToolButton
        Me.btnPrtOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrtOK.Location = New System.Drawing.Point(322, 95)
        Me.btnPrtOK.Name = "btnPrtOK"
        Me.btnPrtOK.Size = New System.Drawing.Size(40, 40)
        Me.btnPrtOK.TabIndex = 48
        Me.btnPrtOK.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrtNo
        '
        appearance42.Image = CType(resources1.GetObject("Appearance8.Image"), Object)
        Me.btnPrtNo.Appearance = appearance42
        Me.btnPrtNo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonToolButton
        Me.btnPrtNo.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrtNo.Location = New System.Drawing.Point(369, 94)
        Me.btnPrtNo.Name = "btnPrtNo"
        Me.btnPrtNo.Size = New System.Drawing.Size(40, 40)
        Me.btnPrtNo.TabIndex = 49
        Me.btnPrtNo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'rbSelected
        '
        Me.rbSelected.AutoSize = True
        Me.rbSelected.Location = New System.Drawing.Point(136, 106)
        Me.rbSelected.Name = "rbSelected"
        Me.rbSelected.Size = New System.Drawing.Size(123, 17)
        Me.rbSelected.TabIndex = 47
        Me.rbSelected.TabStop = True
        Me.rbSelected.Text = "Só os seleccionados"
        Me.rbSelected.UseVisualStyleBackColor = True
        '
        'rbTudo
        '
        Me.rbTudo.AutoSize = True
        Me.rbTudo.Location = New System.Drawing.Point(136, 86)
        Me.rbTudo.Name = "rbTudo"
        Me.rbTudo.Size = New System.Drawing.Size(94, 17)
        Me.rbTudo.TabIndex = 46
        Me.rbTudo.TabStop = True
        Me.rbTudo.Text = "Todos os itens"
        Me.rbTudo.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(10, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 21)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Título do Mapa"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(106, 49)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.OcxState = CType(resources1.GetObject("sMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMapName.Size = New System.Drawing.Size(286, 22)
        Me.sMapName.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance43.Image = CType(resources1.GetObject("Appearance9.Image"), Object)
        Me.btnPrint.Appearance = appearance43
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(700, 676)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(105, 44)
        Me.btnPrint.TabIndex = 362
        Me.btnPrint.Text = "Imprime"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance5.Image = CType(resources1.GetObject("Appearance10.Image"), Object)
        Me.btnExport.Appearance = appearance5
        Me.btnExport.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnExport.Location = New System.Drawing.Point(812, 676)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(105, 44)
        Me.btnExport.TabIndex = 361
        Me.btnExport.Text = "Excel"
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage7.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage7
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sLocal4)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.sRef)
        Me.NicePanel2.Controls.Add(Me.sLocal3)
        Me.NicePanel2.Controls.Add(Me.sLocal2)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.sLocal1)
        Me.NicePanel2.Controls.Add(Me.sObs3)
        Me.NicePanel2.Controls.Add(Me.sObs2)
        Me.NicePanel2.Controls.Add(Me.Label34)
        Me.NicePanel2.Controls.Add(Me.sObs1)
        Me.NicePanel2.Controls.Add(Me.sPrazo)
        Me.NicePanel2.Controls.Add(Me.Label33)
        Me.NicePanel2.Controls.Add(Me.sDaysPP)
        Me.NicePanel2.Controls.Add(Me.Label35)
        Me.NicePanel2.Controls.Add(Me.btnConfirm)
        Me.NicePanel2.Controls.Add(Me.btnDesiste)
        Me.NicePanel2.Controls.Add(Me.Label14)
        Me.NicePanel2.Controls.Add(Me.sContact)
        Dim HI13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI13.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI13.Image = Nothing
        Me.NicePanel2.FooterImage = HI13
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        Dim HI16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        HI16.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HI16.Image = CType(resources1.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HI16
        Me.NicePanel2.HeaderText = "Dados da Encomenda"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(170, 109)
        Me.NicePanel2.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Self
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(435, 327)
        Dim PCS16 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim CS16 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        CS16.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        CS16.BaseColor = System.Drawing.Color.Transparent
        CS16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        CS16.BorderStyle = PureComponents.NicePanel.BorderStyle.FixedSingle
        CS16.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
        CS16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        CS16.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        CS16.FlashItemBackColor = System.Drawing.Color.Red
        CS16.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        CS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CS16.ForeColor = System.Drawing.Color.Black
        CS16.Shape = PureComponents.NicePanel.Shape.Office2003
        PCS16.ContainerStyle = CS16
        Dim PHS31 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS31.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS31.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS31.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS31.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PHS31.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS31.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS31.FlashForeColor = System.Drawing.Color.White
        PHS31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PHS31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PHS31.Size = PureComponents.NicePanel.PanelHeaderSize.Half
        PCS16.FooterStyle = PHS31
        Dim PHS32 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        PHS32.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PHS32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PHS32.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PHS32.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PHS32.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PHS32.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PHS32.FlashForeColor = System.Drawing.Color.White
        PHS32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PHS32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PHS32.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PCS16.HeaderStyle = PHS32
        Me.NicePanel2.Style = PCS16
        Me.NicePanel2.TabIndex = 0
        '
        'sLocal4
        '
        Me.sLocal4.Location = New System.Drawing.Point(145, 239)
        Me.sLocal4.Name = "sLocal4"
        Me.sLocal4.OcxState = CType(resources1.GetObject("sLocal4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal4.Size = New System.Drawing.Size(262, 22)
        Me.sLocal4.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(9, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 21)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Referência"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(145, 49)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources1.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(262, 22)
        Me.sRef.TabIndex = 0
        '
        'sLocal3
        '
        Me.sLocal3.Location = New System.Drawing.Point(145, 216)
        Me.sLocal3.Name = "sLocal3"
        Me.sLocal3.OcxState = CType(resources1.GetObject("sLocal3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal3.Size = New System.Drawing.Size(262, 22)
        Me.sLocal3.TabIndex = 7
        '
        'sLocal2
        '
        Me.sLocal2.Location = New System.Drawing.Point(145, 192)
        Me.sLocal2.Name = "sLocal2"
        Me.sLocal2.OcxState = CType(resources1.GetObject("sLocal2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal2.Size = New System.Drawing.Size(262, 22)
        Me.sLocal2.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(9, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 21)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Local de Entrega"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocal1
        '
        Me.sLocal1.Location = New System.Drawing.Point(145, 168)
        Me.sLocal1.Name = "sLocal1"
        Me.sLocal1.OcxState = CType(resources1.GetObject("sLocal1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal1.Size = New System.Drawing.Size(262, 22)
        Me.sLocal1.TabIndex = 5
        '
        'sObs3
        '
        Me.sObs3.Location = New System.Drawing.Point(145, 144)
        Me.sObs3.Name = "sObs3"
        Me.sObs3.OcxState = CType(resources1.GetObject("sObs3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs3.Size = New System.Drawing.Size(262, 22)
        Me.sObs3.TabIndex = 4
        '
        'sObs2
        '
        Me.sObs2.Location = New System.Drawing.Point(145, 120)
        Me.sObs2.Name = "sObs2"
        Me.sObs2.OcxState = CType(resources1.GetObject("sObs2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs2.Size = New System.Drawing.Size(262, 22)
        Me.sObs2.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(9, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 21)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Observações"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs1
        '
        Me.sObs1.Location = New System.Drawing.Point(145, 96)
        Me.sObs1.Name = "sObs1"
        Me.sObs1.OcxState = CType(resources1.GetObject("sObs1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs1.Size = New System.Drawing.Size(262, 22)
        Me.sObs1.TabIndex = 2
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(145, 290)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources1.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(64, 22)
        Me.sPrazo.TabIndex = 10
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 291)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(128, 22)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Prazo de Entrega"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDaysPP
        '
        Me.sDaysPP.Location = New System.Drawing.Point(145, 266)
        Me.sDaysPP.Name = "sDaysPP"
        Me.sDaysPP.OcxState = CType(resources1.GetObject("sDaysPP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDaysPP.Size = New System.Drawing.Size(64, 22)
        Me.sDaysPP.TabIndex = 9
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 267)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(128, 22)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "Prazo de Pagamento"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnConfirm
        '
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance6.Image = CType(resources1.GetObject("Appearance11.Image"), Object)
        Me.btnConfirm.Appearance = appearance6
        Me.btnConfirm.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonToolButton
        Me.btnConfirm.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConfirm.Location = New System.Drawing.Point(289, 276)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(40, 40)
        Me.btnConfirm.TabIndex = 11
        Me.btnConfirm.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnDesiste
        '
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance12.Image = CType(resources1.GetObject("Appearance12.Image"), Object)
        Me.btnDesiste.Appearance = appearance12
        Me.btnDesiste.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonToolButton
        Me.btnDesiste.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDesiste.Location = New System.Drawing.Point(336, 275)
        Me.btnDesiste.Name = "btnDesiste"
        Me.btnDesiste.Size = New System.Drawing.Size(40, 40)
        Me.btnDesiste.TabIndex = 12
        Me.btnDesiste.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(9, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 21)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Contacto"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(145, 73)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources1.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(262, 22)
        Me.sContact.TabIndex = 1
        '
        'btnCriaEnc
        '
        Me.btnCriaEnc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance7.Image = CType(resources1.GetObject("Appearance13.Image"), Object)
        Me.btnCriaEnc.Appearance = appearance7
        Me.btnCriaEnc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCriaEnc.Location = New System.Drawing.Point(586, 676)
        Me.btnCriaEnc.Name = "btnCriaEnc"
        Me.btnCriaEnc.Size = New System.Drawing.Size(105, 44)
        Me.btnCriaEnc.TabIndex = 2
        Me.btnCriaEnc.Text = "Cria Enc"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 643)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(277, 24)
        Me.Label1.TabIndex = 360
        Me.Label1.Text = "Fase:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(306, 643)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(915, 24)
        Me.UltraProgressBar1.TabIndex = 359
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnProd
        '
        Me.btnProd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance8.Image = CType(resources1.GetObject("Appearance14.Image"), Object)
        Me.btnProd.Appearance = appearance8
        Me.btnProd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnProd.Location = New System.Drawing.Point(927, 676)
        Me.btnProd.Name = "btnProd"
        Me.btnProd.Size = New System.Drawing.Size(105, 44)
        Me.btnProd.TabIndex = 3
        Me.btnProd.Text = "Produtos"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 688)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 24)
        Me.Label8.TabIndex = 249
        Me.Label8.Text = "Total"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance9.Image = CType(resources1.GetObject("Appearance15.Image"), Object)
        Me.btnReturn.Appearance = appearance9
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(1043, 676)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(108, 44)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Retorna"
        '
        'sTotal
        '
        Me.sTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sTotal.Location = New System.Drawing.Point(103, 688)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.OcxState = CType(resources1.GetObject("sTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotal.Size = New System.Drawing.Size(154, 24)
        Me.sTotal.TabIndex = 248
        '
        'btnAnalise
        '
        Me.btnAnalise.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance10.Image = CType(resources1.GetObject("Appearance16.Image"), Object)
        Me.btnAnalise.Appearance = appearance10
        Me.btnAnalise.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAnalise.Location = New System.Drawing.Point(472, 676)
        Me.btnAnalise.Name = "btnAnalise"
        Me.btnAnalise.Size = New System.Drawing.Size(105, 44)
        Me.btnAnalise.TabIndex = 1
        Me.btnAnalise.Text = "Análise"
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = resources1.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(4, 44)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 200
        Me.Grid1.Rows.DefaultSize = 19
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.Size = New System.Drawing.Size(1237, 585)
        Me.Grid1.StyleInfo = resources1.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 243
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAnalise, Me.miCriaNova, Me.miZap, Me.miQuantZero, Me.ToolStripSeparator4, Me.miPrint, Me.miExport, Me.ToolStripSeparator3, Me.miSelAll, Me.miUnSelAll})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(234, 320)
        '
        'miAnalise
        '
        Me.miAnalise.Image = CType(resources1.GetObject("miAnalise.Image"), System.Drawing.Image)
        Me.miAnalise.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miAnalise.Name = "miAnalise"
        Me.miAnalise.Size = New System.Drawing.Size(233, 38)
        Me.miAnalise.Text = "Análise de Necessidades"
        '
        'miCriaNova
        '
        Me.miCriaNova.Image = CType(resources1.GetObject("miCriaNova.Image"), System.Drawing.Image)
        Me.miCriaNova.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miCriaNova.Name = "miCriaNova"
        Me.miCriaNova.Size = New System.Drawing.Size(233, 38)
        Me.miCriaNova.Text = "Cria Pedido à Fábrica"
        '
        'miZap
        '
        Me.miZap.Image = CType(resources1.GetObject("miZap.Image"), System.Drawing.Image)
        Me.miZap.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miZap.Name = "miZap"
        Me.miZap.Size = New System.Drawing.Size(233, 38)
        Me.miZap.Text = "Limpa Dados no Ecrã"
        '
        'miQuantZero
        '
        Me.miQuantZero.Image = CType(resources1.GetObject("miQuantZero.Image"), System.Drawing.Image)
        Me.miQuantZero.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miQuantZero.Name = "miQuantZero"
        Me.miQuantZero.Size = New System.Drawing.Size(233, 38)
        Me.miQuantZero.Text = "Coloca Quantidades a Zero"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(230, 6)
        '
        'miPrint
        '
        Me.miPrint.Image = CType(resources1.GetObject("miPrint.Image"), System.Drawing.Image)
        Me.miPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miPrint.Name = "miPrint"
        Me.miPrint.Size = New System.Drawing.Size(233, 38)
        Me.miPrint.Text = "Imprime"
        '
        'miExport
        '
        Me.miExport.Image = CType(resources1.GetObject("miExport.Image"), System.Drawing.Image)
        Me.miExport.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miExport.Name = "miExport"
        Me.miExport.Size = New System.Drawing.Size(233, 38)
        Me.miExport.Text = "Exporta para Excel"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(230, 6)
        '
        'miSelAll
        '
        Me.miSelAll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TodosToolStripMenuItem, Me.ToolStripSeparator5, Me.Bobines16ToolStripMenuItem, Me.Bobines14ToolStripMenuItem, Me.Bobines13ToolStripMenuItem, Me.Bobines12ToolStripMenuItem, Me.Bobines10ToolStripMenuItem, Me.Bobines8ToolStripMenuItem, Me.Bobines6ToolStripMenuItem, Me.ToolStripSeparator6, Me.PeçasToolStripMenuItem})
        Me.miSelAll.Image = CType(resources1.GetObject("miSelAll.Image"), System.Drawing.Image)
        Me.miSelAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miSelAll.Name = "miSelAll"
        Me.miSelAll.Size = New System.Drawing.Size(233, 38)
        Me.miSelAll.Text = "Selecciona"
        '
        'TodosToolStripMenuItem
        '
        Me.TodosToolStripMenuItem.Name = "TodosToolStripMenuItem"
        Me.TodosToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.TodosToolStripMenuItem.Text = "Todos"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(128, 6)
        '
        'Bobines16ToolStripMenuItem
        '
        Me.Bobines16ToolStripMenuItem.Name = "Bobines16ToolStripMenuItem"
        Me.Bobines16ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines16ToolStripMenuItem.Text = "Bobines 16"
        '
        'Bobines14ToolStripMenuItem
        '
        Me.Bobines14ToolStripMenuItem.Name = "Bobines14ToolStripMenuItem"
        Me.Bobines14ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines14ToolStripMenuItem.Text = "Bobines 14"
        '
        'Bobines13ToolStripMenuItem
        '
        Me.Bobines13ToolStripMenuItem.Name = "Bobines13ToolStripMenuItem"
        Me.Bobines13ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines13ToolStripMenuItem.Text = "Bobines 13"
        '
        'Bobines12ToolStripMenuItem
        '
        Me.Bobines12ToolStripMenuItem.Name = "Bobines12ToolStripMenuItem"
        Me.Bobines12ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines12ToolStripMenuItem.Text = "Bobines 12"
        '
        'Bobines10ToolStripMenuItem
        '
        Me.Bobines10ToolStripMenuItem.Name = "Bobines10ToolStripMenuItem"
        Me.Bobines10ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines10ToolStripMenuItem.Text = "Bobines 10"
        '
        'Bobines8ToolStripMenuItem
        '
        Me.Bobines8ToolStripMenuItem.Name = "Bobines8ToolStripMenuItem"
        Me.Bobines8ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines8ToolStripMenuItem.Text = "Bobines 8"
        '
        'Bobines6ToolStripMenuItem
        '
        Me.Bobines6ToolStripMenuItem.Name = "Bobines6ToolStripMenuItem"
        Me.Bobines6ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Bobines6ToolStripMenuItem.Text = "Bobines 6"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(128, 6)
        '
        'PeçasToolStripMenuItem
        '
        Me.PeçasToolStripMenuItem.Name = "PeçasToolStripMenuItem"
        Me.PeçasToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.PeçasToolStripMenuItem.Text = "Peças"
        '
        'miUnSelAll
        '
        Me.miUnSelAll.Image = CType(resources1.GetObject("miUnSelAll.Image"), System.Drawing.Image)
        Me.miUnSelAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miUnSelAll.Name = "miUnSelAll"
        Me.miUnSelAll.Size = New System.Drawing.Size(233, 38)
        Me.miUnSelAll.Text = "Deselecciona Todos"
        '
        'PCFF50_Gera_Encomenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1243, 732)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources1.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFF50_Gera_Encomenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gera Encomenda"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel4.PerformLayout()
        CType(Me.Grid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel3.PerformLayout()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sLocal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDaysPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
