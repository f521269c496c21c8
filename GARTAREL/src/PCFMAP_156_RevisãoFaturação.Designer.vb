Partial Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage14 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage34 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage35 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle14 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle14 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle29 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle30 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_156_RevisãoFaturação))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim DateButton7 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton8 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim ContainerImage15 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage36 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage37 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle15 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle15 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle31 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle32 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.sDocument = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnExtract = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnExport = New Infragistics.Win.Misc.UltraButton
        Me.sTipoMapa = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.lPreços = New System.Windows.Forms.GroupBox
        Me.sP7 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sP6 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sP5 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sP4 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sP3 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sP2 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sP1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label6 = New System.Windows.Forms.Label
        Me.sExclude = New AxPOWEREDITLib.AxPowerEdit
        Me.lFrom2 = New System.Windows.Forms.Label
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lFrom = New System.Windows.Forms.Label
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.NicePanel1.SuspendLayout()
        CType(Me.sDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoMapa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lPreços.SuspendLayout()
        CType(Me.sP7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage14.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage14.Image = Nothing
        ContainerImage14.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage14.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage14
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sDocument)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.btnExtract)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.btnExport)
        Me.NicePanel1.Controls.Add(Me.sTipoMapa)
        Me.NicePanel1.Controls.Add(Me.lPreços)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sExclude)
        Me.NicePanel1.Controls.Add(Me.lFrom2)
        Me.NicePanel1.Controls.Add(Me.sFam)
        Me.NicePanel1.Controls.Add(Me.sDateFrom)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sDateTo)
        Me.NicePanel1.Controls.Add(Me.lFrom)
        HeaderImage34.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage34.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage34
        Me.NicePanel1.FooterText = "PCFMAP_156"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage35.ClipArt = PureComponents.NicePanel.ImageClipArt.Folder9
        HeaderImage35.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage35
        Me.NicePanel1.HeaderText = "Critério de Seleção"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(3, 3)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(270, 786)
        ContainerStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle14.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle14.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid1
        ContainerStyle14.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle14.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle14.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle14.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle14.ForeColor = System.Drawing.Color.Black
        ContainerStyle14.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle14.ContainerStyle = ContainerStyle14
        PanelHeaderStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle29.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle29.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle29.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle29.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle29.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle29.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle29.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle14.FooterStyle = PanelHeaderStyle29
        PanelHeaderStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle30.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle30.FillStyle = PureComponents.NicePanel.FillStyle.Plain
        PanelHeaderStyle30.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle30.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle30.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle30.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle14.HeaderStyle = PanelHeaderStyle30
        Me.NicePanel1.Style = PanelStyle14
        Me.NicePanel1.TabIndex = 337
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 481)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(222, 22)
        Me.Label5.TabIndex = 357
        Me.Label5.Text = "Registos Selecionados..."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 22)
        Me.Label4.TabIndex = 356
        Me.Label4.Text = "Documento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDocument
        '
        Me.sDocument.Location = New System.Drawing.Point(99, 154)
        Me.sDocument.Name = "sDocument"
        Me.sDocument.OcxState = CType(resources.GetObject("sDocument.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocument.Size = New System.Drawing.Size(84, 22)
        Me.sDocument.TabIndex = 355
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 438)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(222, 22)
        Me.Label3.TabIndex = 354
        Me.Label3.Text = "Grupo..."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 459)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(222, 22)
        Me.Label2.TabIndex = 353
        Me.Label2.Text = "Produto..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExtract
        '
        Appearance7.Image = resources.GetObject("Appearance1.Image")
        Me.btnExtract.Appearance = Appearance7
        Me.btnExtract.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnExtract.Location = New System.Drawing.Point(83, 604)
        Me.btnExtract.Name = "btnExtract"
        Me.btnExtract.Size = New System.Drawing.Size(96, 44)
        Me.btnExtract.TabIndex = 352
        Me.btnExtract.Text = "Extrai"
        '
        'btnReturn
        '
        Appearance8.Image = resources.GetObject("Appearance2.Image")
        Me.btnReturn.Appearance = Appearance8
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(83, 700)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 351
        Me.btnReturn.Text = "Retorna"
        '
        'btnExport
        '
        Appearance9.Image = resources.GetObject("Appearance4.Image")
        Me.btnExport.Appearance = Appearance9
        Me.btnExport.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnExport.Location = New System.Drawing.Point(83, 652)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 44)
        Me.btnExport.TabIndex = 350
        Me.btnExport.Text = "Excel"
        '
        'sTipoMapa
        '
        Me.sTipoMapa.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sTipoMapa.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem12.DataValue = "S"
        ValueListItem12.DisplayText = "Mapa tipo 1 (Portugal)"
        ValueListItem13.DataValue = "N"
        ValueListItem13.DisplayText = "Mapa Tipo 2 (Espanha)"
        Me.sTipoMapa.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem12, ValueListItem13})
        Me.sTipoMapa.ItemSpacingHorizontal = 30
        Me.sTipoMapa.ItemSpacingVertical = 6
        Me.sTipoMapa.Location = New System.Drawing.Point(50, 382)
        Me.sTipoMapa.Name = "sTipoMapa"
        Me.sTipoMapa.Size = New System.Drawing.Size(174, 43)
        Me.sTipoMapa.TabIndex = 349
        '
        'lPreços
        '
        Me.lPreços.BackColor = System.Drawing.Color.Transparent
        Me.lPreços.Controls.Add(Me.sP7)
        Me.lPreços.Controls.Add(Me.sP6)
        Me.lPreços.Controls.Add(Me.sP5)
        Me.lPreços.Controls.Add(Me.sP4)
        Me.lPreços.Controls.Add(Me.sP3)
        Me.lPreços.Controls.Add(Me.sP2)
        Me.lPreços.Controls.Add(Me.sP1)
        Me.lPreços.Location = New System.Drawing.Point(71, 196)
        Me.lPreços.Name = "lPreços"
        Me.lPreços.Size = New System.Drawing.Size(131, 171)
        Me.lPreços.TabIndex = 348
        Me.lPreços.TabStop = False
        Me.lPreços.Text = "Preços"
        '
        'sP7
        '
        Me.sP7.Location = New System.Drawing.Point(36, 140)
        Me.sP7.Name = "sP7"
        Me.sP7.Size = New System.Drawing.Size(74, 19)
        Me.sP7.TabIndex = 6
        Me.sP7.Text = "PMC"
        '
        'sP6
        '
        Me.sP6.Location = New System.Drawing.Point(36, 117)
        Me.sP6.Name = "sP6"
        Me.sP6.Size = New System.Drawing.Size(74, 19)
        Me.sP6.TabIndex = 5
        Me.sP6.Text = "P6"
        '
        'sP5
        '
        Me.sP5.Location = New System.Drawing.Point(36, 96)
        Me.sP5.Name = "sP5"
        Me.sP5.Size = New System.Drawing.Size(74, 19)
        Me.sP5.TabIndex = 4
        Me.sP5.Text = "P5"
        '
        'sP4
        '
        Me.sP4.Location = New System.Drawing.Point(36, 76)
        Me.sP4.Name = "sP4"
        Me.sP4.Size = New System.Drawing.Size(74, 19)
        Me.sP4.TabIndex = 3
        Me.sP4.Text = "P4"
        '
        'sP3
        '
        Me.sP3.Location = New System.Drawing.Point(36, 57)
        Me.sP3.Name = "sP3"
        Me.sP3.Size = New System.Drawing.Size(74, 19)
        Me.sP3.TabIndex = 2
        Me.sP3.Text = "P3"
        '
        'sP2
        '
        Me.sP2.Location = New System.Drawing.Point(36, 37)
        Me.sP2.Name = "sP2"
        Me.sP2.Size = New System.Drawing.Size(74, 19)
        Me.sP2.TabIndex = 1
        Me.sP2.Text = "P2"
        '
        'sP1
        '
        Me.sP1.Location = New System.Drawing.Point(36, 18)
        Me.sP1.Name = "sP1"
        Me.sP1.Size = New System.Drawing.Size(74, 19)
        Me.sP1.TabIndex = 0
        Me.sP1.Text = "P1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(14, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 22)
        Me.Label6.TabIndex = 347
        Me.Label6.Text = "Excluí famílias"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sExclude
        '
        Me.sExclude.Location = New System.Drawing.Point(100, 127)
        Me.sExclude.Name = "sExclude"
        Me.sExclude.OcxState = CType(resources.GetObject("sExclude.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sExclude.Size = New System.Drawing.Size(147, 22)
        Me.sExclude.TabIndex = 346
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(15, 103)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(85, 21)
        Me.lFrom2.TabIndex = 343
        Me.lFrom2.Text = "até"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFam
        '
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(100, 54)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(122, 21)
        Me.sFam.TabIndex = 345
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.sDateFrom.DateButtons.Add(DateButton7)
        Me.sDateFrom.Location = New System.Drawing.Point(100, 79)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 339
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(15, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 21)
        Me.Label1.TabIndex = 344
        Me.Label1.Text = "Família"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.sDateTo.DateButtons.Add(DateButton8)
        Me.sDateTo.Location = New System.Drawing.Point(100, 103)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 341
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(15, 81)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(85, 21)
        Me.lFrom.TabIndex = 342
        Me.lFrom.Text = "Desde"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage15.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage15.Image = Nothing
        ContainerImage15.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage15.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage15
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.Grid1)
        HeaderImage36.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage36.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage36
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage37.ClipArt = PureComponents.NicePanel.ImageClipArt.Excel
        HeaderImage37.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel5.HeaderImage = HeaderImage37
        Me.NicePanel5.HeaderText = "Revisão de Faturação"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(276, 3)
        Me.NicePanel5.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(1095, 786)
        ContainerStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle15.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle15.BorderStyle = PureComponents.NicePanel.BorderStyle.Bevel
        ContainerStyle15.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle15.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle15.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle15.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle15.ForeColor = System.Drawing.Color.Black
        ContainerStyle15.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle15.ContainerStyle = ContainerStyle15
        PanelHeaderStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle31.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle31.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle31.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle31.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle31.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle31.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle31.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle15.FooterStyle = PanelHeaderStyle31
        PanelHeaderStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle32.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle32.FillStyle = PureComponents.NicePanel.FillStyle.Plain
        PanelHeaderStyle32.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle32.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle32.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle32.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle15.HeaderStyle = PanelHeaderStyle32
        Me.NicePanel5.Style = PanelStyle15
        Me.NicePanel5.TabIndex = 338
        '
        'Grid1
        '
        Me.Grid1.AllowEditing = False
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.ColumnInfo = "25,1,0,0,0,95,Columns:0{Width:27;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Grid1.Location = New System.Drawing.Point(7, 46)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 200
        Me.Grid1.Rows.DefaultSize = 21
        Me.Grid1.Rows.Frozen = 1
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1082, 724)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 1
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFMAP_156_RevisãoFaturação
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1374, 793)
        Me.ControlBox = False
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PCFMAP_156_RevisãoFaturação"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LaserWin"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoMapa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lPreços.ResumeLayout(False)
        CType(Me.sP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
