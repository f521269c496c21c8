<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFS50_Imprime_Transacções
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFS50_Imprime_Transacções))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.lStatus = New System.Windows.Forms.GroupBox()
        Me.sRec = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sNotRec = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lDocTypes = New System.Windows.Forms.GroupBox()
        Me.sLet = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sJuros = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPagServ = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sLevCash = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPagMB = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sTBDeb = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPagChq = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sTBCred = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPre = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sDep = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lVend = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sCliFor = New AxPOWEREDITLib.AxPowerEdit()
        Me.sExtracto = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblFase = New System.Windows.Forms.Label()
        Me.lStatus.SuspendLayout()
        CType(Me.sRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sLet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sJuros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPagServ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLevCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPagMB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTBDeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPagChq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTBCred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCliFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sExtracto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sRec)
        Me.lStatus.Controls.Add(Me.sNotRec)
        Me.lStatus.Location = New System.Drawing.Point(512, 160)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(160, 80)
        Me.lStatus.TabIndex = 7
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Situações"
        '
        'sRec
        '
        Me.sRec.Location = New System.Drawing.Point(24, 40)
        Me.sRec.Name = "sRec"
        Me.sRec.Size = New System.Drawing.Size(128, 32)
        Me.sRec.TabIndex = 1
        Me.sRec.Text = "Já Reconciliados"
        '
        'sNotRec
        '
        Me.sNotRec.Location = New System.Drawing.Point(24, 16)
        Me.sNotRec.Name = "sNotRec"
        Me.sNotRec.Size = New System.Drawing.Size(128, 32)
        Me.sNotRec.TabIndex = 0
        Me.sNotRec.Text = "Por Reconciliar"
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sLet)
        Me.lDocTypes.Controls.Add(Me.sJuros)
        Me.lDocTypes.Controls.Add(Me.sPagServ)
        Me.lDocTypes.Controls.Add(Me.sLevCash)
        Me.lDocTypes.Controls.Add(Me.sPagMB)
        Me.lDocTypes.Controls.Add(Me.sTBDeb)
        Me.lDocTypes.Controls.Add(Me.sPagChq)
        Me.lDocTypes.Controls.Add(Me.sTBCred)
        Me.lDocTypes.Controls.Add(Me.sPre)
        Me.lDocTypes.Controls.Add(Me.sDep)
        Me.lDocTypes.Location = New System.Drawing.Point(232, 152)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(264, 272)
        Me.lDocTypes.TabIndex = 6
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documentos"
        '
        'sLet
        '
        Me.sLet.Location = New System.Drawing.Point(24, 64)
        Me.sLet.Name = "sLet"
        Me.sLet.Size = New System.Drawing.Size(224, 32)
        Me.sLet.TabIndex = 10
        Me.sLet.Text = "Depósito de Letras"
        '
        'sJuros
        '
        Me.sJuros.Location = New System.Drawing.Point(24, 240)
        Me.sJuros.Name = "sJuros"
        Me.sJuros.Size = New System.Drawing.Size(224, 17)
        Me.sJuros.TabIndex = 9
        Me.sJuros.Text = "Juros Bancários"
        '
        'sPagServ
        '
        Me.sPagServ.Location = New System.Drawing.Point(24, 216)
        Me.sPagServ.Name = "sPagServ"
        Me.sPagServ.Size = New System.Drawing.Size(224, 17)
        Me.sPagServ.TabIndex = 8
        Me.sPagServ.Text = "Pagamento de Serviços"
        '
        'sLevCash
        '
        Me.sLevCash.Location = New System.Drawing.Point(24, 192)
        Me.sLevCash.Name = "sLevCash"
        Me.sLevCash.Size = New System.Drawing.Size(224, 17)
        Me.sLevCash.TabIndex = 7
        Me.sLevCash.Text = "Levantamentos em Dinheiro"
        '
        'sPagMB
        '
        Me.sPagMB.Location = New System.Drawing.Point(24, 168)
        Me.sPagMB.Name = "sPagMB"
        Me.sPagMB.Size = New System.Drawing.Size(224, 17)
        Me.sPagMB.TabIndex = 6
        Me.sPagMB.Text = "Pagamentos por Multibanco"
        '
        'sTBDeb
        '
        Me.sTBDeb.Location = New System.Drawing.Point(24, 112)
        Me.sTBDeb.Name = "sTBDeb"
        Me.sTBDeb.Size = New System.Drawing.Size(224, 32)
        Me.sTBDeb.TabIndex = 3
        Me.sTBDeb.Text = "Transferências Bancárias - Débitos"
        '
        'sPagChq
        '
        Me.sPagChq.Location = New System.Drawing.Point(24, 136)
        Me.sPagChq.Name = "sPagChq"
        Me.sPagChq.Size = New System.Drawing.Size(224, 32)
        Me.sPagChq.TabIndex = 4
        Me.sPagChq.Text = "Pagamentos por meio de Cheque"
        '
        'sTBCred
        '
        Me.sTBCred.Location = New System.Drawing.Point(24, 88)
        Me.sTBCred.Name = "sTBCred"
        Me.sTBCred.Size = New System.Drawing.Size(224, 32)
        Me.sTBCred.TabIndex = 2
        Me.sTBCred.Text = "Transferências Bancárias - Crédito"
        '
        'sPre
        '
        Me.sPre.Location = New System.Drawing.Point(24, 40)
        Me.sPre.Name = "sPre"
        Me.sPre.Size = New System.Drawing.Size(224, 32)
        Me.sPre.TabIndex = 1
        Me.sPre.Text = "Cheques Pré-datados"
        '
        'sDep
        '
        Me.sDep.Location = New System.Drawing.Point(24, 16)
        Me.sDep.Name = "sDep"
        Me.sDep.Size = New System.Drawing.Size(224, 32)
        Me.sDep.TabIndex = 0
        Me.sDep.Text = "Depósitos em Cheque/Dinheiro"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(456, 120)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 240
        Me.lFrom2.Text = "até"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(224, 120)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(112, 21)
        Me.lFrom.TabIndex = 239
        Me.lFrom.Text = "Desde"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(496, 120)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 5
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(344, 120)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 4
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(224, 72)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(112, 21)
        Me.lVend.TabIndex = 234
        Me.lVend.Text = "Cliente/Fornecedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(616, 528)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 256
        Me.Label1.Text = "PCFS50"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(280, 456)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(376, 24)
        Me.UltraProgressBar1.TabIndex = 255
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnPrint
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnPrint.Appearance = Appearance1
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(336, 496)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Imprime"
        '
        'UltraLabel1
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.ForestGreen
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance2
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(200, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(472, 48)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Imprime Transacções Bancárias"
        '
        'btnCancel
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnCancel.Appearance = Appearance3
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(456, 496)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Desiste"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label2)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(184, 504)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(223, 240, 221)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(155, 207, 152)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(184, 233, 184)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(184, 233, 184)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(192, 255, 192)
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 432)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        '
        'sCliFor
        '
        Me.sCliFor.Location = New System.Drawing.Point(344, 72)
        Me.sCliFor.Name = "sCliFor"
        Me.sCliFor.OcxState = CType(resources.GetObject("sCliFor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliFor.Size = New System.Drawing.Size(88, 22)
        Me.sCliFor.TabIndex = 2
        '
        'sExtracto
        '
        Me.sExtracto.Location = New System.Drawing.Point(344, 96)
        Me.sExtracto.Name = "sExtracto"
        Me.sExtracto.OcxState = CType(resources.GetObject("sExtracto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sExtracto.Size = New System.Drawing.Size(88, 22)
        Me.sExtracto.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(224, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 21)
        Me.Label3.TabIndex = 326
        Me.Label3.Text = "Reconciliação Nº"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFase
        '
        Me.lblFase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFase.Location = New System.Drawing.Point(224, 456)
        Me.lblFase.Name = "lblFase"
        Me.lblFase.Size = New System.Drawing.Size(48, 24)
        Me.lblFase.TabIndex = 327
        Me.lblFase.Text = "Fase1"
        Me.lblFase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCFS50_Imprime_Transacções
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(680, 548)
        Me.Controls.Add(Me.lblFase)
        Me.Controls.Add(Me.sExtracto)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sCliFor)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lDocTypes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFS50_Imprime_Transacções"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Transacções"
        Me.lStatus.ResumeLayout(False)
        CType(Me.sRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sLet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sJuros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPagServ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLevCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPagMB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTBDeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPagChq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTBCred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sCliFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sExtracto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDep As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPagMB As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sTBDeb As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPagChq As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sTBCred As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPre As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sLevCash As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPagServ As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sJuros As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sRec As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNotRec As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCliFor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sExtracto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblFase As System.Windows.Forms.Label
    Friend WithEvents sLet As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
