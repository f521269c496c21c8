<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_InternetSpeed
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
        Me.components = New System.ComponentModel.Container()
        Dim CircularGauge1 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer1 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange1 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale1 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim NumericIndicator1 As Dundas.Gauges.WinControl.NumericIndicator = New Dundas.Gauges.WinControl.NumericIndicator()
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim CircularGauge2 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer2 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange2 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale2 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim NumericIndicator2 As Dundas.Gauges.WinControl.NumericIndicator = New Dundas.Gauges.WinControl.NumericIndicator()
        Dim InputValue2 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_InternetSpeed))
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.sDownloadGauge = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.sUploadGauge = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.sDownload = New System.Windows.Forms.Label()
        Me.sUpload = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnTest = New Infragistics.Win.Misc.UltraButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lUp = New System.Windows.Forms.Label()
        Me.lDown = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.s5000K = New System.Windows.Forms.RadioButton()
        Me.s1000K = New System.Windows.Forms.RadioButton()
        Me.s500K = New System.Windows.Forms.RadioButton()
        Me.s250K = New System.Windows.Forms.RadioButton()
        Me.s100K = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pb1 = New System.Windows.Forms.ProgressBar()
        CType(Me.sDownloadGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUploadGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sDownloadGauge
        '
        Me.sDownloadGauge.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.sDownloadGauge.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.CircularN4
        CircularGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edge
        CircularGauge1.Location.X = 0.0!
        CircularGauge1.Location.Y = 0.0!
        CircularGauge1.Name = "Default"
        CircularGauge1.PivotPoint.X = 50.0!
        CircularGauge1.PivotPoint.Y = 50.0!
        CircularPointer1.Name = "Default"
        CircularGauge1.Pointers.Add(CircularPointer1)
        CircularRange1.EndWidth = 20.0!
        CircularRange1.Name = "MaxLimit"
        CircularRange1.StartWidth = 5.0!
        CircularGauge1.Ranges.Add(CircularRange1)
        CircularScale1.Name = "Default"
        CircularScale1.Radius = 36.0!
        CircularScale1.StartAngle = 60.0!
        CircularScale1.SweepAngle = 240.0!
        CircularGauge1.Scales.Add(CircularScale1)
        CircularGauge1.Size.Height = 100.0!
        CircularGauge1.Size.Width = 100.0!
        Me.sDownloadGauge.CircularGauges.Add(CircularGauge1)
        Me.sDownloadGauge.InternalBackgroundPaint = False
        Me.sDownloadGauge.Location = New System.Drawing.Point(460, 100)
        Me.sDownloadGauge.Name = "sDownloadGauge"
        NumericIndicator1.LedDimColor = System.Drawing.Color.Empty
        NumericIndicator1.Location.X = 30.0!
        NumericIndicator1.Location.Y = 72.0!
        NumericIndicator1.Name = "NumericIndicator1"
        NumericIndicator1.Parent = "CircularGauges.Default"
        NumericIndicator1.Size.Height = 10.0!
        NumericIndicator1.Size.Width = 40.0!
        NumericIndicator1.Value = 46.28
        Me.sDownloadGauge.NumericIndicators.Add(NumericIndicator1)
        Me.sDownloadGauge.Size = New System.Drawing.Size(228, 200)
        Me.sDownloadGauge.TabIndex = 0
        InputValue1.Name = "Default"
        Me.sDownloadGauge.Values.Add(InputValue1)
        '
        'sUploadGauge
        '
        Me.sUploadGauge.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.sUploadGauge.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge2.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.CircularN4
        CircularGauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edge
        CircularGauge2.Location.X = 0.0!
        CircularGauge2.Location.Y = 0.0!
        CircularGauge2.Name = "Default"
        CircularGauge2.PivotPoint.X = 50.0!
        CircularGauge2.PivotPoint.Y = 50.0!
        CircularPointer2.Name = "Default"
        CircularGauge2.Pointers.Add(CircularPointer2)
        CircularRange2.EndWidth = 20.0!
        CircularRange2.Name = "MaxLimit"
        CircularRange2.StartWidth = 5.0!
        CircularGauge2.Ranges.Add(CircularRange2)
        CircularScale2.Name = "Default"
        CircularScale2.Radius = 36.0!
        CircularScale2.StartAngle = 60.0!
        CircularScale2.SweepAngle = 240.0!
        CircularGauge2.Scales.Add(CircularScale2)
        CircularGauge2.Size.Height = 100.0!
        CircularGauge2.Size.Width = 100.0!
        Me.sUploadGauge.CircularGauges.Add(CircularGauge2)
        Me.sUploadGauge.InternalBackgroundPaint = False
        Me.sUploadGauge.Location = New System.Drawing.Point(203, 100)
        Me.sUploadGauge.Name = "sUploadGauge"
        NumericIndicator2.LedDimColor = System.Drawing.Color.Empty
        NumericIndicator2.Location.X = 30.0!
        NumericIndicator2.Location.Y = 72.0!
        NumericIndicator2.Name = "NumericIndicator1"
        NumericIndicator2.Parent = "CircularGauges.Default"
        NumericIndicator2.Size.Height = 10.0!
        NumericIndicator2.Size.Width = 40.0!
        NumericIndicator2.Value = 46.28
        Me.sUploadGauge.NumericIndicators.Add(NumericIndicator2)
        Me.sUploadGauge.Size = New System.Drawing.Size(228, 200)
        Me.sUploadGauge.TabIndex = 1
        InputValue2.Name = "Default"
        Me.sUploadGauge.Values.Add(InputValue2)
        '
        'sDownload
        '
        Me.sDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDownload.Location = New System.Drawing.Point(460, 304)
        Me.sDownload.Name = "sDownload"
        Me.sDownload.Size = New System.Drawing.Size(228, 35)
        Me.sDownload.TabIndex = 2
        Me.sDownload.Text = "0 MBytes/seg"
        Me.sDownload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sUpload
        '
        Me.sUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sUpload.Location = New System.Drawing.Point(203, 304)
        Me.sUpload.Name = "sUpload"
        Me.sUpload.Size = New System.Drawing.Size(228, 35)
        Me.sUpload.TabIndex = 3
        Me.sUpload.Text = "0 MBytes/seg"
        Me.sUpload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.GhostWhite
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(706, 48)
        Me.UltraLabel1.TabIndex = 8
        Me.UltraLabel1.Text = "Teste Velocidade da Upload / Download"
        '
        'btnReturn
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnReturn.Appearance = Appearance9
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(456, 432)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 373
        Me.btnReturn.Text = "Retorna"
        '
        'btnTest
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnTest.Appearance = Appearance10
        Me.btnTest.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTest.Location = New System.Drawing.Point(332, 433)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(96, 44)
        Me.btnTest.TabIndex = 372
        Me.btnTest.Text = "Teste"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(203, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 35)
        Me.Label1.TabIndex = 375
        Me.Label1.Text = "Upload"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(460, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 35)
        Me.Label2.TabIndex = 374
        Me.Label2.Text = "Download"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lUp
        '
        Me.lUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lUp.Location = New System.Drawing.Point(203, 339)
        Me.lUp.Name = "lUp"
        Me.lUp.Size = New System.Drawing.Size(228, 35)
        Me.lUp.TabIndex = 377
        Me.lUp.Text = "0 Seg"
        Me.lUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDown
        '
        Me.lDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDown.Location = New System.Drawing.Point(460, 339)
        Me.lDown.Name = "lDown"
        Me.lDown.Size = New System.Drawing.Size(228, 35)
        Me.lDown.TabIndex = 376
        Me.lDown.Text = "0 Seg"
        Me.lDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.s5000K)
        Me.NicePanel1.Controls.Add(Me.s1000K)
        Me.NicePanel1.Controls.Add(Me.s500K)
        Me.NicePanel1.Controls.Add(Me.s250K)
        Me.NicePanel1.Controls.Add(Me.s100K)
        Me.NicePanel1.Controls.Add(Me.Label3)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.FileDocument
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(2, 53)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = CType(0, Short)
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(184, 487)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Single
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalCenter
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Tall
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 378
        '
        's5000K
        '
        Me.s5000K.AutoSize = True
        Me.s5000K.Location = New System.Drawing.Point(68, 424)
        Me.s5000K.Name = "s5000K"
        Me.s5000K.Size = New System.Drawing.Size(50, 17)
        Me.s5000K.TabIndex = 383
        Me.s5000K.Text = "5 MB"
        Me.s5000K.UseVisualStyleBackColor = True
        '
        's1000K
        '
        Me.s1000K.AutoSize = True
        Me.s1000K.Checked = True
        Me.s1000K.Location = New System.Drawing.Point(68, 405)
        Me.s1000K.Name = "s1000K"
        Me.s1000K.Size = New System.Drawing.Size(50, 17)
        Me.s1000K.TabIndex = 382
        Me.s1000K.TabStop = True
        Me.s1000K.Text = "1 MB"
        Me.s1000K.UseVisualStyleBackColor = True
        '
        's500K
        '
        Me.s500K.AutoSize = True
        Me.s500K.Location = New System.Drawing.Point(68, 386)
        Me.s500K.Name = "s500K"
        Me.s500K.Size = New System.Drawing.Size(53, 17)
        Me.s500K.TabIndex = 381
        Me.s500K.Text = "500 K"
        Me.s500K.UseVisualStyleBackColor = True
        '
        's250K
        '
        Me.s250K.AutoSize = True
        Me.s250K.Location = New System.Drawing.Point(68, 365)
        Me.s250K.Name = "s250K"
        Me.s250K.Size = New System.Drawing.Size(53, 17)
        Me.s250K.TabIndex = 380
        Me.s250K.Text = "250 K"
        Me.s250K.UseVisualStyleBackColor = True
        '
        's100K
        '
        Me.s100K.AutoSize = True
        Me.s100K.Location = New System.Drawing.Point(68, 346)
        Me.s100K.Name = "s100K"
        Me.s100K.Size = New System.Drawing.Size(53, 17)
        Me.s100K.TabIndex = 379
        Me.s100K.Text = "100 K"
        Me.s100K.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 244)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(552, 512)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 16)
        Me.Label4.TabIndex = 379
        Me.Label4.Text = "PCFSYS_InternetSpeed"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pb1
        '
        Me.pb1.BackColor = System.Drawing.Color.Honeydew
        Me.pb1.Location = New System.Drawing.Point(228, 388)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(436, 23)
        Me.pb1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pb1.TabIndex = 380
        '
        'PCFSYS_InternetSpeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 545)
        Me.Controls.Add(Me.pb1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.lUp)
        Me.Controls.Add(Me.lDown)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.sUpload)
        Me.Controls.Add(Me.sDownload)
        Me.Controls.Add(Me.sUploadGauge)
        Me.Controls.Add(Me.sDownloadGauge)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFSYS_InternetSpeed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "L2000 Internet Speed Test"
        CType(Me.sDownloadGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUploadGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sDownloadGauge As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sUploadGauge As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sDownload As System.Windows.Forms.Label
    Friend WithEvents sUpload As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnTest As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lUp As System.Windows.Forms.Label
    Friend WithEvents lDown As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents s1000K As System.Windows.Forms.RadioButton
    Friend WithEvents s500K As System.Windows.Forms.RadioButton
    Friend WithEvents s250K As System.Windows.Forms.RadioButton
    Friend WithEvents s100K As System.Windows.Forms.RadioButton
    Friend WithEvents s5000K As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pb1 As System.Windows.Forms.ProgressBar
End Class
