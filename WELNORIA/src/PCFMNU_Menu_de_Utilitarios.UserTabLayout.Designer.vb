Partial Public Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

    'Nota: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMNU_Menu_de_Utilitarios))
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleEtched
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.RoundedFlat
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.VerySmall
        PanelStyle8.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle8.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel02.Style = PanelStyle8
        Me.NicePanel02.TabIndex = 0
        '
        'Label02
        '
        Me.Label02.Location = New System.Drawing.Point(16, 56)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(192, 464)
        Me.Label02.TabIndex = 0
        Me.Label02.Text = "Label02"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.btnSaveUser)
        Me.UltraTabPageControl3.Controls.Add(Me.sReg2)
        Me.UltraTabPageControl3.Controls.Add(Me.Label5)
        Me.UltraTabPageControl3.Controls.Add(Me.sCompany2)
        Me.UltraTabPageControl3.Controls.Add(Me.Label15)
        Me.UltraTabPageControl3.Controls.Add(Me.sReg1)
        Me.UltraTabPageControl3.Controls.Add(Me.scapMoe)
        Me.UltraTabPageControl3.Controls.Add(Me.sCapital)
        Me.UltraTabPageControl3.Controls.Add(Me.Label16)
        Me.UltraTabPageControl3.Controls.Add(Me.sCountry)
        Me.UltraTabPageControl3.Controls.Add(Me.sContrib)
        Me.UltraTabPageControl3.Controls.Add(Me.sSigla)
        Me.UltraTabPageControl3.Controls.Add(Me.sCompany1)
        Me.UltraTabPageControl3.Controls.Add(Me.lVAT)
        Me.UltraTabPageControl3.Controls.Add(Me.lCont)
        Me.UltraTabPageControl3.Controls.Add(Me.lName)
        Me.UltraTabPageControl3.Controls.Add(Me.lCli)
        Me.UltraTabPageControl3.Controls.Add(Me.lEnd)
        Me.UltraTabPageControl3.Controls.Add(Me.sAddr1)
        Me.UltraTabPageControl3.Controls.Add(Me.Label17)
        Me.UltraTabPageControl3.Controls.Add(Me.sTelex)
        Me.UltraTabPageControl3.Controls.Add(Me.sAddr3)
        Me.UltraTabPageControl3.Controls.Add(Me.Label18)
        Me.UltraTabPageControl3.Controls.Add(Me.sFax)
        Me.UltraTabPageControl3.Controls.Add(Me.sAddr2)
        Me.UltraTabPageControl3.Controls.Add(Me.sPhones)
        Me.UltraTabPageControl3.Controls.Add(Me.NicePanel03)
        Me.UltraTabPageControl3.Enabled = False
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(1803, 729)
        '
        'btnSaveUser
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnSaveUser.Appearance = Appearance10
        Me.btnSaveUser.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSaveUser.Location = New System.Drawing.Point(592, 487)
        Me.btnSaveUser.Name = "btnSaveUser"
        Me.btnSaveUser.Size = New System.Drawing.Size(96, 44)
        Me.btnSaveUser.TabIndex = 67
        Me.btnSaveUser.Text = "Salva"
        '
        'sReg2
        '
        Me.sReg2.Location = New System.Drawing.Point(480, 344)
        Me.sReg2.Name = "sReg2"
        Me.sReg2.OcxState = CType(resources.GetObject("sReg2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReg2.Size = New System.Drawing.Size(304, 22)
        Me.sReg2.TabIndex = 56
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(312, 248)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 21)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Fax"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCompany2
        '
        Me.sCompany2.Location = New System.Drawing.Point(480, 80)
        Me.sCompany2.Name = "sCompany2"
        Me.sCompany2.OcxState = CType(resources.GetObject("sCompany2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompany2.Size = New System.Drawing.Size(304, 22)
        Me.sCompany2.TabIndex = 44
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(312, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 21)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "Registo Comercial"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sReg1
        '
        Me.sReg1.Location = New System.Drawing.Point(480, 320)
        Me.sReg1.Name = "sReg1"
        Me.sReg1.OcxState = CType(resources.GetObject("sReg1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReg1.Size = New System.Drawing.Size(304, 22)
        Me.sReg1.TabIndex = 55
        '
        'scapMoe
        '
        Me.scapMoe.Location = New System.Drawing.Point(576, 296)
        Me.scapMoe.Name = "scapMoe"
        Me.scapMoe.OcxState = CType(resources.GetObject("scapMoe.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scapMoe.Size = New System.Drawing.Size(72, 22)
        Me.scapMoe.TabIndex = 54
        '
        'sCapital
        '
        Me.sCapital.Location = New System.Drawing.Point(480, 296)
        Me.sCapital.Name = "sCapital"
        Me.sCapital.OcxState = CType(resources.GetObject("sCapital.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCapital.Size = New System.Drawing.Size(88, 22)
        Me.sCapital.TabIndex = 53
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(312, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 21)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Capital Social"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCountry
        '
        Me.sCountry.AllowDrop = True
        Me.sCountry.CausesValidation = False
        Me.sCountry.DataSource = Nothing
        Me.sCountry.Location = New System.Drawing.Point(480, 32)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(80, 21)
        Me.sCountry.TabIndex = 42
        '
        'sContrib
        '
        Me.sContrib.Location = New System.Drawing.Point(480, 128)
        Me.sContrib.Name = "sContrib"
        Me.sContrib.OcxState = CType(resources.GetObject("sContrib.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContrib.Size = New System.Drawing.Size(128, 22)
        Me.sContrib.TabIndex = 46
        '
        'sSigla
        '
        Me.sSigla.Location = New System.Drawing.Point(480, 104)
        Me.sSigla.Name = "sSigla"
        Me.sSigla.OcxState = CType(resources.GetObject("sSigla.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSigla.Size = New System.Drawing.Size(304, 22)
        Me.sSigla.TabIndex = 45
        '
        'sCompany1
        '
        Me.sCompany1.Location = New System.Drawing.Point(480, 56)
        Me.sCompany1.Name = "sCompany1"
        Me.sCompany1.OcxState = CType(resources.GetObject("sCompany1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompany1.Size = New System.Drawing.Size(304, 22)
        Me.sCompany1.TabIndex = 43
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(312, 128)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(160, 21)
        Me.lVAT.TabIndex = 63
        Me.lVAT.Text = "Nº de Contribuinte"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(312, 104)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(160, 21)
        Me.lCont.TabIndex = 61
        Me.lCont.Text = "Sigla"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(312, 56)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(160, 21)
        Me.lName.TabIndex = 60
        Me.lName.Text = "Nome da Empresa"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(312, 32)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(160, 21)
        Me.lCli.TabIndex = 59
        Me.lCli.Text = "País/Região"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(312, 152)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(160, 21)
        Me.lEnd.TabIndex = 57
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(480, 152)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(304, 22)
        Me.sAddr1.TabIndex = 47
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(312, 224)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 21)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Telefones"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTelex
        '
        Me.sTelex.Location = New System.Drawing.Point(480, 272)
        Me.sTelex.Name = "sTelex"
        Me.sTelex.OcxState = CType(resources.GetObject("sTelex.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTelex.Size = New System.Drawing.Size(304, 22)
        Me.sTelex.TabIndex = 52
        '
        'sAddr3
        '
        Me.sAddr3.Location = New System.Drawing.Point(480, 200)
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.OcxState = CType(resources.GetObject("sAddr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr3.Size = New System.Drawing.Size(304, 22)
        Me.sAddr3.TabIndex = 49
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(312, 272)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 21)
        Me.Label18.TabIndex = 62
        Me.Label18.Text = "Email"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(480, 248)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(304, 22)
        Me.sFax.TabIndex = 51
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(480, 176)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(304, 22)
        Me.sAddr2.TabIndex = 48
        '
        'sPhones
        '
        Me.sPhones.Location = New System.Drawing.Point(480, 224)
        Me.sPhones.Name = "sPhones"
        Me.sPhones.OcxState = CType(resources.GetObject("sPhones.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhones.Size = New System.Drawing.Size(304, 22)
        Me.sPhones.TabIndex = 50
        '
        'NicePanel03
        '
        Me.NicePanel03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel03.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel03.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage4.Transparency = 50
        Me.NicePanel03.ContainerImage = ContainerImage4
        Me.NicePanel03.ContextMenuButton = False
        Me.NicePanel03.Controls.Add(Me.Label03)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel03.FooterImage = HeaderImage5
        Me.NicePanel03.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel03.FooterVisible = False
        Me.NicePanel03.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.MiniArrowDoubleRight
        HeaderImage6.Image = Nothing
        Me.NicePanel03.HeaderImage = HeaderImage6
        Me.NicePanel03.HeaderText = "Utilizador"
        Me.NicePanel03.IsExpanded = True
        Me.NicePanel03.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel03.Name = "NicePanel03"
        Me.NicePanel03.OriginalFooterVisible = False
        Me.NicePanel03.OriginalHeight = 0
        Me.NicePanel03.Resizable = False
        Me.NicePanel03.Size = New System.Drawing.Size(220, 693)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.DarkGoldenrod
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleEtched
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.RoundedFlat
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(30, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.Gold
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.VerySmall
        PanelStyle3.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Goldenrod
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.SaddleBrown
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel03.Style = PanelStyle3
        Me.NicePanel03.TabIndex = 9
        '
        'Label03
        '
        Me.Label03.Location = New System.Drawing.Point(16, 56)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(192, 464)
        Me.Label03.TabIndex = 0
        Me.Label03.Text = "Label03"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 857)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance11
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance12
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.ShowText
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.ShowText
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "Dranovik"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0 (25/12/2003)"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licenciado a:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright Beldavel, Lda. 2012"
        UltraStatusPanel8.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1924, 28)
        Me.StatusBar1.TabIndex = 179
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'MainMenuOPE
        '
        Me.MainMenuOPE.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenuOPE.DesignerFlags = 1
        Me.MainMenuOPE.DockWithinContainer = Me
        Me.MainMenuOPE.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenuOPE.LockToolbars = True
        Me.MainMenuOPE.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.MainMenuOPE.ShowFontNamesInFont = False
        Me.MainMenuOPE.ShowFullMenusDelay = 500
        Me.MainMenuOPE.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2000
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar1.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Text = "Main Menu Operadores"
        Me.MainMenuOPE.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.MainMenuOPE.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
    End Sub

End Class
