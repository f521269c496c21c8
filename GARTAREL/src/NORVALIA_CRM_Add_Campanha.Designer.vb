<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_Add_Campanha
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
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_Add_Campanha))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge()
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer()
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale()
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.btnRegion = New System.Windows.Forms.Button()
        Me.btnTypeCli = New System.Windows.Forms.Button()
        Me.btnTypeActivity = New System.Windows.Forms.Button()
        Me.btnExtract = New Infragistics.Win.Misc.UltraButton()
        Me.btnGera = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sFamilias = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sAfter = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sCompras = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sFollowUp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sTypeAct = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sLimit = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lReg = New System.Windows.Forms.Label()
        Me.sTypeCli = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lTip = New System.Windows.Forms.Label()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miDeselect = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSelect = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.miClearList = New System.Windows.Forms.ToolStripMenuItem()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sCampName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.lName = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.sDescr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NicePanel2.SuspendLayout()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAfter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeCli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sDescr)
        Me.NicePanel2.Controls.Add(Me.btnRegion)
        Me.NicePanel2.Controls.Add(Me.btnTypeCli)
        Me.NicePanel2.Controls.Add(Me.btnTypeActivity)
        Me.NicePanel2.Controls.Add(Me.btnExtract)
        Me.NicePanel2.Controls.Add(Me.btnGera)
        Me.NicePanel2.Controls.Add(Me.btnPrint)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.Gauge2)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.GroupBox1)
        Me.NicePanel2.Controls.Add(Me.sFollowUp)
        Me.NicePanel2.Controls.Add(Me.sTypeAct)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.sLimit)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.sRegion)
        Me.NicePanel2.Controls.Add(Me.lReg)
        Me.NicePanel2.Controls.Add(Me.sTypeCli)
        Me.NicePanel2.Controls.Add(Me.lTip)
        Me.NicePanel2.Controls.Add(Me.Grid1)
        Me.NicePanel2.Controls.Add(Me.sVend)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.sDate)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.sCampName)
        Me.NicePanel2.Controls.Add(Me.sNumber)
        Me.NicePanel2.Controls.Add(Me.lName)
        Me.NicePanel2.Controls.Add(Me.lCli)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage2
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage3
        Me.NicePanel2.HeaderText = "Detalhes da Campanha"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.MouseMoveTarget = CType(2, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(1029, 676)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle2
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle2.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle3.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle3
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 0
        '
        'btnRegion
        '
        Me.btnRegion.Location = New System.Drawing.Point(315, 203)
        Me.btnRegion.Name = "btnRegion"
        Me.btnRegion.Size = New System.Drawing.Size(23, 21)
        Me.btnRegion.TabIndex = 22
        Me.btnRegion.Text = "?"
        Me.btnRegion.UseVisualStyleBackColor = True
        '
        'btnTypeCli
        '
        Me.btnTypeCli.Location = New System.Drawing.Point(315, 179)
        Me.btnTypeCli.Name = "btnTypeCli"
        Me.btnTypeCli.Size = New System.Drawing.Size(23, 21)
        Me.btnTypeCli.TabIndex = 21
        Me.btnTypeCli.Text = "?"
        Me.btnTypeCli.UseVisualStyleBackColor = True
        '
        'btnTypeActivity
        '
        Me.btnTypeActivity.Location = New System.Drawing.Point(321, 356)
        Me.btnTypeActivity.Name = "btnTypeActivity"
        Me.btnTypeActivity.Size = New System.Drawing.Size(23, 21)
        Me.btnTypeActivity.TabIndex = 10
        Me.btnTypeActivity.Text = "?"
        Me.btnTypeActivity.UseVisualStyleBackColor = True
        '
        'btnExtract
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnExtract.Appearance = Appearance3
        Me.btnExtract.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnExtract.Location = New System.Drawing.Point(36, 615)
        Me.btnExtract.Name = "btnExtract"
        Me.btnExtract.Size = New System.Drawing.Size(102, 47)
        Me.btnExtract.TabIndex = 15
        Me.btnExtract.Text = "Extrai"
        '
        'btnGera
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnGera.Appearance = Appearance2
        Me.btnGera.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGera.Location = New System.Drawing.Point(149, 615)
        Me.btnGera.Name = "btnGera"
        Me.btnGera.Size = New System.Drawing.Size(102, 47)
        Me.btnGera.TabIndex = 16
        Me.btnGera.Text = "Gera"
        '
        'btnPrint
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnPrint.Appearance = Appearance1
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(262, 615)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(102, 47)
        Me.btnPrint.TabIndex = 17
        Me.btnPrint.Text = "Imprime"
        '
        'btnReturn
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnReturn.Appearance = Appearance4
        Me.btnReturn.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(375, 615)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(102, 47)
        Me.btnReturn.TabIndex = 18
        Me.btnReturn.Text = "Retorna"
        '
        'Gauge2
        '
        Me.Gauge2.BackColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.BackColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameGradientEndColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.Gauge2.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        Me.Gauge2.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.BackColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.BorderColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.BorderStyle = CType(0, Dundas.Gauges.WinControl.GaugeDashStyle)
        LinearGauge1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        LinearGauge1.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        LinearGauge1.Location.X = 0.0!
        LinearGauge1.Location.Y = 0.0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = CType(0, Dundas.Gauges.WinControl.GaugeOrientation)
        LinearPointer1.Name = "Default"
        LinearPointer1.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Type = CType(2, Dundas.Gauges.WinControl.LinearPointerType)
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Name = "Default"
        LinearScale1.TickMarksOnTop = True
        LinearScale1.Width = 0.0!
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge2.LinearGauges.Add(LinearGauge1)
        Me.Gauge2.Location = New System.Drawing.Point(37, 555)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(438, 55)
        Me.Gauge2.TabIndex = 14
        InputValue1.Name = "Default"
        Me.Gauge2.Values.Add(InputValue1)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(79, 401)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 21)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Descrição"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sFamilias)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.sAfter)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.sCompras)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 113)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'sFamilias
        '
        Me.sFamilias.Location = New System.Drawing.Point(171, 48)
        Me.sFamilias.Name = "sFamilias"
        Me.sFamilias.OcxState = CType(resources.GetObject("sFamilias.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamilias.Size = New System.Drawing.Size(166, 22)
        Me.sFamilias.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(8, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 22)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Produtos das Famílias"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAfter
        '
        Me.sAfter.Location = New System.Drawing.Point(304, 20)
        Me.sAfter.Name = "sAfter"
        Me.sAfter.OcxState = CType(resources.GetObject("sAfter.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAfter.Size = New System.Drawing.Size(83, 22)
        Me.sAfter.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(248, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 22)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "após"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCompras
        '
        Me.sCompras.Location = New System.Drawing.Point(171, 20)
        Me.sCompras.Name = "sCompras"
        Me.sCompras.OcxState = CType(resources.GetObject("sCompras.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompras.Size = New System.Drawing.Size(71, 22)
        Me.sCompras.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(6, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(154, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Compras superiores a"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFollowUp
        '
        Me.sFollowUp.Location = New System.Drawing.Point(174, 383)
        Me.sFollowUp.Name = "sFollowUp"
        Me.sFollowUp.Size = New System.Drawing.Size(187, 20)
        Me.sFollowUp.TabIndex = 11
        Me.sFollowUp.Text = "Fazer Follow Up?"
        '
        'sTypeAct
        '
        Me.sTypeAct.CausesValidation = False
        Me.sTypeAct.DataSource = Nothing
        Me.sTypeAct.Location = New System.Drawing.Point(208, 356)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.OcxState = CType(resources.GetObject("sTypeAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeAct.Size = New System.Drawing.Size(104, 21)
        Me.sTypeAct.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(37, 356)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 21)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Tipo de Actividade pretendida"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(878, 660)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 12)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "NORVALIA_CRM_Add_Campanha"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLimit
        '
        Me.sLimit.Location = New System.Drawing.Point(203, 126)
        Me.sLimit.Name = "sLimit"
        Me.sLimit.OcxState = CType(resources.GetObject("sLimit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLimit.Size = New System.Drawing.Size(83, 22)
        Me.sLimit.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Data Limite"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRegion
        '
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(204, 203)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(104, 21)
        Me.sRegion.TabIndex = 6
        '
        'lReg
        '
        Me.lReg.BackColor = System.Drawing.Color.Transparent
        Me.lReg.Location = New System.Drawing.Point(15, 203)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(180, 21)
        Me.lReg.TabIndex = 29
        Me.lReg.Text = "Região"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTypeCli
        '
        Me.sTypeCli.CausesValidation = False
        Me.sTypeCli.DataSource = Nothing
        Me.sTypeCli.Location = New System.Drawing.Point(204, 179)
        Me.sTypeCli.Name = "sTypeCli"
        Me.sTypeCli.OcxState = CType(resources.GetObject("sTypeCli.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeCli.Size = New System.Drawing.Size(104, 21)
        Me.sTypeCli.TabIndex = 5
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(15, 179)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(180, 21)
        Me.lTip.TabIndex = 28
        Me.lTip.Text = "Tipo de Cliente"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.ForeColor = System.Drawing.Color.Black
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(511, 50)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 40
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(509, 596)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 19
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miDeselect, Me.miSelect, Me.ToolStripSeparator2, Me.miClearList})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(185, 76)
        '
        'miDeselect
        '
        Me.miDeselect.Name = "miDeselect"
        Me.miDeselect.Size = New System.Drawing.Size(184, 22)
        Me.miDeselect.Text = "De-selecciona Todos"
        '
        'miSelect
        '
        Me.miSelect.Name = "miSelect"
        Me.miSelect.Size = New System.Drawing.Size(184, 22)
        Me.miSelect.Text = "Selecciona Todos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'miClearList
        '
        Me.miClearList.Name = "miClearList"
        Me.miClearList.Size = New System.Drawing.Size(184, 22)
        Me.miClearList.Text = "Limpa Lista"
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(204, 154)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(104, 21)
        Me.sVend.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(14, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 21)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Vendedor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(203, 101)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(83, 22)
        Me.sDate.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(13, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Data"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCampName
        '
        Me.sCampName.Location = New System.Drawing.Point(203, 77)
        Me.sCampName.Name = "sCampName"
        Me.sCampName.OcxState = CType(resources.GetObject("sCampName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampName.Size = New System.Drawing.Size(280, 22)
        Me.sCampName.TabIndex = 1
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(203, 53)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(72, 22)
        Me.sNumber.TabIndex = 0
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(13, 77)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(180, 22)
        Me.lName.TabIndex = 24
        Me.lName.Text = "Nome da Campanha"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(13, 54)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(180, 22)
        Me.lCli.TabIndex = 23
        Me.lCli.Text = "Número"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.BorderStyle = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.sDescr.Location = New System.Drawing.Point(61, 427)
        Me.sDescr.MaxLength = 4096
        Me.sDescr.Multiline = True
        Me.sDescr.Name = "sDescr"
        Me.sDescr.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sDescr.Size = New System.Drawing.Size(384, 118)
        Me.sDescr.TabIndex = 240
        '
        'NORVALIA_CRM_Add_Campanha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 676)
        Me.Controls.Add(Me.NicePanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NORVALIA_CRM_Add_Campanha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova Campanha"
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAfter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeCli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lReg As System.Windows.Forms.Label
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sCampName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miDeselect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miClearList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sTypeAct As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sFollowUp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sLimit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRegion As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTypeCli As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sCompras As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Gauge2 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sAfter As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sFamilias As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnExtract As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGera As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRegion As System.Windows.Forms.Button
    Friend WithEvents btnTypeCli As System.Windows.Forms.Button
    Friend WithEvents btnTypeActivity As System.Windows.Forms.Button
    Friend WithEvents sDescr As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
