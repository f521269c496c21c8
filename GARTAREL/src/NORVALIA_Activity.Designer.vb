<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_Activity
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sStatus As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTypeAct As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sFollowInd As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sFollowUpDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sAssunto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sActivNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sClient As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sCliNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sOrig As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sPlano As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sEnd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStart As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lName As System.Windows.Forms.Label



    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Activity))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sEnd = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStart = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPlano = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sOrig = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sActivNum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sClient = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sCliNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sAssunto = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sStatus = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sTypeAct = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sFollowInd = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sFollowUpDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sActivNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowInd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Appearance3.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(333, 525)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(119, 52)
        Me.btnSave.TabIndex = 16
        Me.btnSave.Text = "Salva"
        '
        'btnCancel
        '
        Appearance4.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance4
        Me.btnCancel.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCancel.Location = New System.Drawing.Point(471, 525)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(119, 52)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Retorna"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sEnd)
        Me.NicePanel1.Controls.Add(Me.sStart)
        Me.NicePanel1.Controls.Add(Me.sPlano)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.sOrig)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sVend)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sActivNum)
        Me.NicePanel1.Controls.Add(Me.sClient)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sCliNm)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sAssunto)
        Me.NicePanel1.Controls.Add(Me.sNotes)
        Me.NicePanel1.Controls.Add(Me.PictureBox1)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sStatus)
        Me.NicePanel1.Controls.Add(Me.sTypeAct)
        Me.NicePanel1.Controls.Add(Me.sFollowInd)
        Me.NicePanel1.Controls.Add(Me.sFollowUpDate)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sContact)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.lName)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.SearchMagnifyingGlass
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Nova Actividade"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(686, 591)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.DashDotDot
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundedZoomed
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalCenter
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'btnPrev
        '
        Appearance1.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance1
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(187, 525)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(56, 52)
        Me.btnPrev.TabIndex = 256
        '
        'btnNext
        '
        Appearance2.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Appearance2.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance2
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(261, 525)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(56, 52)
        Me.btnNext.TabIndex = 257
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(63, 342)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 42)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Instruções Especiais"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEnd
        '
        Me.sEnd.Location = New System.Drawing.Point(391, 143)
        Me.sEnd.Name = "sEnd"
        Me.sEnd.OcxState = CType(resources.GetObject("sEnd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnd.Size = New System.Drawing.Size(66, 22)
        Me.sEnd.TabIndex = 7
        '
        'sStart
        '
        Me.sStart.Location = New System.Drawing.Point(296, 143)
        Me.sStart.Name = "sStart"
        Me.sStart.OcxState = CType(resources.GetObject("sStart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStart.Size = New System.Drawing.Size(66, 22)
        Me.sStart.TabIndex = 6
        '
        'sPlano
        '
        Me.sPlano.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPlano.Location = New System.Drawing.Point(506, 256)
        Me.sPlano.Name = "sPlano"
        Me.sPlano.Size = New System.Drawing.Size(117, 24)
        Me.sPlano.TabIndex = 4
        Me.sPlano.Text = "Planeamento"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(194, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 21)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Inicio / Fim"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrig
        '
        Me.sOrig.Location = New System.Drawing.Point(298, 267)
        Me.sOrig.Name = "sOrig"
        Me.sOrig.OcxState = CType(resources.GetObject("sOrig.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrig.Size = New System.Drawing.Size(49, 22)
        Me.sOrig.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(194, 267)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 21)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Origem"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(194, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 21)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Situação"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(297, 193)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(214, 21)
        Me.sVend.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(194, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 21)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Recurso"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sActivNum
        '
        Me.sActivNum.Location = New System.Drawing.Point(33, 214)
        Me.sActivNum.Name = "sActivNum"
        Me.sActivNum.OcxState = CType(resources.GetObject("sActivNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sActivNum.Size = New System.Drawing.Size(104, 28)
        Me.sActivNum.TabIndex = 19
        '
        'sClient
        '
        Me.sClient.Location = New System.Drawing.Point(296, 48)
        Me.sClient.Name = "sClient"
        Me.sClient.OcxState = CType(resources.GetObject("sClient.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClient.Size = New System.Drawing.Size(104, 22)
        Me.sClient.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(194, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 21)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Cliente"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCliNm
        '
        Me.sCliNm.Location = New System.Drawing.Point(296, 72)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.OcxState = CType(resources.GetObject("sCliNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliNm.Size = New System.Drawing.Size(328, 22)
        Me.sCliNm.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(194, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 21)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Nome"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAssunto
        '
        Me.sAssunto.Location = New System.Drawing.Point(296, 168)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.OcxState = CType(resources.GetObject("sAssunto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAssunto.Size = New System.Drawing.Size(328, 22)
        Me.sAssunto.TabIndex = 8
        '
        'sNotes
        '
        Me.sNotes.AcceptsReturn = True
        Me.sNotes.AlwaysInEditMode = True
        Me.sNotes.AutoSize = False
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.sNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sNotes.Location = New System.Drawing.Point(138, 346)
        Me.sNotes.MaxLength = 960
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(500, 170)
        Me.sNotes.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 250
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 565)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "NORVALIA_Activity"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatus
        '
        Me.sStatus.CausesValidation = False
        Me.sStatus.DataSource = Nothing
        Me.sStatus.Location = New System.Drawing.Point(298, 243)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.OcxState = CType(resources.GetObject("sStatus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatus.Size = New System.Drawing.Size(104, 21)
        Me.sStatus.TabIndex = 14
        '
        'sTypeAct
        '
        Me.sTypeAct.CausesValidation = False
        Me.sTypeAct.DataSource = Nothing
        Me.sTypeAct.Location = New System.Drawing.Point(296, 96)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.OcxState = CType(resources.GetObject("sTypeAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeAct.Size = New System.Drawing.Size(217, 21)
        Me.sTypeAct.TabIndex = 3
        '
        'sFollowInd
        '
        Me.sFollowInd.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sFollowInd.Location = New System.Drawing.Point(230, 301)
        Me.sFollowInd.Name = "sFollowInd"
        Me.sFollowInd.Size = New System.Drawing.Size(120, 24)
        Me.sFollowInd.TabIndex = 12
        Me.sFollowInd.Text = "Fazer Follow Up"
        '
        'sFollowUpDate
        '
        Me.sFollowUpDate.Location = New System.Drawing.Point(425, 302)
        Me.sFollowUpDate.Name = "sFollowUpDate"
        Me.sFollowUpDate.OcxState = CType(resources.GetObject("sFollowUpDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFollowUpDate.Size = New System.Drawing.Size(104, 22)
        Me.sFollowUpDate.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(379, 303)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 21)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "em"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(297, 217)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(329, 22)
        Me.sContact.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(194, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 21)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Contacto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(296, 120)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(104, 22)
        Me.sDate.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(194, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 21)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Data"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(194, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 21)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Tipo Actividade"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(194, 168)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(96, 21)
        Me.lName.TabIndex = 25
        Me.lName.Text = "Descrição"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NORVALIA_Activity
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(686, 591)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NORVALIA_Activity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sActivNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowInd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
