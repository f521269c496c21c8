<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_View_Document
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_View_Document))
        Dim CircularGauge2 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge
        Dim Knob5 As Dundas.Gauges.WinControl.Knob = New Dundas.Gauges.WinControl.Knob
        Dim CircularRange4 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange
        Dim CircularRange3 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange
        Dim CircularScale2 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale
        Dim InputValue2 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue
        Dim GroupBoxStyle2 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle2 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim GroupBoxStyle3 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle3 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Imaging1 = New AxGdPicturePro4.AxImaging
        Me.txtZoom = New System.Windows.Forms.Label
        Me.GaugeContainer1 = New Dundas.Gauges.WinControl.GaugeContainer
        Me.lbPage = New System.Windows.Forms.Label
        Me.GroupBox3 = New PureComponents.EntrySet.Controls.GroupBox
        Me.btnLastPage = New Infragistics.Win.Misc.UltraButton
        Me.btnNextPage = New Infragistics.Win.Misc.UltraButton
        Me.btnPrevPage = New Infragistics.Win.Misc.UltraButton
        Me.btnFirstPage = New Infragistics.Win.Misc.UltraButton
        Me.btnZoom100 = New Infragistics.Win.Misc.UltraButton
        Me.btnZoomIn = New Infragistics.Win.Misc.UltraButton
        Me.btnZoomOut = New Infragistics.Win.Misc.UltraButton
        Me.btnZoomFit = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnEmail = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox1 = New PureComponents.EntrySet.Controls.GroupBox
        Me.btnGrupos = New System.Windows.Forms.Button
        Me.btnAssuntos = New System.Windows.Forms.Button
        Me.lDescr = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.sAssunto = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.sGrupo = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.btnMinimize = New Infragistics.Win.Misc.UltraButton
        Me.Viewer1 = New AxGdPicturePro4.AxGdViewer
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GaugeContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Imaging1
        '
        Me.Imaging1.Enabled = True
        Me.Imaging1.Location = New System.Drawing.Point(363, 198)
        Me.Imaging1.Name = "Imaging1"
        Me.Imaging1.OcxState = CType(resources.GetObject("Imaging1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Imaging1.Size = New System.Drawing.Size(28, 28)
        Me.Imaging1.TabIndex = 97
        '
        'txtZoom
        '
        Me.txtZoom.BackColor = System.Drawing.Color.Transparent
        Me.txtZoom.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtZoom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZoom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtZoom.Location = New System.Drawing.Point(186, 280)
        Me.txtZoom.Name = "txtZoom"
        Me.txtZoom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZoom.Size = New System.Drawing.Size(50, 23)
        Me.txtZoom.TabIndex = 95
        Me.txtZoom.Text = "50.000"
        Me.txtZoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GaugeContainer1
        '
        Me.GaugeContainer1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeContainer1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.GaugeContainer1.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        CircularGauge2.BackFrame.BackColor = System.Drawing.Color.WhiteSmoke
        CircularGauge2.BackFrame.FrameColor = System.Drawing.Color.FromArgb(CType(CType(131, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(255, Byte), Integer))
        CircularGauge2.BackFrame.FrameGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(190, Byte), Integer))
        CircularGauge2.BackFrame.FrameShape = CType(1003, Dundas.Gauges.WinControl.BackFrameShape)
        CircularGauge2.BackFrame.FrameStyle = CType(2, Dundas.Gauges.WinControl.BackFrameStyle)
        Knob5.CapReflection = False
        Knob5.CapShadowOffset = 1.0!
        Knob5.MarkerFillColor = System.Drawing.Color.Black
        Knob5.MarkerFillGradientType = Dundas.Gauges.WinControl.GradientType.None
        Knob5.MarkerPosition = 38.0!
        Knob5.Name = "Default"
        Knob5.Width = 85.0!
        CircularGauge2.Knobs.Add(Knob5)
        CircularGauge2.Location.X = 0.0!
        CircularGauge2.Location.Y = 0.0!
        CircularGauge2.Name = "Default"
        CircularGauge2.PivotPoint.X = 50.0!
        CircularGauge2.PivotPoint.Y = 50.0!
        CircularRange4.BorderColor = System.Drawing.Color.Transparent
        CircularRange4.DistanceFromScale = 0.0!
        CircularRange4.EndWidth = 10.0!
        CircularRange4.FillColor = System.Drawing.Color.Transparent
        CircularRange4.FillGradientEndColor = System.Drawing.Color.Lime
        CircularRange4.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        CircularRange4.Name = "Red Range"
        CircularRange4.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        CircularRange4.StartValue = 80
        CircularRange4.StartWidth = 10.0!
        CircularRange3.BorderColor = System.Drawing.Color.Transparent
        CircularRange3.DistanceFromScale = 0.0!
        CircularRange3.EndValue = 80
        CircularRange3.EndWidth = 10.0!
        CircularRange3.FillColor = System.Drawing.Color.Transparent
        CircularRange3.FillGradientEndColor = System.Drawing.Color.Lime
        CircularRange3.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        CircularRange3.Name = "Green Range"
        CircularRange3.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        CircularRange3.StartValue = 0
        CircularRange3.StartWidth = 10.0!
        CircularGauge2.Ranges.Add(CircularRange4)
        CircularGauge2.Ranges.Add(CircularRange3)
        CircularScale2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CircularScale2.FillColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CircularScale2.FillGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CircularScale2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        CircularScale2.LabelStyle.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale2.MajorTickMark.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CircularScale2.MajorTickMark.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(240, Byte), Integer))
        CircularScale2.MajorTickMark.Length = 24.0!
        CircularScale2.MajorTickMark.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale2.MajorTickMark.Width = 4.0!
        CircularScale2.Maximum = 240
        CircularScale2.Minimum = 20
        CircularScale2.MinorTickMark.BorderColor = System.Drawing.Color.Transparent
        CircularScale2.MinorTickMark.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CircularScale2.MinorTickMark.Length = 15.0!
        CircularScale2.MinorTickMark.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale2.MinorTickMark.Width = 2.0!
        CircularScale2.Name = "Default"
        CircularScale2.Radius = 31.0!
        CircularScale2.Width = 1.0!
        CircularGauge2.Scales.Add(CircularScale2)
        CircularGauge2.Size.Height = 100.0!
        CircularGauge2.Size.Width = 100.0!
        Me.GaugeContainer1.CircularGauges.Add(CircularGauge2)
        Me.GaugeContainer1.InternalBackgroundPaint = False
        Me.GaugeContainer1.Location = New System.Drawing.Point(94, 20)
        Me.GaugeContainer1.Name = "GaugeContainer1"
        Me.GaugeContainer1.Size = New System.Drawing.Size(240, 223)
        Me.GaugeContainer1.TabIndex = 14
        InputValue2.Name = "Default"
        Me.GaugeContainer1.Values.Add(InputValue2)
        '
        'lbPage
        '
        Me.lbPage.BackColor = System.Drawing.Color.Transparent
        Me.lbPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbPage.Location = New System.Drawing.Point(187, 327)
        Me.lbPage.Name = "lbPage"
        Me.lbPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPage.Size = New System.Drawing.Size(48, 24)
        Me.lbPage.TabIndex = 84
        Me.lbPage.Text = "0/0"
        Me.lbPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnLastPage)
        Me.GroupBox3.Controls.Add(Me.btnNextPage)
        Me.GroupBox3.Controls.Add(Me.btnPrevPage)
        Me.GroupBox3.Controls.Add(Me.btnFirstPage)
        Me.GroupBox3.Controls.Add(Me.btnZoom100)
        Me.GroupBox3.Controls.Add(Me.btnZoomIn)
        Me.GroupBox3.Controls.Add(Me.btnZoomOut)
        Me.GroupBox3.Controls.Add(Me.btnZoomFit)
        Me.GroupBox3.Controls.Add(Me.Imaging1)
        Me.GroupBox3.Controls.Add(Me.txtZoom)
        Me.GroupBox3.Controls.Add(Me.GaugeContainer1)
        Me.GroupBox3.Controls.Add(Me.lbPage)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(436, 373)
        GroupBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle2.HeaderStyle = GroupBoxHeaderStyle2
        Me.GroupBox3.Style = GroupBoxStyle2
        Me.GroupBox3.TabIndex = 361
        Me.GroupBox3.Text = "Controlo da Imagem"
        '
        'btnLastPage
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnLastPage.Appearance = Appearance1
        Me.btnLastPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnLastPage.Location = New System.Drawing.Point(294, 315)
        Me.btnLastPage.Name = "btnLastPage"
        Me.btnLastPage.Size = New System.Drawing.Size(46, 46)
        Me.btnLastPage.TabIndex = 383
        '
        'btnNextPage
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnNextPage.Appearance = Appearance2
        Me.btnNextPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNextPage.Location = New System.Drawing.Point(240, 315)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(46, 46)
        Me.btnNextPage.TabIndex = 382
        '
        'btnPrevPage
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrevPage.Appearance = Appearance3
        Me.btnPrevPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrevPage.Location = New System.Drawing.Point(132, 315)
        Me.btnPrevPage.Name = "btnPrevPage"
        Me.btnPrevPage.Size = New System.Drawing.Size(46, 46)
        Me.btnPrevPage.TabIndex = 381
        '
        'btnFirstPage
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnFirstPage.Appearance = Appearance4
        Me.btnFirstPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFirstPage.Location = New System.Drawing.Point(77, 315)
        Me.btnFirstPage.Name = "btnFirstPage"
        Me.btnFirstPage.Size = New System.Drawing.Size(46, 46)
        Me.btnFirstPage.TabIndex = 380
        '
        'btnZoom100
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnZoom100.Appearance = Appearance5
        Me.btnZoom100.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoom100.Location = New System.Drawing.Point(294, 266)
        Me.btnZoom100.Name = "btnZoom100"
        Me.btnZoom100.Size = New System.Drawing.Size(46, 46)
        Me.btnZoom100.TabIndex = 379
        '
        'btnZoomIn
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnZoomIn.Appearance = Appearance6
        Me.btnZoomIn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoomIn.Location = New System.Drawing.Point(133, 267)
        Me.btnZoomIn.Name = "btnZoomIn"
        Me.btnZoomIn.Size = New System.Drawing.Size(46, 46)
        Me.btnZoomIn.TabIndex = 378
        '
        'btnZoomOut
        '
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnZoomOut.Appearance = Appearance7
        Me.btnZoomOut.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoomOut.Location = New System.Drawing.Point(242, 266)
        Me.btnZoomOut.Name = "btnZoomOut"
        Me.btnZoomOut.Size = New System.Drawing.Size(46, 46)
        Me.btnZoomOut.TabIndex = 377
        '
        'btnZoomFit
        '
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnZoomFit.Appearance = Appearance8
        Me.btnZoomFit.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoomFit.Location = New System.Drawing.Point(77, 266)
        Me.btnZoomFit.Name = "btnZoomFit"
        Me.btnZoomFit.Size = New System.Drawing.Size(46, 46)
        Me.btnZoomFit.TabIndex = 376
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.btnReturn)
        Me.NicePanel3.Controls.Add(Me.btnPrint)
        Me.NicePanel3.Controls.Add(Me.btnEmail)
        Me.NicePanel3.Controls.Add(Me.btnSave)
        Me.NicePanel3.Controls.Add(Me.GroupBox1)
        Me.NicePanel3.Controls.Add(Me.Label1)
        Me.NicePanel3.Controls.Add(Me.GroupBox3)
        Me.NicePanel3.Dock = System.Windows.Forms.DockStyle.Left
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Controlo"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel3.MouseMoveTarget = CType(2, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 41
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(463, 676)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 365
        '
        'btnReturn
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnReturn.Appearance = Appearance9
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(352, 598)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 371
        Me.btnReturn.Text = "Retorna"
        '
        'btnPrint
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnPrint.Appearance = Appearance10
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(236, 598)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 370
        Me.btnPrint.Text = "Imprime"
        '
        'btnEmail
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnEmail.Appearance = Appearance11
        Me.btnEmail.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnEmail.Location = New System.Drawing.Point(124, 598)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(96, 44)
        Me.btnEmail.TabIndex = 369
        Me.btnEmail.Text = "Email"
        '
        'btnSave
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnSave.Appearance = Appearance12
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(13, 598)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 368
        Me.btnSave.Text = "Salva"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnGrupos)
        Me.GroupBox1.Controls.Add(Me.btnAssuntos)
        Me.GroupBox1.Controls.Add(Me.lDescr)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.sAssunto)
        Me.GroupBox1.Controls.Add(Me.sDescr)
        Me.GroupBox1.Controls.Add(Me.sGrupo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 453)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(436, 117)
        GroupBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle3.HeaderStyle = GroupBoxHeaderStyle3
        Me.GroupBox1.Style = GroupBoxStyle3
        Me.GroupBox1.TabIndex = 364
        Me.GroupBox1.Text = "Dados do Documento"
        '
        'btnGrupos
        '
        Me.btnGrupos.Location = New System.Drawing.Point(314, 80)
        Me.btnGrupos.Name = "btnGrupos"
        Me.btnGrupos.Size = New System.Drawing.Size(23, 21)
        Me.btnGrupos.TabIndex = 367
        Me.btnGrupos.Text = "?"
        Me.btnGrupos.UseVisualStyleBackColor = True
        '
        'btnAssuntos
        '
        Me.btnAssuntos.Location = New System.Drawing.Point(314, 56)
        Me.btnAssuntos.Name = "btnAssuntos"
        Me.btnAssuntos.Size = New System.Drawing.Size(23, 21)
        Me.btnAssuntos.TabIndex = 366
        Me.btnAssuntos.Text = "?"
        Me.btnAssuntos.UseVisualStyleBackColor = True
        '
        'lDescr
        '
        Me.lDescr.BackColor = System.Drawing.Color.Transparent
        Me.lDescr.Location = New System.Drawing.Point(3, 32)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(61, 20)
        Me.lDescr.TabIndex = 345
        Me.lDescr.Text = "Descrição"
        Me.lDescr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 20)
        Me.Label15.TabIndex = 346
        Me.Label15.Text = "Assunto"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 20)
        Me.Label2.TabIndex = 347
        Me.Label2.Text = "Grupo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAssunto
        '
        Me.sAssunto.CausesValidation = False
        Me.sAssunto.DataSource = Nothing
        Me.sAssunto.Location = New System.Drawing.Point(70, 56)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.OcxState = CType(resources.GetObject("sAssunto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAssunto.Size = New System.Drawing.Size(238, 21)
        Me.sAssunto.TabIndex = 343
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(70, 32)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(354, 22)
        Me.sDescr.TabIndex = 342
        '
        'sGrupo
        '
        Me.sGrupo.CausesValidation = False
        Me.sGrupo.DataSource = Nothing
        Me.sGrupo.Location = New System.Drawing.Point(70, 80)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(238, 21)
        Me.sGrupo.TabIndex = 344
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(289, 425)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 20)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "PCFSYS_View_Document"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage4.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage4
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.btnMinimize)
        Me.NicePanel2.Controls.Add(Me.Viewer1)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Right
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage7
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage8
        Me.NicePanel2.HeaderText = "Scanner Seleccionado"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(475, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(499, 676)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle4.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel2.Style = PanelStyle4
        Me.NicePanel2.TabIndex = 364
        '
        'btnMinimize
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnMinimize.Appearance = Appearance13
        Me.btnMinimize.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnMinimize.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnMinimize.Location = New System.Drawing.Point(448, 60)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(33, 37)
        Me.btnMinimize.TabIndex = 351
        Me.btnMinimize.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Viewer1
        '
        Me.Viewer1.Enabled = True
        Me.Viewer1.Location = New System.Drawing.Point(8, 54)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.OcxState = CType(resources.GetObject("Viewer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Viewer1.Size = New System.Drawing.Size(482, 615)
        Me.Viewer1.TabIndex = 91
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel3)
        Me.C1Sizer1.Controls.Add(Me.NicePanel2)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.8165680473373:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "47.5359342915811:False:False;51.2320328542094:" & _
            "False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(974, 676)
        Me.C1Sizer1.TabIndex = 366
        Me.C1Sizer1.TabStop = False
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFSYS_View_Document
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 676)
        Me.Controls.Add(Me.C1Sizer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFSYS_View_Document"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualiza Documento"
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Imaging1 As AxGdPicturePro4.AxImaging
    Public WithEvents txtZoom As System.Windows.Forms.Label
    Private WithEvents GaugeContainer1 As Dundas.Gauges.WinControl.GaugeContainer
    Public WithEvents lbPage As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As PureComponents.EntrySet.Controls.GroupBox
    Private WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox1 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents btnGrupos As System.Windows.Forms.Button
    Friend WithEvents btnAssuntos As System.Windows.Forms.Button
    Friend WithEvents lDescr As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sAssunto As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sGrupo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Viewer1 As AxGdPicturePro4.AxGdViewer
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEmail As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLastPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNextPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrevPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFirstPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoom100 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoomIn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoomOut As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoomFit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnMinimize As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
