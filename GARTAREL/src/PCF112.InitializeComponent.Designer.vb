Partial Class PCF112
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF112))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Produto", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 2)
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor", 3)
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linha", 4)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1Select As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance3c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38c As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ChartArea3 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend3 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series3 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.cbContasReceber = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sMotivoAnula = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblStatus = New Infragistics.Win.Misc.UltraLabel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.sGroup = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.sCompany = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDownX = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblPaymt = New System.Windows.Forms.Label()
        Me.lblRef = New System.Windows.Forms.Label()
        Me.lblCond = New System.Windows.Forms.Label()
        Me.lblVend = New System.Windows.Forms.Label()
        Me.sDown = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.sStocks = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMethod = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sClass = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblEncDt = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnLocais = New Infragistics.Win.Misc.UltraButton()
        Me.sLocal = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblCliAddr = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sEntregaAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnSede = New Infragistics.Win.Misc.UltraButton()
        Me.sEntregaCountry = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEntregaLocal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEntregaPostal = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.sEntregaPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEntregaCity = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sEntregaAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sPedidoPor = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.sDataPedido = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMotivo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.sDataResolvido = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRegion = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCambio = New System.Windows.Forms.Label()
        Me.lblMoeda = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sDCargHr = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCargHr = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sDcargDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.sLocCarg = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sTransp = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sLocDecarg = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCargDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.sProforma = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sMoeda = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.sRecNum = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.sTotIva = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.sTotSem = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTotCom = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.sRecvd = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.sPrevDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.sAtrazo = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.sTotCus = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.sLucro = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.sFalta = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.sRecvdDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.sControlo = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sObs3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnItems = New Infragistics.Win.Misc.UltraButton()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnSaveCli = New Infragistics.Win.Misc.UltraButton()
        Me.sPlafInt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.btnCliObs = New Infragistics.Win.Misc.UltraButton()
        Me.sPlafond = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblContrib = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCliPostal = New System.Windows.Forms.Label()
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCliCity = New System.Windows.Forms.Label()
        Me.lblCliCountry = New System.Windows.Forms.Label()
        Me.sMovel = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.Margem = New Infragistics.Win.Misc.UltraLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TotComIva = New Infragistics.Win.Misc.UltraLabel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Lucro = New Infragistics.Win.Misc.UltraLabel()
        Me.TotLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.Iva = New Infragistics.Win.Misc.UltraLabel()
        Me.Custo = New Infragistics.Win.Misc.UltraLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.Chart1 = New Dundas.Charting.WinControl.Chart()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.sMotivoAnula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDownX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sEntregaAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sPedidoPor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDataPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMotivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDataResolvido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sDCargHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCargHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDcargDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocCarg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocDecarg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCargDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProforma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.sRecNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotSem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotCom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecvd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAtrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotCus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLucro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFalta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecvdDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.sControlo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMovel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel5.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.cbContasReceber)
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Controls.Add(Me.sMotivoAnula)
        Me.UltraTabPageControl1.Controls.Add(Me.lblStatus)
        Me.UltraTabPageControl1.Controls.Add(Me.Label56)
        Me.UltraTabPageControl1.Controls.Add(Me.Label18)
        Me.UltraTabPageControl1.Controls.Add(Me.sGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.Label49)
        Me.UltraTabPageControl1.Controls.Add(Me.sCompany)
        Me.UltraTabPageControl1.Controls.Add(Me.Label48)
        Me.UltraTabPageControl1.Controls.Add(Me.Label43)
        Me.UltraTabPageControl1.Controls.Add(Me.sNumber)
        Me.UltraTabPageControl1.Controls.Add(Me.sPrazo)
        Me.UltraTabPageControl1.Controls.Add(Me.sDate)
        Me.UltraTabPageControl1.Controls.Add(Me.sDownX)
        Me.UltraTabPageControl1.Controls.Add(Me.sRef)
        Me.UltraTabPageControl1.Controls.Add(Me.Label22)
        Me.UltraTabPageControl1.Controls.Add(Me.Label23)
        Me.UltraTabPageControl1.Controls.Add(Me.lblPaymt)
        Me.UltraTabPageControl1.Controls.Add(Me.lblRef)
        Me.UltraTabPageControl1.Controls.Add(Me.lblCond)
        Me.UltraTabPageControl1.Controls.Add(Me.lblVend)
        Me.UltraTabPageControl1.Controls.Add(Me.sDown)
        Me.UltraTabPageControl1.Controls.Add(Me.Label20)
        Me.UltraTabPageControl1.Controls.Add(Me.sStocks)
        Me.UltraTabPageControl1.Controls.Add(Me.sVend)
        Me.UltraTabPageControl1.Controls.Add(Me.sContact)
        Me.UltraTabPageControl1.Controls.Add(Me.sMethod)
        Me.UltraTabPageControl1.Controls.Add(Me.Label11)
        Me.UltraTabPageControl1.Controls.Add(Me.sClass)
        Me.UltraTabPageControl1.Controls.Add(Me.lblEncDt)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(580, 355)
        '
        'cbContasReceber
        '
        Me.cbContasReceber.AutoSize = True
        Me.cbContasReceber.Location = New System.Drawing.Point(381, 329)
        Me.cbContasReceber.Name = "cbContasReceber"
        Me.cbContasReceber.Size = New System.Drawing.Size(184, 17)
        Me.cbContasReceber.TabIndex = 30
        Me.cbContasReceber.Text = "Não lançar em Contas a Receber"
        Me.cbContasReceber.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 22)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Motivo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMotivoAnula
        '
        Me.sMotivoAnula.Location = New System.Drawing.Point(157, 289)
        Me.sMotivoAnula.Name = "sMotivoAnula"
        Me.sMotivoAnula.OcxState = CType(resources.GetObject("sMotivoAnula.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMotivoAnula.Size = New System.Drawing.Size(298, 22)
        Me.sMotivoAnula.TabIndex = 13
        '
        'lblStatus
        '
        Appearance1.BackColor = System.Drawing.Color.Goldenrod
        Appearance1.BackColor2 = System.Drawing.Color.PapayaWhip
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblStatus.Appearance = Appearance1
        Me.lblStatus.BackColorInternal = System.Drawing.Color.Silver
        Me.lblStatus.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lblStatus.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblStatus.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblStatus.Location = New System.Drawing.Point(434, 6)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(141, 28)
        Me.lblStatus.TabIndex = 29
        Me.lblStatus.Text = "Aberto"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(473, 269)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 40)
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "USD"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(4, 334)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 16)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "PCF112"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sGroup
        '
        Me.sGroup.Location = New System.Drawing.Point(157, 238)
        Me.sGroup.Name = "sGroup"
        Me.sGroup.OcxState = CType(resources.GetObject("sGroup.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGroup.Size = New System.Drawing.Size(40, 22)
        Me.sGroup.TabIndex = 10
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(32, 237)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 22)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "Grupo"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCompany
        '
        Me.sCompany.Location = New System.Drawing.Point(157, 46)
        Me.sCompany.Name = "sCompany"
        Me.sCompany.OcxState = CType(resources.GetObject("sCompany.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompany.Size = New System.Drawing.Size(304, 22)
        Me.sCompany.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(32, 45)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 22)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Empresa"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(32, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 22)
        Me.Label43.TabIndex = 15
        Me.Label43.Text = "Número"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(157, 22)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(80, 22)
        Me.sNumber.TabIndex = 0
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(157, 142)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(64, 22)
        Me.sPrazo.TabIndex = 5
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(157, 94)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 3
        '
        'sDownX
        '
        Me.sDownX.Location = New System.Drawing.Point(221, 262)
        Me.sDownX.Name = "sDownX"
        Me.sDownX.OcxState = CType(resources.GetObject("sDownX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDownX.Size = New System.Drawing.Size(235, 22)
        Me.sDownX.TabIndex = 12
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(157, 118)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(298, 22)
        Me.sRef.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(237, 142)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 22)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "dias"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 213)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 22)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Classe"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPaymt
        '
        Me.lblPaymt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymt.Location = New System.Drawing.Point(32, 141)
        Me.lblPaymt.Name = "lblPaymt"
        Me.lblPaymt.Size = New System.Drawing.Size(120, 22)
        Me.lblPaymt.TabIndex = 20
        Me.lblPaymt.Text = "Prazo de Pagº"
        Me.lblPaymt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRef
        '
        Me.lblRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRef.Location = New System.Drawing.Point(32, 117)
        Me.lblRef.Name = "lblRef"
        Me.lblRef.Size = New System.Drawing.Size(120, 22)
        Me.lblRef.TabIndex = 19
        Me.lblRef.Text = "Referência"
        Me.lblRef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCond
        '
        Me.lblCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCond.Location = New System.Drawing.Point(32, 165)
        Me.lblCond.Name = "lblCond"
        Me.lblCond.Size = New System.Drawing.Size(120, 22)
        Me.lblCond.TabIndex = 21
        Me.lblCond.Text = "Método de Pagº"
        Me.lblCond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(32, 189)
        Me.lblVend.Name = "lblVend"
        Me.lblVend.Size = New System.Drawing.Size(120, 22)
        Me.lblVend.TabIndex = 22
        Me.lblVend.Text = "Vendedor"
        Me.lblVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDown
        '
        Me.sDown.Location = New System.Drawing.Point(157, 262)
        Me.sDown.Name = "sDown"
        Me.sDown.OcxState = CType(resources.GetObject("sDown.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDown.Size = New System.Drawing.Size(56, 22)
        Me.sDown.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(32, 261)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 22)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Desconto Global"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStocks
        '
        Me.sStocks.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sStocks.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem1.DataValue = "S"
        ValueListItem1.DisplayText = "Actualiza Stocks"
        ValueListItem2.DataValue = "N"
        ValueListItem2.DisplayText = "Não Actualiza Stocks"
        Me.sStocks.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sStocks.ItemSpacingHorizontal = 30
        Me.sStocks.ItemSpacingVertical = 6
        Me.sStocks.Location = New System.Drawing.Point(313, 166)
        Me.sStocks.Name = "sStocks"
        Me.sStocks.Size = New System.Drawing.Size(152, 48)
        Me.sStocks.TabIndex = 14
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(157, 190)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 8
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(157, 70)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(304, 22)
        Me.sContact.TabIndex = 2
        '
        'sMethod
        '
        Me.sMethod.CausesValidation = False
        Me.sMethod.DataSource = Nothing
        Me.sMethod.Location = New System.Drawing.Point(157, 166)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.OcxState = CType(resources.GetObject("sMethod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMethod.Size = New System.Drawing.Size(88, 21)
        Me.sMethod.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(32, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 22)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Contacto"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sClass
        '
        Me.sClass.CausesValidation = False
        Me.sClass.DataSource = Nothing
        Me.sClass.Location = New System.Drawing.Point(157, 214)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(88, 21)
        Me.sClass.TabIndex = 9
        '
        'lblEncDt
        '
        Me.lblEncDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncDt.Location = New System.Drawing.Point(32, 93)
        Me.lblEncDt.Name = "lblEncDt"
        Me.lblEncDt.Size = New System.Drawing.Size(120, 22)
        Me.lblEncDt.TabIndex = 18
        Me.lblEncDt.Text = "Data"
        Me.lblEncDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnLocais)
        Me.UltraTabPageControl2.Controls.Add(Me.sLocal)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCliAddr)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(580, 355)
        '
        'btnLocais
        '
        Appearance4.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnLocais.Appearance = Appearance4
        Me.btnLocais.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnLocais.Location = New System.Drawing.Point(512, 16)
        Me.btnLocais.Name = "btnLocais"
        Me.btnLocais.Size = New System.Drawing.Size(40, 40)
        Me.btnLocais.TabIndex = 1
        '
        'sLocal
        '
        Me.sLocal.CausesValidation = False
        Me.sLocal.DataSource = Nothing
        Me.sLocal.Location = New System.Drawing.Point(140, 21)
        Me.sLocal.Name = "sLocal"
        Me.sLocal.OcxState = CType(resources.GetObject("sLocal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal.Size = New System.Drawing.Size(73, 21)
        Me.sLocal.TabIndex = 0
        '
        'lblCliAddr
        '
        Me.lblCliAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliAddr.Location = New System.Drawing.Point(20, 19)
        Me.lblCliAddr.Name = "lblCliAddr"
        Me.lblCliAddr.Size = New System.Drawing.Size(116, 24)
        Me.lblCliAddr.TabIndex = 3
        Me.lblCliAddr.Text = "Local de Entrega"
        Me.lblCliAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sEntregaAddr1)
        Me.GroupBox3.Controls.Add(Me.btnSede)
        Me.GroupBox3.Controls.Add(Me.sEntregaCountry)
        Me.GroupBox3.Controls.Add(Me.sEntregaLocal)
        Me.GroupBox3.Controls.Add(Me.sEntregaPostal)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.sEntregaPtlNm)
        Me.GroupBox3.Controls.Add(Me.sEntregaCity)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.sEntregaAddr2)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(80, 128)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(408, 184)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Local de Entrega"
        '
        'sEntregaAddr1
        '
        Me.sEntregaAddr1.Location = New System.Drawing.Point(96, 48)
        Me.sEntregaAddr1.Name = "sEntregaAddr1"
        Me.sEntregaAddr1.OcxState = CType(resources.GetObject("sEntregaAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaAddr1.Size = New System.Drawing.Size(272, 22)
        Me.sEntregaAddr1.TabIndex = 1
        '
        'btnSede
        '
        Me.btnSede.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnSede.Location = New System.Drawing.Point(320, 16)
        Me.btnSede.Name = "btnSede"
        Me.btnSede.Size = New System.Drawing.Size(48, 24)
        Me.btnSede.TabIndex = 7
        Me.btnSede.Text = "Sede"
        '
        'sEntregaCountry
        '
        Me.sEntregaCountry.Location = New System.Drawing.Point(96, 144)
        Me.sEntregaCountry.Name = "sEntregaCountry"
        Me.sEntregaCountry.OcxState = CType(resources.GetObject("sEntregaCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaCountry.Size = New System.Drawing.Size(272, 22)
        Me.sEntregaCountry.TabIndex = 6
        '
        'sEntregaLocal
        '
        Me.sEntregaLocal.Location = New System.Drawing.Point(96, 21)
        Me.sEntregaLocal.Name = "sEntregaLocal"
        Me.sEntregaLocal.OcxState = CType(resources.GetObject("sEntregaLocal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaLocal.Size = New System.Drawing.Size(32, 22)
        Me.sEntregaLocal.TabIndex = 0
        '
        'sEntregaPostal
        '
        Me.sEntregaPostal.Location = New System.Drawing.Point(96, 120)
        Me.sEntregaPostal.Name = "sEntregaPostal"
        Me.sEntregaPostal.OcxState = CType(resources.GetObject("sEntregaPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaPostal.Size = New System.Drawing.Size(72, 22)
        Me.sEntregaPostal.TabIndex = 4
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(16, 19)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(72, 24)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "Local"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEntregaPtlNm
        '
        Me.sEntregaPtlNm.Location = New System.Drawing.Point(176, 120)
        Me.sEntregaPtlNm.Name = "sEntregaPtlNm"
        Me.sEntregaPtlNm.OcxState = CType(resources.GetObject("sEntregaPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaPtlNm.Size = New System.Drawing.Size(192, 22)
        Me.sEntregaPtlNm.TabIndex = 5
        '
        'sEntregaCity
        '
        Me.sEntregaCity.Location = New System.Drawing.Point(96, 96)
        Me.sEntregaCity.Name = "sEntregaCity"
        Me.sEntregaCity.OcxState = CType(resources.GetObject("sEntregaCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaCity.Size = New System.Drawing.Size(272, 22)
        Me.sEntregaCity.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 24)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Cód Postal"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEntregaAddr2
        '
        Me.sEntregaAddr2.Location = New System.Drawing.Point(96, 72)
        Me.sEntregaAddr2.Name = "sEntregaAddr2"
        Me.sEntregaAddr2.OcxState = CType(resources.GetObject("sEntregaAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaAddr2.Size = New System.Drawing.Size(272, 22)
        Me.sEntregaAddr2.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 24)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "País"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 24)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Localidade"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Endereço"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl3.Controls.Add(Me.sRegion)
        Me.UltraTabPageControl3.Controls.Add(Me.Label41)
        Me.UltraTabPageControl3.Controls.Add(Me.sCambio)
        Me.UltraTabPageControl3.Controls.Add(Me.lblCambio)
        Me.UltraTabPageControl3.Controls.Add(Me.lblMoeda)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Controls.Add(Me.sProforma)
        Me.UltraTabPageControl3.Controls.Add(Me.Label13)
        Me.UltraTabPageControl3.Controls.Add(Me.sDept)
        Me.UltraTabPageControl3.Controls.Add(Me.Label14)
        Me.UltraTabPageControl3.Controls.Add(Me.sMoeda)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(580, 355)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sPedidoPor)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.sDataPedido)
        Me.GroupBox2.Controls.Add(Me.sMotivo)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.sDataResolvido)
        Me.GroupBox2.Location = New System.Drawing.Point(272, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 120)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Controlo de Nota de Crédito"
        '
        'sPedidoPor
        '
        Me.sPedidoPor.CausesValidation = False
        Me.sPedidoPor.DataSource = Nothing
        Me.sPedidoPor.Location = New System.Drawing.Point(120, 16)
        Me.sPedidoPor.Name = "sPedidoPor"
        Me.sPedidoPor.OcxState = CType(resources.GetObject("sPedidoPor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPedidoPor.Size = New System.Drawing.Size(88, 21)
        Me.sPedidoPor.TabIndex = 0
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(16, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 22)
        Me.Label50.TabIndex = 5
        Me.Label50.Text = "Data do Pedido"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDataPedido
        '
        Me.sDataPedido.Location = New System.Drawing.Point(120, 40)
        Me.sDataPedido.Name = "sDataPedido"
        Me.sDataPedido.OcxState = CType(resources.GetObject("sDataPedido.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDataPedido.Size = New System.Drawing.Size(88, 22)
        Me.sDataPedido.TabIndex = 1
        '
        'sMotivo
        '
        Me.sMotivo.CausesValidation = False
        Me.sMotivo.DataSource = Nothing
        Me.sMotivo.Location = New System.Drawing.Point(120, 64)
        Me.sMotivo.Name = "sMotivo"
        Me.sMotivo.OcxState = CType(resources.GetObject("sMotivo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMotivo.Size = New System.Drawing.Size(152, 21)
        Me.sMotivo.TabIndex = 2
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(16, 64)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 22)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "Motivo"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(16, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(96, 22)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Pedido por"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(16, 88)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 22)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Resolvido em"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDataResolvido
        '
        Me.sDataResolvido.Location = New System.Drawing.Point(120, 88)
        Me.sDataResolvido.Name = "sDataResolvido"
        Me.sDataResolvido.OcxState = CType(resources.GetObject("sDataResolvido.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDataResolvido.Size = New System.Drawing.Size(88, 22)
        Me.sDataResolvido.TabIndex = 3
        '
        'sRegion
        '
        Me.sRegion.Location = New System.Drawing.Point(152, 112)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(48, 22)
        Me.sRegion.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(48, 112)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 22)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = "Região"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(152, 40)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 1
        '
        'lblCambio
        '
        Me.lblCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCambio.Location = New System.Drawing.Point(48, 40)
        Me.lblCambio.Name = "lblCambio"
        Me.lblCambio.Size = New System.Drawing.Size(96, 22)
        Me.lblCambio.TabIndex = 8
        Me.lblCambio.Text = "Cambio"
        Me.lblCambio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.Location = New System.Drawing.Point(48, 16)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(96, 22)
        Me.lblMoeda.TabIndex = 7
        Me.lblMoeda.Text = "Moeda"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sDCargHr)
        Me.GroupBox1.Controls.Add(Me.sCargHr)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.sDcargDt)
        Me.GroupBox1.Controls.Add(Me.sLocCarg)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.sTransp)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.sLocDecarg)
        Me.GroupBox1.Controls.Add(Me.sCargDt)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 144)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Carga/Descarga"
        '
        'sDCargHr
        '
        Me.sDCargHr.Location = New System.Drawing.Point(248, 112)
        Me.sDCargHr.Name = "sDCargHr"
        Me.sDCargHr.OcxState = CType(resources.GetObject("sDCargHr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDCargHr.Size = New System.Drawing.Size(56, 22)
        Me.sDCargHr.TabIndex = 6
        '
        'sCargHr
        '
        Me.sCargHr.Location = New System.Drawing.Point(248, 64)
        Me.sCargHr.Name = "sCargHr"
        Me.sCargHr.OcxState = CType(resources.GetObject("sCargHr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCargHr.Size = New System.Drawing.Size(56, 22)
        Me.sCargHr.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 24)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Viatura"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDcargDt
        '
        Me.sDcargDt.Location = New System.Drawing.Point(152, 112)
        Me.sDcargDt.Name = "sDcargDt"
        Me.sDcargDt.OcxState = CType(resources.GetObject("sDcargDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDcargDt.Size = New System.Drawing.Size(88, 22)
        Me.sDcargDt.TabIndex = 5
        '
        'sLocCarg
        '
        Me.sLocCarg.Location = New System.Drawing.Point(152, 40)
        Me.sLocCarg.Name = "sLocCarg"
        Me.sLocCarg.OcxState = CType(resources.GetObject("sLocCarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocCarg.Size = New System.Drawing.Size(268, 22)
        Me.sLocCarg.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 24)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Local de Descarga"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTransp
        '
        Me.sTransp.Location = New System.Drawing.Point(152, 16)
        Me.sTransp.Name = "sTransp"
        Me.sTransp.OcxState = CType(resources.GetObject("sTransp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTransp.Size = New System.Drawing.Size(136, 22)
        Me.sTransp.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 22)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Data/Hora de Descarga"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocDecarg
        '
        Me.sLocDecarg.Location = New System.Drawing.Point(152, 88)
        Me.sLocDecarg.Name = "sLocDecarg"
        Me.sLocDecarg.OcxState = CType(resources.GetObject("sLocDecarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocDecarg.Size = New System.Drawing.Size(268, 22)
        Me.sLocDecarg.TabIndex = 4
        '
        'sCargDt
        '
        Me.sCargDt.Location = New System.Drawing.Point(152, 64)
        Me.sCargDt.Name = "sCargDt"
        Me.sCargDt.OcxState = CType(resources.GetObject("sCargDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCargDt.Size = New System.Drawing.Size(88, 22)
        Me.sCargDt.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(136, 24)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Local de Carga"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(136, 22)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Data/Hora de Carga"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sProforma
        '
        Me.sProforma.Location = New System.Drawing.Point(152, 88)
        Me.sProforma.Name = "sProforma"
        Me.sProforma.OcxState = CType(resources.GetObject("sProforma.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProforma.Size = New System.Drawing.Size(88, 22)
        Me.sProforma.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 22)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Valor Proforma"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(152, 64)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(88, 21)
        Me.sDept.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(48, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 22)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Departamento"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMoeda
        '
        Me.sMoeda.DataSource = Nothing
        Me.sMoeda.Location = New System.Drawing.Point(152, 16)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sMoeda.TabIndex = 0
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.sRecNum)
        Me.UltraTabPageControl4.Controls.Add(Me.Label31)
        Me.UltraTabPageControl4.Controls.Add(Me.sTotIva)
        Me.UltraTabPageControl4.Controls.Add(Me.Label38)
        Me.UltraTabPageControl4.Controls.Add(Me.Label29)
        Me.UltraTabPageControl4.Controls.Add(Me.sTotSem)
        Me.UltraTabPageControl4.Controls.Add(Me.sTotCom)
        Me.UltraTabPageControl4.Controls.Add(Me.Label37)
        Me.UltraTabPageControl4.Controls.Add(Me.sRecvd)
        Me.UltraTabPageControl4.Controls.Add(Me.Label33)
        Me.UltraTabPageControl4.Controls.Add(Me.sPrevDt)
        Me.UltraTabPageControl4.Controls.Add(Me.Label30)
        Me.UltraTabPageControl4.Controls.Add(Me.sAtrazo)
        Me.UltraTabPageControl4.Controls.Add(Me.Label35)
        Me.UltraTabPageControl4.Controls.Add(Me.sTotCus)
        Me.UltraTabPageControl4.Controls.Add(Me.Label39)
        Me.UltraTabPageControl4.Controls.Add(Me.sLucro)
        Me.UltraTabPageControl4.Controls.Add(Me.Label36)
        Me.UltraTabPageControl4.Controls.Add(Me.sFalta)
        Me.UltraTabPageControl4.Controls.Add(Me.Label32)
        Me.UltraTabPageControl4.Controls.Add(Me.sRecvdDt)
        Me.UltraTabPageControl4.Controls.Add(Me.Label34)
        Me.UltraTabPageControl4.Controls.Add(Me.Label28)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(580, 355)
        '
        'sRecNum
        '
        Me.sRecNum.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sRecNum.Location = New System.Drawing.Point(225, 90)
        Me.sRecNum.MaxLength = 135
        Me.sRecNum.Multiline = True
        Me.sRecNum.Name = "sRecNum"
        Me.sRecNum.Size = New System.Drawing.Size(268, 44)
        Me.sRecNum.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(48, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(168, 22)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Atrazo"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotIva
        '
        Me.sTotIva.Location = New System.Drawing.Point(224, 160)
        Me.sTotIva.Name = "sTotIva"
        Me.sTotIva.OcxState = CType(resources.GetObject("sTotIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotIva.Size = New System.Drawing.Size(72, 22)
        Me.sTotIva.TabIndex = 6
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(48, 160)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(168, 22)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Total de IVA"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(48, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(168, 22)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "Data Pagamento"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotSem
        '
        Me.sTotSem.Location = New System.Drawing.Point(224, 184)
        Me.sTotSem.Name = "sTotSem"
        Me.sTotSem.OcxState = CType(resources.GetObject("sTotSem.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotSem.Size = New System.Drawing.Size(72, 22)
        Me.sTotSem.TabIndex = 7
        '
        'sTotCom
        '
        Me.sTotCom.Location = New System.Drawing.Point(224, 136)
        Me.sTotCom.Name = "sTotCom"
        Me.sTotCom.OcxState = CType(resources.GetObject("sTotCom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotCom.Size = New System.Drawing.Size(72, 22)
        Me.sTotCom.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(48, 136)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 22)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Total com IVA"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecvd
        '
        Me.sRecvd.Location = New System.Drawing.Point(224, 256)
        Me.sRecvd.Name = "sRecvd"
        Me.sRecvd.OcxState = CType(resources.GetObject("sRecvd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecvd.Size = New System.Drawing.Size(72, 22)
        Me.sRecvd.TabIndex = 10
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(48, 256)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 22)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "Recebido"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPrevDt
        '
        Me.sPrevDt.Location = New System.Drawing.Point(224, 16)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.OcxState = CType(resources.GetObject("sPrevDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrevDt.Size = New System.Drawing.Size(88, 22)
        Me.sPrevDt.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(280, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 22)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "dias"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAtrazo
        '
        Me.sAtrazo.Location = New System.Drawing.Point(225, 64)
        Me.sAtrazo.Name = "sAtrazo"
        Me.sAtrazo.OcxState = CType(resources.GetObject("sAtrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAtrazo.Size = New System.Drawing.Size(48, 22)
        Me.sAtrazo.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(48, 184)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 22)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "Valor Liquido"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotCus
        '
        Me.sTotCus.Location = New System.Drawing.Point(224, 208)
        Me.sTotCus.Name = "sTotCus"
        Me.sTotCus.OcxState = CType(resources.GetObject("sTotCus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotCus.Size = New System.Drawing.Size(72, 22)
        Me.sTotCus.TabIndex = 8
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(48, 208)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(168, 22)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = "Custo"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLucro
        '
        Me.sLucro.Location = New System.Drawing.Point(224, 232)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.OcxState = CType(resources.GetObject("sLucro.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLucro.Size = New System.Drawing.Size(72, 22)
        Me.sLucro.TabIndex = 9
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(48, 232)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(168, 22)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "Lucro"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFalta
        '
        Me.sFalta.Location = New System.Drawing.Point(224, 280)
        Me.sFalta.Name = "sFalta"
        Me.sFalta.OcxState = CType(resources.GetObject("sFalta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFalta.Size = New System.Drawing.Size(72, 22)
        Me.sFalta.TabIndex = 11
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(48, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 22)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Numero de Recibo"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecvdDt
        '
        Me.sRecvdDt.Location = New System.Drawing.Point(224, 40)
        Me.sRecvdDt.Name = "sRecvdDt"
        Me.sRecvdDt.OcxState = CType(resources.GetObject("sRecvdDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecvdDt.Size = New System.Drawing.Size(88, 22)
        Me.sRecvdDt.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(48, 280)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(168, 22)
        Me.Label34.TabIndex = 22
        Me.Label34.Text = "Em falta"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(48, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(168, 22)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Data Prevista de Pagamento"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.sControlo)
        Me.UltraTabPageControl5.Controls.Add(Me.Label21)
        Me.UltraTabPageControl5.Controls.Add(Me.sNotes)
        Me.UltraTabPageControl5.Controls.Add(Me.Label17)
        Me.UltraTabPageControl5.Controls.Add(Me.sObs3)
        Me.UltraTabPageControl5.Controls.Add(Me.sObs2)
        Me.UltraTabPageControl5.Controls.Add(Me.sObs1)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(580, 355)
        '
        'sControlo
        '
        Me.sControlo.Location = New System.Drawing.Point(57, 274)
        Me.sControlo.Name = "sControlo"
        Me.sControlo.OcxState = CType(resources.GetObject("sControlo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sControlo.Size = New System.Drawing.Size(452, 22)
        Me.sControlo.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(57, 258)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 16)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Controlo"
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(57, 128)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(449, 118)
        Me.sNotes.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(57, 110)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 16)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Notas para uso interno"
        '
        'sObs3
        '
        Me.sObs3.Location = New System.Drawing.Point(57, 70)
        Me.sObs3.Name = "sObs3"
        Me.sObs3.OcxState = CType(resources.GetObject("sObs3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs3.Size = New System.Drawing.Size(452, 22)
        Me.sObs3.TabIndex = 3
        '
        'sObs2
        '
        Me.sObs2.Location = New System.Drawing.Point(57, 46)
        Me.sObs2.Name = "sObs2"
        Me.sObs2.OcxState = CType(resources.GetObject("sObs2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs2.Size = New System.Drawing.Size(452, 22)
        Me.sObs2.TabIndex = 2
        '
        'sObs1
        '
        Me.sObs1.Location = New System.Drawing.Point(57, 22)
        Me.sObs1.Name = "sObs1"
        Me.sObs1.OcxState = CType(resources.GetObject("sObs1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs1.Size = New System.Drawing.Size(452, 22)
        Me.sObs1.TabIndex = 1
        '
        'btnPrev
        '
        Appearance5.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance5
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(611, 628)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 5
        '
        'btnNext
        '
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        Appearance27.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance27
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(667, 628)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 6
        '
        'btnItems
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnItems.Appearance = Appearance6
        Me.btnItems.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnItems.Location = New System.Drawing.Point(720, 628)
        Me.btnItems.Name = "btnItems"
        Me.btnItems.Size = New System.Drawing.Size(96, 44)
        Me.btnItems.TabIndex = 8
        Me.btnItems.Text = "Detalhes"
        '
        'Grid2
        '
        Me.Grid2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance3.BackColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 75
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 250
        Appearance31.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance31
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Width = 80
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance32
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 85
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Width = 35
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.Grid2.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.Grid2.DisplayLayout.Override.CellPadding = 3
        Appearance13.TextHAlignAsString = "Left"
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance14.BorderColor = System.Drawing.Color.LightGray
        Appearance14.TextVAlignAsString = "Middle"
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance14
        Me.Grid2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance15.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.Grid2.DisplayLayout.Override.SelectedRowAppearance = Appearance15
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid2.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid2.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.Grid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid2.Location = New System.Drawing.Point(8, 32)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(584, 194)
        Me.Grid2.TabIndex = 0
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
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
        Me.NicePanel1.Controls.Add(Me.btnSaveCli)
        Me.NicePanel1.Controls.Add(Me.sPlafInt)
        Me.NicePanel1.Controls.Add(Me.Label55)
        Me.NicePanel1.Controls.Add(Me.btnCliObs)
        Me.NicePanel1.Controls.Add(Me.sPlafond)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sPhone)
        Me.NicePanel1.Controls.Add(Me.sSin)
        Me.NicePanel1.Controls.Add(Me.lblContrib)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sCountry)
        Me.NicePanel1.Controls.Add(Me.lblCliPostal)
        Me.NicePanel1.Controls.Add(Me.sCity)
        Me.NicePanel1.Controls.Add(Me.sAddr2)
        Me.NicePanel1.Controls.Add(Me.sPtlNm)
        Me.NicePanel1.Controls.Add(Me.sAddr1)
        Me.NicePanel1.Controls.Add(Me.sPostal)
        Me.NicePanel1.Controls.Add(Me.sName)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sEmail)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label40)
        Me.NicePanel1.Controls.Add(Me.sFax)
        Me.NicePanel1.Controls.Add(Me.lblCliCity)
        Me.NicePanel1.Controls.Add(Me.lblCliCountry)
        Me.NicePanel1.Controls.Add(Me.sMovel)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.BullsEye
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Ficha de Cliente"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(611, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(416, 433)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Line
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Automatic
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Filled
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient2
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Minimum
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 2
        '
        'btnSaveCli
        '
        Appearance16.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance16.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnSaveCli.Appearance = Appearance16
        Me.btnSaveCli.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnSaveCli.Location = New System.Drawing.Point(280, 352)
        Me.btnSaveCli.Name = "btnSaveCli"
        Me.btnSaveCli.Size = New System.Drawing.Size(40, 40)
        Me.btnSaveCli.TabIndex = 14
        '
        'sPlafInt
        '
        Me.sPlafInt.Location = New System.Drawing.Point(104, 369)
        Me.sPlafInt.Name = "sPlafInt"
        Me.sPlafInt.OcxState = CType(resources.GetObject("sPlafInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafInt.Size = New System.Drawing.Size(88, 22)
        Me.sPlafInt.TabIndex = 13
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(17, 369)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 24)
        Me.Label55.TabIndex = 27
        Me.Label55.Text = "Plafond Extra"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCliObs
        '
        Appearance1Select.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Appearance1Select.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnCliObs.Appearance = Appearance1Select
        Me.btnCliObs.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCliObs.Location = New System.Drawing.Point(328, 352)
        Me.btnCliObs.Name = "btnCliObs"
        Me.btnCliObs.Size = New System.Drawing.Size(40, 40)
        Me.btnCliObs.TabIndex = 15
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(104, 346)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.OcxState = CType(resources.GetObject("sPlafond.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafond.Size = New System.Drawing.Size(88, 22)
        Me.sPlafond.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 346)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Plafond"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(104, 248)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(268, 22)
        Me.sPhone.TabIndex = 8
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(104, 216)
        Me.sSin.Name = "sSin"
        Me.sSin.OcxState = CType(resources.GetObject("sSin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSin.Size = New System.Drawing.Size(128, 22)
        Me.sSin.TabIndex = 7
        '
        'lblContrib
        '
        Me.lblContrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrib.Location = New System.Drawing.Point(16, 216)
        Me.lblContrib.Name = "lblContrib"
        Me.lblContrib.Size = New System.Drawing.Size(80, 24)
        Me.lblContrib.TabIndex = 21
        Me.lblContrib.Text = "Contribuinte"
        Me.lblContrib.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Fax"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(104, 184)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(268, 22)
        Me.sCountry.TabIndex = 6
        '
        'lblCliPostal
        '
        Me.lblCliPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliPostal.Location = New System.Drawing.Point(16, 160)
        Me.lblCliPostal.Name = "lblCliPostal"
        Me.lblCliPostal.Size = New System.Drawing.Size(80, 24)
        Me.lblCliPostal.TabIndex = 19
        Me.lblCliPostal.Text = "Cód Postal"
        Me.lblCliPostal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(104, 136)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(268, 22)
        Me.sCity.TabIndex = 3
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(104, 112)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(268, 22)
        Me.sAddr2.TabIndex = 2
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(184, 160)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(188, 22)
        Me.sPtlNm.TabIndex = 5
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(104, 88)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(268, 22)
        Me.sAddr1.TabIndex = 1
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(104, 160)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(72, 22)
        Me.sPostal.TabIndex = 4
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(104, 56)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(268, 22)
        Me.sName.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Móvel"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Email"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Nome"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(104, 320)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(268, 22)
        Me.sEmail.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Telefone Fixo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 24)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "Endereço"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(104, 296)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(268, 22)
        Me.sFax.TabIndex = 10
        '
        'lblCliCity
        '
        Me.lblCliCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliCity.Location = New System.Drawing.Point(16, 136)
        Me.lblCliCity.Name = "lblCliCity"
        Me.lblCliCity.Size = New System.Drawing.Size(80, 24)
        Me.lblCliCity.TabIndex = 18
        Me.lblCliCity.Text = "Localidade"
        Me.lblCliCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliCountry
        '
        Me.lblCliCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliCountry.Location = New System.Drawing.Point(16, 184)
        Me.lblCliCountry.Name = "lblCliCountry"
        Me.lblCliCountry.Size = New System.Drawing.Size(80, 24)
        Me.lblCliCountry.TabIndex = 20
        Me.lblCliCountry.Text = "País "
        Me.lblCliCountry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMovel
        '
        Me.sMovel.Location = New System.Drawing.Point(104, 272)
        Me.sMovel.Name = "sMovel"
        Me.sMovel.OcxState = CType(resources.GetObject("sMovel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMovel.Size = New System.Drawing.Size(268, 22)
        Me.sMovel.TabIndex = 9
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.UltraTabControl1)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Printer
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Documento de Cliente"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(3, 4)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(600, 431)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Line
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Automatic
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Filled
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient2
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Minimum
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 0
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 48)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(584, 378)
        Me.UltraTabControl1.TabIndex = 0
        Appearance7.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance7.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab1.Appearance = Appearance7
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Cabeçalho"
        Appearance8.BackColor = System.Drawing.Color.LavenderBlush
        Appearance8.BackColor2 = System.Drawing.Color.LavenderBlush
        UltraTab2.Appearance = Appearance8
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Locais de Entrega"
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab3.Appearance = Appearance9
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Diversos"
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab4.Appearance = Appearance10
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Recibo"
        Appearance11.BackColor = System.Drawing.Color.Gainsboro
        Appearance11.BackColor2 = System.Drawing.Color.Gainsboro
        UltraTab5.Appearance = Appearance11
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Notas Diversas"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(580, 355)
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.Grid2)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.ShoppingBasket
        HeaderImage6.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Itens do Documento"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(3, 439)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(600, 235)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Line
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Automatic
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Filled
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Gradient2
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Minimum
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 1
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage4.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage4
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.Margem)
        Me.NicePanel5.Controls.Add(Me.Label27)
        Me.NicePanel5.Controls.Add(Me.Label42)
        Me.NicePanel5.Controls.Add(Me.Label44)
        Me.NicePanel5.Controls.Add(Me.Label45)
        Me.NicePanel5.Controls.Add(Me.TotComIva)
        Me.NicePanel5.Controls.Add(Me.Label46)
        Me.NicePanel5.Controls.Add(Me.Lucro)
        Me.NicePanel5.Controls.Add(Me.TotLiq)
        Me.NicePanel5.Controls.Add(Me.Iva)
        Me.NicePanel5.Controls.Add(Me.Custo)
        Me.NicePanel5.Controls.Add(Me.Label47)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage7
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.Dollar
        HeaderImage8.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage8
        Me.NicePanel5.HeaderText = "Totais"
        Me.NicePanel5.HeaderVisible = False
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(827, 443)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 136
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(200, 112)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Line
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Automatic
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Filled
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Gradient2
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Minimum
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel5.Style = PanelStyle4
        Me.NicePanel5.TabIndex = 4
        '
        'Margem
        '
        Appearance3c.TextHAlignAsString = "Right"
        Appearance3c.TextVAlignAsString = "Middle"
        Me.Margem.Appearance = Appearance3c
        Me.Margem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margem.Location = New System.Drawing.Point(96, 88)
        Me.Margem.Name = "Margem"
        Me.Margem.Size = New System.Drawing.Size(88, 16)
        Me.Margem.TabIndex = 5
        Me.Margem.Text = "UltraLabel1"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(16, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Margem"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(16, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 16)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Custo"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(16, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 16)
        Me.Label44.TabIndex = 8
        Me.Label44.Text = "Total c/Iva"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(16, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 16)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Iva"
        '
        'TotComIva
        '
        Appearance12c.TextHAlignAsString = "Right"
        Appearance12c.TextVAlignAsString = "Middle"
        Me.TotComIva.Appearance = Appearance12c
        Me.TotComIva.BackColorInternal = System.Drawing.Color.Transparent
        Me.TotComIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotComIva.Location = New System.Drawing.Point(96, 40)
        Me.TotComIva.Name = "TotComIva"
        Me.TotComIva.Size = New System.Drawing.Size(88, 16)
        Me.TotComIva.TabIndex = 2
        Me.TotComIva.Text = "UltraLabel1"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Maroon
        Me.Label46.Location = New System.Drawing.Point(16, 72)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 16)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Lucro"
        '
        'Lucro
        '
        Appearance33c.TextHAlignAsString = "Right"
        Appearance33c.TextVAlignAsString = "Middle"
        Me.Lucro.Appearance = Appearance33c
        Me.Lucro.BackColorInternal = System.Drawing.Color.Transparent
        Me.Lucro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lucro.Location = New System.Drawing.Point(96, 72)
        Me.Lucro.Name = "Lucro"
        Me.Lucro.Size = New System.Drawing.Size(88, 16)
        Me.Lucro.TabIndex = 4
        Me.Lucro.Text = "UltraLabel1"
        '
        'TotLiq
        '
        Appearance34c.TextHAlignAsString = "Right"
        Appearance34c.TextVAlignAsString = "Middle"
        Me.TotLiq.Appearance = Appearance34c
        Me.TotLiq.BackColorInternal = System.Drawing.Color.Transparent
        Me.TotLiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotLiq.Location = New System.Drawing.Point(96, 8)
        Me.TotLiq.Name = "TotLiq"
        Me.TotLiq.Size = New System.Drawing.Size(88, 16)
        Me.TotLiq.TabIndex = 0
        Me.TotLiq.Text = "UltraLabel1"
        '
        'Iva
        '
        Appearance35c.TextHAlignAsString = "Right"
        Appearance35c.TextVAlignAsString = "Middle"
        Me.Iva.Appearance = Appearance35c
        Me.Iva.BackColorInternal = System.Drawing.Color.Transparent
        Me.Iva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Iva.Location = New System.Drawing.Point(96, 24)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(88, 16)
        Me.Iva.TabIndex = 1
        Me.Iva.Text = "UltraLabel1"
        '
        'Custo
        '
        Appearance36c.TextHAlignAsString = "Right"
        Appearance36c.TextVAlignAsString = "Middle"
        Me.Custo.Appearance = Appearance36c
        Me.Custo.BackColorInternal = System.Drawing.Color.Transparent
        Me.Custo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custo.Location = New System.Drawing.Point(96, 56)
        Me.Custo.Name = "Custo"
        Me.Custo.Size = New System.Drawing.Size(88, 16)
        Me.Custo.TabIndex = 3
        Me.Custo.Text = "UltraLabel1"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Location = New System.Drawing.Point(16, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 16)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Valor "
        '
        'btnReturn
        '
        Appearance37c.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        Me.btnReturn.Appearance = Appearance37c
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(930, 628)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 10
        Me.btnReturn.Text = "Retorna"
        '
        'btnPrint
        '
        Appearance38c.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        Me.btnPrint.Appearance = Appearance38c
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(826, 628)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Imprime"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Azure
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.SkyBlue
        Me.Chart1.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightGray
        Me.Chart1.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.Chart1.BorderLineWidth = 0
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.LightSkyBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.DodgerBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin3
        ChartArea3.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea3.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisX2.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea3.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea3.AxisY2.LineColor = System.Drawing.Color.DimGray
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.BorderColor = System.Drawing.Color.Transparent
        ChartArea3.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea3)
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.BorderColor = System.Drawing.Color.Transparent
        Legend3.Name = "Default"
        Me.Chart1.Legends.Add(Legend3)
        Me.Chart1.Location = New System.Drawing.Point(611, 443)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = Dundas.Charting.WinControl.ChartColorPalette.Berry
        Series3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Series3.ChartType = "Pie"
        Series3.Name = "Series1"
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(216, 184)
        Me.Chart1.TabIndex = 3
        Me.Chart1.Text = "Chart1"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCF112
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1034, 676)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnItems)
        Me.Controls.Add(Me.btnPrev)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF112"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento de Cliente - Cabeçalho"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.sMotivoAnula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDownX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.sEntregaAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sPedidoPor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDataPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMotivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDataResolvido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sDCargHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCargHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDcargDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocCarg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocDecarg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCargDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProforma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.sRecNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotSem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotCom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecvd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAtrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotCus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLucro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFalta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecvdDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.sControlo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMovel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
