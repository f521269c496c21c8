Partial Public Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMNU_Menu_de_Utilitarios))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Me.GroupBox7.Controls.Add(Me.sActividades)
        Me.GroupBox7.Location = New System.Drawing.Point(252, 266)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(382, 130)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.sNib.Location = New System.Drawing.Point(169, 97)
        Me.sNib.Name = "sNib"
        Me.sNib.OcxState = CType(resources.GetObject("sNib.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNib.Size = New System.Drawing.Size(192, 21)
        Me.sNib.TabIndex = 91
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(25, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 21)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "NIB para Facturação"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAvisosCred
        '
        Me.sAvisosCred.BackColor = System.Drawing.Color.Transparent
        Me.sAvisosCred.Location = New System.Drawing.Point(16, 16)
        Me.sAvisosCred.Name = "sAvisosCred"
        Me.sAvisosCred.Size = New System.Drawing.Size(200, 24)
        Me.sAvisosCred.TabIndex = 68
        Me.sAvisosCred.Text = "Avisos sobre Limites de Crédito"
        Me.sAvisosCred.UseVisualStyleBackColor = False
        '
        'sAvisosStocks
        '
        Me.sAvisosStocks.BackColor = System.Drawing.Color.Transparent
        Me.sAvisosStocks.Location = New System.Drawing.Point(16, 40)
        Me.sAvisosStocks.Name = "sAvisosStocks"
        Me.sAvisosStocks.Size = New System.Drawing.Size(200, 24)
        Me.sAvisosStocks.TabIndex = 69
        Me.sAvisosStocks.Text = "Avisos sobre Stocks"
        Me.sAvisosStocks.UseVisualStyleBackColor = False
        '
        'sActividades
        '
        Me.sActividades.BackColor = System.Drawing.Color.Transparent
        Me.sActividades.Location = New System.Drawing.Point(16, 64)
        Me.sActividades.Name = "sActividades"
        Me.sActividades.Size = New System.Drawing.Size(200, 24)
        Me.sActividades.TabIndex = 70
        Me.sActividades.Text = "Registo de Actividades Activo"
        Me.sActividades.UseVisualStyleBackColor = False
        '
        'btnSaveParameters
        '
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnSaveParameters.Appearance = Appearance8
        Me.btnSaveParameters.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSaveParameters.Location = New System.Drawing.Point(377, 522)
        Me.btnSaveParameters.Name = "btnSaveParameters"
        Me.btnSaveParameters.Size = New System.Drawing.Size(96, 44)
        Me.btnSaveParameters.TabIndex = 0
        Me.btnSaveParameters.Text = "Salva"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.sFamLen)
        Me.GroupBox6.Controls.Add(Me.sProdLen)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.sCustoOrc)
        Me.GroupBox6.Controls.Add(Me.sVendaOrc)
        Me.GroupBox6.Controls.Add(Me.sArm)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.sDec)
        Me.GroupBox6.Location = New System.Drawing.Point(252, 17)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(382, 169)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'sFamLen
        '
        Me.sFamLen.Location = New System.Drawing.Point(296, 40)
        Me.sFamLen.Name = "sFamLen"
        Me.sFamLen.OcxState = CType(resources.GetObject("sFamLen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamLen.Size = New System.Drawing.Size(48, 21)
        Me.sFamLen.TabIndex = 95
        '
        'sProdLen
        '
        Me.sProdLen.Location = New System.Drawing.Point(296, 16)
        Me.sProdLen.Name = "sProdLen"
        Me.sProdLen.OcxState = CType(resources.GetObject("sProdLen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProdLen.Size = New System.Drawing.Size(48, 21)
        Me.sProdLen.TabIndex = 6
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(16, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(256, 21)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Comprimento do código de Produto"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(16, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(256, 21)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Comprimento da Família"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(16, 64)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(256, 21)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Número de decimais em Preços Unitários"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(16, 112)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(256, 21)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Preço de Venda em Orçamentos (Obras)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(16, 136)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(256, 21)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Preço de Custo em Orçamentos (Obras)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCustoOrc
        '
        Me.sCustoOrc.AllowDrop = True
        Me.sCustoOrc.CausesValidation = False
        Me.sCustoOrc.DataSource = Nothing
        Me.sCustoOrc.Location = New System.Drawing.Point(296, 136)
        Me.sCustoOrc.Name = "sCustoOrc"
        Me.sCustoOrc.OcxState = CType(resources.GetObject("sCustoOrc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCustoOrc.Size = New System.Drawing.Size(53, 21)
        Me.sCustoOrc.TabIndex = 83
        '
        'sVendaOrc
        '
        Me.sVendaOrc.AllowDrop = True
        Me.sVendaOrc.CausesValidation = False
        Me.sVendaOrc.DataSource = Nothing
        Me.sVendaOrc.Location = New System.Drawing.Point(296, 112)
        Me.sVendaOrc.Name = "sVendaOrc"
        Me.sVendaOrc.OcxState = CType(resources.GetObject("sVendaOrc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVendaOrc.Size = New System.Drawing.Size(53, 21)
        Me.sVendaOrc.TabIndex = 82
        '
        'sArm
        '
        Me.sArm.AllowDrop = True
        Me.sArm.CausesValidation = False
        Me.sArm.DataSource = Nothing
        Me.sArm.Location = New System.Drawing.Point(296, 88)
        Me.sArm.Name = "sArm"
        Me.sArm.OcxState = CType(resources.GetObject("sArm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sArm.Size = New System.Drawing.Size(53, 21)
        Me.sArm.TabIndex = 93
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(16, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(256, 21)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "Armazém / Local (defeito)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDec
        '
        Me.sDec.AllowDrop = True
        Me.sDec.CausesValidation = False
        Me.sDec.DataSource = Nothing
        Me.sDec.Location = New System.Drawing.Point(296, 64)
        Me.sDec.Name = "sDec"
        Me.sDec.OcxState = CType(resources.GetObject("sDec.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDec.Size = New System.Drawing.Size(53, 21)
        Me.sDec.TabIndex = 86
        '
        'NicePanel01
        '
        Me.NicePanel01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel01.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel01.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.NonClipArt
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel01.ContainerImage = ContainerImage1
        Me.NicePanel01.ContextMenuButton = False
        Me.NicePanel01.Controls.Add(Me.Label01)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.NonClipArt
        HeaderImage1.Image = Nothing
        Me.NicePanel01.FooterImage = HeaderImage1
        Me.NicePanel01.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel01.FooterVisible = False
        Me.NicePanel01.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.GenericAppearance
        HeaderImage2.Image = Nothing
        Me.NicePanel01.HeaderImage = HeaderImage2
        Me.NicePanel01.HeaderText = "Configuração"
        Me.NicePanel01.IsExpanded = True
        Me.NicePanel01.Location = New System.Drawing.Point(4, 18)
        Me.NicePanel01.Name = "NicePanel01"
        Me.NicePanel01.OriginalFooterVisible = False
        Me.NicePanel01.OriginalHeight = 0
        Me.NicePanel01.Resizable = False
        Me.NicePanel01.Size = New System.Drawing.Size(220, 693)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.ThreeD
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Centered
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangular
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(179, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(183, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Mini
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Red
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(183, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.DarkRed
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.MistyRose
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Mini20
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel01.Style = PanelStyle1
        Me.NicePanel01.TabIndex = 9
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(16, 56)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(192, 493)
        Me.Label01.TabIndex = 0
        Me.Label01.Text = "Label01"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.sUserDefined)
        Me.GroupBox2.Controls.Add(Me.sPreTipoE)
        Me.GroupBox2.Controls.Add(Me.sInvPreTipoL)
        Me.GroupBox2.Controls.Add(Me.sPScript)
        Me.GroupBox2.Controls.Add(Me.sInvPreTipoP)
        Me.GroupBox2.Controls.Add(Me.sInvBranco)
        Me.GroupBox2.Controls.Add(Me.sRecibosAuto)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.sInvFormat)
        Me.GroupBox2.Controls.Add(Me.sFormFct)
        Me.GroupBox2.Controls.Add(Me.btnSelectFile)
        Me.GroupBox2.Location = New System.Drawing.Point(646, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 209)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo de Factura"
        '
        'sUserDefined
        '
        Me.sUserDefined.BackColor = System.Drawing.Color.Transparent
        Me.sUserDefined.Location = New System.Drawing.Point(24, 104)
        Me.sUserDefined.Name = "sUserDefined"
        Me.sUserDefined.Size = New System.Drawing.Size(224, 18)
        Me.sUserDefined.TabIndex = 15
        Me.sUserDefined.Text = "Definido pelo utilizador (X)"
        Me.sUserDefined.UseVisualStyleBackColor = False
        '
        'sPreTipoE
        '
        Me.sPreTipoE.BackColor = System.Drawing.Color.Transparent
        Me.sPreTipoE.Location = New System.Drawing.Point(24, 72)
        Me.sPreTipoE.Name = "sPreTipoE"
        Me.sPreTipoE.Size = New System.Drawing.Size(224, 18)
        Me.sPreTipoE.TabIndex = 14
        Me.sPreTipoE.Text = "Formulário pré-impresso (tipo E)"
        Me.sPreTipoE.UseVisualStyleBackColor = False
        '
        'sInvPreTipoL
        '
        Me.sInvPreTipoL.BackColor = System.Drawing.Color.Transparent
        Me.sInvPreTipoL.Location = New System.Drawing.Point(24, 56)
        Me.sInvPreTipoL.Name = "sInvPreTipoL"
        Me.sInvPreTipoL.Size = New System.Drawing.Size(224, 18)
        Me.sInvPreTipoL.TabIndex = 13
        Me.sInvPreTipoL.Text = "Formulário pré-impresso (tipo L)"
        Me.sInvPreTipoL.UseVisualStyleBackColor = False
        '
        'sPScript
        '
        Me.sPScript.BackColor = System.Drawing.Color.Transparent
        Me.sPScript.Location = New System.Drawing.Point(24, 88)
        Me.sPScript.Name = "sPScript"
        Me.sPScript.Size = New System.Drawing.Size(224, 18)
        Me.sPScript.TabIndex = 12
        Me.sPScript.Text = "Windows usando o PageScript (W)"
        Me.sPScript.UseVisualStyleBackColor = False
        '
        'sInvPreTipoP
        '
        Me.sInvPreTipoP.BackColor = System.Drawing.Color.Transparent
        Me.sInvPreTipoP.Location = New System.Drawing.Point(24, 40)
        Me.sInvPreTipoP.Name = "sInvPreTipoP"
        Me.sInvPreTipoP.Size = New System.Drawing.Size(224, 18)
        Me.sInvPreTipoP.TabIndex = 11
        Me.sInvPreTipoP.Text = "Formulário Pré-impresso (tipo P)"
        Me.sInvPreTipoP.UseVisualStyleBackColor = False
        '
        'sInvBranco
        '
        Me.sInvBranco.BackColor = System.Drawing.Color.Transparent
        Me.sInvBranco.Location = New System.Drawing.Point(24, 24)
        Me.sInvBranco.Name = "sInvBranco"
        Me.sInvBranco.Size = New System.Drawing.Size(224, 18)
        Me.sInvBranco.TabIndex = 10
        Me.sInvBranco.Text = "Papel branco (B)"
        Me.sInvBranco.UseVisualStyleBackColor = False
        '
        'sRecibosAuto
        '
        Me.sRecibosAuto.BackColor = System.Drawing.Color.Transparent
        Me.sRecibosAuto.Location = New System.Drawing.Point(104, 128)
        Me.sRecibosAuto.Name = "sRecibosAuto"
        Me.sRecibosAuto.Size = New System.Drawing.Size(168, 24)
        Me.sRecibosAuto.TabIndex = 71
        Me.sRecibosAuto.Text = "Recibos Automáticos"
        Me.sRecibosAuto.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(32, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(288, 16)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "Facturas Personalizadas para o LaserWin"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sInvFormat
        '
        Me.sInvFormat.Location = New System.Drawing.Point(312, 104)
        Me.sInvFormat.Name = "sInvFormat"
        Me.sInvFormat.OcxState = CType(resources.GetObject("sInvFormat.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvFormat.Size = New System.Drawing.Size(88, 21)
        Me.sInvFormat.TabIndex = 89
        '
        'sFormFct
        '
        Me.sFormFct.Location = New System.Drawing.Point(35, 176)
        Me.sFormFct.Name = "sFormFct"
        Me.sFormFct.OcxState = CType(resources.GetObject("sFormFct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFormFct.Size = New System.Drawing.Size(340, 21)
        Me.sFormFct.TabIndex = 157
        '
        'btnSelectFile
        '
        Me.btnSelectFile.Location = New System.Drawing.Point(376, 176)
        Me.btnSelectFile.Name = "btnSelectFile"
        Me.btnSelectFile.Size = New System.Drawing.Size(24, 21)
        Me.btnSelectFile.TabIndex = 158
        Me.btnSelectFile.Text = "..."
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.sStocksNaFactura)
        Me.GroupBox3.Controls.Add(Me.sStocksNaGuia)
        Me.GroupBox3.Location = New System.Drawing.Point(252, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(382, 71)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Actualização de Stocks"
        '
        'sStocksNaFactura
        '
        Me.sStocksNaFactura.BackColor = System.Drawing.Color.Transparent
        Me.sStocksNaFactura.Location = New System.Drawing.Point(24, 40)
        Me.sStocksNaFactura.Name = "sStocksNaFactura"
        Me.sStocksNaFactura.Size = New System.Drawing.Size(200, 24)
        Me.sStocksNaFactura.TabIndex = 11
        Me.sStocksNaFactura.Text = "Na Factura"
        Me.sStocksNaFactura.UseVisualStyleBackColor = False
        '
        'sStocksNaGuia
        '
        Me.sStocksNaGuia.BackColor = System.Drawing.Color.Transparent
        Me.sStocksNaGuia.Location = New System.Drawing.Point(24, 16)
        Me.sStocksNaGuia.Name = "sStocksNaGuia"
        Me.sStocksNaGuia.Size = New System.Drawing.Size(200, 32)
        Me.sStocksNaGuia.TabIndex = 10
        Me.sStocksNaGuia.Text = "Na Guia de Remessa"
        Me.sStocksNaGuia.UseVisualStyleBackColor = False
        '
        'sBobFam
        '
        Me.sBobFam.Location = New System.Drawing.Point(432, 482)
        Me.sBobFam.Name = "sBobFam"
        Me.sBobFam.OcxState = CType(resources.GetObject("sBobFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBobFam.Size = New System.Drawing.Size(40, 21)
        Me.sBobFam.TabIndex = 157
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(400, 456)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(112, 21)
        Me.Label47.TabIndex = 76
        Me.Label47.Text = "Família das Bobines"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.sStruNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label14)
        Me.UltraTabPageControl2.Controls.Add(Me.sTempNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label3)
        Me.UltraTabPageControl2.Controls.Add(Me.sCorteNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label4)
        Me.UltraTabPageControl2.Controls.Add(Me.sRoloNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label8)
        Me.UltraTabPageControl2.Controls.Add(Me.btnSaveContadores)
        Me.UltraTabPageControl2.Controls.Add(Me.sOrcObraNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label41)
        Me.UltraTabPageControl2.Controls.Add(Me.sTransformNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label42)
        Me.UltraTabPageControl2.Controls.Add(Me.sReciboProvNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label37)
        Me.UltraTabPageControl2.Controls.Add(Me.sDocContabNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label38)
        Me.UltraTabPageControl2.Controls.Add(Me.sPagamentoNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label34)
        Me.UltraTabPageControl2.Controls.Add(Me.sDocInternoNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label35)
        Me.UltraTabPageControl2.Controls.Add(Me.sLetraNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label36)
        Me.UltraTabPageControl2.Controls.Add(Me.sAutoMedNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label31)
        Me.UltraTabPageControl2.Controls.Add(Me.sObraNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label32)
        Me.UltraTabPageControl2.Controls.Add(Me.sProcessoNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label33)
        Me.UltraTabPageControl2.Controls.Add(Me.sOFNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label28)
        Me.UltraTabPageControl2.Controls.Add(Me.sOrdNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label29)
        Me.UltraTabPageControl2.Controls.Add(Me.sNCNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label30)
        Me.UltraTabPageControl2.Controls.Add(Me.sNDNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label25)
        Me.UltraTabPageControl2.Controls.Add(Me.sRecNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label26)
        Me.UltraTabPageControl2.Controls.Add(Me.sProformaNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label27)
        Me.UltraTabPageControl2.Controls.Add(Me.sTrpNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label22)
        Me.UltraTabPageControl2.Controls.Add(Me.sOrcNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label23)
        Me.UltraTabPageControl2.Controls.Add(Me.sEncNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label24)
        Me.UltraTabPageControl2.Controls.Add(Me.sVDNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label21)
        Me.UltraTabPageControl2.Controls.Add(Me.sGRNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label20)
        Me.UltraTabPageControl2.Controls.Add(Me.sInvNum)
        Me.UltraTabPageControl2.Controls.Add(Me.Label19)
        Me.UltraTabPageControl2.Controls.Add(Me.NicePanel02)
        Me.UltraTabPageControl2.Enabled = False
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1803, 729)
        '
        'sStruNum
        '
        Me.sStruNum.Location = New System.Drawing.Point(824, 149)
        Me.sStruNum.Name = "sStruNum"
        Me.sStruNum.OcxState = CType(resources.GetObject("sStruNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStruNum.Size = New System.Drawing.Size(80, 22)
        Me.sStruNum.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(648, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 21)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Estrutura"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTempNum
        '
        Me.sTempNum.Location = New System.Drawing.Point(825, 378)
        Me.sTempNum.Name = "sTempNum"
        Me.sTempNum.OcxState = CType(resources.GetObject("sTempNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTempNum.Size = New System.Drawing.Size(80, 22)
        Me.sTempNum.TabIndex = 52
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(649, 378)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 21)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Número Temporário"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCorteNum
        '
        Me.sCorteNum.Location = New System.Drawing.Point(824, 328)
        Me.sCorteNum.Name = "sCorteNum"
        Me.sCorteNum.OcxState = CType(resources.GetObject("sCorteNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCorteNum.Size = New System.Drawing.Size(80, 22)
        Me.sCorteNum.TabIndex = 50
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(648, 328)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 21)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Número de Corte"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRoloNum
        '
        Me.sRoloNum.Location = New System.Drawing.Point(824, 304)
        Me.sRoloNum.Name = "sRoloNum"
        Me.sRoloNum.OcxState = CType(resources.GetObject("sRoloNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRoloNum.Size = New System.Drawing.Size(80, 22)
        Me.sRoloNum.TabIndex = 48
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(648, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 21)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Número de Rolo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSaveContadores
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnSaveContadores.Appearance = Appearance9
        Me.btnSaveContadores.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSaveContadores.Location = New System.Drawing.Point(601, 482)
        Me.btnSaveContadores.Name = "btnSaveContadores"
        Me.btnSaveContadores.Size = New System.Drawing.Size(96, 44)
        Me.btnSaveContadores.TabIndex = 53
        Me.btnSaveContadores.Text = "Salva"
        '
        'sOrcObraNum
        '
        Me.sOrcObraNum.Location = New System.Drawing.Point(824, 200)
        Me.sOrcObraNum.Name = "sOrcObraNum"
        Me.sOrcObraNum.OcxState = CType(resources.GetObject("sOrcObraNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrcObraNum.Size = New System.Drawing.Size(80, 22)
        Me.sOrcObraNum.TabIndex = 40
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(648, 200)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 21)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "Orçamento de Obra"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTransformNum
        '
        Me.sTransformNum.Location = New System.Drawing.Point(824, 174)
        Me.sTransformNum.Name = "sTransformNum"
        Me.sTransformNum.OcxState = CType(resources.GetObject("sTransformNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTransformNum.Size = New System.Drawing.Size(80, 22)
        Me.sTransformNum.TabIndex = 38
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(648, 174)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(168, 21)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "Transformação"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sReciboProvNum
        '
        Me.sReciboProvNum.Location = New System.Drawing.Point(824, 72)
        Me.sReciboProvNum.Name = "sReciboProvNum"
        Me.sReciboProvNum.OcxState = CType(resources.GetObject("sReciboProvNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReciboProvNum.Size = New System.Drawing.Size(80, 22)
        Me.sReciboProvNum.TabIndex = 30
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(648, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 21)
        Me.Label37.TabIndex = 29
        Me.Label37.Text = "Recibo Provisório"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDocContabNum
        '
        Me.sDocContabNum.Location = New System.Drawing.Point(536, 376)
        Me.sDocContabNum.Name = "sDocContabNum"
        Me.sDocContabNum.OcxState = CType(resources.GetObject("sDocContabNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocContabNum.Size = New System.Drawing.Size(80, 22)
        Me.sDocContabNum.TabIndex = 26
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(352, 376)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(176, 21)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "Documento Contabilistico"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPagamentoNum
        '
        Me.sPagamentoNum.Location = New System.Drawing.Point(824, 120)
        Me.sPagamentoNum.Name = "sPagamentoNum"
        Me.sPagamentoNum.OcxState = CType(resources.GetObject("sPagamentoNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPagamentoNum.Size = New System.Drawing.Size(80, 22)
        Me.sPagamentoNum.TabIndex = 34
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(648, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(168, 21)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "Pagamento"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDocInternoNum
        '
        Me.sDocInternoNum.Location = New System.Drawing.Point(536, 352)
        Me.sDocInternoNum.Name = "sDocInternoNum"
        Me.sDocInternoNum.OcxState = CType(resources.GetObject("sDocInternoNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocInternoNum.Size = New System.Drawing.Size(80, 22)
        Me.sDocInternoNum.TabIndex = 24
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(352, 352)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(176, 21)
        Me.Label35.TabIndex = 23
        Me.Label35.Text = "Documento de Fornecedor"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLetraNum
        '
        Me.sLetraNum.Location = New System.Drawing.Point(824, 96)
        Me.sLetraNum.Name = "sLetraNum"
        Me.sLetraNum.OcxState = CType(resources.GetObject("sLetraNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLetraNum.Size = New System.Drawing.Size(80, 22)
        Me.sLetraNum.TabIndex = 32
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(648, 96)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(168, 21)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "Letra"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAutoMedNum
        '
        Me.sAutoMedNum.Location = New System.Drawing.Point(824, 272)
        Me.sAutoMedNum.Name = "sAutoMedNum"
        Me.sAutoMedNum.OcxState = CType(resources.GetObject("sAutoMedNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAutoMedNum.Size = New System.Drawing.Size(80, 22)
        Me.sAutoMedNum.TabIndex = 46
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(648, 272)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(168, 21)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "Auto de Medição"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObraNum
        '
        Me.sObraNum.Location = New System.Drawing.Point(824, 248)
        Me.sObraNum.Name = "sObraNum"
        Me.sObraNum.OcxState = CType(resources.GetObject("sObraNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObraNum.Size = New System.Drawing.Size(80, 22)
        Me.sObraNum.TabIndex = 44
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(648, 248)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 21)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Obra"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sProcessoNum
        '
        Me.sProcessoNum.Location = New System.Drawing.Point(824, 224)
        Me.sProcessoNum.Name = "sProcessoNum"
        Me.sProcessoNum.OcxState = CType(resources.GetObject("sProcessoNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProcessoNum.Size = New System.Drawing.Size(80, 22)
        Me.sProcessoNum.TabIndex = 42
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(648, 224)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 21)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "Processo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOFNum
        '
        Me.sOFNum.Location = New System.Drawing.Point(536, 312)
        Me.sOFNum.Name = "sOFNum"
        Me.sOFNum.OcxState = CType(resources.GetObject("sOFNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOFNum.Size = New System.Drawing.Size(80, 22)
        Me.sOFNum.TabIndex = 22
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(352, 312)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(176, 21)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "Ordem de Fabrico"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrdNum
        '
        Me.sOrdNum.Location = New System.Drawing.Point(536, 288)
        Me.sOrdNum.Name = "sOrdNum"
        Me.sOrdNum.OcxState = CType(resources.GetObject("sOrdNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrdNum.Size = New System.Drawing.Size(80, 22)
        Me.sOrdNum.TabIndex = 20
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(352, 288)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(176, 21)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "Encomenda a Fornecedor"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNCNum
        '
        Me.sNCNum.Location = New System.Drawing.Point(536, 144)
        Me.sNCNum.Name = "sNCNum"
        Me.sNCNum.OcxState = CType(resources.GetObject("sNCNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNCNum.Size = New System.Drawing.Size(80, 22)
        Me.sNCNum.TabIndex = 10
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(352, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(176, 21)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Nota de Crédito"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNDNum
        '
        Me.sNDNum.Location = New System.Drawing.Point(536, 120)
        Me.sNDNum.Name = "sNDNum"
        Me.sNDNum.OcxState = CType(resources.GetObject("sNDNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNDNum.Size = New System.Drawing.Size(80, 22)
        Me.sNDNum.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(352, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(176, 21)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Nota de Débito"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRecNum
        '
        Me.sRecNum.Location = New System.Drawing.Point(824, 48)
        Me.sRecNum.Name = "sRecNum"
        Me.sRecNum.OcxState = CType(resources.GetObject("sRecNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecNum.Size = New System.Drawing.Size(80, 22)
        Me.sRecNum.TabIndex = 28
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(648, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(168, 21)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "Recibo"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sProformaNum
        '
        Me.sProformaNum.Location = New System.Drawing.Point(536, 192)
        Me.sProformaNum.Name = "sProformaNum"
        Me.sProformaNum.OcxState = CType(resources.GetObject("sProformaNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProformaNum.Size = New System.Drawing.Size(80, 22)
        Me.sProformaNum.TabIndex = 14
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(352, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(176, 21)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Facturas Proforma"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTrpNum
        '
        Me.sTrpNum.Location = New System.Drawing.Point(536, 168)
        Me.sTrpNum.Name = "sTrpNum"
        Me.sTrpNum.OcxState = CType(resources.GetObject("sTrpNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTrpNum.Size = New System.Drawing.Size(80, 22)
        Me.sTrpNum.TabIndex = 12
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(352, 168)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(176, 21)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Guia de Transporte"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrcNum
        '
        Me.sOrcNum.Location = New System.Drawing.Point(536, 248)
        Me.sOrcNum.Name = "sOrcNum"
        Me.sOrcNum.OcxState = CType(resources.GetObject("sOrcNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrcNum.Size = New System.Drawing.Size(80, 22)
        Me.sOrcNum.TabIndex = 18
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(352, 248)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(176, 21)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Orçamento"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEncNum
        '
        Me.sEncNum.Location = New System.Drawing.Point(536, 224)
        Me.sEncNum.Name = "sEncNum"
        Me.sEncNum.OcxState = CType(resources.GetObject("sEncNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncNum.Size = New System.Drawing.Size(80, 22)
        Me.sEncNum.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(352, 224)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 21)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Encomenda de Cliente"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVDNum
        '
        Me.sVDNum.Location = New System.Drawing.Point(536, 96)
        Me.sVDNum.Name = "sVDNum"
        Me.sVDNum.OcxState = CType(resources.GetObject("sVDNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVDNum.Size = New System.Drawing.Size(80, 22)
        Me.sVDNum.TabIndex = 6
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(352, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 21)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Venda a Dinheiro"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sGRNum
        '
        Me.sGRNum.Location = New System.Drawing.Point(536, 72)
        Me.sGRNum.Name = "sGRNum"
        Me.sGRNum.OcxState = CType(resources.GetObject("sGRNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGRNum.Size = New System.Drawing.Size(80, 22)
        Me.sGRNum.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(352, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 21)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Guia de Remessa"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sInvNum
        '
        Me.sInvNum.Location = New System.Drawing.Point(536, 48)
        Me.sInvNum.Name = "sInvNum"
        Me.sInvNum.OcxState = CType(resources.GetObject("sInvNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvNum.Size = New System.Drawing.Size(80, 22)
        Me.sInvNum.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(352, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 21)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Factura de Cliente"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel02
        '
        Me.NicePanel02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel02.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel02.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.NonClipArt
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.NicePanel02.ContainerImage = ContainerImage2
        Me.NicePanel02.ContextMenuButton = False
        Me.NicePanel02.Controls.Add(Me.Label02)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.NonClipArt
        HeaderImage3.Image = Nothing
        Me.NicePanel02.FooterImage = HeaderImage3
        Me.NicePanel02.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel02.FooterVisible = False
        Me.NicePanel02.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.GenericAppearance
        HeaderImage4.Image = Nothing
        Me.NicePanel02.HeaderImage = HeaderImage4
        Me.NicePanel02.HeaderText = "Contadores"
        Me.NicePanel02.IsExpanded = True
        Me.NicePanel02.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel02.Name = "NicePanel02"
        Me.NicePanel02.OriginalFooterVisible = False
        Me.NicePanel02.OriginalHeight = 0
        Me.NicePanel02.Resizable = False
        Me.NicePanel02.Size = New System.Drawing.Size(220, 693)
    End Sub

#End Region
End Class
