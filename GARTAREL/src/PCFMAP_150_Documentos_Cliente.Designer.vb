<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_150_Documentos_Cliente
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_150_Documentos_Cliente))
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
		Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
		Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
		Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
		Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
		Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
		Me.btnCancel = New Infragistics.Win.Misc.UltraButton
		Me.btnPrint = New Infragistics.Win.Misc.UltraButton
		Me.lExtract = New System.Windows.Forms.Label
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.sSumario = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.lStatus = New System.Windows.Forms.GroupBox
		Me.sStatusD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sStatusX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sClosed = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sPend = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sOpen = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.lDocTypes = New System.Windows.Forms.GroupBox
		Me.sNC_VD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sGT = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sND = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sVD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sGR = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.lFrom2 = New System.Windows.Forms.Label
		Me.lFrom = New System.Windows.Forms.Label
		Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
		Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
		Me.VendControl = New Infragistics.Win.Misc.UltraButton
		Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
		Me.CliControl = New Infragistics.Win.Misc.UltraButton
		Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
		Me.lVend = New System.Windows.Forms.Label
		Me.lCli = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit
		Me.Label10 = New System.Windows.Forms.Label
		Me.sClass = New AxPOWEREDITLib.AxPowerEdit
		Me.Label9 = New System.Windows.Forms.Label
		Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo
		Me.Label1 = New System.Windows.Forms.Label
		Me.sContrib = New AxPOWEREDITLib.AxPowerEdit
		Me.Label7 = New System.Windows.Forms.Label
		Me.sObra = New AxPOWEREDITLib.AxPowerEdit
		Me.Label6 = New System.Windows.Forms.Label
		Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
		Me.lTip = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.sDias = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
		Me.Label4 = New System.Windows.Forms.Label
		Me.sTermid = New AxPOWERCOMBOLib.AxPowerCombo
		Me.Label2 = New System.Windows.Forms.Label
		Me.sOper = New AxPOWERCOMBOLib.AxPowerCombo
		Me.Label3 = New System.Windows.Forms.Label
		Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
		Me.Label8 = New System.Windows.Forms.Label
		Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.sSumario, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.lStatus.SuspendLayout()
		CType(Me.sStatusD, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sClosed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sPend, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.lDocTypes.SuspendLayout()
		CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sGT, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sND, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sVD, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sGR, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage2.SuspendLayout()
		CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sContrib, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sObra, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sTermid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sOper, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.NicePanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'UltraProgressBar1
		'
		Me.UltraProgressBar1.Location = New System.Drawing.Point(240, 448)
		Me.UltraProgressBar1.Name = "UltraProgressBar1"
		Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
		Me.UltraProgressBar1.TabIndex = 217
		Me.UltraProgressBar1.Text = "[Formatted]"
		'
		'btnCancel
		'
		Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
		Me.btnCancel.Appearance = Appearance5
		Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
		Me.btnCancel.Location = New System.Drawing.Point(56, 336)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(96, 44)
		Me.btnCancel.TabIndex = 2
		Me.btnCancel.Text = "Desiste"
		'
		'btnPrint
		'
		Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
		Me.btnPrint.Appearance = Appearance6
		Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
		Me.btnPrint.Location = New System.Drawing.Point(56, 288)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.Size = New System.Drawing.Size(96, 44)
		Me.btnPrint.TabIndex = 1
		Me.btnPrint.Text = "Imprime"
		'
		'lExtract
		'
		Me.lExtract.BackColor = System.Drawing.Color.Transparent
		Me.lExtract.Location = New System.Drawing.Point(240, 432)
		Me.lExtract.Name = "lExtract"
		Me.lExtract.Size = New System.Drawing.Size(224, 16)
		Me.lExtract.TabIndex = 232
		Me.lExtract.Text = "Extracção em Progresso"
		Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Location = New System.Drawing.Point(232, 64)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(448, 344)
		Me.TabControl1.TabIndex = 1
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.GroupBox1)
		Me.TabPage1.Controls.Add(Me.lStatus)
		Me.TabPage1.Controls.Add(Me.lDocTypes)
		Me.TabPage1.Controls.Add(Me.lFrom2)
		Me.TabPage1.Controls.Add(Me.lFrom)
		Me.TabPage1.Controls.Add(Me.sDateTo)
		Me.TabPage1.Controls.Add(Me.sDateFrom)
		Me.TabPage1.Controls.Add(Me.VendControl)
		Me.TabPage1.Controls.Add(Me.sVendCode)
		Me.TabPage1.Controls.Add(Me.CliControl)
		Me.TabPage1.Controls.Add(Me.sCliCode)
		Me.TabPage1.Controls.Add(Me.lVend)
		Me.TabPage1.Controls.Add(Me.lCli)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(440, 318)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Filtro 1"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.sSumario)
		Me.GroupBox1.Location = New System.Drawing.Point(224, 264)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(192, 40)
		Me.GroupBox1.TabIndex = 9
		Me.GroupBox1.TabStop = False
		'
		'sSumario
		'
		Me.sSumario.Location = New System.Drawing.Point(20, 8)
		Me.sSumario.Name = "sSumario"
		Me.sSumario.Size = New System.Drawing.Size(152, 24)
		Me.sSumario.TabIndex = 4
		Me.sSumario.Text = "Sumário"
		'
		'lStatus
		'
		Me.lStatus.BackColor = System.Drawing.Color.Transparent
		Me.lStatus.Controls.Add(Me.sStatusD)
		Me.lStatus.Controls.Add(Me.sStatusX)
		Me.lStatus.Controls.Add(Me.sClosed)
		Me.lStatus.Controls.Add(Me.sPend)
		Me.lStatus.Controls.Add(Me.sOpen)
		Me.lStatus.Location = New System.Drawing.Point(224, 104)
		Me.lStatus.Name = "lStatus"
		Me.lStatus.Size = New System.Drawing.Size(192, 160)
		Me.lStatus.TabIndex = 8
		Me.lStatus.TabStop = False
		Me.lStatus.Text = "Situações"
		'
		'sStatusD
		'
		Me.sStatusD.Location = New System.Drawing.Point(24, 120)
		Me.sStatusD.Name = "sStatusD"
		Me.sStatusD.Size = New System.Drawing.Size(152, 32)
		Me.sStatusD.TabIndex = 4
		Me.sStatusD.Text = "Anulados"
		'
		'sStatusX
		'
		Me.sStatusX.Location = New System.Drawing.Point(24, 96)
		Me.sStatusX.Name = "sStatusX"
		Me.sStatusX.Size = New System.Drawing.Size(152, 32)
		Me.sStatusX.TabIndex = 3
		Me.sStatusX.Text = "Cobrança Duvidosa"
		'
		'sClosed
		'
		Me.sClosed.Location = New System.Drawing.Point(24, 72)
		Me.sClosed.Name = "sClosed"
		Me.sClosed.Size = New System.Drawing.Size(152, 32)
		Me.sClosed.TabIndex = 2
		Me.sClosed.Text = "Fechados"
		'
		'sPend
		'
		Me.sPend.Location = New System.Drawing.Point(24, 48)
		Me.sPend.Name = "sPend"
		Me.sPend.Size = New System.Drawing.Size(152, 32)
		Me.sPend.TabIndex = 1
		Me.sPend.Text = "Pendentes"
		'
		'sOpen
		'
		Me.sOpen.Location = New System.Drawing.Point(24, 24)
		Me.sOpen.Name = "sOpen"
		Me.sOpen.Size = New System.Drawing.Size(152, 32)
		Me.sOpen.TabIndex = 0
		Me.sOpen.Text = "Abertos"
		'
		'lDocTypes
		'
		Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
		Me.lDocTypes.Controls.Add(Me.sNC_VD)
		Me.lDocTypes.Controls.Add(Me.sGT)
		Me.lDocTypes.Controls.Add(Me.sND)
		Me.lDocTypes.Controls.Add(Me.sVD)
		Me.lDocTypes.Controls.Add(Me.sNC)
		Me.lDocTypes.Controls.Add(Me.sGR)
		Me.lDocTypes.Controls.Add(Me.sInv)
		Me.lDocTypes.Location = New System.Drawing.Point(16, 112)
		Me.lDocTypes.Name = "lDocTypes"
		Me.lDocTypes.Size = New System.Drawing.Size(192, 192)
		Me.lDocTypes.TabIndex = 7
		Me.lDocTypes.TabStop = False
		Me.lDocTypes.Text = "Documentos"
		'
		'sNC_VD
		'
		Me.sNC_VD.Location = New System.Drawing.Point(24, 144)
		Me.sNC_VD.Name = "sNC_VD"
		Me.sNC_VD.Size = New System.Drawing.Size(152, 17)
		Me.sNC_VD.TabIndex = 7
		Me.sNC_VD.Text = "N/Crédito de VD's"
		'
		'sGT
		'
		Me.sGT.Location = New System.Drawing.Point(24, 168)
		Me.sGT.Name = "sGT"
		Me.sGT.Size = New System.Drawing.Size(152, 17)
		Me.sGT.TabIndex = 6
		Me.sGT.Text = "Guias de Transporte"
		'
		'sND
		'
		Me.sND.Location = New System.Drawing.Point(24, 88)
		Me.sND.Name = "sND"
		Me.sND.Size = New System.Drawing.Size(152, 32)
		Me.sND.TabIndex = 3
		Me.sND.Text = "Notas de Débito"
		'
		'sVD
		'
		Me.sVD.Location = New System.Drawing.Point(24, 112)
		Me.sVD.Name = "sVD"
		Me.sVD.Size = New System.Drawing.Size(152, 32)
		Me.sVD.TabIndex = 4
		Me.sVD.Text = "Faturas/Recibo"
		'
		'sNC
		'
		Me.sNC.Location = New System.Drawing.Point(24, 64)
		Me.sNC.Name = "sNC"
		Me.sNC.Size = New System.Drawing.Size(152, 32)
		Me.sNC.TabIndex = 2
		Me.sNC.Text = "Notas de Crédito"
		'
		'sGR
		'
		Me.sGR.Location = New System.Drawing.Point(24, 40)
		Me.sGR.Name = "sGR"
		Me.sGR.Size = New System.Drawing.Size(152, 32)
		Me.sGR.TabIndex = 1
		Me.sGR.Text = "Guias de Remessa"
		'
		'sInv
		'
		Me.sInv.Location = New System.Drawing.Point(24, 16)
		Me.sInv.Name = "sInv"
		Me.sInv.Size = New System.Drawing.Size(152, 32)
		Me.sInv.TabIndex = 0
		Me.sInv.Text = "Faturas"
		'
		'lFrom2
		'
		Me.lFrom2.BackColor = System.Drawing.Color.Transparent
		Me.lFrom2.Location = New System.Drawing.Point(240, 72)
		Me.lFrom2.Name = "lFrom2"
		Me.lFrom2.Size = New System.Drawing.Size(32, 21)
		Me.lFrom2.TabIndex = 5
		Me.lFrom2.Text = "até"
		Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lFrom
		'
		Me.lFrom.BackColor = System.Drawing.Color.Transparent
		Me.lFrom.Location = New System.Drawing.Point(48, 72)
		Me.lFrom.Name = "lFrom"
		Me.lFrom.Size = New System.Drawing.Size(72, 21)
		Me.lFrom.TabIndex = 239
		Me.lFrom.Text = "Desde"
		Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sDateTo
		'
		Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ThemeWindowsVista
		Me.sDateTo.DateButtons.Add(DateButton1)
		Me.sDateTo.Location = New System.Drawing.Point(272, 72)
		Me.sDateTo.Name = "sDateTo"
		Me.sDateTo.NonAutoSizeHeight = 24
		Me.sDateTo.Size = New System.Drawing.Size(104, 21)
		Me.sDateTo.TabIndex = 6
		'
		'sDateFrom
		'
		Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ThemeWindowsVista
		Me.sDateFrom.DateButtons.Add(DateButton2)
		Me.sDateFrom.Location = New System.Drawing.Point(128, 72)
		Me.sDateFrom.Name = "sDateFrom"
		Me.sDateFrom.NonAutoSizeHeight = 16
		Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
		Me.sDateFrom.TabIndex = 4
		'
		'VendControl
		'
		Me.VendControl.Location = New System.Drawing.Point(240, 48)
		Me.VendControl.Name = "VendControl"
		Me.VendControl.Size = New System.Drawing.Size(24, 21)
		Me.VendControl.TabIndex = 3
		Me.VendControl.TabStop = False
		Me.VendControl.Text = "?"
		'
		'sVendCode
		'
		Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
		Me.sVendCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ThemeWindowsVista
		Me.sVendCode.Location = New System.Drawing.Point(128, 48)
		Me.sVendCode.Name = "sVendCode"
		Me.sVendCode.Size = New System.Drawing.Size(104, 21)
		Me.sVendCode.TabIndex = 2
		'
		'CliControl
		'
		Me.CliControl.Location = New System.Drawing.Point(240, 24)
		Me.CliControl.Name = "CliControl"
		Me.CliControl.Size = New System.Drawing.Size(24, 21)
		Me.CliControl.TabIndex = 1
		Me.CliControl.TabStop = False
		Me.CliControl.Text = "?"
		'
		'sCliCode
		'
		Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
		Me.sCliCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ThemeWindowsVista
		Me.sCliCode.Location = New System.Drawing.Point(128, 24)
		Me.sCliCode.Name = "sCliCode"
		Me.sCliCode.Size = New System.Drawing.Size(104, 21)
		Me.sCliCode.TabIndex = 0
		'
		'lVend
		'
		Me.lVend.BackColor = System.Drawing.Color.Transparent
		Me.lVend.Location = New System.Drawing.Point(48, 48)
		Me.lVend.Name = "lVend"
		Me.lVend.Size = New System.Drawing.Size(72, 21)
		Me.lVend.TabIndex = 234
		Me.lVend.Text = "Vendedor"
		Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lCli
		'
		Me.lCli.BackColor = System.Drawing.Color.Transparent
		Me.lCli.Location = New System.Drawing.Point(48, 24)
		Me.lCli.Name = "lCli"
		Me.lCli.Size = New System.Drawing.Size(72, 21)
		Me.lCli.TabIndex = 231
		Me.lCli.Text = "Cliente"
		Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.sGrupo)
		Me.TabPage2.Controls.Add(Me.Label10)
		Me.TabPage2.Controls.Add(Me.sClass)
		Me.TabPage2.Controls.Add(Me.Label9)
		Me.TabPage2.Controls.Add(Me.sDept)
		Me.TabPage2.Controls.Add(Me.Label1)
		Me.TabPage2.Controls.Add(Me.sContrib)
		Me.TabPage2.Controls.Add(Me.Label7)
		Me.TabPage2.Controls.Add(Me.sObra)
		Me.TabPage2.Controls.Add(Me.Label6)
		Me.TabPage2.Controls.Add(Me.sType)
		Me.TabPage2.Controls.Add(Me.lTip)
		Me.TabPage2.Controls.Add(Me.Label5)
		Me.TabPage2.Controls.Add(Me.sDias)
		Me.TabPage2.Controls.Add(Me.Label4)
		Me.TabPage2.Controls.Add(Me.sTermid)
		Me.TabPage2.Controls.Add(Me.Label2)
		Me.TabPage2.Controls.Add(Me.sOper)
		Me.TabPage2.Controls.Add(Me.Label3)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(440, 318)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Filtro 2"
		'
		'sGrupo
		'
		Me.sGrupo.Location = New System.Drawing.Point(192, 208)
		Me.sGrupo.Name = "sGrupo"
		Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sGrupo.Size = New System.Drawing.Size(40, 22)
		Me.sGrupo.TabIndex = 368
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Location = New System.Drawing.Point(136, 208)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(48, 21)
		Me.Label10.TabIndex = 369
		Me.Label10.Text = "Grupo"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sClass
		'
		Me.sClass.Location = New System.Drawing.Point(192, 184)
		Me.sClass.Name = "sClass"
		Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sClass.Size = New System.Drawing.Size(24, 22)
		Me.sClass.TabIndex = 366
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Location = New System.Drawing.Point(136, 184)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(48, 21)
		Me.Label9.TabIndex = 367
		Me.Label9.Text = "Classe"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sDept
		'
		Me.sDept.CausesValidation = False
		Me.sDept.DataSource = Nothing
		Me.sDept.Location = New System.Drawing.Point(192, 160)
		Me.sDept.Name = "sDept"
		Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDept.Size = New System.Drawing.Size(88, 21)
		Me.sDept.TabIndex = 364
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Location = New System.Drawing.Point(72, 160)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(112, 21)
		Me.Label1.TabIndex = 365
		Me.Label1.Text = "Departamento"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sContrib
		'
		Me.sContrib.Location = New System.Drawing.Point(192, 136)
		Me.sContrib.Name = "sContrib"
		Me.sContrib.OcxState = CType(resources.GetObject("sContrib.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sContrib.Size = New System.Drawing.Size(88, 22)
		Me.sContrib.TabIndex = 5
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Location = New System.Drawing.Point(96, 136)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(88, 21)
		Me.Label7.TabIndex = 363
		Me.Label7.Text = "Contribuinte"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sObra
		'
		Me.sObra.Location = New System.Drawing.Point(192, 112)
		Me.sObra.Name = "sObra"
		Me.sObra.OcxState = CType(resources.GetObject("sObra.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sObra.Size = New System.Drawing.Size(88, 22)
		Me.sObra.TabIndex = 4
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Location = New System.Drawing.Point(136, 112)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(48, 21)
		Me.Label6.TabIndex = 361
		Me.Label6.Text = "Obra"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sType
		'
		Me.sType.CausesValidation = False
		Me.sType.DataSource = Nothing
		Me.sType.Location = New System.Drawing.Point(192, 88)
		Me.sType.Name = "sType"
		Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sType.Size = New System.Drawing.Size(88, 21)
		Me.sType.TabIndex = 3
		'
		'lTip
		'
		Me.lTip.BackColor = System.Drawing.Color.Transparent
		Me.lTip.Location = New System.Drawing.Point(72, 88)
		Me.lTip.Name = "lTip"
		Me.lTip.Size = New System.Drawing.Size(112, 21)
		Me.lTip.TabIndex = 259
		Me.lTip.Text = "Tipo de Cliente"
		Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Location = New System.Drawing.Point(248, 64)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(72, 21)
		Me.Label5.TabIndex = 257
		Me.Label5.Text = "dias"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'sDias
		'
		Me.sDias.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Integer
		Me.sDias.InputMask = "nnnnnn"
		Me.sDias.Location = New System.Drawing.Point(192, 64)
		Me.sDias.Name = "sDias"
		Me.sDias.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		Me.sDias.Size = New System.Drawing.Size(48, 20)
		Me.sDias.TabIndex = 2
		Me.sDias.Text = "0"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Location = New System.Drawing.Point(16, 64)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(168, 21)
		Me.Label4.TabIndex = 255
		Me.Label4.Text = "Documentos Emitidos à mais de"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sTermid
		'
		Me.sTermid.CausesValidation = False
		Me.sTermid.DataSource = Nothing
		Me.sTermid.Location = New System.Drawing.Point(192, 40)
		Me.sTermid.Name = "sTermid"
		Me.sTermid.OcxState = CType(resources.GetObject("sTermid.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sTermid.Size = New System.Drawing.Size(88, 21)
		Me.sTermid.TabIndex = 1
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Location = New System.Drawing.Point(112, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(72, 21)
		Me.Label2.TabIndex = 253
		Me.Label2.Text = "Terminal"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sOper
		'
		Me.sOper.CausesValidation = False
		Me.sOper.DataSource = Nothing
		Me.sOper.Location = New System.Drawing.Point(192, 16)
		Me.sOper.Name = "sOper"
		Me.sOper.OcxState = CType(resources.GetObject("sOper.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sOper.Size = New System.Drawing.Size(88, 21)
		Me.sOper.TabIndex = 0
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Location = New System.Drawing.Point(112, 16)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(72, 21)
		Me.Label3.TabIndex = 251
		Me.Label3.Text = "Operador"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'NicePanel1
		'
		Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
		Me.NicePanel1.CollapseButton = False
		ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
		ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		ContainerImage1.Image = Nothing
		ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Large
		ContainerImage1.Transparency = 50
		Me.NicePanel1.ContainerImage = ContainerImage1
		Me.NicePanel1.ContextMenuButton = False
		Me.NicePanel1.Controls.Add(Me.Label8)
		Me.NicePanel1.Controls.Add(Me.btnPrint)
		Me.NicePanel1.Controls.Add(Me.btnCancel)
		HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		HeaderImage1.Image = Nothing
		Me.NicePanel1.FooterImage = HeaderImage1
		Me.NicePanel1.FooterText = "PCFMAP_150"
		Me.NicePanel1.ForeColor = System.Drawing.Color.Black
		HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Search
		HeaderImage2.Image = Nothing
		Me.NicePanel1.HeaderImage = HeaderImage2
		Me.NicePanel1.HeaderText = "Sumário"
		Me.NicePanel1.IsExpanded = True
		Me.NicePanel1.Location = New System.Drawing.Point(8, 64)
		Me.NicePanel1.Name = "NicePanel1"
		Me.NicePanel1.OriginalFooterVisible = True
		Me.NicePanel1.OriginalHeight = 0
		Me.NicePanel1.Resizable = False
		Me.NicePanel1.Size = New System.Drawing.Size(208, 416)
		ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
		ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
		ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
		ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
		ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
		ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
		ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
		ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
		ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ContainerStyle1.ForeColor = System.Drawing.Color.Black
		ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
		PanelStyle1.ContainerStyle = ContainerStyle1
		PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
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
		PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
		PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
		PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
		PanelStyle1.HeaderStyle = PanelHeaderStyle2
		Me.NicePanel1.Style = PanelStyle1
		Me.NicePanel1.TabIndex = 335
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(8, 48)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(192, 221)
		Me.Label8.TabIndex = 0
		'
		'UltraLabel1
		'
		Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
		Appearance1.BackColor2 = System.Drawing.Color.LightCyan
		Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance1.ForeColor = System.Drawing.Color.Black
		Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
		Appearance1.TextVAlignAsString = "Middle"
		Me.UltraLabel1.Appearance = Appearance1
		Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
		Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
		Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
		Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
		Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
		Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
		Me.UltraLabel1.Name = "UltraLabel1"
		Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
		Me.UltraLabel1.TabIndex = 334
		Me.UltraLabel1.Text = "Documentos de Clientes"
		'
		'PCFMAP_150_Documentos_Cliente
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(704, 489)
		Me.Controls.Add(Me.NicePanel1)
		Me.Controls.Add(Me.UltraLabel1)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.lExtract)
		Me.Controls.Add(Me.UltraProgressBar1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "PCFMAP_150_Documentos_Cliente"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Lasernet 2000"
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		CType(Me.sSumario, System.ComponentModel.ISupportInitialize).EndInit()
		Me.lStatus.ResumeLayout(False)
		CType(Me.sStatusD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sClosed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sPend, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sOpen, System.ComponentModel.ISupportInitialize).EndInit()
		Me.lDocTypes.ResumeLayout(False)
		CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sGT, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sND, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sVD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sGR, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sContrib, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sObra, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sTermid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sOper, System.ComponentModel.ISupportInitialize).EndInit()
		Me.NicePanel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
	Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
	Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
	Friend WithEvents lExtract As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents lFrom2 As System.Windows.Forms.Label
	Friend WithEvents lFrom As System.Windows.Forms.Label
	Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
	Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
	Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
	Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
	Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
	Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
	Friend WithEvents lVend As System.Windows.Forms.Label
	Friend WithEvents lCli As System.Windows.Forms.Label
	Friend WithEvents lStatus As System.Windows.Forms.GroupBox
	Friend WithEvents sStatusX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sClosed As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sPend As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sOpen As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
	Friend WithEvents sND As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sVD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sGR As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sTermid As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents sOper As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents sDias As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents sSumario As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents lTip As System.Windows.Forms.Label
	Friend WithEvents sGT As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sObra As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents sContrib As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents sStatusD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sNC_VD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents sGrupo As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents sClass As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
#End Region
End Class
