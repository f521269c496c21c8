<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK30_Spreadsheet
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'Windows Form Designer generated code 
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TipAppearance5 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK30_Spreadsheet))
        Dim ContainerImage19 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle19 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle19 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle37 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle38 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage20 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle20 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle20 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle39 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle40 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GroupBoxStyle2 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle2 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim ChartArea4 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend4 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series5 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title4 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage21 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle21 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle21 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle41 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle42 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.PCFK30X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.xRecalcula = New System.Windows.Forms.ToolStripMenuItem()
        Me.xRepoe = New System.Windows.Forms.ToolStripMenuItem()
        Me.xForçaPMC = New System.Windows.Forms.ToolStripMenuItem()
        Me.xSalvaOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.xCriaNovoOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.xAtualizaOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.xExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.xPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.SheetView1 = New FarPoint.Win.Spread.SheetView()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Lucro = New Infragistics.Win.Misc.UltraLabel()
        Me.Custo = New Infragistics.Win.Misc.UltraLabel()
        Me.TotComIva = New Infragistics.Win.Misc.UltraLabel()
        Me.Iva = New Infragistics.Win.Misc.UltraLabel()
        Me.TotLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.TotDesct = New Infragistics.Win.Misc.UltraLabel()
        Me.TotGross = New Infragistics.Win.Misc.UltraLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Margem = New Infragistics.Win.Misc.UltraLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TotSemDesconto = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnUpdate = New Infragistics.Win.Misc.UltraButton()
        Me.btnExport = New Infragistics.Win.Misc.UltraButton()
        Me.btnRepoe = New Infragistics.Win.Misc.UltraButton()
        Me.btnRecalc = New Infragistics.Win.Misc.UltraButton()
        Me.sVaria = New System.Windows.Forms.RadioButton()
        Me.sMargem = New System.Windows.Forms.RadioButton()
        Me.btnPMC = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox1 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sGraph = New Dundas.Charting.WinControl.Chart()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.sPercent = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnCriaNovo = New Infragistics.Win.Misc.UltraButton()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFK30X.SuspendLayout()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        CType(Me.sPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "2.0.7.0"
        Me.FpSpread1.AccessibleDescription = ""
        Me.FpSpread1.BackColor = System.Drawing.Color.Transparent
        Me.FpSpread1.ContextMenuStrip = Me.PCFK30X
        Me.FpSpread1.EditModePermanent = True
        Me.FpSpread1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FpSpread1.Location = New System.Drawing.Point(8, 48)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SheetView1})
        Me.FpSpread1.Size = New System.Drawing.Size(1462, 469)
        Me.FpSpread1.TabIndex = 0
        TipAppearance5.BackColor = System.Drawing.SystemColors.Info
        TipAppearance5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.FpSpread1.TextTipAppearance = TipAppearance5
        '
        'PCFK30X
        '
        Me.PCFK30X.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.PCFK30X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xRecalcula, Me.xRepoe, Me.xForçaPMC, Me.xSalvaOrc, Me.xExport, Me.xPrint})
        Me.PCFK30X.Name = "PCFK30X"
        Me.PCFK30X.Size = New System.Drawing.Size(232, 232)
        '
        'xRecalcula
        '
        Me.xRecalcula.Image = CType(resources.GetObject("xRecalcula.Image"), System.Drawing.Image)
        Me.xRecalcula.Name = "xRecalcula"
        Me.xRecalcula.Size = New System.Drawing.Size(231, 38)
        Me.xRecalcula.Text = "Recalcula Folha de Cálculo"
        '
        'xRepoe
        '
        Me.xRepoe.Image = CType(resources.GetObject("xRepoe.Image"), System.Drawing.Image)
        Me.xRepoe.Name = "xRepoe"
        Me.xRepoe.Size = New System.Drawing.Size(231, 38)
        Me.xRepoe.Text = "Repõe Orçamento Original"
        '
        'xForçaPMC
        '
        Me.xForçaPMC.Image = CType(resources.GetObject("xForçaPMC.Image"), System.Drawing.Image)
        Me.xForçaPMC.Name = "xForçaPMC"
        Me.xForçaPMC.Size = New System.Drawing.Size(231, 38)
        Me.xForçaPMC.Text = "Força PMC"
        '
        'xSalvaOrc
        '
        Me.xSalvaOrc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xCriaNovoOrc, Me.xAtualizaOrc})
        Me.xSalvaOrc.Image = CType(resources.GetObject("xSalvaOrc.Image"), System.Drawing.Image)
        Me.xSalvaOrc.Name = "xSalvaOrc"
        Me.xSalvaOrc.Size = New System.Drawing.Size(231, 38)
        Me.xSalvaOrc.Text = "Salva o Orçamento"
        '
        'xCriaNovoOrc
        '
        Me.xCriaNovoOrc.Name = "xCriaNovoOrc"
        Me.xCriaNovoOrc.Size = New System.Drawing.Size(222, 22)
        Me.xCriaNovoOrc.Text = "Cria um novo Orçamento"
        '
        'xAtualizaOrc
        '
        Me.xAtualizaOrc.Name = "xAtualizaOrc"
        Me.xAtualizaOrc.Size = New System.Drawing.Size(222, 22)
        Me.xAtualizaOrc.Text = "Atualiza Orçamento original"
        '
        'xExport
        '
        Me.xExport.Image = CType(resources.GetObject("xExport.Image"), System.Drawing.Image)
        Me.xExport.Name = "xExport"
        Me.xExport.Size = New System.Drawing.Size(231, 38)
        Me.xExport.Text = "Exporta para Excel"
        '
        'xPrint
        '
        Me.xPrint.Image = CType(resources.GetObject("xPrint.Image"), System.Drawing.Image)
        Me.xPrint.Name = "xPrint"
        Me.xPrint.Size = New System.Drawing.Size(231, 38)
        Me.xPrint.Text = "Imprime"
        '
        'SheetView1
        '
        Me.SheetView1.Reset()
        Me.SheetView1.SheetName = "Orçamento"
        '
        'Formulas
        '
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView1.RowHeader.Columns.Default.Resizable = False
        Me.SheetView1.RowHeader.Columns.Get(0).Width = 47.0!
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage19.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage19.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage19.Image = Nothing
        ContainerImage19.Size = PureComponents.NicePanel.ContainerImageSize.Tile
        ContainerImage19.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage19
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.FpSpread1)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage9
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.SheetPapers
        HeaderImage13.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage13
        Me.NicePanel1.HeaderText = "Orçamento: ORE00123"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1477, 527)
        ContainerStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle19.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle19.BorderStyle = PureComponents.NicePanel.BorderStyle.FullColor3D
        ContainerStyle19.CaptionAlign = PureComponents.NicePanel.CaptionAlign.BottomRight
        ContainerStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle19.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        ContainerStyle19.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle19.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle19.ForeColor = System.Drawing.Color.Black
        ContainerStyle19.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle19.ContainerStyle = ContainerStyle19
        PanelHeaderStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle37.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle37.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle37.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        PanelHeaderStyle37.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle37.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle37.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle37.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle19.FooterStyle = PanelHeaderStyle37
        PanelHeaderStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle38.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle38.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle38.FillStyle = PureComponents.NicePanel.FillStyle.RadialGradientFromCenter
        PanelHeaderStyle38.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle38.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle38.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle38.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle19.HeaderStyle = PanelHeaderStyle38
        Me.NicePanel1.Style = PanelStyle19
        Me.NicePanel1.TabIndex = 1
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage20.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage20.Image = Nothing
        ContainerImage20.Size = PureComponents.NicePanel.ContainerImageSize.Tile
        ContainerImage20.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage20
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Lucro)
        Me.NicePanel2.Controls.Add(Me.Custo)
        Me.NicePanel2.Controls.Add(Me.TotComIva)
        Me.NicePanel2.Controls.Add(Me.Iva)
        Me.NicePanel2.Controls.Add(Me.TotLiq)
        Me.NicePanel2.Controls.Add(Me.TotDesct)
        Me.NicePanel2.Controls.Add(Me.TotGross)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.Margem)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.TotSemDesconto)
        Me.NicePanel2.Controls.Add(Me.Label12)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.Label10)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.Label1)
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage10.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage10
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.MoneyBag
        HeaderImage14.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage14
        Me.NicePanel2.HeaderText = "Orçamento OR-12345"
        Me.NicePanel2.HeaderVisible = False
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(887, 547)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(295, 263)
        ContainerStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle20.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle20.BorderStyle = PureComponents.NicePanel.BorderStyle.ExtremeSunken
        ContainerStyle20.CaptionAlign = PureComponents.NicePanel.CaptionAlign.BottomRight
        ContainerStyle20.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle20.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        ContainerStyle20.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle20.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle20.ForeColor = System.Drawing.Color.Black
        ContainerStyle20.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle20.ContainerStyle = ContainerStyle20
        PanelHeaderStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle39.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle39.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle39.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        PanelHeaderStyle39.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle39.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle39.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle39.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle20.FooterStyle = PanelHeaderStyle39
        PanelHeaderStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle40.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle40.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle40.FillStyle = PureComponents.NicePanel.FillStyle.RadialGradientFromCenter
        PanelHeaderStyle40.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle40.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle40.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle40.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle20.HeaderStyle = PanelHeaderStyle40
        Me.NicePanel2.Style = PanelStyle20
        Me.NicePanel2.TabIndex = 51
        '
        'Lucro
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.Lucro.Appearance = Appearance16
        Me.Lucro.BackColorInternal = System.Drawing.Color.LightGreen
        Me.Lucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.Lucro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lucro.Location = New System.Drawing.Point(177, 192)
        Me.Lucro.Name = "Lucro"
        Me.Lucro.Size = New System.Drawing.Size(104, 26)
        Me.Lucro.TabIndex = 64
        Me.Lucro.Text = "0.00"
        '
        'Custo
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.Custo.Appearance = Appearance17
        Me.Custo.BackColorInternal = System.Drawing.Color.Honeydew
        Me.Custo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.Custo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custo.Location = New System.Drawing.Point(177, 162)
        Me.Custo.Name = "Custo"
        Me.Custo.Size = New System.Drawing.Size(104, 26)
        Me.Custo.TabIndex = 63
        Me.Custo.Text = "0.00"
        '
        'TotComIva
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.TotComIva.Appearance = Appearance18
        Me.TotComIva.BackColorInternal = System.Drawing.Color.MistyRose
        Me.TotComIva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.TotComIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotComIva.Location = New System.Drawing.Point(177, 132)
        Me.TotComIva.Name = "TotComIva"
        Me.TotComIva.Size = New System.Drawing.Size(104, 26)
        Me.TotComIva.TabIndex = 62
        Me.TotComIva.Text = "0.00"
        '
        'Iva
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.Iva.Appearance = Appearance19
        Me.Iva.BackColorInternal = System.Drawing.Color.LightGray
        Me.Iva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.Iva.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Iva.Location = New System.Drawing.Point(177, 102)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(104, 26)
        Me.Iva.TabIndex = 61
        Me.Iva.Text = "0.00"
        '
        'TotLiq
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.TotLiq.Appearance = Appearance20
        Me.TotLiq.BackColorInternal = System.Drawing.Color.LemonChiffon
        Me.TotLiq.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.TotLiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotLiq.Location = New System.Drawing.Point(177, 72)
        Me.TotLiq.Name = "TotLiq"
        Me.TotLiq.Size = New System.Drawing.Size(104, 26)
        Me.TotLiq.TabIndex = 60
        Me.TotLiq.Text = "0.00"
        '
        'TotDesct
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.TotDesct.Appearance = Appearance21
        Me.TotDesct.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.TotDesct.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.TotDesct.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotDesct.Location = New System.Drawing.Point(177, 43)
        Me.TotDesct.Name = "TotDesct"
        Me.TotDesct.Size = New System.Drawing.Size(104, 26)
        Me.TotDesct.TabIndex = 59
        Me.TotDesct.Text = "0.00"
        '
        'TotGross
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.TotGross.Appearance = Appearance22
        Me.TotGross.BackColorInternal = System.Drawing.Color.LightCyan
        Me.TotGross.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.TotGross.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotGross.Location = New System.Drawing.Point(177, 13)
        Me.TotGross.Name = "TotGross"
        Me.TotGross.Size = New System.Drawing.Size(104, 26)
        Me.TotGross.TabIndex = 58
        Me.TotGross.Text = "0.00"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(9, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 19)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "PCFK30"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Margem
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.Margem.Appearance = Appearance23
        Me.Margem.BackColorInternal = System.Drawing.Color.Gold
        Me.Margem.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.Margem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margem.Location = New System.Drawing.Point(178, 223)
        Me.Margem.Name = "Margem"
        Me.Margem.Size = New System.Drawing.Size(103, 26)
        Me.Margem.TabIndex = 57
        Me.Margem.Text = "0.00"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 20)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Desconto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotSemDesconto
        '
        Me.TotSemDesconto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotSemDesconto.Location = New System.Drawing.Point(13, 16)
        Me.TotSemDesconto.Name = "TotSemDesconto"
        Me.TotSemDesconto.Size = New System.Drawing.Size(155, 20)
        Me.TotSemDesconto.TabIndex = 55
        Me.TotSemDesconto.Text = "Valor sem Desconto"
        Me.TotSemDesconto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(73, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 20)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Margem"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 195)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 20)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Lucro"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 20)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Custo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 20)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Total com IVA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 20)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "IVA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 20)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Valor após Desconto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnReturn
        '
        Appearance24.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnReturn.Appearance = Appearance24
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(570, 749)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(88, 50)
        Me.btnReturn.TabIndex = 32
        Me.btnReturn.Text = "Retorna"
        '
        'btnUpdate
        '
        Appearance25.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnUpdate.Appearance = Appearance25
        Me.btnUpdate.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnUpdate.Location = New System.Drawing.Point(200, 749)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(89, 50)
        Me.btnUpdate.TabIndex = 53
        Me.btnUpdate.Text = "Atualiza"
        '
        'btnExport
        '
        Appearance26.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Me.btnExport.Appearance = Appearance26
        Me.btnExport.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnExport.Location = New System.Drawing.Point(112, 749)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(83, 50)
        Me.btnExport.TabIndex = 54
        Me.btnExport.Text = "Excel"
        '
        'btnRepoe
        '
        Appearance27.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnRepoe.Appearance = Appearance27
        Me.btnRepoe.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRepoe.Location = New System.Drawing.Point(481, 749)
        Me.btnRepoe.Name = "btnRepoe"
        Me.btnRepoe.Size = New System.Drawing.Size(86, 50)
        Me.btnRepoe.TabIndex = 57
        Me.btnRepoe.Text = "Repõe"
        '
        'btnRecalc
        '
        Appearance28.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnRecalc.Appearance = Appearance28
        Me.btnRecalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRecalc.Location = New System.Drawing.Point(58, 181)
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Size = New System.Drawing.Size(96, 50)
        Me.btnRecalc.TabIndex = 59
        Me.btnRecalc.Text = "Recalc"
        '
        'sVaria
        '
        Me.sVaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sVaria.Location = New System.Drawing.Point(43, 47)
        Me.sVaria.Name = "sVaria"
        Me.sVaria.Size = New System.Drawing.Size(127, 24)
        Me.sVaria.TabIndex = 62
        Me.sVaria.Text = "Altera Preços"
        '
        'sMargem
        '
        Me.sMargem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMargem.Location = New System.Drawing.Point(43, 70)
        Me.sMargem.Name = "sMargem"
        Me.sMargem.Size = New System.Drawing.Size(127, 24)
        Me.sMargem.TabIndex = 63
        Me.sMargem.Text = "Altera Margem"
        '
        'btnPMC
        '
        Appearance29.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnPMC.Appearance = Appearance29
        Me.btnPMC.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPMC.Location = New System.Drawing.Point(390, 749)
        Me.btnPMC.Name = "btnPMC"
        Me.btnPMC.Size = New System.Drawing.Size(86, 50)
        Me.btnPMC.TabIndex = 64
        Me.btnPMC.Text = "PMC"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 542)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 197)
        GroupBoxStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(141, Byte), Integer))
        GroupBoxStyle2.FillStyle = PureComponents.EntrySet.FillStyle.LinearGradient
        GroupBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle2.HeaderStyle = GroupBoxHeaderStyle2
        Me.GroupBox1.Style = GroupBoxStyle2
        Me.GroupBox1.TabIndex = 325
        Me.GroupBox1.Text = "Tipo de Ajustamento"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(8, 159)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(608, 26)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "Colunas a vermelho podem ser diretamente alteradas"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(593, 55)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Label4"
        '
        'sGraph
        '
        Me.sGraph.BackColor = System.Drawing.Color.Azure
        Me.sGraph.BackGradientEndColor = System.Drawing.Color.SkyBlue
        Me.sGraph.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.sGraph.BorderLineColor = System.Drawing.Color.Maroon
        Me.sGraph.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.sGraph.BorderLineWidth = 0
        Me.sGraph.BorderSkin.FrameBackColor = System.Drawing.Color.Blue
        Me.sGraph.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.DodgerBlue
        Me.sGraph.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.sGraph.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin1
        ChartArea4.Area3DStyle.Enable3D = True
        ChartArea4.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea4.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisX2.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea4.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.DimGray
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.BorderColor = System.Drawing.Color.Transparent
        ChartArea4.Name = "Default"
        Me.sGraph.ChartAreas.Add(ChartArea4)
        Legend4.BackColor = System.Drawing.Color.Transparent
        Legend4.BorderColor = System.Drawing.Color.Transparent
        Legend4.Name = "Default"
        Me.sGraph.Legends.Add(Legend4)
        Me.sGraph.Location = New System.Drawing.Point(1187, 545)
        Me.sGraph.Name = "sGraph"
        Me.sGraph.Palette = Dundas.Charting.WinControl.ChartColorPalette.Pastel
        Series5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Series5.ChartType = "Pie"
        Series5.Name = "Series1"
        Me.sGraph.Series.Add(Series5)
        Me.sGraph.Size = New System.Drawing.Size(295, 263)
        Me.sGraph.TabIndex = 326
        Me.sGraph.Text = "Chart1"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.Text = "Rentabilidade"
        Me.sGraph.Titles.Add(Title4)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(197, 24)
        Me.Label7.TabIndex = 323
        Me.Label7.Text = "Percentagem da alteração"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint
        '
        Appearance31.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnPrint.Appearance = Appearance31
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(11, 749)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 50)
        Me.btnPrint.TabIndex = 327
        Me.btnPrint.Text = "Imprime"
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage21.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage21.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage21.Image = Nothing
        ContainerImage21.Size = PureComponents.NicePanel.ContainerImageSize.Tile
        ContainerImage21.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage21
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.sPercent)
        Me.NicePanel3.Controls.Add(Me.btnRecalc)
        Me.NicePanel3.Controls.Add(Me.sMargem)
        Me.NicePanel3.Controls.Add(Me.Label7)
        Me.NicePanel3.Controls.Add(Me.sVaria)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage11
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.MoneyBag
        HeaderImage15.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage15
        Me.NicePanel3.HeaderText = "Orçamento OR-12345"
        Me.NicePanel3.HeaderVisible = False
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(672, 547)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(208, 263)
        ContainerStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle21.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle21.BorderStyle = PureComponents.NicePanel.BorderStyle.ExtremeSunken
        ContainerStyle21.CaptionAlign = PureComponents.NicePanel.CaptionAlign.BottomRight
        ContainerStyle21.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle21.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        ContainerStyle21.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle21.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle21.ForeColor = System.Drawing.Color.Black
        ContainerStyle21.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle21.ContainerStyle = ContainerStyle21
        PanelHeaderStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle41.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle41.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle41.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        PanelHeaderStyle41.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle41.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle41.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle41.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle21.FooterStyle = PanelHeaderStyle41
        PanelHeaderStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle42.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle42.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle42.FillStyle = PureComponents.NicePanel.FillStyle.RadialGradientFromCenter
        PanelHeaderStyle42.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle42.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle42.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle42.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle21.HeaderStyle = PanelHeaderStyle42
        Me.NicePanel3.Style = PanelStyle21
        Me.NicePanel3.TabIndex = 52
        '
        'sPercent
        '
        Me.sPercent.Location = New System.Drawing.Point(74, 139)
        Me.sPercent.Name = "sPercent"
        Me.sPercent.OcxState = CType(resources.GetObject("sPercent.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPercent.Size = New System.Drawing.Size(64, 26)
        Me.sPercent.TabIndex = 324
        '
        'btnCriaNovo
        '
        Appearance30.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnCriaNovo.Appearance = Appearance30
        Me.btnCriaNovo.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCriaNovo.Location = New System.Drawing.Point(295, 749)
        Me.btnCriaNovo.Name = "btnCriaNovo"
        Me.btnCriaNovo.Size = New System.Drawing.Size(89, 50)
        Me.btnCriaNovo.TabIndex = 328
        Me.btnCriaNovo.Text = "Cria Orc"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFK30_Spreadsheet
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1490, 816)
        Me.Controls.Add(Me.btnCriaNovo)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnPMC)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnRepoe)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.sGraph)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFK30_Spreadsheet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folha de Cálculo"
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFK30X.ResumeLayout(False)
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.sPercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SheetView1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Lucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Custo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Iva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotDesct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotGross As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Margem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TotSemDesconto As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnUpdate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnExport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRepoe As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRecalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sVaria As System.Windows.Forms.RadioButton
    Friend WithEvents sMargem As System.Windows.Forms.RadioButton
    Friend WithEvents btnPMC As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents sGraph As Dundas.Charting.WinControl.Chart
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PCFK30X As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents xRecalcula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xRepoe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xForçaPMC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xSalvaOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents xPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sPercent As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents xCriaNovoOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xAtualizaOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCriaNovo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
#End Region
End Class
