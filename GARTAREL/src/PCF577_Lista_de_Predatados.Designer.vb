Partial Class PCF577_Lista_de_Predatados
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sR99 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTo6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents S6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents S2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sR5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF577_Lista_de_Predatados))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label2 = New System.Windows.Forms.Label
        Me.sR99 = New AxPOWEREDITLib.AxPowerEdit
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.sTo6 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTo5 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTo4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTo3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTo2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTo1 = New AxPOWEREDITLib.AxPowerEdit
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.S6 = New AxPOWEREDITLib.AxPowerEdit
        Me.S5 = New AxPOWEREDITLib.AxPowerEdit
        Me.S4 = New AxPOWEREDITLib.AxPowerEdit
        Me.S3 = New AxPOWEREDITLib.AxPowerEdit
        Me.S1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sRTot = New AxPOWEREDITLib.AxPowerEdit
        Me.sR6 = New AxPOWEREDITLib.AxPowerEdit
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.S2 = New AxPOWEREDITLib.AxPowerEdit
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.sR5 = New AxPOWEREDITLib.AxPowerEdit
        Me.sR4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sR3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sR2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sR1 = New AxPOWEREDITLib.AxPowerEdit
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.sInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.lExtract = New System.Windows.Forms.Label
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.lVend = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.NicePanel1.SuspendLayout()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label6)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Info
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 528)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 460
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 456)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(256, 440)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 16)
        Me.Label3.TabIndex = 457
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(376, 72)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 414
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(488, 408)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 21)
        Me.Label2.TabIndex = 456
        Me.Label2.Text = "Total"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sR99
        '
        Me.sR99.Location = New System.Drawing.Point(608, 376)
        Me.sR99.Name = "sR99"
        Me.sR99.OcxState = CType(resources.GetObject("sR99.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR99.Size = New System.Drawing.Size(104, 22)
        Me.sR99.TabIndex = 455
        Me.sR99.TabStop = False
        '
        'UltraLabel11
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance1
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(232, 376)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel11.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel11.TabIndex = 454
        Me.UltraLabel11.Text = "Semanas seguintes"
        '
        'UltraLabel10
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance2
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(512, 152)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel10.TabIndex = 453
        Me.UltraLabel10.Text = "Fim em"
        '
        'sTo6
        '
        Me.sTo6.Location = New System.Drawing.Point(512, 344)
        Me.sTo6.Name = "sTo6"
        Me.sTo6.OcxState = CType(resources.GetObject("sTo6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo6.Size = New System.Drawing.Size(88, 22)
        Me.sTo6.TabIndex = 452
        Me.sTo6.TabStop = False
        '
        'sTo5
        '
        Me.sTo5.Location = New System.Drawing.Point(512, 312)
        Me.sTo5.Name = "sTo5"
        Me.sTo5.OcxState = CType(resources.GetObject("sTo5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo5.Size = New System.Drawing.Size(88, 22)
        Me.sTo5.TabIndex = 451
        Me.sTo5.TabStop = False
        '
        'sTo4
        '
        Me.sTo4.Location = New System.Drawing.Point(512, 280)
        Me.sTo4.Name = "sTo4"
        Me.sTo4.OcxState = CType(resources.GetObject("sTo4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo4.Size = New System.Drawing.Size(88, 22)
        Me.sTo4.TabIndex = 450
        Me.sTo4.TabStop = False
        '
        'sTo3
        '
        Me.sTo3.Location = New System.Drawing.Point(512, 248)
        Me.sTo3.Name = "sTo3"
        Me.sTo3.OcxState = CType(resources.GetObject("sTo3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo3.Size = New System.Drawing.Size(88, 22)
        Me.sTo3.TabIndex = 449
        Me.sTo3.TabStop = False
        '
        'sTo2
        '
        Me.sTo2.Location = New System.Drawing.Point(512, 216)
        Me.sTo2.Name = "sTo2"
        Me.sTo2.OcxState = CType(resources.GetObject("sTo2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo2.Size = New System.Drawing.Size(88, 22)
        Me.sTo2.TabIndex = 448
        Me.sTo2.TabStop = False
        '
        'sTo1
        '
        Me.sTo1.Location = New System.Drawing.Point(512, 184)
        Me.sTo1.Name = "sTo1"
        Me.sTo1.OcxState = CType(resources.GetObject("sTo1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo1.Size = New System.Drawing.Size(88, 22)
        Me.sTo1.TabIndex = 447
        Me.sTo1.TabStop = False
        '
        'UltraLabel9
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance3
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(416, 152)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel9.TabIndex = 446
        Me.UltraLabel9.Text = "Início em"
        '
        'S6
        '
        Me.S6.Location = New System.Drawing.Point(416, 344)
        Me.S6.Name = "S6"
        Me.S6.OcxState = CType(resources.GetObject("S6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S6.Size = New System.Drawing.Size(88, 22)
        Me.S6.TabIndex = 445
        Me.S6.TabStop = False
        '
        'S5
        '
        Me.S5.Location = New System.Drawing.Point(416, 312)
        Me.S5.Name = "S5"
        Me.S5.OcxState = CType(resources.GetObject("S5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S5.Size = New System.Drawing.Size(88, 22)
        Me.S5.TabIndex = 444
        Me.S5.TabStop = False
        '
        'S4
        '
        Me.S4.Location = New System.Drawing.Point(416, 280)
        Me.S4.Name = "S4"
        Me.S4.OcxState = CType(resources.GetObject("S4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S4.Size = New System.Drawing.Size(88, 22)
        Me.S4.TabIndex = 443
        Me.S4.TabStop = False
        '
        'S3
        '
        Me.S3.Location = New System.Drawing.Point(416, 248)
        Me.S3.Name = "S3"
        Me.S3.OcxState = CType(resources.GetObject("S3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S3.Size = New System.Drawing.Size(88, 22)
        Me.S3.TabIndex = 442
        Me.S3.TabStop = False
        '
        'S1
        '
        Me.S1.Location = New System.Drawing.Point(416, 184)
        Me.S1.Name = "S1"
        Me.S1.OcxState = CType(resources.GetObject("S1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S1.Size = New System.Drawing.Size(88, 22)
        Me.S1.TabIndex = 440
        Me.S1.TabStop = False
        '
        'sRTot
        '
        Me.sRTot.Location = New System.Drawing.Point(608, 408)
        Me.sRTot.Name = "sRTot"
        Me.sRTot.OcxState = CType(resources.GetObject("sRTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRTot.Size = New System.Drawing.Size(104, 22)
        Me.sRTot.TabIndex = 439
        Me.sRTot.TabStop = False
        '
        'sR6
        '
        Me.sR6.Location = New System.Drawing.Point(608, 344)
        Me.sR6.Name = "sR6"
        Me.sR6.OcxState = CType(resources.GetObject("sR6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR6.Size = New System.Drawing.Size(104, 22)
        Me.sR6.TabIndex = 437
        Me.sR6.TabStop = False
        '
        'S2
        '
        Me.S2.Location = New System.Drawing.Point(416, 216)
        Me.S2.Name = "S2"
        Me.S2.OcxState = CType(resources.GetObject("S2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S2.Size = New System.Drawing.Size(88, 22)
        Me.S2.TabIndex = 441
        Me.S2.TabStop = False
        '
        'UltraLabel8
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance4
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(608, 152)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(104, 24)
        Me.UltraLabel8.TabIndex = 438
        Me.UltraLabel8.Text = "A Receber"
        '
        'sR5
        '
        Me.sR5.Location = New System.Drawing.Point(608, 312)
        Me.sR5.Name = "sR5"
        Me.sR5.OcxState = CType(resources.GetObject("sR5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR5.Size = New System.Drawing.Size(104, 22)
        Me.sR5.TabIndex = 436
        Me.sR5.TabStop = False
        '
        'sR4
        '
        Me.sR4.Location = New System.Drawing.Point(608, 280)
        Me.sR4.Name = "sR4"
        Me.sR4.OcxState = CType(resources.GetObject("sR4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR4.Size = New System.Drawing.Size(104, 22)
        Me.sR4.TabIndex = 435
        Me.sR4.TabStop = False
        '
        'sR3
        '
        Me.sR3.Location = New System.Drawing.Point(608, 248)
        Me.sR3.Name = "sR3"
        Me.sR3.OcxState = CType(resources.GetObject("sR3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR3.Size = New System.Drawing.Size(104, 22)
        Me.sR3.TabIndex = 434
        Me.sR3.TabStop = False
        '
        'sR2
        '
        Me.sR2.Location = New System.Drawing.Point(608, 216)
        Me.sR2.Name = "sR2"
        Me.sR2.OcxState = CType(resources.GetObject("sR2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR2.Size = New System.Drawing.Size(104, 22)
        Me.sR2.TabIndex = 433
        Me.sR2.TabStop = False
        '
        'sR1
        '
        Me.sR1.Location = New System.Drawing.Point(608, 184)
        Me.sR1.Name = "sR1"
        Me.sR1.OcxState = CType(resources.GetObject("sR1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR1.Size = New System.Drawing.Size(104, 22)
        Me.sR1.TabIndex = 432
        Me.sR1.TabStop = False
        '
        'UltraLabel2
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance5
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(232, 344)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel2.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel2.TabIndex = 431
        Me.UltraLabel2.Text = "Semana 6"
        '
        'UltraLabel3
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance6
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(232, 312)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel3.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel3.TabIndex = 430
        Me.UltraLabel3.Text = "Semana 5"
        '
        'UltraLabel4
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance7
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(232, 280)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel4.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel4.TabIndex = 429
        Me.UltraLabel4.Text = "Semana 4"
        '
        'UltraLabel7
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance8
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(232, 248)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel7.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel7.TabIndex = 428
        Me.UltraLabel7.Text = "Semana 3"
        '
        'UltraLabel6
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance9
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(232, 216)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel6.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel6.TabIndex = 427
        Me.UltraLabel6.Text = "Semana 2"
        '
        'UltraLabel5
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance10
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(232, 184)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel5.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel5.TabIndex = 426
        Me.UltraLabel5.Text = "Semana corrente"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(256, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 425
        Me.Label4.Text = "Data"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInicio
        '
        Me.sInicio.AllowMonthPopup = False
        Me.sInicio.DateButtons.Add(DateButton1)
        Me.sInicio.Location = New System.Drawing.Point(376, 104)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.NonAutoSizeHeight = 16
        Me.sInicio.Size = New System.Drawing.Size(104, 21)
        Me.sInicio.SpinButtonIncrement = Infragistics.Win.UltraWinSchedule.SpinIncrementUnit.Weeks
        Me.sInicio.SpinButtonsVisible = True
        Me.sInicio.TabIndex = 415
        Me.sInicio.Value = New Date(2006, 1, 9, 0, 0, 0, 0)
        Me.sInicio.WeekNumbersVisible = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(384, 416)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 424
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCalc
        '
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        Me.btnCalc.Appearance = Appearance11
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(448, 472)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 419
        Me.btnCalc.Text = "Cálcula"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(256, 416)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(144, 16)
        Me.lExtract.TabIndex = 423
        Me.lExtract.Text = "Extracção em Progresso"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Appearance12.Image = resources.GetObject("Appearance12.Image")
        Me.btnCancel.Appearance = Appearance12
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(568, 472)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 420
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        Me.btnPrint.Appearance = Appearance13
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(328, 472)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 418
        Me.btnPrint.Text = "Imprime"
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVend.Location = New System.Drawing.Point(256, 72)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(112, 21)
        Me.lVend.TabIndex = 422
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(232, 520)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 24)
        Me.Label1.TabIndex = 421
        Me.Label1.Text = "PCF577_Lista_de_Predatados"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraLabel1
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance14.BackColor2 = System.Drawing.Color.White
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ForeColor = System.Drawing.Color.Black
        Appearance14.Image = resources.GetObject("Appearance14.Image")
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance14
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(224, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(504, 48)
        Me.UltraLabel1.TabIndex = 413
        Me.UltraLabel1.Text = "Lista  de Cheques Pré-datados"
        '
        'PCF577_Lista_de_Predatados
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(731, 545)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sR99)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.sTo6)
        Me.Controls.Add(Me.sTo5)
        Me.Controls.Add(Me.sTo4)
        Me.Controls.Add(Me.sTo3)
        Me.Controls.Add(Me.sTo2)
        Me.Controls.Add(Me.sTo1)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.S6)
        Me.Controls.Add(Me.S5)
        Me.Controls.Add(Me.S4)
        Me.Controls.Add(Me.S3)
        Me.Controls.Add(Me.S1)
        Me.Controls.Add(Me.sRTot)
        Me.Controls.Add(Me.sR6)
        Me.Controls.Add(Me.S2)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.sR5)
        Me.Controls.Add(Me.sR4)
        Me.Controls.Add(Me.sR3)
        Me.Controls.Add(Me.sR2)
        Me.Controls.Add(Me.sR1)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sInicio)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF577_Lista_de_Predatados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Cheques Pré-datados"
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
