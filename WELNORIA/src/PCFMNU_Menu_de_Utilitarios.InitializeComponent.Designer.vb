Partial Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMNU_Menu_de_Utilitarios))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Utilitários = New PureComponents.Navigator.Group
        Me.Inventários = New PureComponents.Navigator.Group
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnPdfToExcel = New Infragistics.Win.Misc.UltraButton
        Me.btnSAFT4 = New Infragistics.Win.Misc.UltraButton
        Me.btnCalculo = New Infragistics.Win.Misc.UltraButton
        Me.btnIndex = New Infragistics.Win.Misc.UltraButton
        Me.btnSemaforos = New Infragistics.Win.Misc.UltraButton
        Me.miImportaExcel = New Infragistics.Win.Misc.UltraButton
        Me.btnAjusta = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel05 = New PureComponents.NicePanel.NicePanel
        Me.Label05 = New System.Windows.Forms.Label
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.sComm1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sComm2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.sComm3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDCarg = New AxPOWEREDITLib.AxPowerEdit
        Me.sTransp = New AxPOWEREDITLib.AxPowerEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.sCarg = New AxPOWEREDITLib.AxPowerEdit
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbBobInd = New System.Windows.Forms.RadioButton
        Me.rbBobInt = New System.Windows.Forms.RadioButton
        Me.rbBobOff = New System.Windows.Forms.RadioButton
        Me.sBobId = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.sShowKill = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.sForClose = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.sCliClose = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sEcovalor = New AxPOWEREDITLib.AxPowerEdit
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit
        Me.Label53 = New System.Windows.Forms.Label
        Me.sIvaCommon = New AxPOWEREDITLib.AxPowerEdit
        Me.sInicio = New AxPOWEREDITLib.AxPowerEdit
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.sNib = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.sAvisosCred = New System.Windows.Forms.CheckBox
        Me.sAvisosStocks = New System.Windows.Forms.CheckBox
        Me.sActividades = New System.Windows.Forms.CheckBox
        Me.btnSaveParameters = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.sFamLen = New AxPOWEREDITLib.AxPowerEdit
        Me.sProdLen = New AxPOWEREDITLib.AxPowerEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.sCustoOrc = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sVendaOrc = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sArm = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label55 = New System.Windows.Forms.Label
        Me.sDec = New AxPOWERCOMBOLib.AxPowerCombo
        Me.NicePanel01 = New PureComponents.NicePanel.NicePanel
        Me.Label01 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.sUserDefined = New System.Windows.Forms.RadioButton
        Me.sPreTipoE = New System.Windows.Forms.RadioButton
        Me.sInvPreTipoL = New System.Windows.Forms.RadioButton
        Me.sPScript = New System.Windows.Forms.RadioButton
        Me.sInvPreTipoP = New System.Windows.Forms.RadioButton
        Me.sInvBranco = New System.Windows.Forms.RadioButton
        Me.sRecibosAuto = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.sInvFormat = New AxPOWEREDITLib.AxPowerEdit
        Me.sFormFct = New AxPOWEREDITLib.AxPowerEdit
        Me.btnSelectFile = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.sStocksNaFactura = New System.Windows.Forms.RadioButton
        Me.sStocksNaGuia = New System.Windows.Forms.RadioButton
        Me.sBobFam = New AxPOWEREDITLib.AxPowerEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.sStruNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.sTempNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sCorteNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.sRoloNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnSaveContadores = New Infragistics.Win.Misc.UltraButton
        Me.sOrcObraNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label41 = New System.Windows.Forms.Label
        Me.sTransformNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label42 = New System.Windows.Forms.Label
        Me.sReciboProvNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.sDocContabNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.sPagamentoNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.sDocInternoNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.sLetraNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.sAutoMedNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.sObraNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.sProcessoNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.sOFNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.sOrdNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.sNCNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.sNDNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.sRecNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.sProformaNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.sTrpNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.sOrcNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.sEncNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.sVDNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.sGRNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.sInvNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.NicePanel02 = New PureComponents.NicePanel.NicePanel
        Me.Label02 = New System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnSaveUser = New Infragistics.Win.Misc.UltraButton
        Me.sReg2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.sCompany2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.sReg1 = New AxPOWEREDITLib.AxPowerEdit
        Me.scapMoe = New AxPOWEREDITLib.AxPowerEdit
        Me.sCapital = New AxPOWEREDITLib.AxPowerEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.sCountry = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sContrib = New AxPOWEREDITLib.AxPowerEdit
        Me.sSigla = New AxPOWEREDITLib.AxPowerEdit
        Me.sCompany1 = New AxPOWEREDITLib.AxPowerEdit
        Me.lVAT = New System.Windows.Forms.Label
        Me.lCont = New System.Windows.Forms.Label
        Me.lName = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.lEnd = New System.Windows.Forms.Label
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.sTelex = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr3 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhones = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel03 = New PureComponents.NicePanel.NicePanel
        Me.Label03 = New System.Windows.Forms.Label
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.MainMenuOPE = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFL80_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea2 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea3 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea4 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1_Fill_Panel = New System.Windows.Forms.Panel
        Me.UltraToolbarsDockArea9 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.UltraToolbarsDockArea10 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea11 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea8 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea5 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea6 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.UltraToolbarsDockArea7 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabPageControl6.SuspendLayout()
        Me.NicePanel05.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.sComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sComm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sComm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDCarg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCarg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sBobId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.sForClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEcovalor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaCommon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.sNib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.sFamLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProdLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCustoOrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendaOrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel01.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sInvFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFormFct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sBobFam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.sStruNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTempNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCorteNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRoloNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcObraNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTransformNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sReciboProvNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocContabNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPagamentoNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocInternoNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLetraNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAutoMedNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObraNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProcessoNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOFNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrdNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNCNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNDNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProformaNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTrpNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVDNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGRNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel02.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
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
        Me.NicePanel03.SuspendLayout()
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenuOPE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel1_Fill_Panel.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTab1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Utilitários, Me.Inventários})
        Me.eBar.Location = New System.Drawing.Point(0, 90)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(162, 767)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(21, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(162, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Medium
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 189
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Operadores"
        '
        'Group2
        '
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Text = "Actividades"
        '
        'Utilitários
        '
        Me.Utilitários.Navigator = Me.eBar
        Me.Utilitários.Text = "Utilitários"
        '
        'Inventários
        '
        Me.Inventários.Navigator = Me.eBar
        Me.Inventários.Text = "Inventários"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.btnPdfToExcel)
        Me.UltraTabPageControl6.Controls.Add(Me.btnSAFT4)
        Me.UltraTabPageControl6.Controls.Add(Me.btnCalculo)
        Me.UltraTabPageControl6.Controls.Add(Me.btnIndex)
        Me.UltraTabPageControl6.Controls.Add(Me.btnSemaforos)
        Me.UltraTabPageControl6.Controls.Add(Me.miImportaExcel)
        Me.UltraTabPageControl6.Controls.Add(Me.btnAjusta)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel05)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(2, 37)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1758, 728)
        '
        'btnPdfToExcel
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextHAlignAsString = "Left"
        Me.btnPdfToExcel.Appearance = Appearance1
        Me.btnPdfToExcel.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnPdfToExcel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnPdfToExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPdfToExcel.ImageSize = New System.Drawing.Size(72, 72)
        Me.btnPdfToExcel.Location = New System.Drawing.Point(267, 568)
        Me.btnPdfToExcel.Name = "btnPdfToExcel"
        Me.btnPdfToExcel.ShowFocusRect = False
        Me.btnPdfToExcel.ShowOutline = False
        Me.btnPdfToExcel.Size = New System.Drawing.Size(419, 89)
        Me.btnPdfToExcel.TabIndex = 7
        Me.btnPdfToExcel.Text = "Converte PDF para Excel"
        Me.btnPdfToExcel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSAFT4
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Appearance2.TextHAlignAsString = "Left"
        Me.btnSAFT4.Appearance = Appearance2
        Me.btnSAFT4.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnSAFT4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnSAFT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSAFT4.ImageSize = New System.Drawing.Size(72, 72)
        Me.btnSAFT4.Location = New System.Drawing.Point(267, 18)
        Me.btnSAFT4.Name = "btnSAFT4"
        Me.btnSAFT4.ShowFocusRect = False
        Me.btnSAFT4.ShowOutline = False
        Me.btnSAFT4.Size = New System.Drawing.Size(419, 89)
        Me.btnSAFT4.TabIndex = 1
        Me.btnSAFT4.Text = "SAFT-PT (ver 1_04.01)"
        Me.btnSAFT4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCalculo
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextHAlignAsString = "Left"
        Me.btnCalculo.Appearance = Appearance3
        Me.btnCalculo.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnCalculo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnCalculo.Enabled = False
        Me.btnCalculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculo.ImageSize = New System.Drawing.Size(72, 72)
        Me.btnCalculo.Location = New System.Drawing.Point(267, 473)
        Me.btnCalculo.Name = "btnCalculo"
        Me.btnCalculo.ShowFocusRect = False
        Me.btnCalculo.ShowOutline = False
        Me.btnCalculo.Size = New System.Drawing.Size(419, 89)
        Me.btnCalculo.TabIndex = 6
        Me.btnCalculo.Text = "Cálculo de Valores"
        Me.btnCalculo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnIndex
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.TextHAlignAsString = "Left"
        Me.btnIndex.Appearance = Appearance4
        Me.btnIndex.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnIndex.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndex.ImageSize = New System.Drawing.Size(72, 72)
        Me.btnIndex.Location = New System.Drawing.Point(267, 378)
        Me.btnIndex.Name = "btnIndex"
        Me.btnIndex.ShowFocusRect = False
        Me.btnIndex.ShowOutline = False
        Me.btnIndex.Size = New System.Drawing.Size(419, 89)
        Me.btnIndex.TabIndex = 5
        Me.btnIndex.Text = "Indexação da Base de Dados"
        Me.btnIndex.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSemaforos
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.TextHAlignAsString = "Left"
        Me.btnSemaforos.Appearance = Appearance5
        Me.btnSemaforos.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnSemaforos.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnSemaforos.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemaforos.ImageSize = New System.Drawing.Size(72, 72)
        Me.btnSemaforos.Location = New System.Drawing.Point(267, 283)
        Me.btnSemaforos.Name = "btnSemaforos"
        Me.btnSemaforos.ShowFocusRect = False
        Me.btnSemaforos.ShowOutline = False
        Me.btnSemaforos.Size = New System.Drawing.Size(419, 89)
        Me.btnSemaforos.TabIndex = 4
        Me.btnSemaforos.Text = "Limpeza de Semáforos"
        Me.btnSemaforos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'miImportaExcel
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Appearance6.TextHAlignAsString = "Left"
        Me.miImportaExcel.Appearance = Appearance6
        Me.miImportaExcel.BackColorInternal = System.Drawing.Color.Transparent
        Me.miImportaExcel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.miImportaExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.miImportaExcel.ImageSize = New System.Drawing.Size(72, 72)
        Me.miImportaExcel.Location = New System.Drawing.Point(267, 193)
        Me.miImportaExcel.Name = "miImportaExcel"
        Me.miImportaExcel.ShowFocusRect = False
        Me.miImportaExcel.ShowOutline = False
        Me.miImportaExcel.Size = New System.Drawing.Size(419, 89)
        Me.miImportaExcel.TabIndex = 3
        Me.miImportaExcel.Text = "Importa Tabelas de Fornecedores"
        Me.miImportaExcel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnAjusta
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Appearance7.TextHAlignAsString = "Left"
        Me.btnAjusta.Appearance = Appearance7
        Me.btnAjusta.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnAjusta.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnAjusta.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAjusta.ImageSize = New System.Drawing.Size(72, 72)
        Me.btnAjusta.Location = New System.Drawing.Point(267, 103)
        Me.btnAjusta.Name = "btnAjusta"
        Me.btnAjusta.ShowFocusRect = False
        Me.btnAjusta.ShowOutline = False
        Me.btnAjusta.Size = New System.Drawing.Size(419, 89)
        Me.btnAjusta.TabIndex = 2
        Me.btnAjusta.Text = "Ajustamento de Preços"
        Me.btnAjusta.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NicePanel05
        '
        Me.NicePanel05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel05.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel05.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.System
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel05.ContainerImage = ContainerImage1
        Me.NicePanel05.ContextMenuButton = False
        Me.NicePanel05.Controls.Add(Me.Label05)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.System
        HeaderImage1.Image = Nothing
        Me.NicePanel05.FooterImage = HeaderImage1
        Me.NicePanel05.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel05.FooterVisible = False
        Me.NicePanel05.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Star1
        HeaderImage2.Image = Nothing
        Me.NicePanel05.HeaderImage = HeaderImage2
        Me.NicePanel05.HeaderText = "Utilitários"
        Me.NicePanel05.IsExpanded = True
        Me.NicePanel05.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel05.Name = "NicePanel05"
        Me.NicePanel05.OriginalFooterVisible = False
        Me.NicePanel05.OriginalHeight = 0
        Me.NicePanel05.Resizable = False
        Me.NicePanel05.Size = New System.Drawing.Size(220, 692)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(221, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FineLine
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(152, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel05.Style = PanelStyle1
        Me.NicePanel05.TabIndex = 2
        '
        'Label05
        '
        Me.Label05.Location = New System.Drawing.Point(7, 48)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(206, 504)
        Me.Label05.TabIndex = 0
        Me.Label05.Text = "Label05"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.C1Sizer1)
        Me.UltraTabPageControl1.Controls.Add(Me.sBobFam)
        Me.UltraTabPageControl1.Controls.Add(Me.Label47)
        Me.UltraTabPageControl1.Enabled = False
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1803, 729)
        '
        'C1Sizer1
        '
        Me.C1Sizer1.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.SizerOnly
        Me.C1Sizer1.Controls.Add(Me.GroupBox9)
        Me.C1Sizer1.Controls.Add(Me.GroupBox1)
        Me.C1Sizer1.Controls.Add(Me.GroupBox8)
        Me.C1Sizer1.Controls.Add(Me.GroupBox7)
        Me.C1Sizer1.Controls.Add(Me.btnSaveParameters)
        Me.C1Sizer1.Controls.Add(Me.GroupBox6)
        Me.C1Sizer1.Controls.Add(Me.NicePanel01)
        Me.C1Sizer1.Controls.Add(Me.GroupBox2)
        Me.C1Sizer1.Controls.Add(Me.GroupBox3)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.9026063100137:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.5562950637826:False:F" & _
            "alse;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1803, 729)
        Me.C1Sizer1.TabIndex = 159
        Me.C1Sizer1.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.sComm1)
        Me.GroupBox9.Controls.Add(Me.sComm2)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.sComm3)
        Me.GroupBox9.Controls.Add(Me.sDCarg)
        Me.GroupBox9.Controls.Add(Me.sTransp)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.sCarg)
        Me.GroupBox9.Location = New System.Drawing.Point(645, 404)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(424, 180)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Textos para Facturação"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(56, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(288, 16)
        Me.Label11.TabIndex = 163
        Me.Label11.Text = "Comentários automáticos para a Facturação"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sComm1
        '
        Me.sComm1.Location = New System.Drawing.Point(56, 32)
        Me.sComm1.Name = "sComm1"
        Me.sComm1.OcxState = CType(resources.GetObject("sComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sComm1.Size = New System.Drawing.Size(288, 21)
        Me.sComm1.TabIndex = 160
        '
        'sComm2
        '
        Me.sComm2.Location = New System.Drawing.Point(56, 56)
        Me.sComm2.Name = "sComm2"
        Me.sComm2.OcxState = CType(resources.GetObject("sComm2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sComm2.Size = New System.Drawing.Size(288, 21)
        Me.sComm2.TabIndex = 161
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(136, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(208, 16)
        Me.Label13.TabIndex = 169
        Me.Label13.Text = "Local de Carga/Local de Descarga"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sComm3
        '
        Me.sComm3.Location = New System.Drawing.Point(56, 80)
        Me.sComm3.Name = "sComm3"
        Me.sComm3.OcxState = CType(resources.GetObject("sComm3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sComm3.Size = New System.Drawing.Size(288, 21)
        Me.sComm3.TabIndex = 162
        '
        'sDCarg
        '
        Me.sDCarg.Location = New System.Drawing.Point(136, 152)
        Me.sDCarg.Name = "sDCarg"
        Me.sDCarg.OcxState = CType(resources.GetObject("sDCarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDCarg.Size = New System.Drawing.Size(208, 21)
        Me.sDCarg.TabIndex = 167
        '
        'sTransp
        '
        Me.sTransp.Location = New System.Drawing.Point(56, 128)
        Me.sTransp.Name = "sTransp"
        Me.sTransp.OcxState = CType(resources.GetObject("sTransp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTransp.Size = New System.Drawing.Size(72, 21)
        Me.sTransp.TabIndex = 165
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(56, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 168
        Me.Label12.Text = "Transporte"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCarg
        '
        Me.sCarg.Location = New System.Drawing.Point(136, 128)
        Me.sCarg.Name = "sCarg"
        Me.sCarg.OcxState = CType(resources.GetObject("sCarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCarg.Size = New System.Drawing.Size(208, 21)
        Me.sCarg.TabIndex = 166
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbBobInd)
        Me.GroupBox1.Controls.Add(Me.rbBobInt)
        Me.GroupBox1.Controls.Add(Me.rbBobOff)
        Me.GroupBox1.Controls.Add(Me.sBobId)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.sShowKill)
        Me.GroupBox1.Location = New System.Drawing.Point(253, 403)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 103)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Processamento de Bobines"
        '
        'rbBobInd
        '
        Me.rbBobInd.BackColor = System.Drawing.Color.Transparent
        Me.rbBobInd.Location = New System.Drawing.Point(240, 24)
        Me.rbBobInd.Name = "rbBobInd"
        Me.rbBobInd.Size = New System.Drawing.Size(112, 20)
        Me.rbBobInd.TabIndex = 92
        Me.rbBobInd.Text = "Independente"
        Me.rbBobInd.UseVisualStyleBackColor = False
        '
        'rbBobInt
        '
        Me.rbBobInt.BackColor = System.Drawing.Color.Transparent
        Me.rbBobInt.Location = New System.Drawing.Point(144, 24)
        Me.rbBobInt.Name = "rbBobInt"
        Me.rbBobInt.Size = New System.Drawing.Size(96, 20)
        Me.rbBobInt.TabIndex = 91
        Me.rbBobInt.Text = "Integrado"
        Me.rbBobInt.UseVisualStyleBackColor = False
        '
        'rbBobOff
        '
        Me.rbBobOff.BackColor = System.Drawing.Color.Transparent
        Me.rbBobOff.Location = New System.Drawing.Point(40, 24)
        Me.rbBobOff.Name = "rbBobOff"
        Me.rbBobOff.Size = New System.Drawing.Size(96, 20)
        Me.rbBobOff.TabIndex = 90
        Me.rbBobOff.Text = "Desligado"
        Me.rbBobOff.UseVisualStyleBackColor = False
        '
        'sBobId
        '
        Me.sBobId.Location = New System.Drawing.Point(232, 48)
        Me.sBobId.Name = "sBobId"
        Me.sBobId.OcxState = CType(resources.GetObject("sBobId.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBobId.Size = New System.Drawing.Size(48, 21)
        Me.sBobId.TabIndex = 88
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(80, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 21)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Identificação de Bobines"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sShowKill
        '
        Me.sShowKill.BackColor = System.Drawing.Color.Transparent
        Me.sShowKill.Location = New System.Drawing.Point(104, 72)
        Me.sShowKill.Name = "sShowKill"
        Me.sShowKill.Size = New System.Drawing.Size(176, 24)
        Me.sShowKill.TabIndex = 77
        Me.sShowKill.Text = "Mostra Bobines «mortas»"
        Me.sShowKill.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.sForClose)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.sCliClose)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.sEcovalor)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.sCambio)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.sIvaCommon)
        Me.GroupBox8.Controls.Add(Me.sInicio)
        Me.GroupBox8.Location = New System.Drawing.Point(646, 231)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(424, 168)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Diversos"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(56, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(192, 21)
        Me.Label9.TabIndex = 174
        Me.Label9.Text = "Fech de Fornecedores"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sForClose
        '
        Me.sForClose.Location = New System.Drawing.Point(256, 136)
        Me.sForClose.Name = "sForClose"
        Me.sForClose.OcxState = CType(resources.GetObject("sForClose.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sForClose.Size = New System.Drawing.Size(87, 22)
        Me.sForClose.TabIndex = 175
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(56, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 21)
        Me.Label7.TabIndex = 172
        Me.Label7.Text = "Fecho de Clientes"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCliClose
        '
        Me.sCliClose.Location = New System.Drawing.Point(256, 112)
        Me.sCliClose.Name = "sCliClose"
        Me.sCliClose.OcxState = CType(resources.GetObject("sCliClose.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliClose.Size = New System.Drawing.Size(87, 22)
        Me.sCliClose.TabIndex = 173
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(56, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 21)
        Me.Label2.TabIndex = 170
        Me.Label2.Text = "Código de Produto do Ecovalor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEcovalor
        '
        Me.sEcovalor.Location = New System.Drawing.Point(256, 64)
        Me.sEcovalor.Name = "sEcovalor"
        Me.sEcovalor.OcxState = CType(resources.GetObject("sEcovalor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEcovalor.Size = New System.Drawing.Size(88, 21)
        Me.sEcovalor.TabIndex = 171
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(56, 40)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(192, 21)
        Me.Label54.TabIndex = 91
        Me.Label54.Text = "Data do último Fecho do Ano"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(56, 89)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(208, 21)
        Me.Label46.TabIndex = 74
        Me.Label46.Text = "Câmbio KZ <-> USD"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(280, 88)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(63, 21)
        Me.sCambio.TabIndex = 87
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(56, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(208, 21)
        Me.Label53.TabIndex = 88
        Me.Label53.Text = "Valor mais comum do IVA"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sIvaCommon
        '
        Me.sIvaCommon.Location = New System.Drawing.Point(312, 16)
        Me.sIvaCommon.Name = "sIvaCommon"
        Me.sIvaCommon.OcxState = CType(resources.GetObject("sIvaCommon.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sIvaCommon.Size = New System.Drawing.Size(32, 21)
        Me.sIvaCommon.TabIndex = 89
        '
        'sInicio
        '
        Me.sInicio.Location = New System.Drawing.Point(256, 40)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.OcxState = CType(resources.GetObject("sInicio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInicio.Size = New System.Drawing.Size(87, 22)
        Me.sInicio.TabIndex = 95
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.sNib)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.sAvisosCred)
        Me.GroupBox7.Controls.Add(Me.sAvisosStocks)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
