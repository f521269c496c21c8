<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL29_Totais
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Margem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotGross As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotDesct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Iva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Custo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Lucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanelx As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFL29_Totais))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.Margem = New Infragistics.Win.Misc.UltraLabel()
        Me.TotGross = New Infragistics.Win.Misc.UltraLabel()
        Me.TotDesct = New Infragistics.Win.Misc.UltraLabel()
        Me.TotLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.Iva = New Infragistics.Win.Misc.UltraLabel()
        Me.TotComIva = New Infragistics.Win.Misc.UltraLabel()
        Me.Custo = New Infragistics.Win.Misc.UltraLabel()
        Me.Lucro = New Infragistics.Win.Misc.UltraLabel()
        Me.NicePanelx = New PureComponents.NicePanel.NicePanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Chart1 = New Dundas.Charting.WinControl.Chart()
        Me.NicePanelx.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(88, 320)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 6
        Me.btnReturn.Text = "Retorna"
        '
        'Margem
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.Margem.Appearance = Appearance2
        Me.Margem.BackColorInternal = System.Drawing.Color.Gold
        Me.Margem.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Margem.Location = New System.Drawing.Point(144, 280)
        Me.Margem.Name = "Margem"
        Me.Margem.Size = New System.Drawing.Size(72, 24)
        Me.Margem.TabIndex = 23
        Me.Margem.Text = "UltraLabel1"
        '
        'TotGross
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.TotGross.Appearance = Appearance3
        Me.TotGross.BackColorInternal = System.Drawing.Color.LightCyan
        Me.TotGross.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.TotGross.Location = New System.Drawing.Point(144, 56)
        Me.TotGross.Name = "TotGross"
        Me.TotGross.Size = New System.Drawing.Size(104, 24)
        Me.TotGross.TabIndex = 24
        Me.TotGross.Text = "UltraLabel1"
        '
        'TotDesct
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.TotDesct.Appearance = Appearance4
        Me.TotDesct.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.TotDesct.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.TotDesct.Location = New System.Drawing.Point(144, 88)
        Me.TotDesct.Name = "TotDesct"
        Me.TotDesct.Size = New System.Drawing.Size(104, 24)
        Me.TotDesct.TabIndex = 25
        Me.TotDesct.Text = "UltraLabel1"
        '
        'TotLiq
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.TotLiq.Appearance = Appearance5
        Me.TotLiq.BackColorInternal = System.Drawing.Color.LemonChiffon
        Me.TotLiq.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.TotLiq.Location = New System.Drawing.Point(144, 120)
        Me.TotLiq.Name = "TotLiq"
        Me.TotLiq.Size = New System.Drawing.Size(104, 24)
        Me.TotLiq.TabIndex = 26
        Me.TotLiq.Text = "UltraLabel1"
        '
        'Iva
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.Iva.Appearance = Appearance6
        Me.Iva.BackColorInternal = System.Drawing.Color.LightGray
        Me.Iva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Iva.Location = New System.Drawing.Point(144, 152)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(104, 24)
        Me.Iva.TabIndex = 27
        Me.Iva.Text = "UltraLabel1"
        '
        'TotComIva
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.TotComIva.Appearance = Appearance7
        Me.TotComIva.BackColorInternal = System.Drawing.Color.MistyRose
        Me.TotComIva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.TotComIva.Location = New System.Drawing.Point(144, 184)
        Me.TotComIva.Name = "TotComIva"
        Me.TotComIva.Size = New System.Drawing.Size(104, 24)
        Me.TotComIva.TabIndex = 28
        Me.TotComIva.Text = "UltraLabel1"
        '
        'Custo
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.Custo.Appearance = Appearance8
        Me.Custo.BackColorInternal = System.Drawing.Color.Honeydew
        Me.Custo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Custo.Location = New System.Drawing.Point(144, 216)
        Me.Custo.Name = "Custo"
        Me.Custo.Size = New System.Drawing.Size(104, 24)
        Me.Custo.TabIndex = 29
        Me.Custo.Text = "UltraLabel1"
        '
        'Lucro
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.Lucro.Appearance = Appearance9
        Me.Lucro.BackColorInternal = System.Drawing.Color.LightGreen
        Me.Lucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Lucro.Location = New System.Drawing.Point(144, 248)
        Me.Lucro.Name = "Lucro"
        Me.Lucro.Size = New System.Drawing.Size(104, 24)
        Me.Lucro.TabIndex = 30
        Me.Lucro.Text = "UltraLabel1"
        '
        'NicePanelx
        '
        Me.NicePanelx.BackColor = System.Drawing.Color.Transparent
        Me.NicePanelx.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanelx.ContainerImage = ContainerImage1
        Me.NicePanelx.ContextMenuButton = False
        Me.NicePanelx.Controls.Add(Me.Label17)
        Me.NicePanelx.Controls.Add(Me.Label4)
        Me.NicePanelx.Controls.Add(Me.Label5)
        Me.NicePanelx.Controls.Add(Me.Label7)
        Me.NicePanelx.Controls.Add(Me.Label8)
        Me.NicePanelx.Controls.Add(Me.Label11)
        Me.NicePanelx.Controls.Add(Me.Label13)
        Me.NicePanelx.Controls.Add(Me.Label14)
        Me.NicePanelx.Controls.Add(Me.Label15)
        Me.NicePanelx.Controls.Add(Me.Margem)
        Me.NicePanelx.Controls.Add(Me.Lucro)
        Me.NicePanelx.Controls.Add(Me.Custo)
        Me.NicePanelx.Controls.Add(Me.TotComIva)
        Me.NicePanelx.Controls.Add(Me.Iva)
        Me.NicePanelx.Controls.Add(Me.TotLiq)
        Me.NicePanelx.Controls.Add(Me.TotDesct)
        Me.NicePanelx.Controls.Add(Me.TotGross)
        Me.NicePanelx.Controls.Add(Me.btnReturn)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanelx.FooterImage = HeaderImage1
        Me.NicePanelx.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanelx.FooterVisible = False
        Me.NicePanelx.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanelx.HeaderImage = HeaderImage2
        Me.NicePanelx.HeaderText = "Orçamento OR-12345"
        Me.NicePanelx.IsExpanded = True
        Me.NicePanelx.Location = New System.Drawing.Point(8, 8)
        Me.NicePanelx.Name = "NicePanelx"
        Me.NicePanelx.OriginalFooterVisible = False
        Me.NicePanelx.OriginalHeight = 0
        Me.NicePanelx.Resizable = False
        Me.NicePanelx.Size = New System.Drawing.Size(280, 376)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(179, Byte), CType(231, Byte))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(1, Byte), CType(45, Byte), CType(150, Byte))
        ContainerStyle1.BorderStyle = CType(3, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(232, Byte), CType(252, Byte))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(169, Byte), CType(198, Byte), CType(237, Byte))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(215, Byte), CType(230, Byte), CType(251, Byte))
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanelx.Style = PanelStyle1
        Me.NicePanelx.TabIndex = 51
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 352)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 16)
        Me.Label17.TabIndex = 142
        Me.Label17.Text = "PCFL29"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Desconto"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Valor sem Desconto"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 280)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Margem"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "Lucro"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 16)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Custo"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 184)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 16)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Total com IVA"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "IVA"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 16)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Valor após Desconto"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Azure
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.SkyBlue
        Me.Chart1.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightGray
        Me.Chart1.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.Chart1.BorderLineWidth = 0
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.LightSkyBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.DodgerBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin3
        ChartArea1.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.DimGray
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BorderColor = System.Drawing.Color.Transparent
        Legend1.Name = "Default"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(296, 8)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(7, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(120, Byte), CType(50, Byte), CType(50, Byte), CType(50, Byte))
        Series1.ChartType = "Pie"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(392, 376)
        Me.Chart1.TabIndex = 239
        Me.Chart1.Text = "Chart1"
        Title1.Color = System.Drawing.Color.FromArgb(CType(200, Byte), CType(25, Byte), CType(25, Byte), CType(112, Byte))
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Rentabilidade"
        Me.Chart1.Titles.Add(Title1)
        '
        'PCFL29_Totais
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(689, 390)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.NicePanelx)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFL29_Totais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Totais da Encomenda"
        Me.NicePanelx.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
