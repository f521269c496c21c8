Partial Class PCFFOR_Ficha_Fornecedor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage31 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage31 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage61 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle31 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle31 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle31 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle32 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFFOR_Ficha_Fornecedor))
        Dim ContainerImage41 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage71 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage81 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle41 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle41 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle41 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle42 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage51 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle51 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle51 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle51 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle52 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage61 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage121 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle61 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle61 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle61 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle62 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ContainerImage71 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage131 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage141 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle71 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle71 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle71 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle72 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage81 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage151 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage161 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle81 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle81 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle81 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle82 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage91 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage171 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage181 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle91 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle91 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle91 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle92 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage101 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage191 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage201 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle101 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle101 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle101 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle102 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage111 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage211 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage221 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle111 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle111 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle111 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle112 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage121 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage231 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage241 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle121 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle121 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle121 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle122 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.sFornNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sFornCode = New AxPOWEREDITLib.AxPowerEdit
        Me.lVAT = New System.Windows.Forms.Label
        Me.lCont = New System.Windows.Forms.Label
        Me.lName = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.sMethod = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDesct = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.lDesct = New System.Windows.Forms.Label
        Me.lMeth = New System.Windows.Forms.Label
        Me.lPrazo = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sConta = New AxPOWEREDITLib.AxPowerEdit
        Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit
        Me.sNivel = New AxPOWEREDITLib.AxPowerEdit
        Me.sClass = New AxPOWEREDITLib.AxPowerEdit
        Me.lVend = New System.Windows.Forms.Label
        Me.lAcct = New System.Windows.Forms.Label
        Me.lGroup = New System.Windows.Forms.Label
        Me.lLevel = New System.Windows.Forms.Label
        Me.lReg = New System.Windows.Forms.Label
        Me.lClass = New System.Windows.Forms.Label
        Me.lTip = New System.Windows.Forms.Label
        Me.pStatus = New PureComponents.NicePanel.NicePanel
        Me.sEntryDt = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.sStatus = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.pNotes = New PureComponents.NicePanel.NicePanel
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit
        Me.sNotes = New AxPOWEREDITLib.AxPowerEdit
        Me.pAddress = New PureComponents.NicePanel.NicePanel
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit
        Me.lEmail = New System.Windows.Forms.Label
        Me.lFax = New System.Windows.Forms.Label
        Me.lPhone = New System.Windows.Forms.Label
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit
        Me.lCountry = New System.Windows.Forms.Label
        Me.lPost = New System.Windows.Forms.Label
        Me.lLoc = New System.Windows.Forms.Label
        Me.lEnd = New System.Windows.Forms.Label
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel
        Me.sMobile4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome4 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel4 = New System.Windows.Forms.Label
        Me.lDept4 = New System.Windows.Forms.Label
        Me.lNome4 = New System.Windows.Forms.Label
        Me.lEmail4 = New System.Windows.Forms.Label
        Me.lTel4 = New System.Windows.Forms.Label
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel
        Me.sMobile3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome3 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel3 = New System.Windows.Forms.Label
        Me.lDept3 = New System.Windows.Forms.Label
        Me.lNome3 = New System.Windows.Forms.Label
        Me.lEmail3 = New System.Windows.Forms.Label
        Me.lTel3 = New System.Windows.Forms.Label
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.sMobile2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome2 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel2 = New System.Windows.Forms.Label
        Me.lDept2 = New System.Windows.Forms.Label
        Me.lNome2 = New System.Windows.Forms.Label
        Me.lEmail2 = New System.Windows.Forms.Label
        Me.lTel2 = New System.Windows.Forms.Label
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.sMobile1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome1 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel1 = New System.Windows.Forms.Label
        Me.lDept1 = New System.Windows.Forms.Label
        Me.lNome1 = New System.Windows.Forms.Label
        Me.lemail1 = New System.Windows.Forms.Label
        Me.lTel1 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel
        Me.btnEnc = New Infragistics.Win.Misc.UltraButton
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton
        Me.btnTxn = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnFact = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnEdita = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.btnMapa = New Infragistics.Win.Misc.UltraButton
        Me.UltraTabPageControl1.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFornNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFornCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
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
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NicePanel5.SuspendLayout()
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'UltraTabPageControl1
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel4)
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel2)
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel1)
        Me.UltraTabPageControl1.Controls.Add(Me.pStatus)
        Me.UltraTabPageControl1.Controls.Add(Me.pNotes)
        Me.UltraTabPageControl1.Controls.Add(Me.pAddress)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1028, 534)
        'NicePanel4
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        ContainerImage31.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage31.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage31.Image = Nothing
        ContainerImage31.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage31.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage31
        Me.NicePanel4.Controls.Add(Me.sSin)
        Me.NicePanel4.Controls.Add(Me.sContact)
        Me.NicePanel4.Controls.Add(Me.sFornNm)
        Me.NicePanel4.Controls.Add(Me.sFornCode)
        Me.NicePanel4.Controls.Add(Me.lVAT)
        Me.NicePanel4.Controls.Add(Me.lCont)
        Me.NicePanel4.Controls.Add(Me.lName)
        Me.NicePanel4.Controls.Add(Me.lCli)
        HeaderImage31.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage31.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage31
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage61.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage61.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage61
        Me.NicePanel4.HeaderText = "NicePanel4"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(16, 8)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(568, 112)
        ContainerStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle31.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle31.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle31.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle31.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle31.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle31.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle31.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle31.ForeColor = System.Drawing.Color.Black
        ContainerStyle31.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle31.ContainerStyle = ContainerStyle31
        PanelHeaderStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle31.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle31.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle31.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle31.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle31.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle31.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle31.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle31.FooterStyle = PanelHeaderStyle31
        PanelHeaderStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle32.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle32.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle32.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle32.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle32.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle32.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle32.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle31.HeaderStyle = PanelHeaderStyle32
        Me.NicePanel4.Style = PanelStyle31
        Me.NicePanel4.TabIndex = 0
        'sSin
        Me.sSin.Location = New System.Drawing.Point(136, 80)
        Me.sSin.Name = "sSin"
        Me.sSin.OcxState = CType(resources.GetObject("sSin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSin.Size = New System.Drawing.Size(152, 22)
        Me.sSin.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.sSin, "O número de identificação fiscal")
        'sContact
        Me.sContact.Location = New System.Drawing.Point(136, 56)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(328, 22)
        Me.sContact.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sContact, "O contacto principal dentro da empresa")
        'sFornNm
        Me.sFornNm.Location = New System.Drawing.Point(136, 32)
        Me.sFornNm.Name = "sFornNm"
        Me.sFornNm.OcxState = CType(resources.GetObject("sFornNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFornNm.Size = New System.Drawing.Size(328, 22)
        Me.sFornNm.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sFornNm, "O Nome do Cliente/Empresa")
        'sFornCode
        Me.sFornCode.Location = New System.Drawing.Point(136, 8)
        Me.sFornCode.Name = "sFornCode"
        Me.sFornCode.OcxState = CType(resources.GetObject("sFornCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFornCode.Size = New System.Drawing.Size(96, 22)
        Me.sFornCode.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sFornCode, "O código que identifica o Cliente")
        'lVAT
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(12, 80)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(112, 21)
        Me.lVAT.TabIndex = 25
        Me.lVAT.Text = "Nº de Contribuinte"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lCont
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(12, 56)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(112, 21)
        Me.lCont.TabIndex = 24
        Me.lCont.Text = "Contacto Principal"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lName
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(12, 32)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(112, 21)
        Me.lName.TabIndex = 23
        Me.lName.Text = "Nome do Fornecedor"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lCli
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(12, 8)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(112, 21)
        Me.lCli.TabIndex = 22
        Me.lCli.Text = "Códº Fornecedor"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NicePanel2
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage41.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage41.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage41.Image = Nothing
        ContainerImage41.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage41.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage41
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Panel1)
        HeaderImage71.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage71.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage71
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage81.ClipArt = PureComponents.NicePanel.ImageClipArt.General_Accounting
        HeaderImage81.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage81
        Me.NicePanel2.HeaderText = "Financeiro"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(600, 368)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(408, 160)
        ContainerStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle41.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle41.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle41.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle41.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle41.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle41.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle41.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle41.ForeColor = System.Drawing.Color.Black
        ContainerStyle41.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle41.ContainerStyle = ContainerStyle41
        PanelHeaderStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle41.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle41.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle41.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle41.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle41.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle41.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle41.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle41.FooterStyle = PanelHeaderStyle41
        PanelHeaderStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle42.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle42.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle42.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle42.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle42.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle42.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle42.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle41.HeaderStyle = PanelHeaderStyle42
        Me.NicePanel2.Style = PanelStyle41
        Me.NicePanel2.TabIndex = 6
        'Panel1
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.sMethod)
        Me.Panel1.Controls.Add(Me.sDesct)
        Me.Panel1.Controls.Add(Me.sPrazo)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.lDesct)
        Me.Panel1.Controls.Add(Me.lMeth)
        Me.Panel1.Controls.Add(Me.lPrazo)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(392, 120)
        Me.Panel1.TabIndex = 0
        Me.Panel1.Tag = "NicePanelAutoScroll"
        Me.Panel1.Text = "NicePanelAutoScroll"
        'sMethod
        Me.sMethod.CausesValidation = False
        Me.sMethod.DataSource = Nothing
        Me.sMethod.Location = New System.Drawing.Point(189, 29)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.OcxState = CType(resources.GetObject("sMethod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMethod.Size = New System.Drawing.Size(59, 21)
        Me.sMethod.TabIndex = 1
        'sDesct
        Me.sDesct.Location = New System.Drawing.Point(189, 53)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.OcxState = CType(resources.GetObject("sDesct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct.Size = New System.Drawing.Size(59, 22)
        Me.sDesct.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sDesct, "Desconto global normalmente concedido a este cliente")
        'sPrazo
        Me.sPrazo.Location = New System.Drawing.Point(189, 5)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(59, 22)
        Me.sPrazo.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sPrazo, "Dias normalmente concedidos para pagamento de Faturas")
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(264, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 24)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "dias"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lDesct
        Me.lDesct.BackColor = System.Drawing.Color.Transparent
        Me.lDesct.Location = New System.Drawing.Point(24, 56)
        Me.lDesct.Name = "lDesct"
        Me.lDesct.Size = New System.Drawing.Size(120, 21)
        Me.lDesct.TabIndex = 47
        Me.lDesct.Text = "Desconto Global"
        Me.lDesct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lMeth
        Me.lMeth.BackColor = System.Drawing.Color.Transparent
        Me.lMeth.Location = New System.Drawing.Point(24, 32)
        Me.lMeth.Name = "lMeth"
        Me.lMeth.Size = New System.Drawing.Size(120, 21)
        Me.lMeth.TabIndex = 46
        Me.lMeth.Text = "Método de Pagamento"
        Me.lMeth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lPrazo
        Me.lPrazo.BackColor = System.Drawing.Color.Transparent
        Me.lPrazo.Location = New System.Drawing.Point(24, 8)
        Me.lPrazo.Name = "lPrazo"
        Me.lPrazo.Size = New System.Drawing.Size(120, 21)
        Me.lPrazo.TabIndex = 45
        Me.lPrazo.Text = "Prazo de Pagamento"
        Me.lPrazo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NicePanel1
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage51.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage51.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage51.Image = Nothing
        ContainerImage51.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage51.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage51
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sType)
        Me.NicePanel1.Controls.Add(Me.sRegion)
        Me.NicePanel1.Controls.Add(Me.sVend)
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
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage9.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage9
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.General_Tools
        HeaderImage10.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage10
        Me.NicePanel1.HeaderText = "Diversos"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(600, 128)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(408, 232)
        ContainerStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle51.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle51.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle51.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle51.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle51.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle51.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle51.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle51.ForeColor = System.Drawing.Color.Black
        ContainerStyle51.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle51.ContainerStyle = ContainerStyle51
        PanelHeaderStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle51.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle51.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle51.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle51.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle51.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle51.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle51.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle51.FooterStyle = PanelHeaderStyle51
        PanelHeaderStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle52.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle52.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle52.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle52.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle52.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle52.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle52.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle51.HeaderStyle = PanelHeaderStyle52
        Me.NicePanel1.Style = PanelStyle51
        Me.NicePanel1.TabIndex = 5
        'sType
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(192, 32)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(88, 21)
        Me.sType.TabIndex = 0
        'sRegion
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(192, 80)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(88, 21)
        Me.sRegion.TabIndex = 2
        'sVend
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(192, 176)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 6
        'sConta
        Me.sConta.Location = New System.Drawing.Point(192, 152)
        Me.sConta.Name = "sConta"
        Me.sConta.OcxState = CType(resources.GetObject("sConta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta.Size = New System.Drawing.Size(96, 22)
        Me.sConta.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.sConta, "Número de conta para a Contabilidade")
        'sGrupo
        Me.sGrupo.Location = New System.Drawing.Point(192, 128)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(40, 22)
        Me.sGrupo.TabIndex = 4
        'sNivel
        Me.sNivel.Location = New System.Drawing.Point(192, 104)
        Me.sNivel.Name = "sNivel"
        Me.sNivel.OcxState = CType(resources.GetObject("sNivel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNivel.Size = New System.Drawing.Size(40, 22)
        Me.sNivel.TabIndex = 3
        'sClass
        Me.sClass.Location = New System.Drawing.Point(192, 56)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(40, 22)
        Me.sClass.TabIndex = 1
        'lVend
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(24, 176)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(168, 21)
        Me.lVend.TabIndex = 44
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lAcct
        Me.lAcct.BackColor = System.Drawing.Color.Transparent
        Me.lAcct.Location = New System.Drawing.Point(24, 152)
        Me.lAcct.Name = "lAcct"
        Me.lAcct.Size = New System.Drawing.Size(168, 21)
        Me.lAcct.TabIndex = 43
        Me.lAcct.Text = "Conta Contabilidade"
        Me.lAcct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lGroup
        Me.lGroup.BackColor = System.Drawing.Color.Transparent
        Me.lGroup.Location = New System.Drawing.Point(24, 128)
        Me.lGroup.Name = "lGroup"
        Me.lGroup.Size = New System.Drawing.Size(168, 21)
        Me.lGroup.TabIndex = 42
        Me.lGroup.Text = "Grupo"
        Me.lGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lLevel
        Me.lLevel.BackColor = System.Drawing.Color.Transparent
        Me.lLevel.Location = New System.Drawing.Point(24, 104)
        Me.lLevel.Name = "lLevel"
        Me.lLevel.Size = New System.Drawing.Size(168, 21)
        Me.lLevel.TabIndex = 41
        Me.lLevel.Text = "Nível"
        Me.lLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lReg
        Me.lReg.BackColor = System.Drawing.Color.Transparent
        Me.lReg.Location = New System.Drawing.Point(24, 80)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(168, 21)
        Me.lReg.TabIndex = 40
        Me.lReg.Text = "Região"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lClass
        Me.lClass.BackColor = System.Drawing.Color.Transparent
        Me.lClass.Location = New System.Drawing.Point(24, 56)
        Me.lClass.Name = "lClass"
        Me.lClass.Size = New System.Drawing.Size(168, 21)
        Me.lClass.TabIndex = 39
        Me.lClass.Text = "Classe Desconto"
        Me.lClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lTip
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(24, 32)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(168, 21)
        Me.lTip.TabIndex = 38
        Me.lTip.Text = "Tipo de Fornecedor"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pStatus
        Me.pStatus.BackColor = System.Drawing.Color.Transparent
        Me.pStatus.CollapseButton = False
        ContainerImage61.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage61.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage61.Image = Nothing
        ContainerImage61.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage61.Transparency = 50
        Me.pStatus.ContainerImage = ContainerImage61
        Me.pStatus.ContextMenuButton = False
        Me.pStatus.Controls.Add(Me.sEntryDt)
        Me.pStatus.Controls.Add(Me.lDate)
        Me.pStatus.Controls.Add(Me.sStatus)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage11.Image = Nothing
        Me.pStatus.FooterImage = HeaderImage11
        Me.pStatus.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pStatus.FooterVisible = False
        Me.pStatus.ForeColor = System.Drawing.Color.Black
        HeaderImage121.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage121.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.pStatus.HeaderImage = HeaderImage121
        Me.pStatus.HeaderText = "Situação"
        Me.pStatus.IsExpanded = True
        Me.pStatus.Location = New System.Drawing.Point(600, 8)
        Me.pStatus.Name = "pStatus"
        Me.pStatus.OriginalFooterVisible = False
        Me.pStatus.OriginalHeight = 0
        Me.pStatus.Resizable = False
        Me.pStatus.Size = New System.Drawing.Size(408, 112)
        ContainerStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle61.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle61.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle61.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle61.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle61.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle61.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle61.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle61.ForeColor = System.Drawing.Color.Black
        ContainerStyle61.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle61.ContainerStyle = ContainerStyle61
        PanelHeaderStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle61.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle61.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle61.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle61.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle61.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle61.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle61.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle61.FooterStyle = PanelHeaderStyle61
        PanelHeaderStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle62.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle62.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle62.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle62.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle62.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle62.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle62.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle61.HeaderStyle = PanelHeaderStyle62
        Me.pStatus.Style = PanelStyle61
        Me.pStatus.TabIndex = 4
        'sEntryDt
        Me.sEntryDt.Location = New System.Drawing.Point(176, 72)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.OcxState = CType(resources.GetObject("sEntryDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntryDt.Size = New System.Drawing.Size(88, 22)
        Me.sEntryDt.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sEntryDt, "Data em que o cliente foi adicionado ao ficheiro")
        'lDate
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(56, 72)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(112, 24)
        Me.lDate.TabIndex = 1
        Me.lDate.Text = "Data de Criação"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'sStatus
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
        Me.sStatus.Location = New System.Drawing.Point(80, 32)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(168, 16)
        Me.sStatus.TabIndex = 0
        Me.sStatus.TextIndentation = 4
        Me.ToolTip1.SetToolTip(Me.sStatus, "Indicador da situação actual do Cliente")
        'pNotes
        Me.pNotes.BackColor = System.Drawing.Color.Transparent
        Me.pNotes.CollapseButton = False
        ContainerImage71.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage71.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage71.Image = Nothing
        ContainerImage71.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage71.Transparency = 50
        Me.pNotes.ContainerImage = ContainerImage71
        Me.pNotes.ContextMenuButton = False
        Me.pNotes.Controls.Add(Me.sObs)
        Me.pNotes.Controls.Add(Me.sNotes)
        HeaderImage131.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage131.Image = Nothing
        Me.pNotes.FooterImage = HeaderImage131
        Me.pNotes.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pNotes.FooterVisible = False
        Me.pNotes.ForeColor = System.Drawing.Color.Black
        HeaderImage141.ClipArt = PureComponents.NicePanel.ImageClipArt.Editing_Pin
        HeaderImage141.Image = Nothing
        Me.pNotes.HeaderImage = HeaderImage141
        Me.pNotes.HeaderText = "Notas Diversas / Observações"
        Me.pNotes.IsExpanded = True
        Me.pNotes.Location = New System.Drawing.Point(16, 368)
        Me.pNotes.Name = "pNotes"
        Me.pNotes.OriginalFooterVisible = False
        Me.pNotes.OriginalHeight = 0
        Me.pNotes.Resizable = False
        Me.pNotes.Size = New System.Drawing.Size(568, 160)
        ContainerStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle71.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle71.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle71.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle71.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle71.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle71.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle71.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle71.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle71.ForeColor = System.Drawing.Color.Black
        ContainerStyle71.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle71.ContainerStyle = ContainerStyle71
        PanelHeaderStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle71.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle71.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle71.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle71.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle71.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle71.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle71.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle71.FooterStyle = PanelHeaderStyle71
        PanelHeaderStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle72.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle72.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle72.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle72.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle72.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle72.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle72.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle71.HeaderStyle = PanelHeaderStyle72
        Me.pNotes.Style = PanelStyle71
        Me.pNotes.TabIndex = 3
        'sObs
        Me.sObs.Location = New System.Drawing.Point(8, 128)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(552, 22)
        Me.sObs.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sObs, "Avisos relativos a este cliente")
        'sNotes
        Me.sNotes.Location = New System.Drawing.Point(8, 32)
        Me.sNotes.Name = "sNotes"
        Me.sNotes.OcxState = CType(resources.GetObject("sNotes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNotes.Size = New System.Drawing.Size(552, 80)
        Me.sNotes.TabIndex = 0
        'pAddress
        Me.pAddress.BackColor = System.Drawing.Color.Transparent
        Me.pAddress.CollapseButton = False
        ContainerImage81.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage81.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage81.Image = Nothing
        ContainerImage81.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage81.Transparency = 50
        Me.pAddress.ContainerImage = ContainerImage81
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
        HeaderImage151.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage151.Image = Nothing
        Me.pAddress.FooterImage = HeaderImage151
        Me.pAddress.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pAddress.FooterVisible = False
        Me.pAddress.ForeColor = System.Drawing.Color.Black
        HeaderImage161.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage161.Image = CType(resources.GetObject("HeaderImage12.Image"), System.Drawing.Image)
        Me.pAddress.HeaderImage = HeaderImage161
        Me.pAddress.HeaderText = "Endereço"
        Me.pAddress.IsExpanded = True
        Me.pAddress.Location = New System.Drawing.Point(16, 128)
        Me.pAddress.Name = "pAddress"
        Me.pAddress.OriginalFooterVisible = False
        Me.pAddress.OriginalHeight = 0
        Me.pAddress.Resizable = False
        Me.pAddress.Size = New System.Drawing.Size(568, 232)
        ContainerStyle81.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle81.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle81.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle81.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle81.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle81.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle81.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle81.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle81.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle81.ForeColor = System.Drawing.Color.Black
        ContainerStyle81.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle81.ContainerStyle = ContainerStyle81
        PanelHeaderStyle81.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle81.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle81.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle81.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle81.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle81.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle81.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle81.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle81.FooterStyle = PanelHeaderStyle81
        PanelHeaderStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle82.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle82.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle82.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle82.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle82.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle82.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle82.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle81.HeaderStyle = PanelHeaderStyle82
        Me.pAddress.Style = PanelStyle81
        Me.pAddress.TabIndex = 1
        'sEmail
        Me.sEmail.Location = New System.Drawing.Point(136, 200)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(328, 22)
        Me.sEmail.TabIndex = 31
        'sFax
        Me.sFax.Location = New System.Drawing.Point(136, 176)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(208, 22)
        Me.sFax.TabIndex = 30
        'sPhone
        Me.sPhone.Location = New System.Drawing.Point(136, 152)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(208, 22)
        Me.sPhone.TabIndex = 29
        'lEmail
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Location = New System.Drawing.Point(16, 200)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(88, 21)
        Me.lEmail.TabIndex = 34
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lFax
        Me.lFax.BackColor = System.Drawing.Color.Transparent
        Me.lFax.Location = New System.Drawing.Point(16, 176)
        Me.lFax.Name = "lFax"
        Me.lFax.Size = New System.Drawing.Size(88, 21)
        Me.lFax.TabIndex = 33
        Me.lFax.Text = "Fax"
        Me.lFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lPhone
        Me.lPhone.BackColor = System.Drawing.Color.Transparent
        Me.lPhone.Location = New System.Drawing.Point(16, 152)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(88, 22)
        Me.lPhone.TabIndex = 32
        Me.lPhone.Text = "Telefone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'sCountry
        Me.sCountry.Location = New System.Drawing.Point(136, 128)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(280, 22)
        Me.sCountry.TabIndex = 5
        'sPtlNm
        Me.sPtlNm.Location = New System.Drawing.Point(244, 104)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(216, 22)
        Me.sPtlNm.TabIndex = 4
        'sPostal
        Me.sPostal.Location = New System.Drawing.Point(136, 104)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(104, 22)
        Me.sPostal.TabIndex = 3
        'sCity
        Me.sCity.Location = New System.Drawing.Point(136, 80)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(328, 22)
        Me.sCity.TabIndex = 2
        'sAddr2
        Me.sAddr2.Location = New System.Drawing.Point(136, 56)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(328, 22)
        Me.sAddr2.TabIndex = 1
        'sAddr1
        Me.sAddr1.Location = New System.Drawing.Point(136, 32)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(328, 22)
        Me.sAddr1.TabIndex = 0
        'lCountry
        Me.lCountry.BackColor = System.Drawing.Color.Transparent
        Me.lCountry.Location = New System.Drawing.Point(16, 128)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(88, 21)
        Me.lCountry.TabIndex = 28
        Me.lCountry.Text = "País"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lPost
        Me.lPost.BackColor = System.Drawing.Color.Transparent
        Me.lPost.Location = New System.Drawing.Point(16, 104)
        Me.lPost.Name = "lPost"
        Me.lPost.Size = New System.Drawing.Size(88, 21)
        Me.lPost.TabIndex = 27
        Me.lPost.Text = "Código Postal"
        Me.lPost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lLoc
        Me.lLoc.BackColor = System.Drawing.Color.Transparent
        Me.lLoc.Location = New System.Drawing.Point(16, 80)
        Me.lLoc.Name = "lLoc"
        Me.lLoc.Size = New System.Drawing.Size(88, 21)
        Me.lLoc.TabIndex = 26
        Me.lLoc.Text = "Localidade"
        Me.lLoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lEnd
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(16, 32)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(88, 21)
        Me.lEnd.TabIndex = 25
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UltraTabPageControl6
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel8)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel7)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel6)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel5)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1028, 534)
        'NicePanel8
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage91.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage91.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage91.Image = Nothing
        ContainerImage91.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage91.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage91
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
        HeaderImage171.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage171.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage171
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage181.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage181.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage181
        Me.NicePanel8.HeaderText = "Contacto 4"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(48, 408)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(736, 112)
        ContainerStyle91.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(221, Byte), Integer))
        ContainerStyle91.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle91.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle91.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle91.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle91.FadeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(152, Byte), Integer))
        ContainerStyle91.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle91.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle91.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle91.ForeColor = System.Drawing.Color.Black
        ContainerStyle91.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle91.ContainerStyle = ContainerStyle91
        PanelHeaderStyle91.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle91.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle91.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle91.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle91.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle91.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle91.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle91.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle91.FooterStyle = PanelHeaderStyle91
        PanelHeaderStyle92.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle92.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle92.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle92.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle92.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle92.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle92.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle92.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle91.HeaderStyle = PanelHeaderStyle92
        Me.NicePanel8.Style = PanelStyle91
        Me.NicePanel8.TabIndex = 7
        'sMobile4
        Me.sMobile4.Location = New System.Drawing.Point(528, 80)
        Me.sMobile4.Name = "sMobile4"
        Me.sMobile4.OcxState = CType(resources.GetObject("sMobile4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile4.Size = New System.Drawing.Size(184, 22)
        Me.sMobile4.TabIndex = 28
        'sDept4
        Me.sDept4.Location = New System.Drawing.Point(528, 32)
        Me.sDept4.Name = "sDept4"
        Me.sDept4.OcxState = CType(resources.GetObject("sDept4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept4.Size = New System.Drawing.Size(184, 22)
        Me.sDept4.TabIndex = 26
        'sPhone4
        Me.sPhone4.Location = New System.Drawing.Point(528, 56)
        Me.sPhone4.Name = "sPhone4"
        Me.sPhone4.OcxState = CType(resources.GetObject("sPhone4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone4.Size = New System.Drawing.Size(184, 22)
        Me.sPhone4.TabIndex = 27
        'sEmail4
        Me.sEmail4.Location = New System.Drawing.Point(88, 56)
        Me.sEmail4.Name = "sEmail4"
        Me.sEmail4.OcxState = CType(resources.GetObject("sEmail4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail4.Size = New System.Drawing.Size(304, 22)
        Me.sEmail4.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.sEmail4, "O Nome do Cliente/Empresa")
        'sNome4
        Me.sNome4.Location = New System.Drawing.Point(88, 32)
        Me.sNome4.Name = "sNome4"
        Me.sNome4.OcxState = CType(resources.GetObject("sNome4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome4.Size = New System.Drawing.Size(304, 22)
        Me.sNome4.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.sNome4, "O Nome do Cliente/Empresa")
        'lMovel4
        Me.lMovel4.BackColor = System.Drawing.Color.Transparent
        Me.lMovel4.Location = New System.Drawing.Point(440, 80)
        Me.lMovel4.Name = "lMovel4"
        Me.lMovel4.Size = New System.Drawing.Size(88, 21)
        Me.lMovel4.TabIndex = 33
        Me.lMovel4.Text = "Telemóvel"
        Me.lMovel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lDept4
        Me.lDept4.BackColor = System.Drawing.Color.Transparent
        Me.lDept4.Location = New System.Drawing.Point(440, 32)
        Me.lDept4.Name = "lDept4"
        Me.lDept4.Size = New System.Drawing.Size(88, 21)
        Me.lDept4.TabIndex = 32
        Me.lDept4.Text = "Departamento"
        Me.lDept4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lNome4
        Me.lNome4.BackColor = System.Drawing.Color.Transparent
        Me.lNome4.Location = New System.Drawing.Point(16, 32)
        Me.lNome4.Name = "lNome4"
        Me.lNome4.Size = New System.Drawing.Size(72, 21)
        Me.lNome4.TabIndex = 31
        Me.lNome4.Text = "Nome"
        Me.lNome4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lEmail4
        Me.lEmail4.BackColor = System.Drawing.Color.Transparent
        Me.lEmail4.Location = New System.Drawing.Point(16, 56)
        Me.lEmail4.Name = "lEmail4"
        Me.lEmail4.Size = New System.Drawing.Size(72, 21)
        Me.lEmail4.TabIndex = 30
        Me.lEmail4.Text = "Email"
        Me.lEmail4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lTel4
        Me.lTel4.BackColor = System.Drawing.Color.Transparent
        Me.lTel4.Location = New System.Drawing.Point(440, 56)
        Me.lTel4.Name = "lTel4"
        Me.lTel4.Size = New System.Drawing.Size(88, 21)
        Me.lTel4.TabIndex = 29
        Me.lTel4.Text = "Telefone"
        Me.lTel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NicePanel7
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage101.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage101.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage101.Image = Nothing
        ContainerImage101.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage101.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage101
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
        HeaderImage191.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage191.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage191
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage201.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage201.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage201
        Me.NicePanel7.HeaderText = "Contacto 3"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(48, 280)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(736, 112)
        ContainerStyle101.BackColor = System.Drawing.Color.LightCyan
        ContainerStyle101.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle101.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        ContainerStyle101.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle101.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle101.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        ContainerStyle101.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle101.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle101.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle101.ForeColor = System.Drawing.Color.Black
        ContainerStyle101.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle101.ContainerStyle = ContainerStyle101
        PanelHeaderStyle101.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle101.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle101.FadeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(224, Byte), Integer))
        PanelHeaderStyle101.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle101.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle101.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle101.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle101.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle101.FooterStyle = PanelHeaderStyle101
        PanelHeaderStyle102.BackColor = System.Drawing.Color.MediumTurquoise
        PanelHeaderStyle102.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle102.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        PanelHeaderStyle102.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle102.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle102.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle102.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer))
        PanelHeaderStyle102.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle101.HeaderStyle = PanelHeaderStyle102
        Me.NicePanel7.Style = PanelStyle101
        Me.NicePanel7.TabIndex = 6
        'sMobile3
        Me.sMobile3.Location = New System.Drawing.Point(536, 80)
        Me.sMobile3.Name = "sMobile3"
        Me.sMobile3.OcxState = CType(resources.GetObject("sMobile3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile3.Size = New System.Drawing.Size(184, 22)
        Me.sMobile3.TabIndex = 28
        'sDept3
        Me.sDept3.Location = New System.Drawing.Point(536, 32)
        Me.sDept3.Name = "sDept3"
        Me.sDept3.OcxState = CType(resources.GetObject("sDept3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept3.Size = New System.Drawing.Size(184, 22)
        Me.sDept3.TabIndex = 26
        'sPhone3
        Me.sPhone3.Location = New System.Drawing.Point(536, 56)
        Me.sPhone3.Name = "sPhone3"
        Me.sPhone3.OcxState = CType(resources.GetObject("sPhone3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone3.Size = New System.Drawing.Size(184, 22)
        Me.sPhone3.TabIndex = 27
        'sEmail3
        Me.sEmail3.Location = New System.Drawing.Point(96, 56)
        Me.sEmail3.Name = "sEmail3"
        Me.sEmail3.OcxState = CType(resources.GetObject("sEmail3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail3.Size = New System.Drawing.Size(304, 22)
        Me.sEmail3.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.sEmail3, "O Nome do Cliente/Empresa")
        'sNome3
        Me.sNome3.Location = New System.Drawing.Point(96, 32)
        Me.sNome3.Name = "sNome3"
        Me.sNome3.OcxState = CType(resources.GetObject("sNome3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome3.Size = New System.Drawing.Size(304, 22)
        Me.sNome3.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.sNome3, "O Nome do Cliente/Empresa")
        'lMovel3
        Me.lMovel3.BackColor = System.Drawing.Color.Transparent
        Me.lMovel3.Location = New System.Drawing.Point(448, 80)
        Me.lMovel3.Name = "lMovel3"
        Me.lMovel3.Size = New System.Drawing.Size(80, 21)
        Me.lMovel3.TabIndex = 33
        Me.lMovel3.Text = "Telemóvel"
        Me.lMovel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lDept3
        Me.lDept3.BackColor = System.Drawing.Color.Transparent
        Me.lDept3.Location = New System.Drawing.Point(448, 32)
        Me.lDept3.Name = "lDept3"
        Me.lDept3.Size = New System.Drawing.Size(80, 21)
        Me.lDept3.TabIndex = 32
        Me.lDept3.Text = "Departamento"
        Me.lDept3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lNome3
        Me.lNome3.BackColor = System.Drawing.Color.Transparent
        Me.lNome3.Location = New System.Drawing.Point(24, 32)
        Me.lNome3.Name = "lNome3"
        Me.lNome3.Size = New System.Drawing.Size(72, 21)
        Me.lNome3.TabIndex = 31
        Me.lNome3.Text = "Nome"
        Me.lNome3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lEmail3
        Me.lEmail3.BackColor = System.Drawing.Color.Transparent
        Me.lEmail3.Location = New System.Drawing.Point(24, 56)
        Me.lEmail3.Name = "lEmail3"
        Me.lEmail3.Size = New System.Drawing.Size(72, 21)
        Me.lEmail3.TabIndex = 30
        Me.lEmail3.Text = "Email"
        Me.lEmail3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lTel3
        Me.lTel3.BackColor = System.Drawing.Color.Transparent
        Me.lTel3.Location = New System.Drawing.Point(448, 56)
        Me.lTel3.Name = "lTel3"
        Me.lTel3.Size = New System.Drawing.Size(80, 21)
        Me.lTel3.TabIndex = 29
        Me.lTel3.Text = "Telefone"
        Me.lTel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NicePanel6
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage111.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage111.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage111.Image = Nothing
        ContainerImage111.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage111.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage111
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
        HeaderImage211.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage211.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage211
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage221.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage221.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage221
        Me.NicePanel6.HeaderText = "Contacto 2"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(48, 144)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(736, 112)
        ContainerStyle111.BackColor = System.Drawing.Color.NavajoWhite
        ContainerStyle111.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle111.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle111.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle111.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle111.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        ContainerStyle111.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle111.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle111.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle111.ForeColor = System.Drawing.Color.Black
        ContainerStyle111.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle111.ContainerStyle = ContainerStyle111
        PanelHeaderStyle111.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle111.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle111.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle111.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle111.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle111.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle111.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle111.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle111.FooterStyle = PanelHeaderStyle111
        PanelHeaderStyle112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle112.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle112.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle112.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle112.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle112.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle112.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle112.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle112.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle111.HeaderStyle = PanelHeaderStyle112
        Me.NicePanel6.Style = PanelStyle111
        Me.NicePanel6.TabIndex = 5
        'sMobile2
        Me.sMobile2.Location = New System.Drawing.Point(536, 80)
        Me.sMobile2.Name = "sMobile2"
        Me.sMobile2.OcxState = CType(resources.GetObject("sMobile2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile2.Size = New System.Drawing.Size(184, 22)
        Me.sMobile2.TabIndex = 28
        'sDept2
        Me.sDept2.Location = New System.Drawing.Point(536, 32)
        Me.sDept2.Name = "sDept2"
        Me.sDept2.OcxState = CType(resources.GetObject("sDept2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept2.Size = New System.Drawing.Size(184, 22)
        Me.sDept2.TabIndex = 26
        'sPhone2
        Me.sPhone2.Location = New System.Drawing.Point(536, 56)
        Me.sPhone2.Name = "sPhone2"
        Me.sPhone2.OcxState = CType(resources.GetObject("sPhone2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone2.Size = New System.Drawing.Size(184, 22)
        Me.sPhone2.TabIndex = 27
        'sEmail2
        Me.sEmail2.Location = New System.Drawing.Point(96, 56)
        Me.sEmail2.Name = "sEmail2"
        Me.sEmail2.OcxState = CType(resources.GetObject("sEmail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail2.Size = New System.Drawing.Size(304, 22)
        Me.sEmail2.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.sEmail2, "O Nome do Cliente/Empresa")
        'sNome2
        Me.sNome2.Location = New System.Drawing.Point(96, 32)
        Me.sNome2.Name = "sNome2"
        Me.sNome2.OcxState = CType(resources.GetObject("sNome2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome2.Size = New System.Drawing.Size(304, 22)
        Me.sNome2.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.sNome2, "O Nome do Cliente/Empresa")
        'lMovel2
        Me.lMovel2.BackColor = System.Drawing.Color.Transparent
        Me.lMovel2.Location = New System.Drawing.Point(448, 80)
        Me.lMovel2.Name = "lMovel2"
        Me.lMovel2.Size = New System.Drawing.Size(80, 21)
        Me.lMovel2.TabIndex = 33
        Me.lMovel2.Text = "Telemóvel"
        Me.lMovel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lDept2
        Me.lDept2.BackColor = System.Drawing.Color.Transparent
        Me.lDept2.Location = New System.Drawing.Point(448, 32)
        Me.lDept2.Name = "lDept2"
        Me.lDept2.Size = New System.Drawing.Size(80, 21)
        Me.lDept2.TabIndex = 32
        Me.lDept2.Text = "Departamento"
        Me.lDept2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lNome2
        Me.lNome2.BackColor = System.Drawing.Color.Transparent
        Me.lNome2.Location = New System.Drawing.Point(24, 32)
        Me.lNome2.Name = "lNome2"
        Me.lNome2.Size = New System.Drawing.Size(72, 21)
        Me.lNome2.TabIndex = 31
        Me.lNome2.Text = "Nome"
        Me.lNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lEmail2
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Location = New System.Drawing.Point(24, 56)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(72, 21)
        Me.lEmail2.TabIndex = 30
        Me.lEmail2.Text = "Email"
        Me.lEmail2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lTel2
        Me.lTel2.BackColor = System.Drawing.Color.Transparent
        Me.lTel2.Location = New System.Drawing.Point(448, 56)
        Me.lTel2.Name = "lTel2"
        Me.lTel2.Size = New System.Drawing.Size(80, 21)
        Me.lTel2.TabIndex = 29
        Me.lTel2.Text = "Telefone"
        Me.lTel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NicePanel5
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage121.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage121.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        ContainerImage121.Image = Nothing
        ContainerImage121.Size = PureComponents.NicePanel.ContainerImageSize.ActualSize
        ContainerImage121.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage121
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sMobile1)
        Me.NicePanel5.Controls.Add(Me.sDept1)
        Me.NicePanel5.Controls.Add(Me.sPhone1)
        Me.NicePanel5.Controls.Add(Me.sEmail1)
        Me.NicePanel5.Controls.Add(Me.sNome1)
        Me.NicePanel5.Controls.Add(Me.lMovel1)
        Me.NicePanel5.Controls.Add(Me.lDept1)
        Me.NicePanel5.Controls.Add(Me.lNome1)
        Me.NicePanel5.Controls.Add(Me.lemail1)
        Me.NicePanel5.Controls.Add(Me.lTel1)
        HeaderImage231.ClipArt = PureComponents.NicePanel.ImageClipArt.Blank
        HeaderImage231.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage231
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage241.ClipArt = PureComponents.NicePanel.ImageClipArt.General_User
        HeaderImage241.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage241
        Me.NicePanel5.HeaderText = "Contact 1"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(48, 16)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(736, 112)
        ContainerStyle121.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        ContainerStyle121.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle121.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        ContainerStyle121.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle121.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle121.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        ContainerStyle121.FillStyle = PureComponents.NicePanel.FillStyle.RoundRect
        ContainerStyle121.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle121.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle121.ForeColor = System.Drawing.Color.Black
        ContainerStyle121.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle121.ContainerStyle = ContainerStyle121
        PanelHeaderStyle121.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer))
        PanelHeaderStyle121.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle121.FadeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer))
        PanelHeaderStyle121.FillStyle = PureComponents.NicePanel.FillStyle.FadeHorizontal
        PanelHeaderStyle121.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle121.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle121.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        PanelHeaderStyle121.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle121.FooterStyle = PanelHeaderStyle121
        PanelHeaderStyle122.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        PanelHeaderStyle122.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        PanelHeaderStyle122.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        PanelHeaderStyle122.FillStyle = PureComponents.NicePanel.FillStyle.FadeVertical
        PanelHeaderStyle122.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle122.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle122.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        PanelHeaderStyle122.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle121.HeaderStyle = PanelHeaderStyle122
        Me.NicePanel5.Style = PanelStyle121
        Me.NicePanel5.TabIndex = 4
        'sMobile1
        Me.sMobile1.Location = New System.Drawing.Point(532, 77)
        Me.sMobile1.Name = "sMobile1"
        Me.sMobile1.OcxState = CType(resources.GetObject("sMobile1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile1.Size = New System.Drawing.Size(184, 22)
        Me.sMobile1.TabIndex = 28
        'sDept1
        Me.sDept1.Location = New System.Drawing.Point(532, 29)
        Me.sDept1.Name = "sDept1"
        Me.sDept1.OcxState = CType(resources.GetObject("sDept1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept1.Size = New System.Drawing.Size(184, 22)
        Me.sDept1.TabIndex = 26
        'sPhone1
        Me.sPhone1.Location = New System.Drawing.Point(532, 53)
        Me.sPhone1.Name = "sPhone1"
        Me.sPhone1.OcxState = CType(resources.GetObject("sPhone1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone1.Size = New System.Drawing.Size(184, 22)
        Me.sPhone1.TabIndex = 27
        'sEmail1
        Me.sEmail1.Location = New System.Drawing.Point(92, 53)
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.OcxState = CType(resources.GetObject("sEmail1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail1.Size = New System.Drawing.Size(304, 22)
        Me.sEmail1.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.sEmail1, "O Nome do Cliente/Empresa")
        'sNome1
        Me.sNome1.Location = New System.Drawing.Point(92, 29)
        Me.sNome1.Name = "sNome1"
        Me.sNome1.OcxState = CType(resources.GetObject("sNome1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome1.Size = New System.Drawing.Size(304, 22)
        Me.sNome1.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.sNome1, "O Nome do Cliente/Empresa")
        'lMovel1
        Me.lMovel1.BackColor = System.Drawing.Color.Transparent
        Me.lMovel1.Location = New System.Drawing.Point(444, 77)
        Me.lMovel1.Name = "lMovel1"
        Me.lMovel1.Size = New System.Drawing.Size(80, 21)
        Me.lMovel1.TabIndex = 33
        Me.lMovel1.Text = "Telemóvel"
        Me.lMovel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lDept1
        Me.lDept1.BackColor = System.Drawing.Color.Transparent
        Me.lDept1.Location = New System.Drawing.Point(444, 29)
        Me.lDept1.Name = "lDept1"
        Me.lDept1.Size = New System.Drawing.Size(80, 21)
        Me.lDept1.TabIndex = 32
        Me.lDept1.Text = "Departamento"
        Me.lDept1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lNome1
        Me.lNome1.BackColor = System.Drawing.Color.Transparent
        Me.lNome1.Location = New System.Drawing.Point(20, 29)
        Me.lNome1.Name = "lNome1"
        Me.lNome1.Size = New System.Drawing.Size(72, 21)
        Me.lNome1.TabIndex = 31
        Me.lNome1.Text = "Nome"
        Me.lNome1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lemail1
        Me.lemail1.BackColor = System.Drawing.Color.Transparent
        Me.lemail1.Location = New System.Drawing.Point(20, 53)
        Me.lemail1.Name = "lemail1"
        Me.lemail1.Size = New System.Drawing.Size(72, 21)
        Me.lemail1.TabIndex = 30
        Me.lemail1.Text = "Email"
        Me.lemail1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lTel1
        Me.lTel1.BackColor = System.Drawing.Color.Transparent
        Me.lTel1.Location = New System.Drawing.Point(444, 53)
        Me.lTel1.Name = "lTel1"
        Me.lTel1.Size = New System.Drawing.Size(80, 21)
        Me.lTel1.TabIndex = 29
        Me.lTel1.Text = "Telefone"
        Me.lTel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UltraTabPageControl2
        Me.UltraTabPageControl2.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1028, 534)
        'WebBrowser1
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1028, 534)
        Me.WebBrowser1.TabIndex = 1
        'lblFormTitle
        Appearance3.BackColor = System.Drawing.Color.RoyalBlue
        Appearance3.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance3
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(1032, 48)
        Me.lblFormTitle.TabIndex = 140
        Me.lblFormTitle.Text = "Fornecedor"
        'btnEnc
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnEnc.Appearance = Appearance4
        Me.btnEnc.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnEnc.Location = New System.Drawing.Point(624, 632)
        Me.btnEnc.Name = "btnEnc"
        Me.btnEnc.Size = New System.Drawing.Size(96, 44)
        Me.btnEnc.TabIndex = 141
        Me.btnEnc.Text = "Encª"
        'UltraTabControl1
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 64)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1032, 560)
        Me.UltraTabControl1.TabIndex = 129
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Ficha do Fornecedor"
        UltraTab2.TabPage = Me.UltraTabPageControl6
        UltraTab2.Text = "Contactos"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Mapa"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        'UltraTabSharedControlsPage1
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1028, 534)
        'btnCRec
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnCRec.Appearance = Appearance5
        Me.btnCRec.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCRec.Location = New System.Drawing.Point(520, 632)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(96, 44)
        Me.btnCRec.TabIndex = 137
        Me.btnCRec.Text = "C/Pag"
        'btnTxn
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnTxn.Appearance = Appearance6
        Me.btnTxn.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnTxn.Location = New System.Drawing.Point(416, 632)
        Me.btnTxn.Name = "btnTxn"
        Me.btnTxn.Size = New System.Drawing.Size(96, 44)
        Me.btnTxn.TabIndex = 136
        Me.btnTxn.Text = "Trans"
        'btnPrint
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnPrint.Appearance = Appearance7
        Me.btnPrint.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnPrint.Location = New System.Drawing.Point(728, 632)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 138
        Me.btnPrint.Text = "Imprime"
        'btnFact
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnFact.Appearance = Appearance8
        Me.btnFact.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnFact.Location = New System.Drawing.Point(312, 632)
        Me.btnFact.Name = "btnFact"
        Me.btnFact.Size = New System.Drawing.Size(96, 44)
        Me.btnFact.TabIndex = 135
        Me.btnFact.Text = "Faturas"
        'btnReturn
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnReturn.Appearance = Appearance9
        Me.btnReturn.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnReturn.Location = New System.Drawing.Point(832, 632)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 139
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        'btnEdita
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnEdita.Appearance = Appearance10
        Me.btnEdita.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnEdita.Location = New System.Drawing.Point(104, 632)
        Me.btnEdita.Name = "btnEdita"
        Me.btnEdita.Size = New System.Drawing.Size(96, 44)
        Me.btnEdita.TabIndex = 132
        Me.btnEdita.Text = "Edita"
        'btnNext
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance11
        Me.btnNext.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnNext.Location = New System.Drawing.Point(56, 632)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 131
        'btnPrev
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Appearance12.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance12
        Me.btnPrev.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnPrev.Location = New System.Drawing.Point(8, 632)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 130
        'btnSave
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnSave.Appearance = Appearance13
        Me.btnSave.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnSave.Location = New System.Drawing.Point(208, 632)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 133
        Me.btnSave.Text = "Salva"
        'btnMapa
        Appearance14.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Me.btnMapa.Appearance = Appearance14
        Me.btnMapa.ImageSize = New System.Drawing.Size(38, 38)
        Me.btnMapa.Location = New System.Drawing.Point(937, 631)
        Me.btnMapa.Name = "btnMapa"
        Me.btnMapa.Size = New System.Drawing.Size(99, 46)
        Me.btnMapa.TabIndex = 142
        Me.btnMapa.Text = "Mapa"
        Me.btnMapa.UseMnemonic = False
        'C1SizerLight1
        Me.C1SizerLight1.SetAutoResize(Me, True)
        'PCFFOR_Ficha_Fornecedor
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1044, 685)
        Me.Controls.Add(Me.btnMapa)
        Me.Controls.Add(Me.btnEnc)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.btnCRec)
        Me.Controls.Add(Me.btnTxn)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnFact)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnEdita)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblFormTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFFOR_Ficha_Fornecedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ficha de Fornecedor"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFornNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFornCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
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
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
