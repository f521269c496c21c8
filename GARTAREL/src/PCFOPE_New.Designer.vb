<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFOPE_New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFOPE_New))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sPC = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sMaster = New System.Windows.Forms.CheckBox()
        Me.sOperId = New System.Windows.Forms.Label()
        Me.sWELNORIA4 = New System.Windows.Forms.CheckBox()
        Me.sExt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sDept = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sAuthEnc = New System.Windows.Forms.CheckBox()
        Me.sPassEnc = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPass = New AxPOWEREDITLib.AxPowerEdit()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sOper = New AxPOWEREDITLib.AxPowerEdit()
        Me.lVAT = New System.Windows.Forms.Label()
        Me.lCont = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.sInicio = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDate = New System.Windows.Forms.Label()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.sPhoto = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Viewer1 = New AxGdPicturePro4.AxGdViewer()
        Me.Imaging1 = New AxGdPicturePro4.AxImaging()
        Me.btnSavePic = New Infragistics.Win.Misc.UltraButton()
        Me.btnConnect = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sAuthPro = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sAuthFor = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sAuth7 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sAuth15 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sAuth2 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sAuthCli = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sAuth5 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sAuth20 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sAuth21 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sAuth1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sAuth27 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sAuth28 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sAuth4 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sAuth23 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.sSupplierInv = New System.Windows.Forms.CheckBox()
        Me.sOperLim = New System.Windows.Forms.CheckBox()
        Me.sAuthBob = New System.Windows.Forms.CheckBox()
        Me.sAuthPag = New System.Windows.Forms.CheckBox()
        Me.sWELNORIA1 = New System.Windows.Forms.CheckBox()
        Me.sWELNORIA2 = New System.Windows.Forms.CheckBox()
        Me.sWELNORIA7 = New System.Windows.Forms.CheckBox()
        Me.sPCF0O4 = New System.Windows.Forms.CheckBox()
        Me.sPCF0M6 = New System.Windows.Forms.CheckBox()
        Me.sPCF0M4 = New System.Windows.Forms.CheckBox()
        Me.sPCF0M2 = New System.Windows.Forms.CheckBox()
        Me.sPCF0M1 = New System.Windows.Forms.CheckBox()
        Me.sAuthCre = New System.Windows.Forms.CheckBox()
        Me.sAuthRen = New System.Windows.Forms.CheckBox()
        Me.sAuthOpe = New System.Windows.Forms.CheckBox()
        Me.sAuthCob = New System.Windows.Forms.CheckBox()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NicePanel0 = New PureComponents.NicePanel.NicePanel()
        Me.UltraPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.sPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPassEnc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.sPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sAuth7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sAuth5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sAuth27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAuth23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.UltraPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label15)
        Me.UltraTabPageControl1.Controls.Add(Me.sPC)
        Me.UltraTabPageControl1.Controls.Add(Me.Label14)
        Me.UltraTabPageControl1.Controls.Add(Me.sMaster)
        Me.UltraTabPageControl1.Controls.Add(Me.sOperId)
        Me.UltraTabPageControl1.Controls.Add(Me.sWELNORIA4)
        Me.UltraTabPageControl1.Controls.Add(Me.sExt)
        Me.UltraTabPageControl1.Controls.Add(Me.Label12)
        Me.UltraTabPageControl1.Controls.Add(Me.sDept)
        Me.UltraTabPageControl1.Controls.Add(Me.Label11)
        Me.UltraTabPageControl1.Controls.Add(Me.sAuthEnc)
        Me.UltraTabPageControl1.Controls.Add(Me.sPassEnc)
        Me.UltraTabPageControl1.Controls.Add(Me.sPass)
        Me.UltraTabPageControl1.Controls.Add(Me.sName)
        Me.UltraTabPageControl1.Controls.Add(Me.sOper)
        Me.UltraTabPageControl1.Controls.Add(Me.lVAT)
        Me.UltraTabPageControl1.Controls.Add(Me.lCont)
        Me.UltraTabPageControl1.Controls.Add(Me.lName)
        Me.UltraTabPageControl1.Controls.Add(Me.lCli)
        Me.UltraTabPageControl1.Controls.Add(Me.sInicio)
        Me.UltraTabPageControl1.Controls.Add(Me.lDate)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(708, 390)
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Location = New System.Drawing.Point(400, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(192, 21)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "Número Interno do Operador"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPC
        '
        Me.sPC.Location = New System.Drawing.Point(304, 136)
        Me.sPC.Name = "sPC"
        Me.sPC.OcxState = CType(resources.GetObject("sPC.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPC.Size = New System.Drawing.Size(128, 22)
        Me.sPC.TabIndex = 68
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(144, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 21)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Computador Habitual"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMaster
        '
        Me.sMaster.BackColor = System.Drawing.Color.Transparent
        Me.sMaster.Location = New System.Drawing.Point(232, 240)
        Me.sMaster.Name = "sMaster"
        Me.sMaster.Size = New System.Drawing.Size(216, 24)
        Me.sMaster.TabIndex = 66
        Me.sMaster.Text = "Operador Mestre"
        Me.sMaster.UseVisualStyleBackColor = False
        '
        'sOperId
        '
        Me.sOperId.BackColor = System.Drawing.Color.Transparent
        Me.sOperId.Location = New System.Drawing.Point(616, 16)
        Me.sOperId.Name = "sOperId"
        Me.sOperId.Size = New System.Drawing.Size(72, 21)
        Me.sOperId.TabIndex = 65
        Me.sOperId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sWELNORIA4
        '
        Me.sWELNORIA4.BackColor = System.Drawing.Color.Transparent
        Me.sWELNORIA4.Location = New System.Drawing.Point(232, 264)
        Me.sWELNORIA4.Name = "sWELNORIA4"
        Me.sWELNORIA4.Size = New System.Drawing.Size(216, 24)
        Me.sWELNORIA4.TabIndex = 56
        Me.sWELNORIA4.Text = "Pode fazer a Gestão de Operadores"
        Me.sWELNORIA4.UseVisualStyleBackColor = False
        '
        'sExt
        '
        Me.sExt.Location = New System.Drawing.Point(304, 184)
        Me.sExt.Name = "sExt"
        Me.sExt.OcxState = CType(resources.GetObject("sExt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sExt.Size = New System.Drawing.Size(52, 22)
        Me.sExt.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(144, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 21)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Extensão"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDept
        '
        Me.sDept.Location = New System.Drawing.Point(304, 160)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(52, 22)
        Me.sDept.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(144, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 21)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Departamento"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuthEnc
        '
        Me.sAuthEnc.BackColor = System.Drawing.Color.Transparent
        Me.sAuthEnc.Location = New System.Drawing.Point(232, 288)
        Me.sAuthEnc.Name = "sAuthEnc"
        Me.sAuthEnc.Size = New System.Drawing.Size(216, 24)
        Me.sAuthEnc.TabIndex = 8
        Me.sAuthEnc.Text = "Tem autoridade para desbloqueio"
        Me.sAuthEnc.UseVisualStyleBackColor = False
        '
        'sPassEnc
        '
        Me.sPassEnc.Location = New System.Drawing.Point(360, 336)
        Me.sPassEnc.Name = "sPassEnc"
        Me.sPassEnc.OcxState = CType(resources.GetObject("sPassEnc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPassEnc.Size = New System.Drawing.Size(80, 22)
        Me.sPassEnc.TabIndex = 10
        '
        'sPass
        '
        Me.sPass.Location = New System.Drawing.Point(304, 88)
        Me.sPass.Name = "sPass"
        Me.sPass.OcxState = CType(resources.GetObject("sPass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPass.Size = New System.Drawing.Size(88, 22)
        Me.sPass.TabIndex = 2
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(304, 64)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(224, 22)
        Me.sName.TabIndex = 1
        '
        'sOper
        '
        Me.sOper.Location = New System.Drawing.Point(304, 40)
        Me.sOper.Name = "sOper"
        Me.sOper.OcxState = CType(resources.GetObject("sOper.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOper.Size = New System.Drawing.Size(52, 22)
        Me.sOper.TabIndex = 0
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(192, 336)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(160, 22)
        Me.lVAT.TabIndex = 9
        Me.lVAT.Text = "Palavra Passe de Desbloqueio"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(144, 88)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(144, 21)
        Me.lCont.TabIndex = 36
        Me.lCont.Text = "Palavra Passe de Acesso"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(144, 64)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(144, 21)
        Me.lName.TabIndex = 35
        Me.lName.Text = "Nome"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(144, 40)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(144, 21)
        Me.lCli.TabIndex = 34
        Me.lCli.Text = "Códº Operador"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInicio
        '
        Me.sInicio.Location = New System.Drawing.Point(304, 112)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.OcxState = CType(resources.GetObject("sInicio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInicio.Size = New System.Drawing.Size(88, 22)
        Me.sInicio.TabIndex = 3
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(144, 112)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(144, 24)
        Me.lDate.TabIndex = 30
        Me.lDate.Text = "Data de Adição ao ficheiro"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.sPhoto)
        Me.UltraTabPageControl5.Controls.Add(Me.Label18)
        Me.UltraTabPageControl5.Controls.Add(Me.Viewer1)
        Me.UltraTabPageControl5.Controls.Add(Me.Imaging1)
        Me.UltraTabPageControl5.Controls.Add(Me.btnSavePic)
        Me.UltraTabPageControl5.Controls.Add(Me.btnConnect)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(708, 390)
        '
        'sPhoto
        '
        Me.sPhoto.Location = New System.Drawing.Point(308, 103)
        Me.sPhoto.Name = "sPhoto"
        Me.sPhoto.OcxState = CType(resources.GetObject("sPhoto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhoto.Size = New System.Drawing.Size(359, 22)
        Me.sPhoto.TabIndex = 71
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(307, 83)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 21)
        Me.Label18.TabIndex = 72
        Me.Label18.Text = "Foto"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Viewer1
        '
        Me.Viewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Viewer1.Enabled = True
        Me.Viewer1.Location = New System.Drawing.Point(29, 26)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.OcxState = CType(resources.GetObject("Viewer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Viewer1.Size = New System.Drawing.Size(246, 345)
        Me.Viewer1.TabIndex = 70
        '
        'Imaging1
        '
        Me.Imaging1.Enabled = True
        Me.Imaging1.Location = New System.Drawing.Point(340, 181)
        Me.Imaging1.Name = "Imaging1"
        Me.Imaging1.OcxState = CType(resources.GetObject("Imaging1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Imaging1.Size = New System.Drawing.Size(28, 28)
        Me.Imaging1.TabIndex = 69
        '
        'btnSavePic
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Appearance2.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnSavePic.Appearance = Appearance2
        Me.btnSavePic.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSavePic.Location = New System.Drawing.Point(478, 316)
        Me.btnSavePic.Name = "btnSavePic"
        Me.btnSavePic.Size = New System.Drawing.Size(44, 44)
        Me.btnSavePic.TabIndex = 66
        '
        'btnConnect
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnConnect.Appearance = Appearance9
        Me.btnConnect.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConnect.Location = New System.Drawing.Point(430, 316)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(44, 44)
        Me.btnConnect.TabIndex = 65
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(708, 390)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.sAuthPro)
        Me.GroupBox3.Location = New System.Drawing.Point(144, 320)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(432, 48)
        Me.GroupBox3.TabIndex = 43
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Produtos"
        '
        'sAuthPro
        '
        Me.sAuthPro.Location = New System.Drawing.Point(128, 16)
        Me.sAuthPro.Name = "sAuthPro"
        Me.sAuthPro.Size = New System.Drawing.Size(216, 24)
        Me.sAuthPro.TabIndex = 0
        Me.sAuthPro.Text = "Pode adicionar/alterar Produtos"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.sAuthFor)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.sAuth7)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.sAuth15)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.sAuth2)
        Me.GroupBox2.Location = New System.Drawing.Point(144, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 128)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fornecedores"
        '
        'sAuthFor
        '
        Me.sAuthFor.Location = New System.Drawing.Point(128, 96)
        Me.sAuthFor.Name = "sAuthFor"
        Me.sAuthFor.Size = New System.Drawing.Size(216, 24)
        Me.sAuthFor.TabIndex = 3
        Me.sAuthFor.Text = "Pode adicionar/alterar Fornecedores"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Contas a Pagar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth7
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth7.Appearance = Appearance3
        Me.sAuth7.BackColor = System.Drawing.Color.Transparent
        Me.sAuth7.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth7.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth7.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Completo"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Só leitura"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "Não autorizado"
        Me.sAuth7.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.sAuth7.ItemSpacingVertical = 3
        Me.sAuth7.Location = New System.Drawing.Point(152, 64)
        Me.sAuth7.Name = "sAuth7"
        Me.sAuth7.Size = New System.Drawing.Size(264, 24)
        Me.sAuth7.TabIndex = 2
        Me.sAuth7.TextIndentation = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Encomendas"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth15
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth15.Appearance = Appearance4
        Me.sAuth15.BackColor = System.Drawing.Color.Transparent
        Me.sAuth15.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth15.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth15.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem4.DataValue = "Default Item"
        ValueListItem4.DisplayText = "Completo"
        ValueListItem5.DataValue = "ValueListItem2"
        ValueListItem5.DisplayText = "Só leitura"
        ValueListItem6.DataValue = "ValueListItem2"
        ValueListItem6.DisplayText = "Não autorizado"
        Me.sAuth15.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem5, ValueListItem6})
        Me.sAuth15.ItemSpacingVertical = 3
        Me.sAuth15.Location = New System.Drawing.Point(152, 40)
        Me.sAuth15.Name = "sAuth15"
        Me.sAuth15.Size = New System.Drawing.Size(264, 24)
        Me.sAuth15.TabIndex = 1
        Me.sAuth15.TextIndentation = 4
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Faturação"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth2
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth2.Appearance = Appearance5
        Me.sAuth2.BackColor = System.Drawing.Color.Transparent
        Me.sAuth2.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth2.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth2.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem7.DataValue = "Default Item"
        ValueListItem7.DisplayText = "Completo"
        ValueListItem8.DataValue = "ValueListItem2"
        ValueListItem8.DisplayText = "Só leitura"
        ValueListItem9.DataValue = "ValueListItem2"
        ValueListItem9.DisplayText = "Não autorizado"
        Me.sAuth2.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem9})
        Me.sAuth2.ItemSpacingVertical = 3
        Me.sAuth2.Location = New System.Drawing.Point(152, 16)
        Me.sAuth2.Name = "sAuth2"
        Me.sAuth2.Size = New System.Drawing.Size(264, 24)
        Me.sAuth2.TabIndex = 0
        Me.sAuth2.TextIndentation = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.sAuthCli)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.sAuth5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sAuth20)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.sAuth21)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.sAuth1)
        Me.GroupBox1.Location = New System.Drawing.Point(144, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 152)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Clientes"
        '
        'sAuthCli
        '
        Me.sAuthCli.Location = New System.Drawing.Point(128, 120)
        Me.sAuthCli.Name = "sAuthCli"
        Me.sAuthCli.Size = New System.Drawing.Size(216, 24)
        Me.sAuthCli.TabIndex = 4
        Me.sAuthCli.Text = "Pode adicionar/alterar Clientes"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Contas a Receber"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth5
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth5.Appearance = Appearance6
        Me.sAuth5.BackColor = System.Drawing.Color.Transparent
        Me.sAuth5.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth5.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth5.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem10.DataValue = "Default Item"
        ValueListItem10.DisplayText = "Completo"
        ValueListItem11.DataValue = "ValueListItem2"
        ValueListItem11.DisplayText = "Só leitura"
        ValueListItem12.DataValue = "ValueListItem2"
        ValueListItem12.DisplayText = "Não autorizado"
        Me.sAuth5.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem10, ValueListItem11, ValueListItem12})
        Me.sAuth5.ItemSpacingVertical = 3
        Me.sAuth5.Location = New System.Drawing.Point(152, 88)
        Me.sAuth5.Name = "sAuth5"
        Me.sAuth5.Size = New System.Drawing.Size(264, 24)
        Me.sAuth5.TabIndex = 3
        Me.sAuth5.TextIndentation = 4
        Me.sAuth5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Orçamentos"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth20
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth20.Appearance = Appearance7
        Me.sAuth20.BackColor = System.Drawing.Color.Transparent
        Me.sAuth20.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth20.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth20.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem13.DataValue = "Default Item"
        ValueListItem13.DisplayText = "Completo"
        ValueListItem14.DataValue = "ValueListItem2"
        ValueListItem14.DisplayText = "Só leitura"
        ValueListItem15.DataValue = "ValueListItem2"
        ValueListItem15.DisplayText = "Não autorizado"
        Me.sAuth20.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem13, ValueListItem14, ValueListItem15})
        Me.sAuth20.ItemSpacingVertical = 3
        Me.sAuth20.Location = New System.Drawing.Point(152, 64)
        Me.sAuth20.Name = "sAuth20"
        Me.sAuth20.Size = New System.Drawing.Size(264, 24)
        Me.sAuth20.TabIndex = 2
        Me.sAuth20.TextIndentation = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Encomendas"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth21
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth21.Appearance = Appearance8
        Me.sAuth21.BackColor = System.Drawing.Color.Transparent
        Me.sAuth21.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth21.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth21.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem16.DataValue = "Default Item"
        ValueListItem16.DisplayText = "Completo"
        ValueListItem17.DataValue = "ValueListItem2"
        ValueListItem17.DisplayText = "Só leitura"
        ValueListItem18.DataValue = "ValueListItem2"
        ValueListItem18.DisplayText = "Não autorizado"
        Me.sAuth21.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem16, ValueListItem17, ValueListItem18})
        Me.sAuth21.ItemSpacingVertical = 3
        Me.sAuth21.Location = New System.Drawing.Point(152, 40)
        Me.sAuth21.Name = "sAuth21"
        Me.sAuth21.Size = New System.Drawing.Size(264, 24)
        Me.sAuth21.TabIndex = 1
        Me.sAuth21.TextIndentation = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Faturação"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth1
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth1.Appearance = Appearance10
        Me.sAuth1.BackColor = System.Drawing.Color.Transparent
        Me.sAuth1.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth1.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem19.DataValue = "Default Item"
        ValueListItem19.DisplayText = "Completo"
        ValueListItem20.DataValue = "ValueListItem2"
        ValueListItem20.DisplayText = "Só leitura"
        ValueListItem21.DataValue = "ValueListItem2"
        ValueListItem21.DisplayText = "Não autorizado"
        Me.sAuth1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem19, ValueListItem20, ValueListItem21})
        Me.sAuth1.ItemSpacingVertical = 3
        Me.sAuth1.Location = New System.Drawing.Point(152, 16)
        Me.sAuth1.Name = "sAuth1"
        Me.sAuth1.Size = New System.Drawing.Size(264, 24)
        Me.sAuth1.TabIndex = 0
        Me.sAuth1.TextIndentation = 4
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(708, 390)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.sAuth27)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.sAuth28)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.sAuth4)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.sAuth23)
        Me.GroupBox4.Location = New System.Drawing.Point(128, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(432, 208)
        Me.GroupBox4.TabIndex = 43
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Programas Diversos"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(16, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 24)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Gestão de Obras"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth27
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth27.Appearance = Appearance11
        Me.sAuth27.BackColor = System.Drawing.Color.Transparent
        Me.sAuth27.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth27.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth27.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem22.DataValue = "Default Item"
        ValueListItem22.DisplayText = "Completo"
        ValueListItem23.DataValue = "ValueListItem2"
        ValueListItem23.DisplayText = "Só leitura"
        ValueListItem24.DataValue = "ValueListItem2"
        ValueListItem24.DisplayText = "Não autorizado"
        Me.sAuth27.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem22, ValueListItem23, ValueListItem24})
        Me.sAuth27.ItemSpacingVertical = 3
        Me.sAuth27.Location = New System.Drawing.Point(152, 98)
        Me.sAuth27.Name = "sAuth27"
        Me.sAuth27.Size = New System.Drawing.Size(264, 24)
        Me.sAuth27.TabIndex = 55
        Me.sAuth27.TextIndentation = 4
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(16, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 24)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "Bancos"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth28
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth28.Appearance = Appearance12
        Me.sAuth28.BackColor = System.Drawing.Color.Transparent
        Me.sAuth28.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth28.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth28.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem25.DataValue = "Default Item"
        ValueListItem25.DisplayText = "Completo"
        ValueListItem26.DataValue = "ValueListItem2"
        ValueListItem26.DisplayText = "Só leitura"
        ValueListItem27.DataValue = "ValueListItem2"
        ValueListItem27.DisplayText = "Não autorizado"
        Me.sAuth28.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem25, ValueListItem26, ValueListItem27})
        Me.sAuth28.ItemSpacingVertical = 3
        Me.sAuth28.Location = New System.Drawing.Point(152, 128)
        Me.sAuth28.Name = "sAuth28"
        Me.sAuth28.Size = New System.Drawing.Size(264, 24)
        Me.sAuth28.TabIndex = 53
        Me.sAuth28.TextIndentation = 4
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(16, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 24)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Gestão de Armazéns"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth4
        '
        Appearance13.BackColor = System.Drawing.Color.Transparent
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth4.Appearance = Appearance13
        Me.sAuth4.BackColor = System.Drawing.Color.Transparent
        Me.sAuth4.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth4.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth4.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem28.DataValue = "Default Item"
        ValueListItem28.DisplayText = "Completo"
        ValueListItem29.DataValue = "ValueListItem2"
        ValueListItem29.DisplayText = "Só leitura"
        ValueListItem30.DataValue = "ValueListItem2"
        ValueListItem30.DisplayText = "Não autorizado"
        Me.sAuth4.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem28, ValueListItem29, ValueListItem30})
        Me.sAuth4.ItemSpacingVertical = 3
        Me.sAuth4.Location = New System.Drawing.Point(152, 70)
        Me.sAuth4.Name = "sAuth4"
        Me.sAuth4.Size = New System.Drawing.Size(264, 24)
        Me.sAuth4.TabIndex = 3
        Me.sAuth4.TextIndentation = 4
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(16, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 24)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Gestão de Produção"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAuth23
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sAuth23.Appearance = Appearance14
        Me.sAuth23.BackColor = System.Drawing.Color.Transparent
        Me.sAuth23.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAuth23.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sAuth23.ItemOrigin = New System.Drawing.Point(5, 3)
        ValueListItem31.DataValue = "Default Item"
        ValueListItem31.DisplayText = "Completo"
        ValueListItem32.DataValue = "ValueListItem2"
        ValueListItem32.DisplayText = "Só leitura"
        ValueListItem33.DataValue = "ValueListItem2"
        ValueListItem33.DisplayText = "Não autorizado"
        Me.sAuth23.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem31, ValueListItem32, ValueListItem33})
        Me.sAuth23.ItemSpacingVertical = 3
        Me.sAuth23.Location = New System.Drawing.Point(152, 40)
        Me.sAuth23.Name = "sAuth23"
        Me.sAuth23.Size = New System.Drawing.Size(264, 24)
        Me.sAuth23.TabIndex = 1
        Me.sAuth23.TextIndentation = 4
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.sSupplierInv)
        Me.UltraTabPageControl2.Controls.Add(Me.sOperLim)
        Me.UltraTabPageControl2.Controls.Add(Me.sAuthBob)
        Me.UltraTabPageControl2.Controls.Add(Me.sAuthPag)
        Me.UltraTabPageControl2.Controls.Add(Me.sWELNORIA1)
        Me.UltraTabPageControl2.Controls.Add(Me.sWELNORIA2)
        Me.UltraTabPageControl2.Controls.Add(Me.sWELNORIA7)
        Me.UltraTabPageControl2.Controls.Add(Me.sPCF0O4)
        Me.UltraTabPageControl2.Controls.Add(Me.sPCF0M6)
        Me.UltraTabPageControl2.Controls.Add(Me.sPCF0M4)
        Me.UltraTabPageControl2.Controls.Add(Me.sPCF0M2)
        Me.UltraTabPageControl2.Controls.Add(Me.sPCF0M1)
        Me.UltraTabPageControl2.Controls.Add(Me.sAuthCre)
        Me.UltraTabPageControl2.Controls.Add(Me.sAuthRen)
        Me.UltraTabPageControl2.Controls.Add(Me.sAuthOpe)
        Me.UltraTabPageControl2.Controls.Add(Me.sAuthCob)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(708, 390)
        '
        'sSupplierInv
        '
        Me.sSupplierInv.BackColor = System.Drawing.Color.Transparent
        Me.sSupplierInv.Location = New System.Drawing.Point(376, 16)
        Me.sSupplierInv.Name = "sSupplierInv"
        Me.sSupplierInv.Size = New System.Drawing.Size(288, 24)
        Me.sSupplierInv.TabIndex = 16
        Me.sSupplierInv.Text = "Pode alterar Faturas de Fornecedor"
        Me.sSupplierInv.UseVisualStyleBackColor = False
        '
        'sOperLim
        '
        Me.sOperLim.BackColor = System.Drawing.Color.Transparent
        Me.sOperLim.Location = New System.Drawing.Point(88, 352)
        Me.sOperLim.Name = "sOperLim"
        Me.sOperLim.Size = New System.Drawing.Size(288, 24)
        Me.sOperLim.TabIndex = 15
        Me.sOperLim.Text = "Operador Limitado a GR, GT e VD"
        Me.sOperLim.UseVisualStyleBackColor = False
        '
        'sAuthBob
        '
        Me.sAuthBob.BackColor = System.Drawing.Color.Transparent
        Me.sAuthBob.Location = New System.Drawing.Point(88, 328)
        Me.sAuthBob.Name = "sAuthBob"
        Me.sAuthBob.Size = New System.Drawing.Size(288, 24)
        Me.sAuthBob.TabIndex = 13
        Me.sAuthBob.Text = "Pode gerir Bobines e Cortes"
        Me.sAuthBob.UseVisualStyleBackColor = False
        '
        'sAuthPag
        '
        Me.sAuthPag.BackColor = System.Drawing.Color.Transparent
        Me.sAuthPag.Location = New System.Drawing.Point(88, 64)
        Me.sAuthPag.Name = "sAuthPag"
        Me.sAuthPag.Size = New System.Drawing.Size(288, 24)
        Me.sAuthPag.TabIndex = 2
        Me.sAuthPag.Text = "Pode fazer Pagamentos"
        Me.sAuthPag.UseVisualStyleBackColor = False
        '
        'sWELNORIA1
        '
        Me.sWELNORIA1.BackColor = System.Drawing.Color.Transparent
        Me.sWELNORIA1.Location = New System.Drawing.Point(88, 304)
        Me.sWELNORIA1.Name = "sWELNORIA1"
        Me.sWELNORIA1.Size = New System.Drawing.Size(288, 24)
        Me.sWELNORIA1.TabIndex = 12
        Me.sWELNORIA1.Text = "Pode reconfigurar o sistema"
        Me.sWELNORIA1.UseVisualStyleBackColor = False
        '
        'sWELNORIA2
        '
        Me.sWELNORIA2.BackColor = System.Drawing.Color.Transparent
        Me.sWELNORIA2.Location = New System.Drawing.Point(88, 280)
        Me.sWELNORIA2.Name = "sWELNORIA2"
        Me.sWELNORIA2.Size = New System.Drawing.Size(288, 24)
        Me.sWELNORIA2.TabIndex = 11
        Me.sWELNORIA2.Text = "Pode alterar os dados do Utilizador"
        Me.sWELNORIA2.UseVisualStyleBackColor = False
        '
        'sWELNORIA7
        '
        Me.sWELNORIA7.BackColor = System.Drawing.Color.Transparent
        Me.sWELNORIA7.Location = New System.Drawing.Point(88, 256)
        Me.sWELNORIA7.Name = "sWELNORIA7"
        Me.sWELNORIA7.Size = New System.Drawing.Size(288, 24)
        Me.sWELNORIA7.TabIndex = 10
        Me.sWELNORIA7.Text = "Pode Bloquear/desbloquear meses"
        Me.sWELNORIA7.UseVisualStyleBackColor = False
        '
        'sPCF0O4
        '
        Me.sPCF0O4.BackColor = System.Drawing.Color.Transparent
        Me.sPCF0O4.Location = New System.Drawing.Point(88, 232)
        Me.sPCF0O4.Name = "sPCF0O4"
        Me.sPCF0O4.Size = New System.Drawing.Size(288, 24)
        Me.sPCF0O4.TabIndex = 9
        Me.sPCF0O4.Text = "Pode fazer Recálculo de Valores"
        Me.sPCF0O4.UseVisualStyleBackColor = False
        '
        'sPCF0M6
        '
        Me.sPCF0M6.BackColor = System.Drawing.Color.Transparent
        Me.sPCF0M6.Location = New System.Drawing.Point(88, 208)
        Me.sPCF0M6.Name = "sPCF0M6"
        Me.sPCF0M6.Size = New System.Drawing.Size(288, 24)
        Me.sPCF0M6.TabIndex = 8
        Me.sPCF0M6.Text = "Pode fazer Faturas Automáticas"
        Me.sPCF0M6.UseVisualStyleBackColor = False
        '
        'sPCF0M4
        '
        Me.sPCF0M4.BackColor = System.Drawing.Color.Transparent
        Me.sPCF0M4.Location = New System.Drawing.Point(88, 184)
        Me.sPCF0M4.Name = "sPCF0M4"
        Me.sPCF0M4.Size = New System.Drawing.Size(288, 24)
        Me.sPCF0M4.TabIndex = 7
        Me.sPCF0M4.Text = "Pode fazer Transferências para a Contabilidade"
        Me.sPCF0M4.UseVisualStyleBackColor = False
        '
        'sPCF0M2
        '
        Me.sPCF0M2.BackColor = System.Drawing.Color.Transparent
        Me.sPCF0M2.Location = New System.Drawing.Point(88, 160)
        Me.sPCF0M2.Name = "sPCF0M2"
        Me.sPCF0M2.Size = New System.Drawing.Size(288, 24)
        Me.sPCF0M2.TabIndex = 6
        Me.sPCF0M2.Text = "Pode aceder aos Inventários"
        Me.sPCF0M2.UseVisualStyleBackColor = False
        '
        'sPCF0M1
        '
        Me.sPCF0M1.BackColor = System.Drawing.Color.Transparent
        Me.sPCF0M1.Location = New System.Drawing.Point(88, 136)
        Me.sPCF0M1.Name = "sPCF0M1"
        Me.sPCF0M1.Size = New System.Drawing.Size(288, 24)
        Me.sPCF0M1.TabIndex = 5
        Me.sPCF0M1.Text = "Pode fazer Manutenção de Preços"
        Me.sPCF0M1.UseVisualStyleBackColor = False
        '
        'sAuthCre
        '
        Me.sAuthCre.BackColor = System.Drawing.Color.Transparent
        Me.sAuthCre.Location = New System.Drawing.Point(88, 112)
        Me.sAuthCre.Name = "sAuthCre"
        Me.sAuthCre.Size = New System.Drawing.Size(288, 24)
        Me.sAuthCre.TabIndex = 4
        Me.sAuthCre.Text = "Pode emitir Notas de Crédito"
        Me.sAuthCre.UseVisualStyleBackColor = False
        '
        'sAuthRen
        '
        Me.sAuthRen.BackColor = System.Drawing.Color.Transparent
        Me.sAuthRen.Location = New System.Drawing.Point(88, 88)
        Me.sAuthRen.Name = "sAuthRen"
        Me.sAuthRen.Size = New System.Drawing.Size(288, 24)
        Me.sAuthRen.TabIndex = 3
        Me.sAuthRen.Text = "Pode ver Rentabilidades"
        Me.sAuthRen.UseVisualStyleBackColor = False
        '
        'sAuthOpe
        '
        Me.sAuthOpe.BackColor = System.Drawing.Color.Transparent
        Me.sAuthOpe.Location = New System.Drawing.Point(88, 16)
        Me.sAuthOpe.Name = "sAuthOpe"
        Me.sAuthOpe.Size = New System.Drawing.Size(288, 24)
        Me.sAuthOpe.TabIndex = 0
        Me.sAuthOpe.Text = "Pode Imprimir Documentos"
        Me.sAuthOpe.UseVisualStyleBackColor = False
        '
        'sAuthCob
        '
        Me.sAuthCob.BackColor = System.Drawing.Color.Transparent
        Me.sAuthCob.Location = New System.Drawing.Point(88, 40)
        Me.sAuthCob.Name = "sAuthCob"
        Me.sAuthCob.Size = New System.Drawing.Size(288, 24)
        Me.sAuthCob.TabIndex = 1
        Me.sAuthCob.Text = "Pode fazer Cobranças"
        Me.sAuthCob.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Me.btnSave.Appearance = Appearance31
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(256, 496)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Salva"
        '
        'btnReturn
        '
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        Me.btnReturn.Appearance = Appearance32
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(392, 496)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 2
        Me.btnReturn.Text = "Desiste"
        '
        'lblFormTitle
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance33.BackColor2 = System.Drawing.Color.White
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.ForeColor = System.Drawing.Color.Black
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance33
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(712, 48)
        Me.lblFormTitle.TabIndex = 249
        Me.lblFormTitle.Text = "Novo Operador"
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(708, 390)
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 64)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(712, 416)
        Me.UltraTabControl1.TabIndex = 250
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Ficha do Operador"
        UltraTab2.TabPage = Me.UltraTabPageControl5
        UltraTab2.Text = "Foto"
        UltraTab3.TabPage = Me.UltraTabPageControl6
        UltraTab3.Text = "Acessos 1"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Acessos 2"
        UltraTab5.TabPage = Me.UltraTabPageControl2
        UltraTab5.Text = "Operações Diversas"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(577, 506)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 24)
        Me.Label23.TabIndex = 317
        Me.Label23.Text = "PCFOPE_New"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel0
        '
        Me.NicePanel0.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel0.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel0.ContainerImage = ContainerImage1
        Me.NicePanel0.ContextMenuButton = False
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel0.FooterImage = HeaderImage1
        Me.NicePanel0.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel0.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel0.HeaderImage = HeaderImage2
        Me.NicePanel0.HeaderText = ""
        Me.NicePanel0.IsExpanded = True
        Me.NicePanel0.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel0.Name = "NicePanel0"
        Me.NicePanel0.OriginalFooterVisible = True
        Me.NicePanel0.OriginalHeight = 0
        Me.NicePanel0.Resizable = False
        Me.NicePanel0.Size = New System.Drawing.Size(320, 200)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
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
        PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel0.Style = PanelStyle1
        Me.NicePanel0.TabIndex = 0
        '
        'UltraPage2
        '
        Me.UltraPage2.Location = New System.Drawing.Point(0, 0)
        Me.UltraPage2.Name = "UltraPage2"
        Me.UltraPage2.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraPage2.Size = New System.Drawing.Size(200, 100)
        Me.UltraPage2.TabIndex = 0
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(196, 77)
        '
        'PCFOPE_New
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(730, 544)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFOPE_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo Operador"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.sPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPassEnc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.sPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sAuth7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sAuth5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.sAuth27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAuth23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.UltraPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnSavePic As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnConnect As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sAuth27 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sAuth28 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sAuth4 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sAuth23 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents sSupplierInv As System.Windows.Forms.CheckBox
    Friend WithEvents sOperLim As System.Windows.Forms.CheckBox
    Friend WithEvents sAuthBob As System.Windows.Forms.CheckBox
    Friend WithEvents sAuthPag As System.Windows.Forms.CheckBox
    Friend WithEvents sWELNORIA1 As System.Windows.Forms.CheckBox
    Friend WithEvents sWELNORIA2 As System.Windows.Forms.CheckBox
    Friend WithEvents sWELNORIA7 As System.Windows.Forms.CheckBox
    Friend WithEvents sPCF0O4 As System.Windows.Forms.CheckBox
    Friend WithEvents sPCF0M6 As System.Windows.Forms.CheckBox
    Friend WithEvents sPCF0M4 As System.Windows.Forms.CheckBox
    Friend WithEvents sPCF0M2 As System.Windows.Forms.CheckBox
    Friend WithEvents sPCF0M1 As System.Windows.Forms.CheckBox
    Friend WithEvents sAuthCre As System.Windows.Forms.CheckBox
    Friend WithEvents sAuthRen As System.Windows.Forms.CheckBox
    Friend WithEvents sAuthOpe As System.Windows.Forms.CheckBox
    Friend WithEvents sAuthCob As System.Windows.Forms.CheckBox
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sAuthPro As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sAuthFor As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sAuth7 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sAuth15 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sAuth2 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sAuthCli As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sAuth20 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sAuth21 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sAuth1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sPC As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sMaster As System.Windows.Forms.CheckBox
    Friend WithEvents sOperId As System.Windows.Forms.Label
    Friend WithEvents sWELNORIA4 As System.Windows.Forms.CheckBox
    Friend WithEvents sExt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sDept As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sAuthEnc As System.Windows.Forms.CheckBox
    Friend WithEvents sPassEnc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOper As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents sInicio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NicePanel0 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraPage2 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Imaging1 As AxGdPicturePro4.AxImaging
    Friend WithEvents Viewer1 As AxGdPicturePro4.AxGdViewer
    Friend WithEvents sPhoto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sAuth5 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
End Class
