<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFIDE_Dados_Utilizador
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sSigla As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompany1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompany2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContrib As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhones As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sTelex As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCapital As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents scapMoe As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCountry As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sReg1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sReg2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle11 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFIDE_Dados_Utilizador))
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.sReg2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sCompany2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sReg1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.scapMoe = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCapital = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sCountry = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sContrib = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSigla = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCompany1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lVAT = New System.Windows.Forms.Label()
        Me.lCont = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.lEnd = New System.Windows.Forms.Label()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sTelex = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhones = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sReg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sReg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scapMoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCapital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTelex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.Default
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage3.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage3
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.sContact)
        Me.NicePanel2.Controls.Add(Me.sReg2)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.btnSave)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.sCompany2)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.sReg1)
        Me.NicePanel2.Controls.Add(Me.scapMoe)
        Me.NicePanel2.Controls.Add(Me.sCapital)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.sCountry)
        Me.NicePanel2.Controls.Add(Me.sContrib)
        Me.NicePanel2.Controls.Add(Me.sSigla)
        Me.NicePanel2.Controls.Add(Me.sCompany1)
        Me.NicePanel2.Controls.Add(Me.lVAT)
        Me.NicePanel2.Controls.Add(Me.lCont)
        Me.NicePanel2.Controls.Add(Me.lName)
        Me.NicePanel2.Controls.Add(Me.lCli)
        Me.NicePanel2.Controls.Add(Me.lEnd)
        Me.NicePanel2.Controls.Add(Me.sAddr1)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.sTelex)
        Me.NicePanel2.Controls.Add(Me.sAddr3)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.sFax)
        Me.NicePanel2.Controls.Add(Me.sAddr2)
        Me.NicePanel2.Controls.Add(Me.sPhones)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Default
        HeaderImage4.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage4
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.Vista_32x32_White
        HeaderImage5.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage5
        Me.NicePanel2.HeaderText = "Identificação da Empresa"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(474, 514)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Angled
        PanelStyle11.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle11.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.TopBottom
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle11.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel2.Style = PanelStyle11
        Me.NicePanel2.TabIndex = 0
        '
        'sReg2
        '
        Me.sReg2.Location = New System.Drawing.Point(144, 392)
        Me.sReg2.Name = "sReg2"
        Me.sReg2.OcxState = CType(resources.GetObject("sReg2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReg2.Size = New System.Drawing.Size(296, 22)
        Me.sReg2.TabIndex = 15
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(248, 432)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 17
        Me.btnReturn.Text = "Desiste"
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(112, 432)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 16
        Me.btnSave.Text = "Salva"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(24, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 21)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Fax"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCompany2
        '
        Me.sCompany2.Location = New System.Drawing.Point(144, 104)
        Me.sCompany2.Name = "sCompany2"
        Me.sCompany2.OcxState = CType(resources.GetObject("sCompany2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompany2.Size = New System.Drawing.Size(304, 22)
        Me.sCompany2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(24, 368)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Registo Comercial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sReg1
        '
        Me.sReg1.Location = New System.Drawing.Point(144, 368)
        Me.sReg1.Name = "sReg1"
        Me.sReg1.OcxState = CType(resources.GetObject("sReg1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReg1.Size = New System.Drawing.Size(296, 22)
        Me.sReg1.TabIndex = 14
        '
        'scapMoe
        '
        Me.scapMoe.Location = New System.Drawing.Point(240, 344)
        Me.scapMoe.Name = "scapMoe"
        Me.scapMoe.OcxState = CType(resources.GetObject("scapMoe.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scapMoe.Size = New System.Drawing.Size(72, 22)
        Me.scapMoe.TabIndex = 13
        '
        'sCapital
        '
        Me.sCapital.Location = New System.Drawing.Point(144, 344)
        Me.sCapital.Name = "sCapital"
        Me.sCapital.OcxState = CType(resources.GetObject("sCapital.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCapital.Size = New System.Drawing.Size(88, 22)
        Me.sCapital.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(24, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 21)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Capital Social"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.AllowDrop = True
        Me.sCountry.CausesValidation = False
        Me.sCountry.DataSource = Nothing
        Me.sCountry.Location = New System.Drawing.Point(144, 56)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(72, 21)
        Me.sCountry.TabIndex = 0
        '
        'sContrib
        '
        Me.sContrib.Location = New System.Drawing.Point(144, 152)
        Me.sContrib.Name = "sContrib"
        Me.sContrib.OcxState = CType(resources.GetObject("sContrib.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContrib.Size = New System.Drawing.Size(128, 22)
        Me.sContrib.TabIndex = 4
        '
        'sSigla
        '
        Me.sSigla.Location = New System.Drawing.Point(144, 128)
        Me.sSigla.Name = "sSigla"
        Me.sSigla.OcxState = CType(resources.GetObject("sSigla.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSigla.Size = New System.Drawing.Size(304, 22)
        Me.sSigla.TabIndex = 3
        '
        'sCompany1
        '
        Me.sCompany1.Location = New System.Drawing.Point(144, 80)
        Me.sCompany1.Name = "sCompany1"
        Me.sCompany1.OcxState = CType(resources.GetObject("sCompany1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompany1.Size = New System.Drawing.Size(304, 22)
        Me.sCompany1.TabIndex = 1
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(24, 152)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(112, 21)
        Me.lVAT.TabIndex = 21
        Me.lVAT.Text = "Nº de Contribuinte"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(24, 128)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(112, 21)
        Me.lCont.TabIndex = 20
        Me.lCont.Text = "Sigla"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(24, 80)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(112, 21)
        Me.lName.TabIndex = 19
        Me.lName.Text = "Nome da Empresa"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(24, 56)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(112, 21)
        Me.lCli.TabIndex = 18
        Me.lCli.Text = "País/Região"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(24, 200)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(120, 21)
        Me.lEnd.TabIndex = 23
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(144, 200)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(304, 22)
        Me.sAddr1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 21)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Telefones"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTelex
        '
        Me.sTelex.Location = New System.Drawing.Point(144, 320)
        Me.sTelex.Name = "sTelex"
        Me.sTelex.OcxState = CType(resources.GetObject("sTelex.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTelex.Size = New System.Drawing.Size(304, 22)
        Me.sTelex.TabIndex = 11
        '
        'sAddr3
        '
        Me.sAddr3.Location = New System.Drawing.Point(144, 248)
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.OcxState = CType(resources.GetObject("sAddr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr3.Size = New System.Drawing.Size(304, 22)
        Me.sAddr3.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(24, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 21)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Email"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(144, 296)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(304, 22)
        Me.sFax.TabIndex = 10
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(144, 224)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(304, 22)
        Me.sAddr2.TabIndex = 7
        '
        'sPhones
        '
        Me.sPhones.Location = New System.Drawing.Point(144, 272)
        Me.sPhones.Name = "sPhones"
        Me.sPhones.OcxState = CType(resources.GetObject("sPhones.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhones.Size = New System.Drawing.Size(304, 22)
        Me.sPhones.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(24, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 21)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Contacto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(144, 176)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(304, 22)
        Me.sContact.TabIndex = 5
        '
        'PCFIDE_Dados_Utilizador
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(474, 514)
        Me.Controls.Add(Me.NicePanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFIDE_Dados_Utilizador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Identificação da Empresa"
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sReg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sReg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scapMoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCapital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSigla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTelex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
