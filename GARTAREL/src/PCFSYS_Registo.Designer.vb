<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Registo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnCriaFich As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sTag As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GaugeBox As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NicePanel01 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_Registo))
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnCriaFich = New Infragistics.Win.Misc.UltraButton
        Me.sTag = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GaugeBox = New System.Windows.Forms.ProgressBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.NicePanel01 = New PureComponents.NicePanel.NicePanel
        Me.Label01 = New System.Windows.Forms.Label
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.sDrive = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTeste = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label4 = New System.Windows.Forms.Label
        Me.sCompany1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label5 = New System.Windows.Forms.Label
        Me.sEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label6 = New System.Windows.Forms.Label
        Me.sContrib = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label7 = New System.Windows.Forms.Label
        Me.sActiv = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.sChave = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label10 = New System.Windows.Forms.Label
        Me.lEnd = New System.Windows.Forms.Label
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.sAddr3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhones = New AxPOWEREDITLib.AxPowerEdit
        Me.sCompany2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label13 = New System.Windows.Forms.Label
        Me.sSigla = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnRegisto = New Infragistics.Win.Misc.UltraButton
        Me.C1Pdf = New C1.C1Pdf.C1PdfDocument
        Me.Label9 = New System.Windows.Forms.Label
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        CType(Me.sTag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel01.SuspendLayout()
        CType(Me.sDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTeste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sActiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sChave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCriaFich
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCriaFich.Appearance = Appearance4
        Me.btnCriaFich.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCriaFich.Location = New System.Drawing.Point(608, 456)
        Me.btnCriaFich.Name = "btnCriaFich"
        Me.btnCriaFich.Size = New System.Drawing.Size(96, 44)
        Me.btnCriaFich.TabIndex = 17
        Me.btnCriaFich.Text = "Cria BD"
        '
        'sTag
        '
        Me.sTag.Location = New System.Drawing.Point(336, 536)
        Me.sTag.Name = "sTag"
        Me.sTag.Size = New System.Drawing.Size(376, 21)
        Me.sTag.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(344, 512)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 24)
        Me.Label1.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(648, 520)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GaugeBox
        '
        Me.GaugeBox.Location = New System.Drawing.Point(384, 560)
        Me.GaugeBox.Name = "GaugeBox"
        Me.GaugeBox.Size = New System.Drawing.Size(328, 20)
        Me.GaugeBox.TabIndex = 23
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(336, 560)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 20)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "0"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(576, 520)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Registos"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NicePanel01
        '
        Me.NicePanel01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel01.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel01.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.NicePanel01.ContainerImage = ContainerImage3
        Me.NicePanel01.ContextMenuButton = False
        Me.NicePanel01.Controls.Add(Me.Label01)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel01.FooterImage = HeaderImage3
        Me.NicePanel01.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel01.FooterVisible = False
        Me.NicePanel01.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.User
        HeaderImage4.Image = Nothing
        Me.NicePanel01.HeaderImage = HeaderImage4
        Me.NicePanel01.HeaderText = "Informação"
        Me.NicePanel01.IsExpanded = True
        Me.NicePanel01.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel01.Name = "NicePanel01"
        Me.NicePanel01.OriginalFooterVisible = False
        Me.NicePanel01.OriginalHeight = 0
        Me.NicePanel01.Resizable = False
        Me.NicePanel01.Size = New System.Drawing.Size(256, 572)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.[Large]
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel01.Style = PanelStyle2
        Me.NicePanel01.TabIndex = 34
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(8, 48)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(240, 520)
        Me.Label01.TabIndex = 0
        Me.Label01.Text = "Label05"
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.SteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.GhostWhite
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(272, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(520, 48)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Registo / Cria Base de Dados"
        '
        'sDrive
        '
        Me.sDrive.DataSource = Nothing
        Me.sDrive.Location = New System.Drawing.Point(544, 408)
        Me.sDrive.Name = "sDrive"
        Me.sDrive.OcxState = CType(resources.GetObject("sDrive.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDrive.Size = New System.Drawing.Size(48, 21)
        Me.sDrive.TabIndex = 13
        '
        'sTeste
        '
        Me.sTeste.Location = New System.Drawing.Point(608, 408)
        Me.sTeste.Name = "sTeste"
        Me.sTeste.Size = New System.Drawing.Size(184, 24)
        Me.sTeste.TabIndex = 14
        Me.sTeste.Text = "Cria dados de teste"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(312, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 23)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Nome da Empresa"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCompany1
        '
        Me.sCompany1.Location = New System.Drawing.Point(456, 88)
        Me.sCompany1.MaxLength = 40
        Me.sCompany1.Name = "sCompany1"
        Me.sCompany1.Size = New System.Drawing.Size(304, 21)
        Me.sCompany1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(312, 303)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Email"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(456, 304)
        Me.sEmail.MaxLength = 40
        Me.sEmail.Name = "sEmail"
        Me.sEmail.Size = New System.Drawing.Size(304, 21)
        Me.sEmail.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(312, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 23)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Nº de Contribuinte"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sContrib
        '
        Me.sContrib.Location = New System.Drawing.Point(456, 136)
        Me.sContrib.MaxLength = 14
        Me.sContrib.Name = "sContrib"
        Me.sContrib.Size = New System.Drawing.Size(104, 21)
        Me.sContrib.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(280, 367)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 23)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Código de Activação"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sActiv
        '
        Me.sActiv.Location = New System.Drawing.Point(456, 368)
        Me.sActiv.MaxLength = 20
        Me.sActiv.Name = "sActiv"
        Me.sActiv.Size = New System.Drawing.Size(120, 21)
        Me.sActiv.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(280, 408)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(248, 23)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Drive onde a base de dados é colocada"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sChave
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.sChave.Appearance = Appearance2
        Me.sChave.Enabled = False
        Me.sChave.Location = New System.Drawing.Point(456, 343)
        Me.sChave.MaxLength = 20
        Me.sChave.Name = "sChave"
        Me.sChave.Size = New System.Drawing.Size(120, 21)
        Me.sChave.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(384, 342)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 23)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Chave"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(312, 208)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(136, 21)
        Me.lEnd.TabIndex = 28
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(456, 208)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(304, 22)
        Me.sAddr1.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(312, 281)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 21)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Telefone"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAddr3
        '
        Me.sAddr3.Location = New System.Drawing.Point(456, 256)
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.OcxState = CType(resources.GetObject("sAddr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr3.Size = New System.Drawing.Size(304, 22)
        Me.sAddr3.TabIndex = 8
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(456, 232)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(304, 22)
        Me.sAddr2.TabIndex = 7
        '
        'sPhones
        '
        Me.sPhones.Location = New System.Drawing.Point(456, 280)
        Me.sPhones.Name = "sPhones"
        Me.sPhones.OcxState = CType(resources.GetObject("sPhones.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhones.Size = New System.Drawing.Size(304, 22)
        Me.sPhones.TabIndex = 9
        '
        'sCompany2
        '
        Me.sCompany2.Location = New System.Drawing.Point(456, 112)
        Me.sCompany2.MaxLength = 40
        Me.sCompany2.Name = "sCompany2"
        Me.sCompany2.Size = New System.Drawing.Size(304, 21)
        Me.sCompany2.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(312, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 23)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Sigla"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSigla
        '
        Me.sSigla.Location = New System.Drawing.Point(456, 160)
        Me.sSigla.MaxLength = 40
        Me.sSigla.Name = "sSigla"
        Me.sSigla.Size = New System.Drawing.Size(304, 21)
        Me.sSigla.TabIndex = 4
        '
        'btnRegisto
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnRegisto.Appearance = Appearance6
        Me.btnRegisto.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRegisto.Location = New System.Drawing.Point(472, 456)
        Me.btnRegisto.Name = "btnRegisto"
        Me.btnRegisto.Size = New System.Drawing.Size(96, 44)
        Me.btnRegisto.TabIndex = 16
        Me.btnRegisto.Text = "Registo"
        '
        'C1Pdf
        '
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(312, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 21)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Contacto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(456, 184)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(304, 22)
        Me.sContact.TabIndex = 5
        '
        'btnReturn
        '
        Appearance5.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance5
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(336, 456)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 35
        Me.btnReturn.Text = "Saída"
        '
        'PCFSYS_Registo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(803, 589)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.sContact)
        Me.Controls.Add(Me.btnRegisto)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.sSigla)
        Me.Controls.Add(Me.sCompany2)
        Me.Controls.Add(Me.lEnd)
        Me.Controls.Add(Me.sAddr1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.sAddr3)
        Me.Controls.Add(Me.sAddr2)
        Me.Controls.Add(Me.sPhones)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sChave)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sActiv)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sContrib)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sEmail)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sCompany1)
        Me.Controls.Add(Me.sTeste)
        Me.Controls.Add(Me.sDrive)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.NicePanel01)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GaugeBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sTag)
        Me.Controls.Add(Me.btnCriaFich)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFSYS_Registo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cria Base de Dados"
        CType(Me.sTag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel01.ResumeLayout(False)
        CType(Me.sDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTeste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sActiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sChave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sDrive As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTeste As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sCompany1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sContrib As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sActiv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sChave As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sAddr3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhones As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompany2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sSigla As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnRegisto As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1Pdf As C1.C1Pdf.C1PdfDocument
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
End Class
