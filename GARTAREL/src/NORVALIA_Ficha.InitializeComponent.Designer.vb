Partial Class NORVALIA_Ficha
    Inherits System.Windows.Forms.Form

    'NOTA: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Ficha))
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage10 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage19 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage20 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle10 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle10 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle19 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle20 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sPrazo2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPlafInt = New AxPOWEREDITLib.AxPowerEdit()
        Me.lPrazo = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lPlafond = New System.Windows.Forms.Label()
        Me.sMethod = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDesct = New System.Windows.Forms.Label()
        Me.sPlafond = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMeth = New System.Windows.Forms.Label()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AxPowerEdit5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.lVAT = New System.Windows.Forms.Label()
        Me.lCont = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sConta = New AxPOWEREDITLib.AxPowerEdit()
        Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNivel = New AxPOWEREDITLib.AxPowerEdit()
        Me.sClass = New AxPOWEREDITLib.AxPowerEdit()
        Me.lVend = New System.Windows.Forms.Label()
        Me.lAcct = New System.Windows.Forms.Label()
        Me.lGroup = New System.Windows.Forms.Label()
        Me.lLevel = New System.Windows.Forms.Label()
        Me.lReg = New System.Windows.Forms.Label()
        Me.lClass = New System.Windows.Forms.Label()
        Me.lTip = New System.Windows.Forms.Label()
        Me.pStatus = New PureComponents.NicePanel.NicePanel()
        Me.sEntryDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sStatus = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.pNotes = New PureComponents.NicePanel.NicePanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit()
        Me.pAddress = New PureComponents.NicePanel.NicePanel()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.lEmail = New System.Windows.Forms.Label()
        Me.lFax = New System.Windows.Forms.Label()
        Me.lPhone = New System.Windows.Forms.Label()
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lCountry = New System.Windows.Forms.Label()
        Me.lPost = New System.Windows.Forms.Label()
        Me.lLoc = New System.Windows.Forms.Label()
        Me.lEnd = New System.Windows.Forms.Label()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sMobile1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sNome1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel4 = New System.Windows.Forms.Label()
        Me.lDept4 = New System.Windows.Forms.Label()
        Me.lNome4 = New System.Windows.Forms.Label()
        Me.lEmail4 = New System.Windows.Forms.Label()
        Me.lTel4 = New System.Windows.Forms.Label()
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel3 = New System.Windows.Forms.Label()
        Me.lDept3 = New System.Windows.Forms.Label()
        Me.lNome3 = New System.Windows.Forms.Label()
        Me.lEmail3 = New System.Windows.Forms.Label()
        Me.lTel3 = New System.Windows.Forms.Label()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel2 = New System.Windows.Forms.Label()
        Me.lDept2 = New System.Windows.Forms.Label()
        Me.lNome2 = New System.Windows.Forms.Label()
        Me.lEmail2 = New System.Windows.Forms.Label()
        Me.lTel2 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnMapa = New Infragistics.Win.Misc.UltraButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnGen = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnFact = New Infragistics.Win.Misc.UltraButton()
        Me.btnEdita = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.btnTxn = New Infragistics.Win.Misc.UltraButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOrc = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel9 = New PureComponents.NicePanel.NicePanel()
        Me.sNumCred = New AxPOWEREDITLib.AxPowerEdit()
        Me.lCC = New System.Windows.Forms.Label()
        Me.sNumCred2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sPlafInt2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sPlafond2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sPlafTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sPlafTot2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.sPrazo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sConta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNivel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pStatus.SuspendLayout()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pNotes.SuspendLayout()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pAddress.SuspendLayout()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel8.SuspendLayout()
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel6.SuspendLayout()
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel9.SuspendLayout()
        CType(Me.sNumCred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumCred2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafInt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafond2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafTot2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel4)
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel1)
        Me.UltraTabPageControl1.Controls.Add(Me.pStatus)
        Me.UltraTabPageControl1.Controls.Add(Me.pNotes)
        Me.UltraTabPageControl1.Controls.Add(Me.pAddress)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1037, 598)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(10, 345)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 21)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Prazo de Pagamento 2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPrazo2
        '
        Me.sPrazo2.Location = New System.Drawing.Point(141, 344)
        Me.sPrazo2.Name = "sPrazo2"
        Me.sPrazo2.OcxState = CType(resources.GetObject("sPrazo2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo2.Size = New System.Drawing.Size(61, 22)
        Me.sPrazo2.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.sPrazo2, "Dias normalmente concedidos para pagamento de Faturas")
        '
        'sPlafInt
        '
        Me.sPlafInt.Location = New System.Drawing.Point(229, 247)
        Me.sPlafInt.Name = "sPlafInt"
        Me.sPlafInt.OcxState = CType(resources.GetObject("sPlafInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafInt.Size = New System.Drawing.Size(72, 22)
        Me.sPlafInt.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.sPlafInt, "Máximo de crédito atribuído ao cliente")
        '
        'lPrazo
        '
        Me.lPrazo.BackColor = System.Drawing.Color.Transparent
        Me.lPrazo.Location = New System.Drawing.Point(10, 320)
        Me.lPrazo.Name = "lPrazo"
        Me.lPrazo.Size = New System.Drawing.Size(125, 21)
        Me.lPrazo.TabIndex = 33
        Me.lPrazo.Text = "Prazo de Pagamento"
        Me.lPrazo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(211, 318)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 24)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "dias"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPlafond
        '
        Me.lPlafond.BackColor = System.Drawing.Color.Transparent
        Me.lPlafond.Location = New System.Drawing.Point(10, 248)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(125, 21)
        Me.lPlafond.TabIndex = 29
        Me.lPlafond.Text = "Plafond de Crédito 1"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMethod
        '
        Me.sMethod.CausesValidation = False
        Me.sMethod.DataSource = Nothing
        Me.sMethod.Location = New System.Drawing.Point(141, 367)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.OcxState = CType(resources.GetObject("sMethod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMethod.Size = New System.Drawing.Size(61, 21)
        Me.sMethod.TabIndex = 18
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(141, 319)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(61, 22)
        Me.sPrazo.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.sPrazo, "Dias normalmente concedidos para pagamento de Faturas")
        '
        'lDesct
        '
        Me.lDesct.BackColor = System.Drawing.Color.Transparent
        Me.lDesct.Location = New System.Drawing.Point(10, 391)
        Me.lDesct.Name = "lDesct"
        Me.lDesct.Size = New System.Drawing.Size(125, 21)
        Me.lDesct.TabIndex = 36
        Me.lDesct.Text = "Desconto Global"
        Me.lDesct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(141, 247)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.OcxState = CType(resources.GetObject("sPlafond.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafond.Size = New System.Drawing.Size(72, 22)
        Me.sPlafond.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.sPlafond, "Máximo de crédito atribuído ao cliente")
        '
        'sDesct
        '
        Me.sDesct.Location = New System.Drawing.Point(141, 390)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.OcxState = CType(resources.GetObject("sDesct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct.Size = New System.Drawing.Size(61, 22)
        Me.sDesct.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.sDesct, "Desconto global normalmente concedido a este cliente")
        '
        'lMeth
        '
        Me.lMeth.BackColor = System.Drawing.Color.Transparent
        Me.lMeth.Location = New System.Drawing.Point(10, 367)
        Me.lMeth.Name = "lMeth"
        Me.lMeth.Size = New System.Drawing.Size(125, 21)
        Me.lMeth.TabIndex = 35
        Me.lMeth.Text = "Método de Pagamento"
        Me.lMeth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage1.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage1
        Me.NicePanel4.Controls.Add(Me.Label6)
        Me.NicePanel4.Controls.Add(Me.AxPowerEdit5)
        Me.NicePanel4.Controls.Add(Me.sSin)
        Me.NicePanel4.Controls.Add(Me.sContact)
        Me.NicePanel4.Controls.Add(Me.sCliNm)
        Me.NicePanel4.Controls.Add(Me.sCliCode)
        Me.NicePanel4.Controls.Add(Me.lVAT)
        Me.NicePanel4.Controls.Add(Me.lCont)
        Me.NicePanel4.Controls.Add(Me.lName)
        Me.NicePanel4.Controls.Add(Me.lCli)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage1
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Cog
        HeaderImage2.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage2
        Me.NicePanel4.HeaderText = "NicePanel4"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(5, 3)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(616, 134)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel4.Style = PanelStyle1
        Me.NicePanel4.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 21)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Função"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit5
        '
        Me.AxPowerEdit5.Location = New System.Drawing.Point(125, 103)
        Me.AxPowerEdit5.Name = "AxPowerEdit5"
        Me.AxPowerEdit5.OcxState = CType(resources.GetObject("AxPowerEdit5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit5.Size = New System.Drawing.Size(184, 22)
        Me.AxPowerEdit5.TabIndex = 4
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(125, 56)
        Me.sSin.Name = "sSin"
        Me.sSin.OcxState = CType(resources.GetObject("sSin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSin.Size = New System.Drawing.Size(152, 22)
        Me.sSin.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sSin, "O número de identificação fiscal")
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(125, 79)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(328, 22)
        Me.sContact.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.sContact, "O contacto principal dentro da empresa")
        '
        'sCliNm
        '
        Me.sCliNm.Location = New System.Drawing.Point(125, 32)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.OcxState = CType(resources.GetObject("sCliNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliNm.Size = New System.Drawing.Size(328, 22)
        Me.sCliNm.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sCliNm, "O Nome do Cliente/Empresa")
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(125, 8)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(96, 22)
        Me.sCliCode.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sCliCode, "O código que identifica o Cliente")
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(12, 56)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(108, 21)
        Me.lVAT.TabIndex = 7
        Me.lVAT.Text = "Nº de Contribuinte"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(12, 79)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(108, 21)
        Me.lCont.TabIndex = 8
        Me.lCont.Text = "Contacto Principal"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(12, 32)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(108, 21)
        Me.lName.TabIndex = 6
        Me.lName.Text = "Nome do Cliente"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(12, 8)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(108, 21)
        Me.lCli.TabIndex = 5
        Me.lCli.Text = "Código de Cliente"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.sPlafTot2)
        Me.NicePanel1.Controls.Add(Me.Label14)
        Me.NicePanel1.Controls.Add(Me.sPlafTot)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.sPrazo2)
        Me.NicePanel1.Controls.Add(Me.sPlafInt2)
        Me.NicePanel1.Controls.Add(Me.lPrazo)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.Label26)
        Me.NicePanel1.Controls.Add(Me.sPlafond2)
        Me.NicePanel1.Controls.Add(Me.sMethod)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.sPrazo)
        Me.NicePanel1.Controls.Add(Me.lDesct)
        Me.NicePanel1.Controls.Add(Me.sNumCred2)
        Me.NicePanel1.Controls.Add(Me.sDesct)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.lMeth)
        Me.NicePanel1.Controls.Add(Me.sPlafInt)
        Me.NicePanel1.Controls.Add(Me.sNumCred)
        Me.NicePanel1.Controls.Add(Me.lCC)
        Me.NicePanel1.Controls.Add(Me.sDept)
        Me.NicePanel1.Controls.Add(Me.lPlafond)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sType)
        Me.NicePanel1.Controls.Add(Me.sRegion)
        Me.NicePanel1.Controls.Add(Me.sVend)
        Me.NicePanel1.Controls.Add(Me.sPlafond)
        Me.NicePanel1.Controls.Add(Me.sConta)
        Me.NicePanel1.Controls.Add(Me.sGrupo)
        Me.NicePanel1.Controls.Add(Me.sNivel)
        Me.NicePanel1.Controls.Add(Me.sClass)
        Me.NicePanel1.Controls.Add(Me.lVend)
        Me.NicePanel1.Controls.Add(Me.lAcct)
        Me.NicePanel1.Controls.Add(Me.lGroup)
        Me.NicePanel1.Controls.Add(Me.lLevel)
        Me.NicePanel1.Controls.Add(Me.lReg)
        Me.NicePanel1.Controls.Add(Me.lClass)
        Me.NicePanel1.Controls.Add(Me.lTip)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Money
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Diversos"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(626, 84)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(404, 510)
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
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 0
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(141, 201)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(88, 21)
        Me.sDept.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(10, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 21)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Departamento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(141, 33)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(88, 21)
        Me.sType.TabIndex = 0
        '
        'sRegion
        '
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(141, 81)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(88, 21)
        Me.sRegion.TabIndex = 2
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(141, 177)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 6
        '
        'sConta
        '
        Me.sConta.Location = New System.Drawing.Point(141, 152)
        Me.sConta.Name = "sConta"
        Me.sConta.OcxState = CType(resources.GetObject("sConta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta.Size = New System.Drawing.Size(96, 22)
        Me.sConta.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.sConta, "Número de conta para a Contabilidade")
        '
        'sGrupo
        '
        Me.sGrupo.Location = New System.Drawing.Point(141, 128)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(96, 22)
        Me.sGrupo.TabIndex = 4
        '
        'sNivel
        '
        Me.sNivel.Location = New System.Drawing.Point(141, 104)
        Me.sNivel.Name = "sNivel"
        Me.sNivel.OcxState = CType(resources.GetObject("sNivel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNivel.Size = New System.Drawing.Size(40, 22)
        Me.sNivel.TabIndex = 3
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(141, 56)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(40, 22)
        Me.sClass.TabIndex = 1
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(10, 177)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(125, 21)
        Me.lVend.TabIndex = 26
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lAcct
        '
        Me.lAcct.BackColor = System.Drawing.Color.Transparent
        Me.lAcct.Location = New System.Drawing.Point(10, 153)
        Me.lAcct.Name = "lAcct"
        Me.lAcct.Size = New System.Drawing.Size(125, 21)
        Me.lAcct.TabIndex = 24
        Me.lAcct.Text = "Conta Contabilidade"
        Me.lAcct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lGroup
        '
        Me.lGroup.BackColor = System.Drawing.Color.Transparent
        Me.lGroup.Location = New System.Drawing.Point(10, 129)
        Me.lGroup.Name = "lGroup"
        Me.lGroup.Size = New System.Drawing.Size(125, 21)
        Me.lGroup.TabIndex = 25
        Me.lGroup.Text = "Grupo"
        Me.lGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLevel
        '
        Me.lLevel.BackColor = System.Drawing.Color.Transparent
        Me.lLevel.Location = New System.Drawing.Point(10, 105)
        Me.lLevel.Name = "lLevel"
        Me.lLevel.Size = New System.Drawing.Size(125, 21)
        Me.lLevel.TabIndex = 23
        Me.lLevel.Text = "Nível"
        Me.lLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lReg
        '
        Me.lReg.BackColor = System.Drawing.Color.Transparent
        Me.lReg.Location = New System.Drawing.Point(10, 81)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(125, 21)
        Me.lReg.TabIndex = 22
        Me.lReg.Text = "Região"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lClass
        '
        Me.lClass.BackColor = System.Drawing.Color.Transparent
        Me.lClass.Location = New System.Drawing.Point(10, 57)
        Me.lClass.Name = "lClass"
        Me.lClass.Size = New System.Drawing.Size(125, 21)
        Me.lClass.TabIndex = 21
        Me.lClass.Text = "Classe Desconto"
        Me.lClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(10, 33)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(125, 21)
        Me.lTip.TabIndex = 20
        Me.lTip.Text = "Tipo de Cliente"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pStatus
        '
        Me.pStatus.BackColor = System.Drawing.Color.Transparent
        Me.pStatus.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage3.Transparency = 50
        Me.pStatus.ContainerImage = ContainerImage3
        Me.pStatus.ContextMenuButton = False
        Me.pStatus.Controls.Add(Me.sEntryDt)
        Me.pStatus.Controls.Add(Me.lDate)
        Me.pStatus.Controls.Add(Me.sStatus)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.pStatus.FooterImage = HeaderImage5
        Me.pStatus.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pStatus.FooterVisible = False
        Me.pStatus.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Cog
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.pStatus.HeaderImage = HeaderImage6
        Me.pStatus.HeaderText = "Situação"
        Me.pStatus.IsExpanded = True
        Me.pStatus.Location = New System.Drawing.Point(626, 3)
        Me.pStatus.Name = "pStatus"
        Me.pStatus.OriginalFooterVisible = False
        Me.pStatus.OriginalHeight = 0
        Me.pStatus.Resizable = False
        Me.pStatus.Size = New System.Drawing.Size(404, 78)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.pStatus.Style = PanelStyle3
        Me.pStatus.TabIndex = 3
        '
        'sEntryDt
        '
        Me.sEntryDt.Location = New System.Drawing.Point(263, 40)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.OcxState = CType(resources.GetObject("sEntryDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntryDt.Size = New System.Drawing.Size(88, 22)
        Me.sEntryDt.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sEntryDt, "Data em que o cliente foi adicionado ao ficheiro")
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(170, 39)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(112, 24)
        Me.lDate.TabIndex = 1
        Me.lDate.Text = "Data de Criação"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatus
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sStatus.Appearance = Appearance1
        Me.sStatus.BackColor = System.Drawing.Color.Transparent
        Me.sStatus.BackColorInternal = System.Drawing.Color.Transparent
        Me.sStatus.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Activo"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Inactivo"
        Me.sStatus.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sStatus.ItemSpacingVertical = 3
        Me.sStatus.Location = New System.Drawing.Point(19, 43)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(168, 16)
        Me.sStatus.TabIndex = 0
        Me.sStatus.TextIndentation = 4
        Me.ToolTip1.SetToolTip(Me.sStatus, "Indicador da situação actual do Cliente")
        '
        'pNotes
        '
        Me.pNotes.BackColor = System.Drawing.Color.Transparent
        Me.pNotes.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage4.Transparency = 50
        Me.pNotes.ContainerImage = ContainerImage4
        Me.pNotes.ContextMenuButton = False
        Me.pNotes.Controls.Add(Me.Label9)
        Me.pNotes.Controls.Add(Me.sNotes)
        Me.pNotes.Controls.Add(Me.sObs)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.pNotes.FooterImage = HeaderImage7
        Me.pNotes.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pNotes.FooterVisible = False
        Me.pNotes.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.Note_pad
        HeaderImage8.Image = Nothing
        Me.pNotes.HeaderImage = HeaderImage8
        Me.pNotes.HeaderText = "Notas Diversas / Observações"
        Me.pNotes.IsExpanded = True
        Me.pNotes.Location = New System.Drawing.Point(5, 401)
        Me.pNotes.Name = "pNotes"
        Me.pNotes.OriginalFooterVisible = False
        Me.pNotes.OriginalHeight = 0
        Me.pNotes.Resizable = False
        Me.pNotes.Size = New System.Drawing.Size(616, 193)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.pNotes.Style = PanelStyle4
        Me.pNotes.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(8, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 21)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Avisos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNotes
        '
        Me.sNotes.AlwaysInEditMode = True
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.sNotes.Location = New System.Drawing.Point(6, 33)
        Me.sNotes.MaxLength = 65518
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(600, 96)
        Me.sNotes.TabIndex = 0
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(8, 152)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(448, 22)
        Me.sObs.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sObs, "Avisos relativos a este cliente")
        '
        'pAddress
        '
        Me.pAddress.BackColor = System.Drawing.Color.Transparent
        Me.pAddress.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage5.Transparency = 50
        Me.pAddress.ContainerImage = ContainerImage5
        Me.pAddress.ContextMenuButton = False
        Me.pAddress.Controls.Add(Me.sEmail)
        Me.pAddress.Controls.Add(Me.sFax)
        Me.pAddress.Controls.Add(Me.sPhone)
        Me.pAddress.Controls.Add(Me.lEmail)
        Me.pAddress.Controls.Add(Me.lFax)
        Me.pAddress.Controls.Add(Me.lPhone)
        Me.pAddress.Controls.Add(Me.sCountry)
        Me.pAddress.Controls.Add(Me.sPtlNm)
        Me.pAddress.Controls.Add(Me.sPostal)
        Me.pAddress.Controls.Add(Me.sCity)
        Me.pAddress.Controls.Add(Me.sAddr2)
        Me.pAddress.Controls.Add(Me.sAddr1)
        Me.pAddress.Controls.Add(Me.lCountry)
        Me.pAddress.Controls.Add(Me.lPost)
        Me.pAddress.Controls.Add(Me.lLoc)
        Me.pAddress.Controls.Add(Me.lEnd)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.pAddress.FooterImage = HeaderImage9
        Me.pAddress.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pAddress.FooterVisible = False
        Me.pAddress.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.Cog
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.pAddress.HeaderImage = HeaderImage10
        Me.pAddress.HeaderText = "Endereço"
        Me.pAddress.IsExpanded = True
        Me.pAddress.Location = New System.Drawing.Point(5, 144)
        Me.pAddress.Name = "pAddress"
        Me.pAddress.OriginalFooterVisible = False
        Me.pAddress.OriginalHeight = 0
        Me.pAddress.Resizable = False
        Me.pAddress.Size = New System.Drawing.Size(616, 255)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.pAddress.Style = PanelStyle5
        Me.pAddress.TabIndex = 1
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(112, 200)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(328, 22)
        Me.sEmail.TabIndex = 8
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(112, 176)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(208, 22)
        Me.sFax.TabIndex = 7
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(112, 152)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(208, 22)
        Me.sPhone.TabIndex = 6
        '
        'lEmail
        '
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Location = New System.Drawing.Point(16, 200)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(88, 21)
        Me.lEmail.TabIndex = 15
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFax
        '
        Me.lFax.BackColor = System.Drawing.Color.Transparent
        Me.lFax.Location = New System.Drawing.Point(16, 176)
        Me.lFax.Name = "lFax"
        Me.lFax.Size = New System.Drawing.Size(88, 21)
        Me.lFax.TabIndex = 14
        Me.lFax.Text = "Fax"
        Me.lFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPhone
        '
        Me.lPhone.BackColor = System.Drawing.Color.Transparent
        Me.lPhone.Location = New System.Drawing.Point(16, 152)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(88, 22)
        Me.lPhone.TabIndex = 13
        Me.lPhone.Text = "Telefone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(112, 128)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(280, 22)
        Me.sCountry.TabIndex = 5
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(228, 104)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(210, 22)
        Me.sPtlNm.TabIndex = 4
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(112, 104)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(104, 22)
        Me.sPostal.TabIndex = 3
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(112, 80)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(328, 22)
        Me.sCity.TabIndex = 2
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(112, 56)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(328, 22)
        Me.sAddr2.TabIndex = 1
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(112, 32)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(328, 22)
        Me.sAddr1.TabIndex = 0
        '
        'lCountry
        '
        Me.lCountry.BackColor = System.Drawing.Color.Transparent
        Me.lCountry.Location = New System.Drawing.Point(16, 128)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(88, 21)
        Me.lCountry.TabIndex = 12
        Me.lCountry.Text = "País"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPost
        '
        Me.lPost.BackColor = System.Drawing.Color.Transparent
        Me.lPost.Location = New System.Drawing.Point(16, 104)
        Me.lPost.Name = "lPost"
        Me.lPost.Size = New System.Drawing.Size(88, 21)
        Me.lPost.TabIndex = 11
        Me.lPost.Text = "Código Postal"
        Me.lPost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLoc
        '
        Me.lLoc.BackColor = System.Drawing.Color.Transparent
        Me.lLoc.Location = New System.Drawing.Point(16, 80)
        Me.lLoc.Name = "lLoc"
        Me.lLoc.Size = New System.Drawing.Size(88, 21)
        Me.lLoc.TabIndex = 10
        Me.lLoc.Text = "Localidade"
        Me.lLoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(16, 32)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(88, 21)
        Me.lEnd.TabIndex = 9
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel8)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel7)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel6)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1037, 598)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.sMobile1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sNome1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.sPhone1)
        Me.GroupBox1.Controls.Add(Me.sDept1)
        Me.GroupBox1.Controls.Add(Me.sEmail1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(142, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(737, 153)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contacto Principal"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(21, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 21)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Contacto Principal"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMobile1
        '
        Me.sMobile1.Location = New System.Drawing.Point(140, 67)
        Me.sMobile1.Name = "sMobile1"
        Me.sMobile1.OcxState = CType(resources.GetObject("sMobile1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile1.Size = New System.Drawing.Size(203, 22)
        Me.sMobile1.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(20, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 21)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Função"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(21, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 21)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Email"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNome1
        '
        Me.sNome1.Location = New System.Drawing.Point(139, 18)
        Me.sNome1.Name = "sNome1"
        Me.sNome1.OcxState = CType(resources.GetObject("sNome1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome1.Size = New System.Drawing.Size(323, 22)
        Me.sNome1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome1, "O contacto principal dentro da empresa")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(21, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 21)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Fax"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone1
        '
        Me.sPhone1.Location = New System.Drawing.Point(140, 43)
        Me.sPhone1.Name = "sPhone1"
        Me.sPhone1.OcxState = CType(resources.GetObject("sPhone1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone1.Size = New System.Drawing.Size(203, 22)
        Me.sPhone1.TabIndex = 1
        '
        'sDept1
        '
        Me.sDept1.Location = New System.Drawing.Point(139, 117)
        Me.sDept1.Name = "sDept1"
        Me.sDept1.OcxState = CType(resources.GetObject("sDept1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept1.Size = New System.Drawing.Size(179, 22)
        Me.sDept1.TabIndex = 11
        '
        'sEmail1
        '
        Me.sEmail1.Location = New System.Drawing.Point(140, 91)
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.OcxState = CType(resources.GetObject("sEmail1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail1.Size = New System.Drawing.Size(323, 22)
        Me.sEmail1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(21, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 22)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Telefone"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage6.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage6
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.sMobile4)
        Me.NicePanel8.Controls.Add(Me.sDept4)
        Me.NicePanel8.Controls.Add(Me.sPhone4)
        Me.NicePanel8.Controls.Add(Me.sEmail4)
        Me.NicePanel8.Controls.Add(Me.sNome4)
        Me.NicePanel8.Controls.Add(Me.lMovel4)
        Me.NicePanel8.Controls.Add(Me.lDept4)
        Me.NicePanel8.Controls.Add(Me.lNome4)
        Me.NicePanel8.Controls.Add(Me.lEmail4)
        Me.NicePanel8.Controls.Add(Me.lTel4)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage11
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.Contact_person
        HeaderImage12.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage12
        Me.NicePanel8.HeaderText = "Contacto 4"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(139, 447)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(737, 116)
        ContainerStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle6.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle6.ContainerStyle = ContainerStyle6
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle11.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle11.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle11.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle11.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle11.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle6.FooterStyle = PanelHeaderStyle11
        PanelHeaderStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle12.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle12.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.NicePanel8.Style = PanelStyle6
        Me.NicePanel8.TabIndex = 6
        '
        'sMobile4
        '
        Me.sMobile4.Location = New System.Drawing.Point(528, 80)
        Me.sMobile4.Name = "sMobile4"
        Me.sMobile4.OcxState = CType(resources.GetObject("sMobile4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile4.Size = New System.Drawing.Size(184, 22)
        Me.sMobile4.TabIndex = 4
        '
        'sDept4
        '
        Me.sDept4.Location = New System.Drawing.Point(528, 32)
        Me.sDept4.Name = "sDept4"
        Me.sDept4.OcxState = CType(resources.GetObject("sDept4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept4.Size = New System.Drawing.Size(184, 22)
        Me.sDept4.TabIndex = 2
        '
        'sPhone4
        '
        Me.sPhone4.Location = New System.Drawing.Point(528, 56)
        Me.sPhone4.Name = "sPhone4"
        Me.sPhone4.OcxState = CType(resources.GetObject("sPhone4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone4.Size = New System.Drawing.Size(184, 22)
        Me.sPhone4.TabIndex = 3
        '
        'sEmail4
        '
        Me.sEmail4.Location = New System.Drawing.Point(88, 56)
        Me.sEmail4.Name = "sEmail4"
        Me.sEmail4.OcxState = CType(resources.GetObject("sEmail4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail4.Size = New System.Drawing.Size(304, 22)
        Me.sEmail4.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sEmail4, "O Nome do Cliente/Empresa")
        '
        'sNome4
        '
        Me.sNome4.Location = New System.Drawing.Point(88, 32)
        Me.sNome4.Name = "sNome4"
        Me.sNome4.OcxState = CType(resources.GetObject("sNome4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome4.Size = New System.Drawing.Size(304, 22)
        Me.sNome4.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome4, "O Nome do Cliente/Empresa")
        '
        'lMovel4
        '
        Me.lMovel4.BackColor = System.Drawing.Color.Transparent
        Me.lMovel4.Location = New System.Drawing.Point(440, 80)
        Me.lMovel4.Name = "lMovel4"
        Me.lMovel4.Size = New System.Drawing.Size(88, 21)
        Me.lMovel4.TabIndex = 9
        Me.lMovel4.Text = "Telemóvel"
        Me.lMovel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept4
        '
        Me.lDept4.BackColor = System.Drawing.Color.Transparent
        Me.lDept4.Location = New System.Drawing.Point(440, 32)
        Me.lDept4.Name = "lDept4"
        Me.lDept4.Size = New System.Drawing.Size(88, 21)
        Me.lDept4.TabIndex = 7
        Me.lDept4.Text = "Função"
        Me.lDept4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome4
        '
        Me.lNome4.BackColor = System.Drawing.Color.Transparent
        Me.lNome4.Location = New System.Drawing.Point(16, 32)
        Me.lNome4.Name = "lNome4"
        Me.lNome4.Size = New System.Drawing.Size(72, 21)
        Me.lNome4.TabIndex = 5
        Me.lNome4.Text = "Nome"
        Me.lNome4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail4
        '
        Me.lEmail4.BackColor = System.Drawing.Color.Transparent
        Me.lEmail4.Location = New System.Drawing.Point(16, 56)
        Me.lEmail4.Name = "lEmail4"
        Me.lEmail4.Size = New System.Drawing.Size(72, 21)
        Me.lEmail4.TabIndex = 6
        Me.lEmail4.Text = "Email"
        Me.lEmail4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel4
        '
        Me.lTel4.BackColor = System.Drawing.Color.Transparent
        Me.lTel4.Location = New System.Drawing.Point(440, 56)
        Me.lTel4.Name = "lTel4"
        Me.lTel4.Size = New System.Drawing.Size(88, 21)
        Me.lTel4.TabIndex = 8
        Me.lTel4.Text = "Telefone"
        Me.lTel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel7
        '
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage7.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage7
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.sMobile3)
        Me.NicePanel7.Controls.Add(Me.sDept3)
        Me.NicePanel7.Controls.Add(Me.sPhone3)
        Me.NicePanel7.Controls.Add(Me.sEmail3)
        Me.NicePanel7.Controls.Add(Me.sNome3)
        Me.NicePanel7.Controls.Add(Me.lMovel3)
        Me.NicePanel7.Controls.Add(Me.lDept3)
        Me.NicePanel7.Controls.Add(Me.lNome3)
        Me.NicePanel7.Controls.Add(Me.lEmail3)
        Me.NicePanel7.Controls.Add(Me.lTel3)
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage13.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage13
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.Contact_person
        HeaderImage14.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage14
        Me.NicePanel7.HeaderText = "Contacto 3"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(139, 318)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(737, 116)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle13.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel7.Style = PanelStyle7
        Me.NicePanel7.TabIndex = 5
        '
        'sMobile3
        '
        Me.sMobile3.Location = New System.Drawing.Point(536, 80)
        Me.sMobile3.Name = "sMobile3"
        Me.sMobile3.OcxState = CType(resources.GetObject("sMobile3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile3.Size = New System.Drawing.Size(184, 22)
        Me.sMobile3.TabIndex = 4
        '
        'sDept3
        '
        Me.sDept3.Location = New System.Drawing.Point(536, 32)
        Me.sDept3.Name = "sDept3"
        Me.sDept3.OcxState = CType(resources.GetObject("sDept3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept3.Size = New System.Drawing.Size(184, 22)
        Me.sDept3.TabIndex = 2
        '
        'sPhone3
        '
        Me.sPhone3.Location = New System.Drawing.Point(536, 56)
        Me.sPhone3.Name = "sPhone3"
        Me.sPhone3.OcxState = CType(resources.GetObject("sPhone3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone3.Size = New System.Drawing.Size(184, 22)
        Me.sPhone3.TabIndex = 3
        '
        'sEmail3
        '
        Me.sEmail3.Location = New System.Drawing.Point(96, 56)
        Me.sEmail3.Name = "sEmail3"
        Me.sEmail3.OcxState = CType(resources.GetObject("sEmail3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail3.Size = New System.Drawing.Size(304, 22)
        Me.sEmail3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sEmail3, "O Nome do Cliente/Empresa")
        '
        'sNome3
        '
        Me.sNome3.Location = New System.Drawing.Point(96, 32)
        Me.sNome3.Name = "sNome3"
        Me.sNome3.OcxState = CType(resources.GetObject("sNome3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome3.Size = New System.Drawing.Size(304, 22)
        Me.sNome3.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome3, "O Nome do Cliente/Empresa")
        '
        'lMovel3
        '
        Me.lMovel3.BackColor = System.Drawing.Color.Transparent
        Me.lMovel3.Location = New System.Drawing.Point(448, 80)
        Me.lMovel3.Name = "lMovel3"
        Me.lMovel3.Size = New System.Drawing.Size(80, 21)
        Me.lMovel3.TabIndex = 9
        Me.lMovel3.Text = "Telemóvel"
        Me.lMovel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept3
        '
        Me.lDept3.BackColor = System.Drawing.Color.Transparent
        Me.lDept3.Location = New System.Drawing.Point(448, 32)
        Me.lDept3.Name = "lDept3"
        Me.lDept3.Size = New System.Drawing.Size(80, 21)
        Me.lDept3.TabIndex = 7
        Me.lDept3.Text = "Função"
        Me.lDept3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome3
        '
        Me.lNome3.BackColor = System.Drawing.Color.Transparent
        Me.lNome3.Location = New System.Drawing.Point(24, 32)
        Me.lNome3.Name = "lNome3"
        Me.lNome3.Size = New System.Drawing.Size(72, 21)
        Me.lNome3.TabIndex = 5
        Me.lNome3.Text = "Nome"
        Me.lNome3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail3
        '
        Me.lEmail3.BackColor = System.Drawing.Color.Transparent
        Me.lEmail3.Location = New System.Drawing.Point(24, 56)
        Me.lEmail3.Name = "lEmail3"
        Me.lEmail3.Size = New System.Drawing.Size(72, 21)
        Me.lEmail3.TabIndex = 6
        Me.lEmail3.Text = "Email"
        Me.lEmail3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel3
        '
        Me.lTel3.BackColor = System.Drawing.Color.Transparent
        Me.lTel3.Location = New System.Drawing.Point(448, 56)
        Me.lTel3.Name = "lTel3"
        Me.lTel3.Size = New System.Drawing.Size(80, 21)
        Me.lTel3.TabIndex = 8
        Me.lTel3.Text = "Telefone"
        Me.lTel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage8.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage8
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.sMobile2)
        Me.NicePanel6.Controls.Add(Me.sDept2)
        Me.NicePanel6.Controls.Add(Me.sPhone2)
        Me.NicePanel6.Controls.Add(Me.sEmail2)
        Me.NicePanel6.Controls.Add(Me.sNome2)
        Me.NicePanel6.Controls.Add(Me.lMovel2)
        Me.NicePanel6.Controls.Add(Me.lDept2)
        Me.NicePanel6.Controls.Add(Me.lNome2)
        Me.NicePanel6.Controls.Add(Me.lEmail2)
        Me.NicePanel6.Controls.Add(Me.lTel2)
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage15.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage15
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.Contact_person
        HeaderImage16.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage16
        Me.NicePanel6.HeaderText = "Contacto 2"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(139, 188)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(737, 116)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle15.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle16.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = PureComponents.NicePanel.PanelHeaderSize.Regular
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel6.Style = PanelStyle8
        Me.NicePanel6.TabIndex = 4
        '
        'sMobile2
        '
        Me.sMobile2.Location = New System.Drawing.Point(536, 80)
        Me.sMobile2.Name = "sMobile2"
        Me.sMobile2.OcxState = CType(resources.GetObject("sMobile2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile2.Size = New System.Drawing.Size(184, 22)
        Me.sMobile2.TabIndex = 4
        '
        'sDept2
        '
        Me.sDept2.Location = New System.Drawing.Point(536, 32)
        Me.sDept2.Name = "sDept2"
        Me.sDept2.OcxState = CType(resources.GetObject("sDept2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept2.Size = New System.Drawing.Size(184, 22)
        Me.sDept2.TabIndex = 2
        '
        'sPhone2
        '
        Me.sPhone2.Location = New System.Drawing.Point(536, 56)
        Me.sPhone2.Name = "sPhone2"
        Me.sPhone2.OcxState = CType(resources.GetObject("sPhone2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone2.Size = New System.Drawing.Size(184, 22)
        Me.sPhone2.TabIndex = 3
        '
        'sEmail2
        '
        Me.sEmail2.Location = New System.Drawing.Point(96, 56)
        Me.sEmail2.Name = "sEmail2"
        Me.sEmail2.OcxState = CType(resources.GetObject("sEmail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail2.Size = New System.Drawing.Size(304, 22)
        Me.sEmail2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sEmail2, "O Nome do Cliente/Empresa")
        '
        'sNome2
        '
        Me.sNome2.Location = New System.Drawing.Point(96, 32)
        Me.sNome2.Name = "sNome2"
        Me.sNome2.OcxState = CType(resources.GetObject("sNome2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome2.Size = New System.Drawing.Size(304, 22)
        Me.sNome2.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome2, "O Nome do Cliente/Empresa")
        '
        'lMovel2
        '
        Me.lMovel2.BackColor = System.Drawing.Color.Transparent
        Me.lMovel2.Location = New System.Drawing.Point(448, 80)
        Me.lMovel2.Name = "lMovel2"
        Me.lMovel2.Size = New System.Drawing.Size(80, 21)
        Me.lMovel2.TabIndex = 9
        Me.lMovel2.Text = "Telemóvel"
        Me.lMovel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept2
        '
        Me.lDept2.BackColor = System.Drawing.Color.Transparent
        Me.lDept2.Location = New System.Drawing.Point(448, 32)
        Me.lDept2.Name = "lDept2"
        Me.lDept2.Size = New System.Drawing.Size(80, 21)
        Me.lDept2.TabIndex = 7
        Me.lDept2.Text = "Função"
        Me.lDept2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome2
        '
        Me.lNome2.BackColor = System.Drawing.Color.Transparent
        Me.lNome2.Location = New System.Drawing.Point(24, 32)
        Me.lNome2.Name = "lNome2"
        Me.lNome2.Size = New System.Drawing.Size(72, 21)
        Me.lNome2.TabIndex = 5
        Me.lNome2.Text = "Nome"
        Me.lNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail2
        '
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Location = New System.Drawing.Point(24, 56)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(72, 21)
        Me.lEmail2.TabIndex = 6
        Me.lEmail2.Text = "Email"
        Me.lEmail2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel2
        '
        Me.lTel2.BackColor = System.Drawing.Color.Transparent
        Me.lTel2.Location = New System.Drawing.Point(448, 56)
        Me.lTel2.Name = "lTel2"
        Me.lTel2.Size = New System.Drawing.Size(80, 21)
        Me.lTel2.TabIndex = 8
        Me.lTel2.Text = "Telefone"
        Me.lTel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnMapa)
        Me.UltraTabPageControl2.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1037, 598)
        '
        'btnMapa
        '
        Appearance2.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Me.btnMapa.Appearance = Appearance2
        Me.btnMapa.ImageSize = New System.Drawing.Size(38, 38)
        Me.btnMapa.Location = New System.Drawing.Point(948, 530)
        Me.btnMapa.Name = "btnMapa"
        Me.btnMapa.Size = New System.Drawing.Size(53, 46)
        Me.btnMapa.TabIndex = 3
        Me.btnMapa.UseMnemonic = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(2, 5)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1033, 586)
        Me.WebBrowser1.TabIndex = 0
        '
        'btnGen
        '
        Appearance3.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnGen.Appearance = Appearance3
        Me.btnGen.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGen.Location = New System.Drawing.Point(18, 121)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(104, 46)
        Me.btnGen.TabIndex = 8
        Me.btnGen.Text = "Genérico"
        '
        'btnPrint
        '
        Appearance4.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnPrint.Appearance = Appearance4
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(18, 366)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 46)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Imprime"
        '
        'btnReturn
        '
        Appearance5.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnReturn.Appearance = Appearance5
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(18, 560)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 46)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnFact
        '
        Appearance6.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnFact.Appearance = Appearance6
        Me.btnFact.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFact.Location = New System.Drawing.Point(18, 221)
        Me.btnFact.Name = "btnFact"
        Me.btnFact.Size = New System.Drawing.Size(104, 46)
        Me.btnFact.TabIndex = 1
        Me.btnFact.Text = "Faturas"
        '
        'btnEdita
        '
        Appearance7.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnEdita.Appearance = Appearance7
        Me.btnEdita.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnEdita.Location = New System.Drawing.Point(18, 441)
        Me.btnEdita.Name = "btnEdita"
        Me.btnEdita.Size = New System.Drawing.Size(104, 46)
        Me.btnEdita.TabIndex = 6
        Me.btnEdita.Text = "Edita"
        '
        'btnNext
        '
        Appearance8.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Appearance8.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance8
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(74, 610)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 46)
        Me.btnNext.TabIndex = 11
        '
        'btnPrev
        '
        Appearance9.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance9
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(18, 610)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 46)
        Me.btnPrev.TabIndex = 10
        '
        'btnSave
        '
        Appearance10.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnSave.Appearance = Appearance10
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(18, 490)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(104, 46)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Salva"
        '
        'btnCRec
        '
        Appearance11.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnCRec.Appearance = Appearance11
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(18, 170)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(104, 46)
        Me.btnCRec.TabIndex = 0
        Me.btnCRec.Text = "C/Rec"
        '
        'UltraTabControl1
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.BackColor2 = System.Drawing.Color.Transparent
        Me.UltraTabControl1.Appearance = Appearance12
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Location = New System.Drawing.Point(7, 50)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1041, 621)
        Me.UltraTabControl1.TabIndex = 0
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Ficha do Cliente"
        UltraTab2.TabPage = Me.UltraTabPageControl6
        UltraTab2.Text = "Contactos"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Mapa"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1037, 598)
        '
        'btnTxn
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnTxn.Appearance = Appearance13
        Me.btnTxn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTxn.Location = New System.Drawing.Point(18, 319)
        Me.btnTxn.Name = "btnTxn"
        Me.btnTxn.Size = New System.Drawing.Size(104, 46)
        Me.btnTxn.TabIndex = 4
        Me.btnTxn.Text = "Trans"
        '
        'btnOrc
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnOrc.Appearance = Appearance14
        Me.btnOrc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOrc.Location = New System.Drawing.Point(18, 270)
        Me.btnOrc.Name = "btnOrc"
        Me.btnOrc.Size = New System.Drawing.Size(104, 46)
        Me.btnOrc.TabIndex = 2
        Me.btnOrc.Text = "Orçam"
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage9.Image = Nothing
        ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage9.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage9
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.UltraTabControl1)
        HeaderImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage17.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage17
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.Cog
        HeaderImage18.Image = CType(resources.GetObject("HeaderImage18.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage18
        Me.NicePanel3.HeaderText = "Ficha de Cliente"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(148, 3)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(1053, 671)
        ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle9.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle9.ForeColor = System.Drawing.Color.Black
        ContainerStyle9.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle9.ContainerStyle = ContainerStyle9
        PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle17.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle17.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle17.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle17.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle9.FooterStyle = PanelHeaderStyle17
        PanelHeaderStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle18.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle18.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle18.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle18.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle18.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle18.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle9.HeaderStyle = PanelHeaderStyle18
        Me.NicePanel3.Style = PanelStyle9
        Me.NicePanel3.TabIndex = 1
        '
        'NicePanel9
        '
        Me.NicePanel9.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel9.CollapseButton = False
        ContainerImage10.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage10.Image = Nothing
        ContainerImage10.Size = PureComponents.NicePanel.ContainerImageSize.Cover
        ContainerImage10.Transparency = 50
        Me.NicePanel9.ContainerImage = ContainerImage10
        Me.NicePanel9.ContextMenuButton = False
        Me.NicePanel9.Controls.Add(Me.btnGen)
        Me.NicePanel9.Controls.Add(Me.btnReturn)
        Me.NicePanel9.Controls.Add(Me.btnCRec)
        Me.NicePanel9.Controls.Add(Me.btnFact)
        Me.NicePanel9.Controls.Add(Me.btnPrint)
        Me.NicePanel9.Controls.Add(Me.btnOrc)
        Me.NicePanel9.Controls.Add(Me.btnPrev)
        Me.NicePanel9.Controls.Add(Me.btnNext)
        Me.NicePanel9.Controls.Add(Me.btnEdita)
        Me.NicePanel9.Controls.Add(Me.btnSave)
        Me.NicePanel9.Controls.Add(Me.btnTxn)
        HeaderImage19.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage19.Image = Nothing
        Me.NicePanel9.FooterImage = HeaderImage19
        Me.NicePanel9.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel9.FooterVisible = False
        Me.NicePanel9.ForeColor = System.Drawing.Color.Black
        HeaderImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage20.Image = Nothing
        Me.NicePanel9.HeaderImage = HeaderImage20
        Me.NicePanel9.HeaderText = "Opções"
        Me.NicePanel9.IsExpanded = True
        Me.NicePanel9.Location = New System.Drawing.Point(2, 3)
        Me.NicePanel9.Name = "NicePanel9"
        Me.NicePanel9.OriginalFooterVisible = False
        Me.NicePanel9.OriginalHeight = 0
        Me.NicePanel9.Resizable = False
        Me.NicePanel9.Size = New System.Drawing.Size(139, 671)
        ContainerStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle10.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle10.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle10.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle10.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle10.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle10.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle10.ForeColor = System.Drawing.Color.Black
        ContainerStyle10.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle10.ContainerStyle = ContainerStyle10
        PanelHeaderStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle19.FillStyle = PureComponents.NicePanel.FillStyle.SolidVert
        PanelHeaderStyle19.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle19.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle19.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle19.Size = PureComponents.NicePanel.PanelHeaderSize.Smaller
        PanelStyle10.FooterStyle = PanelHeaderStyle19
        PanelHeaderStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle20.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle20.FillStyle = PureComponents.NicePanel.FillStyle.SolidHorz
        PanelHeaderStyle20.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle20.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle20.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle20.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle10.HeaderStyle = PanelHeaderStyle20
        Me.NicePanel9.Style = PanelStyle10
        Me.NicePanel9.TabIndex = 0
        '
        'sNumCred
        '
        Me.sNumCred.Location = New System.Drawing.Point(141, 223)
        Me.sNumCred.Name = "sNumCred"
        Me.sNumCred.OcxState = CType(resources.GetObject("sNumCred.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumCred.Size = New System.Drawing.Size(120, 22)
        Me.sNumCred.TabIndex = 8
        '
        'lCC
        '
        Me.lCC.BackColor = System.Drawing.Color.Transparent
        Me.lCC.Location = New System.Drawing.Point(10, 224)
        Me.lCC.Name = "lCC"
        Me.lCC.Size = New System.Drawing.Size(125, 21)
        Me.lCC.TabIndex = 28
        Me.lCC.Text = "Número de Crédito 1"
        Me.lCC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNumCred2
        '
        Me.sNumCred2.Location = New System.Drawing.Point(141, 272)
        Me.sNumCred2.Name = "sNumCred2"
        Me.sNumCred2.OcxState = CType(resources.GetObject("sNumCred2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumCred2.Size = New System.Drawing.Size(120, 22)
        Me.sNumCred2.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(10, 273)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 21)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Número de Crédito 2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(214, 246)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 24)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "+"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(214, 295)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 24)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "+"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafInt2
        '
        Me.sPlafInt2.Location = New System.Drawing.Point(228, 296)
        Me.sPlafInt2.Name = "sPlafInt2"
        Me.sPlafInt2.OcxState = CType(resources.GetObject("sPlafInt2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafInt2.Size = New System.Drawing.Size(72, 22)
        Me.sPlafInt2.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.sPlafInt2, "Máximo de crédito atribuído ao cliente")
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(10, 297)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 21)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Plafond de Crédito 2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafond2
        '
        Me.sPlafond2.Location = New System.Drawing.Point(141, 296)
        Me.sPlafond2.Name = "sPlafond2"
        Me.sPlafond2.OcxState = CType(resources.GetObject("sPlafond2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafond2.Size = New System.Drawing.Size(73, 22)
        Me.sPlafond2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.sPlafond2, "Máximo de crédito atribuído ao cliente")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(303, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 24)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "="
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafTot
        '
        Me.sPlafTot.Location = New System.Drawing.Point(318, 247)
        Me.sPlafTot.Name = "sPlafTot"
        Me.sPlafTot.OcxState = CType(resources.GetObject("sPlafTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafTot.Size = New System.Drawing.Size(72, 22)
        Me.sPlafTot.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.sPlafTot, "Máximo de crédito atribuído ao cliente")
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(303, 295)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 24)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "="
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafTot2
        '
        Me.sPlafTot2.Location = New System.Drawing.Point(318, 296)
        Me.sPlafTot2.Name = "sPlafTot2"
        Me.sPlafTot2.OcxState = CType(resources.GetObject("sPlafTot2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafTot2.Size = New System.Drawing.Size(72, 22)
        Me.sPlafTot2.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.sPlafTot2, "Máximo de crédito atribuído ao cliente")
        '
        'NORVALIA_Ficha
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1201, 676)
        Me.Controls.Add(Me.NicePanel9)
        Me.Controls.Add(Me.NicePanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NORVALIA_Ficha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.sPrazo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sConta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNivel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pStatus.ResumeLayout(False)
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pNotes.ResumeLayout(False)
        Me.pNotes.PerformLayout()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pAddress.ResumeLayout(False)
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel8.ResumeLayout(False)
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel9.ResumeLayout(False)
        CType(Me.sNumCred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumCred2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafInt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafond2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafTot2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
