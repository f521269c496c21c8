<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Scan
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_Scan))
        Dim GroupBoxStyle5 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle5 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GroupBoxStyle1 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle1 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GroupBoxStyle4 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle4 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim GroupBoxStyle6 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle6 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim CircularGauge1 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim Knob1 As Dundas.Gauges.WinControl.Knob = New Dundas.Gauges.WinControl.Knob()
        Dim CircularRange1 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularRange2 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale1 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.Imaging1 = New AxGdPicturePro4.AxImaging()
        Me.GroupBox4 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sFile = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnGrupos = New System.Windows.Forms.Button()
        Me.btnAssuntos = New System.Windows.Forms.Button()
        Me.lDescr = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sAssunto = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit()
        Me.sGrupo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Viewer1 = New AxGdPicturePro4.AxGdViewer()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.sInterface = New System.Windows.Forms.CheckBox()
        Me.sDuplex = New System.Windows.Forms.CheckBox()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnEmail = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox1 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.btxFromScanner = New Infragistics.Win.Misc.UltraButton()
        Me.btxFromDocument = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox2 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.rbFeeder = New System.Windows.Forms.RadioButton()
        Me.rbVidro = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.GaugeContainer1 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.btnLastPage = New Infragistics.Win.Misc.UltraButton()
        Me.btnNextPage = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrevPage = New Infragistics.Win.Misc.UltraButton()
        Me.btnFirstPage = New Infragistics.Win.Misc.UltraButton()
        Me.btnZoom100 = New Infragistics.Win.Misc.UltraButton()
        Me.btnZoomIn = New Infragistics.Win.Misc.UltraButton()
        Me.btnZoomOut = New Infragistics.Win.Misc.UltraButton()
        Me.btnZoomFit = New Infragistics.Win.Misc.UltraButton()
        Me.txtZoom = New System.Windows.Forms.Label()
        Me.lbPage = New System.Windows.Forms.Label()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.mnclose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnopen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnprintlandscape = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnprintportrait = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnprint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnopenpdf = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSelectScanner = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAcquire = New System.Windows.Forms.ToolStripMenuItem()
        Me.miConfigScanner = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFechaScanner = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnSetclipboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmddlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer()
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GaugeContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Imaging1
        '
        Me.Imaging1.Enabled = True
        Me.Imaging1.Location = New System.Drawing.Point(271, 517)
        Me.Imaging1.Name = "Imaging1"
        Me.Imaging1.OcxState = CType(resources.GetObject("Imaging1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Imaging1.Size = New System.Drawing.Size(28, 28)
        Me.Imaging1.TabIndex = 355
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.sFile)
        Me.GroupBox4.Controls.Add(Me.btnGrupos)
        Me.GroupBox4.Controls.Add(Me.btnAssuntos)
        Me.GroupBox4.Controls.Add(Me.lDescr)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.sAssunto)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.sDescr)
        Me.GroupBox4.Controls.Add(Me.sGrupo)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 657)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(561, 128)
        GroupBoxStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle5.HeaderStyle = GroupBoxHeaderStyle5
        Me.GroupBox4.Style = GroupBoxStyle5
        Me.GroupBox4.TabIndex = 353
        Me.GroupBox4.Text = "Dados do Documento"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(17, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 20)
        Me.Label3.TabIndex = 367
        Me.Label3.Text = "Ficheiro"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFile
        '
        Me.sFile.Location = New System.Drawing.Point(96, 99)
        Me.sFile.Name = "sFile"
        Me.sFile.OcxState = CType(resources.GetObject("sFile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFile.Size = New System.Drawing.Size(446, 22)
        Me.sFile.TabIndex = 366
        '
        'btnGrupos
        '
        Me.btnGrupos.Location = New System.Drawing.Point(341, 75)
        Me.btnGrupos.Name = "btnGrupos"
        Me.btnGrupos.Size = New System.Drawing.Size(23, 21)
        Me.btnGrupos.TabIndex = 365
        Me.btnGrupos.Text = "?"
        Me.btnGrupos.UseVisualStyleBackColor = True
        '
        'btnAssuntos
        '
        Me.btnAssuntos.Location = New System.Drawing.Point(341, 50)
        Me.btnAssuntos.Name = "btnAssuntos"
        Me.btnAssuntos.Size = New System.Drawing.Size(23, 21)
        Me.btnAssuntos.TabIndex = 364
        Me.btnAssuntos.Text = "?"
        Me.btnAssuntos.UseVisualStyleBackColor = True
        '
        'lDescr
        '
        Me.lDescr.BackColor = System.Drawing.Color.Transparent
        Me.lDescr.Location = New System.Drawing.Point(18, 26)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(73, 20)
        Me.lDescr.TabIndex = 345
        Me.lDescr.Text = "Descrição"
        Me.lDescr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 20)
        Me.Label2.TabIndex = 347
        Me.Label2.Text = "Grupo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAssunto
        '
        Me.sAssunto.CausesValidation = False
        Me.sAssunto.DataSource = Nothing
        Me.sAssunto.Location = New System.Drawing.Point(97, 50)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.OcxState = CType(resources.GetObject("sAssunto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAssunto.Size = New System.Drawing.Size(238, 21)
        Me.sAssunto.TabIndex = 343
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(18, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 20)
        Me.Label15.TabIndex = 346
        Me.Label15.Text = "Assunto"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(97, 26)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(354, 22)
        Me.sDescr.TabIndex = 342
        '
        'sGrupo
        '
        Me.sGrupo.CausesValidation = False
        Me.sGrupo.DataSource = Nothing
        Me.sGrupo.Location = New System.Drawing.Point(97, 74)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(238, 21)
        Me.sGrupo.TabIndex = 344
        '
        'Viewer1
        '
        Me.Viewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Viewer1.Enabled = True
        Me.Viewer1.Location = New System.Drawing.Point(14, 49)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.OcxState = CType(resources.GetObject("Viewer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Viewer1.Size = New System.Drawing.Size(1206, 896)
        Me.Viewer1.TabIndex = 0
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage5.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage5
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.sInterface)
        Me.NicePanel3.Controls.Add(Me.sDuplex)
        Me.NicePanel3.Controls.Add(Me.btnReturn)
        Me.NicePanel3.Controls.Add(Me.btnPrint)
        Me.NicePanel3.Controls.Add(Me.btnEmail)
        Me.NicePanel3.Controls.Add(Me.btnSave)
        Me.NicePanel3.Controls.Add(Me.GroupBox1)
        Me.NicePanel3.Controls.Add(Me.Imaging1)
        Me.NicePanel3.Controls.Add(Me.GroupBox4)
        Me.NicePanel3.Controls.Add(Me.GroupBox2)
        Me.NicePanel3.Controls.Add(Me.Label1)
        Me.NicePanel3.Controls.Add(Me.GroupBox3)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage9
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage10
        Me.NicePanel3.HeaderText = "Controlo"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(4, 4)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(593, 961)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel3.Style = PanelStyle5
        Me.NicePanel3.TabIndex = 4
        '
        'sInterface
        '
        Me.sInterface.AutoSize = True
        Me.sInterface.Location = New System.Drawing.Point(70, 535)
        Me.sInterface.Name = "sInterface"
        Me.sInterface.Size = New System.Drawing.Size(161, 17)
        Me.sInterface.TabIndex = 370
        Me.sInterface.Text = "Mostra Interface do Scanner"
        Me.sInterface.UseVisualStyleBackColor = True
        '
        'sDuplex
        '
        Me.sDuplex.AutoSize = True
        Me.sDuplex.Location = New System.Drawing.Point(70, 512)
        Me.sDuplex.Name = "sDuplex"
        Me.sDuplex.Size = New System.Drawing.Size(137, 17)
        Me.sDuplex.TabIndex = 369
        Me.sDuplex.Text = "Duplex (Frente e Verso)"
        Me.sDuplex.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(392, 860)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 367
        Me.btnReturn.Text = "Retorna"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(276, 861)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 366
        Me.btnPrint.Text = "Imprime"
        '
        'btnEmail
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnEmail.Appearance = Appearance3
        Me.btnEmail.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnEmail.Location = New System.Drawing.Point(164, 862)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(96, 44)
        Me.btnEmail.TabIndex = 365
        Me.btnEmail.Text = "Email"
        '
        'btnSave
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnSave.Appearance = Appearance4
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(53, 862)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 364
        Me.btnSave.Text = "Salva"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btxFromScanner)
        Me.GroupBox1.Controls.Add(Me.btxFromDocument)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 182)
        GroupBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle1.HeaderStyle = GroupBoxHeaderStyle1
        Me.GroupBox1.Style = GroupBoxStyle1
        Me.GroupBox1.TabIndex = 363
        Me.GroupBox1.Text = "A partir de ..."
        '
        'btxFromScanner
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btxFromScanner.Appearance = Appearance5
        Me.btxFromScanner.ImageSize = New System.Drawing.Size(32, 32)
        Me.btxFromScanner.Location = New System.Drawing.Point(71, 62)
        Me.btxFromScanner.Name = "btxFromScanner"
        Me.btxFromScanner.Size = New System.Drawing.Size(96, 44)
        Me.btxFromScanner.TabIndex = 361
        Me.btxFromScanner.Text = "Scanner"
        '
        'btxFromDocument
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btxFromDocument.Appearance = Appearance6
        Me.btxFromDocument.ImageSize = New System.Drawing.Size(32, 32)
        Me.btxFromDocument.Location = New System.Drawing.Point(71, 112)
        Me.btxFromDocument.Name = "btxFromDocument"
        Me.btxFromDocument.Size = New System.Drawing.Size(96, 44)
        Me.btxFromDocument.TabIndex = 255
        Me.btxFromDocument.Text = "PDF"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbFeeder)
        Me.GroupBox2.Controls.Add(Me.rbVidro)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 361)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 97)
        GroupBoxStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle4.HeaderStyle = GroupBoxHeaderStyle4
        Me.GroupBox2.Style = GroupBoxStyle4
        Me.GroupBox2.TabIndex = 85
        Me.GroupBox2.Text = "Alimentação de ..."
        '
        'rbFeeder
        '
        Me.rbFeeder.AutoSize = True
        Me.rbFeeder.Location = New System.Drawing.Point(28, 56)
        Me.rbFeeder.Name = "rbFeeder"
        Me.rbFeeder.Size = New System.Drawing.Size(80, 17)
        Me.rbFeeder.TabIndex = 1
        Me.rbFeeder.TabStop = True
        Me.rbFeeder.Text = "Alimentador"
        Me.rbFeeder.UseVisualStyleBackColor = True
        '
        'rbVidro
        '
        Me.rbVidro.AutoSize = True
        Me.rbVidro.Location = New System.Drawing.Point(28, 32)
        Me.rbVidro.Name = "rbVidro"
        Me.rbVidro.Size = New System.Drawing.Size(49, 17)
        Me.rbVidro.TabIndex = 0
        Me.rbVidro.TabStop = True
        Me.rbVidro.Text = "Vidro"
        Me.rbVidro.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(428, 543)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 20)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "PCFSYS_Scan"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GaugeContainer1)
        Me.GroupBox3.Controls.Add(Me.btnLastPage)
        Me.GroupBox3.Controls.Add(Me.btnNextPage)
        Me.GroupBox3.Controls.Add(Me.btnPrevPage)
        Me.GroupBox3.Controls.Add(Me.btnFirstPage)
        Me.GroupBox3.Controls.Add(Me.btnZoom100)
        Me.GroupBox3.Controls.Add(Me.btnZoomIn)
        Me.GroupBox3.Controls.Add(Me.btnZoomOut)
        Me.GroupBox3.Controls.Add(Me.btnZoomFit)
        Me.GroupBox3.Controls.Add(Me.txtZoom)
        Me.GroupBox3.Controls.Add(Me.lbPage)
        Me.GroupBox3.Location = New System.Drawing.Point(248, 111)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(324, 353)
        GroupBoxStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle6.HeaderStyle = GroupBoxHeaderStyle6
        Me.GroupBox3.Style = GroupBoxStyle6
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.Text = "Controlo da Imagem"
        '
        'GaugeContainer1
        '
        Me.GaugeContainer1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeContainer1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.GaugeContainer1.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        CircularGauge1.BackFrame.BackColor = System.Drawing.Color.WhiteSmoke
        CircularGauge1.BackFrame.FrameColor = System.Drawing.Color.FromArgb(CType(CType(131, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(255, Byte), Integer))
        CircularGauge1.BackFrame.FrameGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(190, Byte), Integer))
        CircularGauge1.BackFrame.FrameShape = CType(1003, Dundas.Gauges.WinControl.BackFrameShape)
        CircularGauge1.BackFrame.FrameStyle = CType(2, Dundas.Gauges.WinControl.BackFrameStyle)
        Knob1.CapReflection = False
        Knob1.CapShadowOffset = 1.0!
        Knob1.MarkerFillColor = System.Drawing.Color.Black
        Knob1.MarkerFillGradientType = Dundas.Gauges.WinControl.GradientType.None
        Knob1.MarkerPosition = 38.0!
        Knob1.Name = "Default"
        Knob1.Width = 85.0!
        CircularGauge1.Knobs.Add(Knob1)
        CircularGauge1.Location.X = 0.0!
        CircularGauge1.Location.Y = 0.0!
        CircularGauge1.Name = "Default"
        CircularGauge1.PivotPoint.X = 50.0!
        CircularGauge1.PivotPoint.Y = 50.0!
        CircularRange1.BorderColor = System.Drawing.Color.Transparent
        CircularRange1.DistanceFromScale = 0.0!
        CircularRange1.EndWidth = 10.0!
        CircularRange1.FillColor = System.Drawing.Color.Transparent
        CircularRange1.FillGradientEndColor = System.Drawing.Color.Lime
        CircularRange1.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        CircularRange1.Name = "Red Range"
        CircularRange1.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        CircularRange1.StartValue = 80.0R
        CircularRange1.StartWidth = 10.0!
        CircularRange2.BorderColor = System.Drawing.Color.Transparent
        CircularRange2.DistanceFromScale = 0.0!
        CircularRange2.EndValue = 80.0R
        CircularRange2.EndWidth = 10.0!
        CircularRange2.FillColor = System.Drawing.Color.Transparent
        CircularRange2.FillGradientEndColor = System.Drawing.Color.Lime
        CircularRange2.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        CircularRange2.Name = "Green Range"
        CircularRange2.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        CircularRange2.StartValue = 0.0R
        CircularRange2.StartWidth = 10.0!
        CircularGauge1.Ranges.Add(CircularRange1)
        CircularGauge1.Ranges.Add(CircularRange2)
        CircularScale1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CircularScale1.FillColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CircularScale1.FillGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CircularScale1.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        CircularScale1.LabelStyle.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale1.MajorTickMark.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CircularScale1.MajorTickMark.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(240, Byte), Integer))
        CircularScale1.MajorTickMark.Length = 24.0!
        CircularScale1.MajorTickMark.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale1.MajorTickMark.Width = 4.0!
        CircularScale1.Maximum = 240.0R
        CircularScale1.Minimum = 20.0R
        CircularScale1.MinorTickMark.BorderColor = System.Drawing.Color.Transparent
        CircularScale1.MinorTickMark.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CircularScale1.MinorTickMark.Length = 15.0!
        CircularScale1.MinorTickMark.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale1.MinorTickMark.Width = 2.0!
        CircularScale1.Name = "Default"
        CircularScale1.Radius = 31.0!
        CircularScale1.Width = 1.0!
        CircularGauge1.Scales.Add(CircularScale1)
        CircularGauge1.Size.Height = 100.0!
        CircularGauge1.Size.Width = 100.0!
        Me.GaugeContainer1.CircularGauges.Add(CircularGauge1)
        Me.GaugeContainer1.InternalBackgroundPaint = False
        Me.GaugeContainer1.Location = New System.Drawing.Point(44, 22)
        Me.GaugeContainer1.Name = "GaugeContainer1"
        Me.GaugeContainer1.Size = New System.Drawing.Size(240, 223)
        Me.GaugeContainer1.TabIndex = 376
        InputValue1.Name = "Default"
        Me.GaugeContainer1.Values.Add(InputValue1)
        '
        'btnLastPage
        '
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnLastPage.Appearance = Appearance7
        Me.btnLastPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnLastPage.Location = New System.Drawing.Point(265, 296)
        Me.btnLastPage.Name = "btnLastPage"
        Me.btnLastPage.Size = New System.Drawing.Size(46, 46)
        Me.btnLastPage.TabIndex = 375
        '
        'btnNextPage
        '
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnNextPage.Appearance = Appearance8
        Me.btnNextPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNextPage.Location = New System.Drawing.Point(211, 296)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(46, 46)
        Me.btnNextPage.TabIndex = 374
        '
        'btnPrevPage
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnPrevPage.Appearance = Appearance9
        Me.btnPrevPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrevPage.Location = New System.Drawing.Point(63, 300)
        Me.btnPrevPage.Name = "btnPrevPage"
        Me.btnPrevPage.Size = New System.Drawing.Size(46, 46)
        Me.btnPrevPage.TabIndex = 373
        '
        'btnFirstPage
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnFirstPage.Appearance = Appearance10
        Me.btnFirstPage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFirstPage.Location = New System.Drawing.Point(8, 300)
        Me.btnFirstPage.Name = "btnFirstPage"
        Me.btnFirstPage.Size = New System.Drawing.Size(46, 46)
        Me.btnFirstPage.TabIndex = 372
        '
        'btnZoom100
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnZoom100.Appearance = Appearance11
        Me.btnZoom100.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoom100.Location = New System.Drawing.Point(265, 247)
        Me.btnZoom100.Name = "btnZoom100"
        Me.btnZoom100.Size = New System.Drawing.Size(46, 46)
        Me.btnZoom100.TabIndex = 371
        '
        'btnZoomIn
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnZoomIn.Appearance = Appearance12
        Me.btnZoomIn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoomIn.Location = New System.Drawing.Point(64, 250)
        Me.btnZoomIn.Name = "btnZoomIn"
        Me.btnZoomIn.Size = New System.Drawing.Size(46, 46)
        Me.btnZoomIn.TabIndex = 370
        '
        'btnZoomOut
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnZoomOut.Appearance = Appearance13
        Me.btnZoomOut.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoomOut.Location = New System.Drawing.Point(211, 247)
        Me.btnZoomOut.Name = "btnZoomOut"
        Me.btnZoomOut.Size = New System.Drawing.Size(46, 46)
        Me.btnZoomOut.TabIndex = 369
        '
        'btnZoomFit
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnZoomFit.Appearance = Appearance14
        Me.btnZoomFit.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnZoomFit.Location = New System.Drawing.Point(8, 251)
        Me.btnZoomFit.Name = "btnZoomFit"
        Me.btnZoomFit.Size = New System.Drawing.Size(46, 46)
        Me.btnZoomFit.TabIndex = 368
        '
        'txtZoom
        '
        Me.txtZoom.BackColor = System.Drawing.Color.Transparent
        Me.txtZoom.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtZoom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZoom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtZoom.Location = New System.Drawing.Point(140, 251)
        Me.txtZoom.Name = "txtZoom"
        Me.txtZoom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZoom.Size = New System.Drawing.Size(50, 46)
        Me.txtZoom.TabIndex = 95
        Me.txtZoom.Text = "50.000"
        Me.txtZoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbPage
        '
        Me.lbPage.BackColor = System.Drawing.Color.Transparent
        Me.lbPage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbPage.Location = New System.Drawing.Point(145, 296)
        Me.lbPage.Name = "lbPage"
        Me.lbPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPage.Size = New System.Drawing.Size(36, 46)
        Me.lbPage.TabIndex = 84
        Me.lbPage.Text = "0/0"
        Me.lbPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.None
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Viewer1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Scanner Seleccionado"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(600, 4)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(1234, 961)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 5
        '
        'mnclose
        '
        Me.mnclose.Image = CType(resources.GetObject("mnclose.Image"), System.Drawing.Image)
        Me.mnclose.Name = "mnclose"
        Me.mnclose.Size = New System.Drawing.Size(200, 22)
        Me.mnclose.Text = "Fechar"
        '
        'mnopen
        '
        Me.mnopen.Image = CType(resources.GetObject("mnopen.Image"), System.Drawing.Image)
        Me.mnopen.Name = "mnopen"
        Me.mnopen.Size = New System.Drawing.Size(200, 22)
        Me.mnopen.Text = "Abrir Imagem"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(197, 6)
        '
        'mnprintlandscape
        '
        Me.mnprintlandscape.Name = "mnprintlandscape"
        Me.mnprintlandscape.Size = New System.Drawing.Size(125, 22)
        Me.mnprintlandscape.Text = "Paisagem"
        '
        'mnprintportrait
        '
        Me.mnprintportrait.Name = "mnprintportrait"
        Me.mnprintportrait.Size = New System.Drawing.Size(125, 22)
        Me.mnprintportrait.Text = "Retrato"
        '
        'mnprint
        '
        Me.mnprint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnprintportrait, Me.mnprintlandscape})
        Me.mnprint.Image = CType(resources.GetObject("mnprint.Image"), System.Drawing.Image)
        Me.mnprint.Name = "mnprint"
        Me.mnprint.Size = New System.Drawing.Size(200, 22)
        Me.mnprint.Text = "Imprimir"
        '
        'mnopenpdf
        '
        Me.mnopenpdf.Image = CType(resources.GetObject("mnopenpdf.Image"), System.Drawing.Image)
        Me.mnopenpdf.Name = "mnopenpdf"
        Me.mnopenpdf.Size = New System.Drawing.Size(200, 22)
        Me.mnopenpdf.Text = "Abrir Ficheiro PDF"
        '
        'miSelectScanner
        '
        Me.miSelectScanner.Image = CType(resources.GetObject("miSelectScanner.Image"), System.Drawing.Image)
        Me.miSelectScanner.Name = "miSelectScanner"
        Me.miSelectScanner.Size = New System.Drawing.Size(175, 22)
        Me.miSelectScanner.Text = "Selecciona Scanner"
        '
        'mnAcquire
        '
        Me.mnAcquire.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miSelectScanner, Me.miConfigScanner, Me.miFechaScanner})
        Me.mnAcquire.Image = CType(resources.GetObject("mnAcquire.Image"), System.Drawing.Image)
        Me.mnAcquire.Name = "mnAcquire"
        Me.mnAcquire.Size = New System.Drawing.Size(77, 20)
        Me.mnAcquire.Text = "Scanner"
        '
        'miConfigScanner
        '
        Me.miConfigScanner.Image = CType(resources.GetObject("miConfigScanner.Image"), System.Drawing.Image)
        Me.miConfigScanner.Name = "miConfigScanner"
        Me.miConfigScanner.Size = New System.Drawing.Size(175, 22)
        Me.miConfigScanner.Text = "Configura Scanner"
        '
        'miFechaScanner
        '
        Me.miFechaScanner.Image = CType(resources.GetObject("miFechaScanner.Image"), System.Drawing.Image)
        Me.miFechaScanner.Name = "miFechaScanner"
        Me.miFechaScanner.Size = New System.Drawing.Size(175, 22)
        Me.miFechaScanner.Text = "Fecha Scanner"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAcquire, Me.mnFiles})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1846, 24)
        Me.MainMenu1.TabIndex = 3
        '
        'mnFiles
        '
        Me.mnFiles.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnopenpdf, Me.mnopen, Me.mnclose, Me.ToolStripSeparator2, Me.mnprint, Me.ToolStripSeparator3, Me.mnSaveAs, Me.mnSetclipboard})
        Me.mnFiles.Image = CType(resources.GetObject("mnFiles.Image"), System.Drawing.Image)
        Me.mnFiles.Name = "mnFiles"
        Me.mnFiles.Size = New System.Drawing.Size(103, 20)
        Me.mnFiles.Text = "Documentos"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(197, 6)
        '
        'mnSaveAs
        '
        Me.mnSaveAs.Image = CType(resources.GetObject("mnSaveAs.Image"), System.Drawing.Image)
        Me.mnSaveAs.Name = "mnSaveAs"
        Me.mnSaveAs.Size = New System.Drawing.Size(200, 22)
        Me.mnSaveAs.Text = "Guardar Imagem"
        '
        'mnSetclipboard
        '
        Me.mnSetclipboard.Image = CType(resources.GetObject("mnSetclipboard.Image"), System.Drawing.Image)
        Me.mnSetclipboard.Name = "mnSetclipboard"
        Me.mnSetclipboard.Size = New System.Drawing.Size(200, 22)
        Me.mnSetclipboard.Text = "Copiar para o Clipboard"
        '
        'C1Sizer2
        '
        Me.C1Sizer2.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer2.Controls.Add(Me.NicePanel3)
        Me.C1Sizer2.Controls.Add(Me.NicePanel2)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = "99.1811668372569:False:False;" & vbTab & "99.566630552546:False:False;"
        Me.C1Sizer2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 24)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(1846, 977)
        Me.C1Sizer2.TabIndex = 6
        Me.C1Sizer2.TabStop = False
        '
        'PCFSYS_Scan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1846, 1001)
        Me.Controls.Add(Me.C1Sizer2)
        Me.Controls.Add(Me.MainMenu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFSYS_Scan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Digitalização / Captura de um novo Documento"
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GaugeContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
	Friend WithEvents Imaging1 As AxGdPicturePro4.AxImaging
    Friend WithEvents GroupBox4 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents btnGrupos As System.Windows.Forms.Button
    Friend WithEvents btnAssuntos As System.Windows.Forms.Button
    Friend WithEvents lDescr As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Viewer1 As AxGdPicturePro4.AxGdViewer
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox2 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As PureComponents.EntrySet.Controls.GroupBox
    Public WithEvents txtZoom As System.Windows.Forms.Label
    Public WithEvents lbPage As System.Windows.Forms.Label
	Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
	Public WithEvents mnclose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnopen As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnprintlandscape As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnprintportrait As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnprint As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnopenpdf As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents miSelectScanner As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnAcquire As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents miConfigScanner As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents miFechaScanner As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents mnFiles As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnSetclipboard As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents cmddlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents btxFromDocument As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btxFromScanner As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEmail As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents btnZoomFit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLastPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNextPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrevPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFirstPage As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoom100 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoomIn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnZoomOut As Infragistics.Win.Misc.UltraButton
    Private WithEvents GaugeContainer1 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sDuplex As System.Windows.Forms.CheckBox
    Friend WithEvents rbFeeder As System.Windows.Forms.RadioButton
    Friend WithEvents rbVidro As System.Windows.Forms.RadioButton
    Friend WithEvents sInterface As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sFile As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAssunto As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sGrupo As AxPOWERCOMBOLib.AxPowerCombo
End Class
