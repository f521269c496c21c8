Partial Class NORVALIA_CRM_Actividade_Tipo1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage14 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage25 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage26 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle14 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle14 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle27 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle28 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance2_2 = New Infragistics.Win.Appearance()
        Dim ContainerImage16 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage29 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage30 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle17 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle17 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle33 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle34 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance3_3 = New Infragistics.Win.Appearance()
        Dim ContainerImage18 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage33 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage34 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle19 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle19 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle38 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle39 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance4_4 = New Infragistics.Win.Appearance()
        Dim ContainerImage20 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage36 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage37 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle21 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle21 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle43 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle44 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance5_5 = New Infragistics.Win.Appearance()
        Dim ContainerImage22 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage38 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage39 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle23 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle23 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle47 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle48 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_Actividade_Tipo1))
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sFollowUpDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sFollowupInd = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sCliNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sActivNum = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.sOrig = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sTypeAct = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.sEnd = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStart = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sPlano = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sPhones = New System.Windows.Forms.ListBox()
        Me.xActivHeader = New Infragistics.Win.Misc.UltraLabel()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sStatus = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sStatusDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.xStatus = New Infragistics.Win.Misc.UltraLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lNumber = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sAssunto = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.xCliCode = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel()
        Me.xbtn4 = New Infragistics.Win.Misc.UltraButton()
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
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.xbtn2 = New Infragistics.Win.Misc.UltraButton()
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel2 = New System.Windows.Forms.Label()
        Me.lDept2 = New System.Windows.Forms.Label()
        Me.lNome2 = New System.Windows.Forms.Label()
        Me.lEmail2 = New System.Windows.Forms.Label()
        Me.lTel2 = New System.Windows.Forms.Label()
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.xbtn3 = New Infragistics.Win.Misc.UltraButton()
        Me.sDept3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel3 = New System.Windows.Forms.Label()
        Me.lDept3 = New System.Windows.Forms.Label()
        Me.lNome3 = New System.Windows.Forms.Label()
        Me.lEmail3 = New System.Windows.Forms.Label()
        Me.lTel3 = New System.Windows.Forms.Label()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.xbtn1 = New Infragistics.Win.Misc.UltraButton()
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel1 = New System.Windows.Forms.Label()
        Me.lDept1 = New System.Windows.Forms.Label()
        Me.lNome1 = New System.Windows.Forms.Label()
        Me.lemail1 = New System.Windows.Forms.Label()
        Me.lTel1 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.sNotesCli = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sPlafInt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.sPlafond = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblContrib = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCliPostal = New System.Windows.Forms.Label()
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCliCity = New System.Windows.Forms.Label()
        Me.lblCliCountry = New System.Windows.Forms.Label()
        Me.sMovel = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnMapa = New Infragistics.Win.Misc.UltraButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sLocal = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowupInd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sActivNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.NicePanel8.SuspendLayout()
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel6.SuspendLayout()
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sNotesCli, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(980, 642)
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage3
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label21)
        Me.NicePanel1.Controls.Add(Me.sLocal)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.sCliNm)
        Me.NicePanel1.Controls.Add(Me.sActivNum)
        Me.NicePanel1.Controls.Add(Me.Label20)
        Me.NicePanel1.Controls.Add(Me.sOrig)
        Me.NicePanel1.Controls.Add(Me.Label19)
        Me.NicePanel1.Controls.Add(Me.sTypeAct)
        Me.NicePanel1.Controls.Add(Me.Label18)
        Me.NicePanel1.Controls.Add(Me.sEnd)
        Me.NicePanel1.Controls.Add(Me.sStart)
        Me.NicePanel1.Controls.Add(Me.Label17)
        Me.NicePanel1.Controls.Add(Me.sPlano)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.sNotes)
        Me.NicePanel1.Controls.Add(Me.Label14)
        Me.NicePanel1.Controls.Add(Me.sPhones)
        Me.NicePanel1.Controls.Add(Me.xActivHeader)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.sVend)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        Me.NicePanel1.Controls.Add(Me.xStatus)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sContact)
        Me.NicePanel1.Controls.Add(Me.PictureBox1)
        Me.NicePanel1.Controls.Add(Me.CliControl)
        Me.NicePanel1.Controls.Add(Me.sCliCode)
        Me.NicePanel1.Controls.Add(Me.lNumber)
        Me.NicePanel1.Controls.Add(Me.lName)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sAssunto)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.xCliCode)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage5
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.ViewCategoryThumbViewMultiColumn
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage6
        Me.NicePanel1.HeaderText = "Actividade"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(7, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(967, 631)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Max
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sFollowUpDate)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.sFollowupInd)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 489)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(271, 96)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Follow Up"
        '
        'sFollowUpDate
        '
        Me.sFollowUpDate.Location = New System.Drawing.Point(96, 52)
        Me.sFollowUpDate.Name = "sFollowUpDate"
        Me.sFollowUpDate.OcxState = CType(resources.GetObject("sFollowUpDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFollowUpDate.Size = New System.Drawing.Size(104, 22)
        Me.sFollowUpDate.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(52, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 21)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "em"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFollowupInd
        '
        Me.sFollowupInd.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sFollowupInd.Location = New System.Drawing.Point(71, 18)
        Me.sFollowupInd.Name = "sFollowupInd"
        Me.sFollowupInd.Size = New System.Drawing.Size(109, 24)
        Me.sFollowupInd.TabIndex = 0
        Me.sFollowupInd.Text = "Fazer Follow Up"
        '
        'sCliNm
        '
        Me.sCliNm.Location = New System.Drawing.Point(435, 206)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.OcxState = CType(resources.GetObject("sCliNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliNm.Size = New System.Drawing.Size(411, 22)
        Me.sCliNm.TabIndex = 9
        '
        'sActivNum
        '
        Me.sActivNum.Location = New System.Drawing.Point(23, 243)
        Me.sActivNum.Name = "sActivNum"
        Me.sActivNum.OcxState = CType(resources.GetObject("sActivNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sActivNum.Size = New System.Drawing.Size(117, 28)
        Me.sActivNum.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(306, 205)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(123, 23)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Nome"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sOrig
        '
        Me.sOrig.Location = New System.Drawing.Point(435, 509)
        Me.sOrig.Name = "sOrig"
        Me.sOrig.OcxState = CType(resources.GetObject("sOrig.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrig.Size = New System.Drawing.Size(49, 22)
        Me.sOrig.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(306, 510)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(123, 21)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Operador"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTypeAct
        '
        Me.sTypeAct.CausesValidation = False
        Me.sTypeAct.DataSource = Nothing
        Me.sTypeAct.Location = New System.Drawing.Point(435, 101)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.OcxState = CType(resources.GetObject("sTypeAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeAct.Size = New System.Drawing.Size(217, 21)
        Me.sTypeAct.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(306, 101)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(123, 21)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Tipo Actividade"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEnd
        '
        Me.sEnd.Location = New System.Drawing.Point(527, 283)
        Me.sEnd.Name = "sEnd"
        Me.sEnd.OcxState = CType(resources.GetObject("sEnd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnd.Size = New System.Drawing.Size(66, 22)
        Me.sEnd.TabIndex = 13
        '
        'sStart
        '
        Me.sStart.Location = New System.Drawing.Point(435, 283)
        Me.sStart.Name = "sStart"
        Me.sStart.OcxState = CType(resources.GetObject("sStart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStart.Size = New System.Drawing.Size(66, 22)
        Me.sStart.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(306, 284)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 21)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Inicio / Fim"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPlano
        '
        Me.sPlano.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sPlano.Location = New System.Drawing.Point(797, 305)
        Me.sPlano.Name = "sPlano"
        Me.sPlano.Size = New System.Drawing.Size(117, 21)
        Me.sPlano.TabIndex = 15
        Me.sPlano.Text = "Planeamento"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(306, 329)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 27)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Instruções Especiais"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(623, 556)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(102, 47)
        Me.btnSave.TabIndex = 20
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Salva"
        '
        'btnReturn
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(736, 556)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(102, 47)
        Me.btnReturn.TabIndex = 21
        Me.btnReturn.Text = "Retorna"
        '
        'sNotes
        '
        Me.sNotes.AlwaysInEditMode = True
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(435, 334)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(500, 170)
        Me.sNotes.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 608)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(201, 22)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "NORVALIA_CRM_Actividade_Tipo1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhones
        '
        Me.sPhones.Enabled = False
        Me.sPhones.FormattingEnabled = True
        Me.sPhones.Location = New System.Drawing.Point(156, 96)
        Me.sPhones.Name = "sPhones"
        Me.sPhones.Size = New System.Drawing.Size(133, 173)
        Me.sPhones.TabIndex = 0
        '
        'xActivHeader
        '
        Appearance4.BackColor = System.Drawing.Color.Gold
        Appearance4.BackColor2 = System.Drawing.Color.DarkGray
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.xActivHeader.Appearance = Appearance4
        Me.xActivHeader.BackColorInternal = System.Drawing.Color.Silver
        Me.xActivHeader.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.xActivHeader.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.xActivHeader.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xActivHeader.ImageSize = New System.Drawing.Size(32, 32)
        Me.xActivHeader.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.xActivHeader.Location = New System.Drawing.Point(153, 48)
        Me.xActivHeader.Name = "xActivHeader"
        Me.xActivHeader.Size = New System.Drawing.Size(800, 40)
        Me.xActivHeader.TabIndex = 3
        Me.xActivHeader.Text = "Tipo de Actividade"
        '
        'btnNext
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance5
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(451, 556)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 48)
        Me.btnNext.TabIndex = 19
        '
        'btnPrev
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Appearance13.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance13
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(395, 556)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 48)
        Me.btnPrev.TabIndex = 18
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(435, 309)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(217, 21)
        Me.sVend.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(306, 308)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 22)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Vendedor/Técnico"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sStatus)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sStatusDt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 285)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 194)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'sStatus
        '
        Me.sStatus.CausesValidation = False
        Me.sStatus.DataSource = Nothing
        Me.sStatus.Location = New System.Drawing.Point(108, 46)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.OcxState = CType(resources.GetObject("sStatus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatus.Size = New System.Drawing.Size(96, 21)
        Me.sStatus.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(19, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 22)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Situação"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(8, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(256, 112)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sStatusDt
        '
        Me.sStatusDt.Location = New System.Drawing.Point(108, 20)
        Me.sStatusDt.Name = "sStatusDt"
        Me.sStatusDt.OcxState = CType(resources.GetObject("sStatusDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatusDt.Size = New System.Drawing.Size(95, 22)
        Me.sStatusDt.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(19, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 21)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Data Situação"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'xStatus
        '
        Appearance14.BackColor = System.Drawing.Color.Gold
        Appearance14.BackColor2 = System.Drawing.Color.DarkGray
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ForeColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.xStatus.Appearance = Appearance14
        Me.xStatus.BackColorInternal = System.Drawing.Color.Silver
        Me.xStatus.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.xStatus.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.xStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xStatus.ImageSize = New System.Drawing.Size(32, 32)
        Me.xStatus.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.xStatus.Location = New System.Drawing.Point(13, 48)
        Me.xStatus.Name = "xStatus"
        Me.xStatus.Size = New System.Drawing.Size(132, 40)
        Me.xStatus.TabIndex = 2
        Me.xStatus.Text = "Aberto"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(306, 231)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 22)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Contacto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(435, 231)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(411, 22)
        Me.sContact.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 96)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(560, 152)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(26, 23)
        Me.CliControl.TabIndex = 7
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AllowDrop = True
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.sCliCode.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.sCliCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.sCliCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem3.DataValue = "ValueListItem0"
        ValueListItem3.DisplayText = "Cli"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "Nome"
        Me.sCliCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sCliCode.Location = New System.Drawing.Point(435, 152)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(115, 23)
        Me.sCliCode.TabIndex = 6
        '
        'lNumber
        '
        Me.lNumber.AutoEllipsis = True
        Me.lNumber.BackColor = System.Drawing.Color.Transparent
        Me.lNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNumber.ForeColor = System.Drawing.Color.White
        Me.lNumber.Location = New System.Drawing.Point(719, 10)
        Me.lNumber.Name = "lNumber"
        Me.lNumber.Size = New System.Drawing.Size(98, 22)
        Me.lNumber.TabIndex = 1
        Me.lNumber.Text = "Número"
        Me.lNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(306, 126)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(123, 22)
        Me.lName.TabIndex = 27
        Me.lName.Text = "Descrição"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(306, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 23)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAssunto
        '
        Me.sAssunto.Location = New System.Drawing.Point(435, 126)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.OcxState = CType(resources.GetObject("sAssunto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAssunto.Size = New System.Drawing.Size(411, 22)
        Me.sAssunto.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(306, 257)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 22)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Data"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(435, 257)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(95, 22)
        Me.sDate.TabIndex = 11
        '
        'xCliCode
        '
        Me.xCliCode.BackColor = System.Drawing.Color.Transparent
        Me.xCliCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xCliCode.Location = New System.Drawing.Point(435, 150)
        Me.xCliCode.Name = "xCliCode"
        Me.xCliCode.Size = New System.Drawing.Size(115, 23)
        Me.xCliCode.TabIndex = 8
        Me.xCliCode.Text = "Cliente"
        Me.xCliCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl2.Controls.Add(Me.NicePanel8)
        Me.UltraTabPageControl2.Controls.Add(Me.NicePanel6)
        Me.UltraTabPageControl2.Controls.Add(Me.NicePanel7)
        Me.UltraTabPageControl2.Controls.Add(Me.NicePanel5)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(980, 642)
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.Gold
        Appearance1.BackColor2 = System.Drawing.Color.DarkGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(11, 14)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(935, 53)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Cliente 0123 - Exemplo, Lda."
        '
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage14.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage14.Image = Nothing
        ContainerImage14.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage14.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage14
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.xbtn4)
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
        HeaderImage25.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage25.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage25
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage26.ClipArt = PureComponents.NicePanel.ImageClipArt.InfoCategoryThumbItem
        HeaderImage26.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage26
        Me.NicePanel8.HeaderText = "Contacto 4"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(511, 272)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(410, 162)
        ContainerStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(221, Byte), Integer))
        ContainerStyle14.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle14.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle14.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle14.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(152, Byte), Integer))
        ContainerStyle14.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        ContainerStyle14.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle14.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle14.ForeColor = System.Drawing.Color.Black
        ContainerStyle14.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle14.ContainerStyle = ContainerStyle14
        PanelHeaderStyle27.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle27.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle27.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle27.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle27.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle27.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle27.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle27.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle14.FooterStyle = PanelHeaderStyle27
        PanelHeaderStyle28.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle28.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle28.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle28.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle28.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle28.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle28.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle28.Size = PureComponents.NicePanel.PanelHeaderSize.XLarge
        PanelStyle14.HeaderStyle = PanelHeaderStyle28
        Me.NicePanel8.Style = PanelStyle14
        Me.NicePanel8.TabIndex = 4
        '
        'xbtn4
        '
        Appearance2_2.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Appearance2_2.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn4.Appearance = Appearance2_2
        Me.xbtn4.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn4.Location = New System.Drawing.Point(347, 101)
        Me.xbtn4.Name = "xbtn4"
        Me.xbtn4.Size = New System.Drawing.Size(48, 48)
        Me.xbtn4.TabIndex = 5
        '
        'sMobile4
        '
        Me.sMobile4.Location = New System.Drawing.Point(99, 128)
        Me.sMobile4.Name = "sMobile4"
        Me.sMobile4.OcxState = CType(resources.GetObject("sMobile4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile4.Size = New System.Drawing.Size(184, 22)
        Me.sMobile4.TabIndex = 4
        '
        'sDept4
        '
        Me.sDept4.Location = New System.Drawing.Point(99, 80)
        Me.sDept4.Name = "sDept4"
        Me.sDept4.OcxState = CType(resources.GetObject("sDept4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept4.Size = New System.Drawing.Size(184, 22)
        Me.sDept4.TabIndex = 2
        '
        'sPhone4
        '
        Me.sPhone4.Location = New System.Drawing.Point(99, 104)
        Me.sPhone4.Name = "sPhone4"
        Me.sPhone4.OcxState = CType(resources.GetObject("sPhone4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone4.Size = New System.Drawing.Size(184, 22)
        Me.sPhone4.TabIndex = 3
        '
        'sEmail4
        '
        Me.sEmail4.Location = New System.Drawing.Point(99, 56)
        Me.sEmail4.Name = "sEmail4"
        Me.sEmail4.OcxState = CType(resources.GetObject("sEmail4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail4.Size = New System.Drawing.Size(304, 22)
        Me.sEmail4.TabIndex = 1
        '
        'sNome4
        '
        Me.sNome4.Location = New System.Drawing.Point(99, 32)
        Me.sNome4.Name = "sNome4"
        Me.sNome4.OcxState = CType(resources.GetObject("sNome4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome4.Size = New System.Drawing.Size(304, 22)
        Me.sNome4.TabIndex = 0
        '
        'lMovel4
        '
        Me.lMovel4.BackColor = System.Drawing.Color.Transparent
        Me.lMovel4.Location = New System.Drawing.Point(10, 128)
        Me.lMovel4.Name = "lMovel4"
        Me.lMovel4.Size = New System.Drawing.Size(88, 21)
        Me.lMovel4.TabIndex = 33
        Me.lMovel4.Text = "Telemóvel"
        Me.lMovel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept4
        '
        Me.lDept4.BackColor = System.Drawing.Color.Transparent
        Me.lDept4.Location = New System.Drawing.Point(10, 80)
        Me.lDept4.Name = "lDept4"
        Me.lDept4.Size = New System.Drawing.Size(88, 21)
        Me.lDept4.TabIndex = 32
        Me.lDept4.Text = "Departamento"
        Me.lDept4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome4
        '
        Me.lNome4.BackColor = System.Drawing.Color.Transparent
        Me.lNome4.Location = New System.Drawing.Point(10, 32)
        Me.lNome4.Name = "lNome4"
        Me.lNome4.Size = New System.Drawing.Size(88, 21)
        Me.lNome4.TabIndex = 31
        Me.lNome4.Text = "Nome"
        Me.lNome4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail4
        '
        Me.lEmail4.BackColor = System.Drawing.Color.Transparent
        Me.lEmail4.Location = New System.Drawing.Point(10, 56)
        Me.lEmail4.Name = "lEmail4"
        Me.lEmail4.Size = New System.Drawing.Size(88, 21)
        Me.lEmail4.TabIndex = 30
        Me.lEmail4.Text = "Email"
        Me.lEmail4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel4
        '
        Me.lTel4.BackColor = System.Drawing.Color.Transparent
        Me.lTel4.Location = New System.Drawing.Point(10, 104)
        Me.lTel4.Name = "lTel4"
        Me.lTel4.Size = New System.Drawing.Size(88, 21)
        Me.lTel4.TabIndex = 29
        Me.lTel4.Text = "Telefone"
        Me.lTel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage16.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage16.Image = Nothing
        ContainerImage16.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage16.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage16
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.sMobile2)
        Me.NicePanel6.Controls.Add(Me.sDept2)
        Me.NicePanel6.Controls.Add(Me.xbtn2)
        Me.NicePanel6.Controls.Add(Me.sPhone2)
        Me.NicePanel6.Controls.Add(Me.sEmail2)
        Me.NicePanel6.Controls.Add(Me.sNome2)
        Me.NicePanel6.Controls.Add(Me.lMovel2)
        Me.NicePanel6.Controls.Add(Me.lDept2)
        Me.NicePanel6.Controls.Add(Me.lNome2)
        Me.NicePanel6.Controls.Add(Me.lEmail2)
        Me.NicePanel6.Controls.Add(Me.lTel2)
        HeaderImage29.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage29.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage29
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage30.ClipArt = PureComponents.NicePanel.ImageClipArt.InfoCategoryThumbItem
        HeaderImage30.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage30
        Me.NicePanel6.HeaderText = "Contacto 2"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(21, 272)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(410, 162)
        ContainerStyle17.BackColor = System.Drawing.Color.NavajoWhite
        ContainerStyle17.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle17.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle17.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle17.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        ContainerStyle17.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        ContainerStyle17.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle17.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle17.ForeColor = System.Drawing.Color.Black
        ContainerStyle17.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle17.ContainerStyle = ContainerStyle17
        PanelHeaderStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle33.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle33.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle33.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle33.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle33.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle33.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle33.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle17.FooterStyle = PanelHeaderStyle33
        PanelHeaderStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle34.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle34.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle34.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle34.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle34.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle34.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle34.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle34.Size = PureComponents.NicePanel.PanelHeaderSize.XLarge
        PanelStyle17.HeaderStyle = PanelHeaderStyle34
        Me.NicePanel6.Style = PanelStyle17
        Me.NicePanel6.TabIndex = 2
        '
        'sMobile2
        '
        Me.sMobile2.Location = New System.Drawing.Point(98, 128)
        Me.sMobile2.Name = "sMobile2"
        Me.sMobile2.OcxState = CType(resources.GetObject("sMobile2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile2.Size = New System.Drawing.Size(184, 22)
        Me.sMobile2.TabIndex = 4
        '
        'sDept2
        '
        Me.sDept2.Location = New System.Drawing.Point(98, 80)
        Me.sDept2.Name = "sDept2"
        Me.sDept2.OcxState = CType(resources.GetObject("sDept2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept2.Size = New System.Drawing.Size(184, 22)
        Me.sDept2.TabIndex = 2
        '
        'xbtn2
        '
        Appearance3_3.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Appearance3_3.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn2.Appearance = Appearance3_3
        Me.xbtn2.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn2.Location = New System.Drawing.Point(348, 104)
        Me.xbtn2.Name = "xbtn2"
        Me.xbtn2.Size = New System.Drawing.Size(48, 48)
        Me.xbtn2.TabIndex = 5
        '
        'sPhone2
        '
        Me.sPhone2.Location = New System.Drawing.Point(98, 104)
        Me.sPhone2.Name = "sPhone2"
        Me.sPhone2.OcxState = CType(resources.GetObject("sPhone2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone2.Size = New System.Drawing.Size(184, 22)
        Me.sPhone2.TabIndex = 3
        '
        'sEmail2
        '
        Me.sEmail2.Location = New System.Drawing.Point(98, 56)
        Me.sEmail2.Name = "sEmail2"
        Me.sEmail2.OcxState = CType(resources.GetObject("sEmail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail2.Size = New System.Drawing.Size(304, 22)
        Me.sEmail2.TabIndex = 1
        '
        'sNome2
        '
        Me.sNome2.Location = New System.Drawing.Point(98, 32)
        Me.sNome2.Name = "sNome2"
        Me.sNome2.OcxState = CType(resources.GetObject("sNome2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome2.Size = New System.Drawing.Size(304, 22)
        Me.sNome2.TabIndex = 0
        '
        'lMovel2
        '
        Me.lMovel2.BackColor = System.Drawing.Color.Transparent
        Me.lMovel2.Location = New System.Drawing.Point(10, 128)
        Me.lMovel2.Name = "lMovel2"
        Me.lMovel2.Size = New System.Drawing.Size(80, 21)
        Me.lMovel2.TabIndex = 33
        Me.lMovel2.Text = "Telemóvel"
        Me.lMovel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept2
        '
        Me.lDept2.BackColor = System.Drawing.Color.Transparent
        Me.lDept2.Location = New System.Drawing.Point(10, 80)
        Me.lDept2.Name = "lDept2"
        Me.lDept2.Size = New System.Drawing.Size(80, 21)
        Me.lDept2.TabIndex = 32
        Me.lDept2.Text = "Departamento"
        Me.lDept2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome2
        '
        Me.lNome2.BackColor = System.Drawing.Color.Transparent
        Me.lNome2.Location = New System.Drawing.Point(10, 32)
        Me.lNome2.Name = "lNome2"
        Me.lNome2.Size = New System.Drawing.Size(80, 21)
        Me.lNome2.TabIndex = 31
        Me.lNome2.Text = "Nome"
        Me.lNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail2
        '
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Location = New System.Drawing.Point(10, 56)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(80, 21)
        Me.lEmail2.TabIndex = 30
        Me.lEmail2.Text = "Email"
        Me.lEmail2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel2
        '
        Me.lTel2.BackColor = System.Drawing.Color.Transparent
        Me.lTel2.Location = New System.Drawing.Point(10, 104)
        Me.lTel2.Name = "lTel2"
        Me.lTel2.Size = New System.Drawing.Size(80, 21)
        Me.lTel2.TabIndex = 29
        Me.lTel2.Text = "Telefone"
        Me.lTel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel7
        '
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage18.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage18.Image = Nothing
        ContainerImage18.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage18.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage18
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.sMobile3)
        Me.NicePanel7.Controls.Add(Me.xbtn3)
        Me.NicePanel7.Controls.Add(Me.sDept3)
        Me.NicePanel7.Controls.Add(Me.sPhone3)
        Me.NicePanel7.Controls.Add(Me.sEmail3)
        Me.NicePanel7.Controls.Add(Me.sNome3)
        Me.NicePanel7.Controls.Add(Me.lMovel3)
        Me.NicePanel7.Controls.Add(Me.lDept3)
        Me.NicePanel7.Controls.Add(Me.lNome3)
        Me.NicePanel7.Controls.Add(Me.lEmail3)
        Me.NicePanel7.Controls.Add(Me.lTel3)
        HeaderImage33.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage33.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage33
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage34.ClipArt = PureComponents.NicePanel.ImageClipArt.InfoCategoryThumbItem
        HeaderImage34.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage34
        Me.NicePanel7.HeaderText = "Contacto 3"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(511, 89)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(410, 159)
        ContainerStyle19.BackColor = System.Drawing.Color.LightCyan
        ContainerStyle19.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        ContainerStyle19.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle19.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        ContainerStyle19.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        ContainerStyle19.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle19.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle19.ForeColor = System.Drawing.Color.Black
        ContainerStyle19.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle19.ContainerStyle = ContainerStyle19
        PanelHeaderStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle38.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle38.FadeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(224, Byte), Integer))
        PanelHeaderStyle38.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle38.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle38.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle38.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle38.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle19.FooterStyle = PanelHeaderStyle38
        PanelHeaderStyle39.BackColor = System.Drawing.Color.MediumTurquoise
        PanelHeaderStyle39.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle39.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        PanelHeaderStyle39.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle39.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle39.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle39.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer))
        PanelHeaderStyle39.Size = PureComponents.NicePanel.PanelHeaderSize.XLarge
        PanelStyle19.HeaderStyle = PanelHeaderStyle39
        Me.NicePanel7.Style = PanelStyle19
        Me.NicePanel7.TabIndex = 3
        '
        'sMobile3
        '
        Me.sMobile3.Location = New System.Drawing.Point(99, 131)
        Me.sMobile3.Name = "sMobile3"
        Me.sMobile3.OcxState = CType(resources.GetObject("sMobile3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile3.Size = New System.Drawing.Size(184, 22)
        Me.sMobile3.TabIndex = 4
        '
        'xbtn3
        '
        Appearance4_4.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Appearance4_4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn3.Appearance = Appearance4_4
        Me.xbtn3.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn3.Location = New System.Drawing.Point(347, 103)
        Me.xbtn3.Name = "xbtn3"
        Me.xbtn3.Size = New System.Drawing.Size(48, 48)
        Me.xbtn3.TabIndex = 5
        '
        'sDept3
        '
        Me.sDept3.Location = New System.Drawing.Point(99, 83)
        Me.sDept3.Name = "sDept3"
        Me.sDept3.OcxState = CType(resources.GetObject("sDept3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept3.Size = New System.Drawing.Size(184, 22)
        Me.sDept3.TabIndex = 2
        '
        'sPhone3
        '
        Me.sPhone3.Location = New System.Drawing.Point(99, 107)
        Me.sPhone3.Name = "sPhone3"
        Me.sPhone3.OcxState = CType(resources.GetObject("sPhone3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone3.Size = New System.Drawing.Size(184, 22)
        Me.sPhone3.TabIndex = 3
        '
        'sEmail3
        '
        Me.sEmail3.Location = New System.Drawing.Point(99, 56)
        Me.sEmail3.Name = "sEmail3"
        Me.sEmail3.OcxState = CType(resources.GetObject("sEmail3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail3.Size = New System.Drawing.Size(304, 22)
        Me.sEmail3.TabIndex = 1
        '
        'sNome3
        '
        Me.sNome3.Location = New System.Drawing.Point(99, 32)
        Me.sNome3.Name = "sNome3"
        Me.sNome3.OcxState = CType(resources.GetObject("sNome3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome3.Size = New System.Drawing.Size(304, 22)
        Me.sNome3.TabIndex = 0
        '
        'lMovel3
        '
        Me.lMovel3.BackColor = System.Drawing.Color.Transparent
        Me.lMovel3.Location = New System.Drawing.Point(10, 131)
        Me.lMovel3.Name = "lMovel3"
        Me.lMovel3.Size = New System.Drawing.Size(80, 21)
        Me.lMovel3.TabIndex = 33
        Me.lMovel3.Text = "Telemóvel"
        Me.lMovel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept3
        '
        Me.lDept3.BackColor = System.Drawing.Color.Transparent
        Me.lDept3.Location = New System.Drawing.Point(11, 83)
        Me.lDept3.Name = "lDept3"
        Me.lDept3.Size = New System.Drawing.Size(80, 21)
        Me.lDept3.TabIndex = 32
        Me.lDept3.Text = "Departamento"
        Me.lDept3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome3
        '
        Me.lNome3.BackColor = System.Drawing.Color.Transparent
        Me.lNome3.Location = New System.Drawing.Point(11, 32)
        Me.lNome3.Name = "lNome3"
        Me.lNome3.Size = New System.Drawing.Size(80, 21)
        Me.lNome3.TabIndex = 31
        Me.lNome3.Text = "Nome"
        Me.lNome3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail3
        '
        Me.lEmail3.BackColor = System.Drawing.Color.Transparent
        Me.lEmail3.Location = New System.Drawing.Point(11, 56)
        Me.lEmail3.Name = "lEmail3"
        Me.lEmail3.Size = New System.Drawing.Size(80, 21)
        Me.lEmail3.TabIndex = 30
        Me.lEmail3.Text = "Email"
        Me.lEmail3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel3
        '
        Me.lTel3.BackColor = System.Drawing.Color.Transparent
        Me.lTel3.Location = New System.Drawing.Point(11, 107)
        Me.lTel3.Name = "lTel3"
        Me.lTel3.Size = New System.Drawing.Size(80, 21)
        Me.lTel3.TabIndex = 29
        Me.lTel3.Text = "Telefone"
        Me.lTel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage20.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage20.Image = Nothing
        ContainerImage20.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage20.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage20
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sMobile1)
        Me.NicePanel5.Controls.Add(Me.sDept1)
        Me.NicePanel5.Controls.Add(Me.sPhone1)
        Me.NicePanel5.Controls.Add(Me.xbtn1)
        Me.NicePanel5.Controls.Add(Me.sEmail1)
        Me.NicePanel5.Controls.Add(Me.sNome1)
        Me.NicePanel5.Controls.Add(Me.lMovel1)
        Me.NicePanel5.Controls.Add(Me.lDept1)
        Me.NicePanel5.Controls.Add(Me.lNome1)
        Me.NicePanel5.Controls.Add(Me.lemail1)
        Me.NicePanel5.Controls.Add(Me.lTel1)
        HeaderImage36.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage36.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage36
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage37.ClipArt = PureComponents.NicePanel.ImageClipArt.InfoCategoryThumbItem
        HeaderImage37.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage37
        Me.NicePanel5.HeaderText = "Contact Principal"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(21, 89)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(410, 159)
        ContainerStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        ContainerStyle21.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        ContainerStyle21.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle21.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle21.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        ContainerStyle21.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        ContainerStyle21.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle21.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle21.ForeColor = System.Drawing.Color.Black
        ContainerStyle21.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle21.ContainerStyle = ContainerStyle21
        PanelHeaderStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer))
        PanelHeaderStyle43.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle43.FadeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer))
        PanelHeaderStyle43.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle43.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle43.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle43.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        PanelHeaderStyle43.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle21.FooterStyle = PanelHeaderStyle43
        PanelHeaderStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        PanelHeaderStyle44.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        PanelHeaderStyle44.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        PanelHeaderStyle44.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle44.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle44.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle44.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        PanelHeaderStyle44.Size = PureComponents.NicePanel.PanelHeaderSize.XLarge
        PanelStyle21.HeaderStyle = PanelHeaderStyle44
        Me.NicePanel5.Style = PanelStyle21
        Me.NicePanel5.TabIndex = 1
        '
        'sMobile1
        '
        Me.sMobile1.Location = New System.Drawing.Point(98, 127)
        Me.sMobile1.Name = "sMobile1"
        Me.sMobile1.OcxState = CType(resources.GetObject("sMobile1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile1.Size = New System.Drawing.Size(184, 22)
        Me.sMobile1.TabIndex = 4
        '
        'sDept1
        '
        Me.sDept1.Location = New System.Drawing.Point(98, 79)
        Me.sDept1.Name = "sDept1"
        Me.sDept1.OcxState = CType(resources.GetObject("sDept1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept1.Size = New System.Drawing.Size(184, 22)
        Me.sDept1.TabIndex = 2
        '
        'sPhone1
        '
        Me.sPhone1.Location = New System.Drawing.Point(98, 103)
        Me.sPhone1.Name = "sPhone1"
        Me.sPhone1.OcxState = CType(resources.GetObject("sPhone1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone1.Size = New System.Drawing.Size(184, 22)
        Me.sPhone1.TabIndex = 3
        '
        'xbtn1
        '
        Appearance5_5.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Appearance5_5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn1.Appearance = Appearance5_5
        Me.xbtn1.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn1.Location = New System.Drawing.Point(346, 100)
        Me.xbtn1.Name = "xbtn1"
        Me.xbtn1.Size = New System.Drawing.Size(48, 48)
        Me.xbtn1.TabIndex = 5
        '
        'sEmail1
        '
        Me.sEmail1.Location = New System.Drawing.Point(98, 53)
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.OcxState = CType(resources.GetObject("sEmail1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail1.Size = New System.Drawing.Size(304, 22)
        Me.sEmail1.TabIndex = 1
        '
        'sNome1
        '
        Me.sNome1.Location = New System.Drawing.Point(98, 29)
        Me.sNome1.Name = "sNome1"
        Me.sNome1.OcxState = CType(resources.GetObject("sNome1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome1.Size = New System.Drawing.Size(304, 22)
        Me.sNome1.TabIndex = 0
        '
        'lMovel1
        '
        Me.lMovel1.BackColor = System.Drawing.Color.Transparent
        Me.lMovel1.Location = New System.Drawing.Point(10, 127)
        Me.lMovel1.Name = "lMovel1"
        Me.lMovel1.Size = New System.Drawing.Size(80, 21)
        Me.lMovel1.TabIndex = 33
        Me.lMovel1.Text = "Telemóvel"
        Me.lMovel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept1
        '
        Me.lDept1.BackColor = System.Drawing.Color.Transparent
        Me.lDept1.Location = New System.Drawing.Point(10, 79)
        Me.lDept1.Name = "lDept1"
        Me.lDept1.Size = New System.Drawing.Size(80, 21)
        Me.lDept1.TabIndex = 32
        Me.lDept1.Text = "Departamento"
        Me.lDept1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome1
        '
        Me.lNome1.BackColor = System.Drawing.Color.Transparent
        Me.lNome1.Location = New System.Drawing.Point(10, 29)
        Me.lNome1.Name = "lNome1"
        Me.lNome1.Size = New System.Drawing.Size(80, 21)
        Me.lNome1.TabIndex = 31
        Me.lNome1.Text = "Nome"
        Me.lNome1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lemail1
        '
        Me.lemail1.BackColor = System.Drawing.Color.Transparent
        Me.lemail1.Location = New System.Drawing.Point(10, 53)
        Me.lemail1.Name = "lemail1"
        Me.lemail1.Size = New System.Drawing.Size(80, 21)
        Me.lemail1.TabIndex = 30
        Me.lemail1.Text = "Email"
        Me.lemail1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel1
        '
        Me.lTel1.BackColor = System.Drawing.Color.Transparent
        Me.lTel1.Location = New System.Drawing.Point(10, 103)
        Me.lTel1.Name = "lTel1"
        Me.lTel1.Size = New System.Drawing.Size(80, 21)
        Me.lTel1.TabIndex = 29
        Me.lTel1.Text = "Telefone"
        Me.lTel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.NicePanel2)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(980, 642)
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage22.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage22.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage22.Image = Nothing
        ContainerImage22.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage22.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage22
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sNotesCli)
        Me.NicePanel2.Controls.Add(Me.sPlafInt)
        Me.NicePanel2.Controls.Add(Me.Label25)
        Me.NicePanel2.Controls.Add(Me.Label26)
        Me.NicePanel2.Controls.Add(Me.sPlafond)
        Me.NicePanel2.Controls.Add(Me.Label23)
        Me.NicePanel2.Controls.Add(Me.sPhone)
        Me.NicePanel2.Controls.Add(Me.sSin)
        Me.NicePanel2.Controls.Add(Me.lblContrib)
        Me.NicePanel2.Controls.Add(Me.Label7)
        Me.NicePanel2.Controls.Add(Me.sCountry)
        Me.NicePanel2.Controls.Add(Me.lblCliPostal)
        Me.NicePanel2.Controls.Add(Me.sCity)
        Me.NicePanel2.Controls.Add(Me.sAddr2)
        Me.NicePanel2.Controls.Add(Me.sPtlNm)
        Me.NicePanel2.Controls.Add(Me.sAddr1)
        Me.NicePanel2.Controls.Add(Me.sPostal)
        Me.NicePanel2.Controls.Add(Me.sName)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.Label10)
        Me.NicePanel2.Controls.Add(Me.Label11)
        Me.NicePanel2.Controls.Add(Me.sEmail)
        Me.NicePanel2.Controls.Add(Me.Label12)
        Me.NicePanel2.Controls.Add(Me.Label13)
        Me.NicePanel2.Controls.Add(Me.sFax)
        Me.NicePanel2.Controls.Add(Me.lblCliCity)
        Me.NicePanel2.Controls.Add(Me.lblCliCountry)
        Me.NicePanel2.Controls.Add(Me.sMovel)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage38.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage38.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage38
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage39.ClipArt = PureComponents.NicePanel.ImageClipArt.PartyCategoryThumbItem
        HeaderImage39.Image = CType(resources.GetObject("HeaderImage12.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage39
        Me.NicePanel2.HeaderText = "Ficha de Cliente"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(980, 642)
        ContainerStyle23.BackColor = System.Drawing.Color.LightCyan
        ContainerStyle23.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        ContainerStyle23.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle23.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle23.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        ContainerStyle23.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        ContainerStyle23.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle23.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle23.ForeColor = System.Drawing.Color.Black
        ContainerStyle23.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle23.ContainerStyle = ContainerStyle23
        PanelHeaderStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle47.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle47.FadeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(224, Byte), Integer))
        PanelHeaderStyle47.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PanelHeaderStyle47.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle47.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle47.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle47.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle23.FooterStyle = PanelHeaderStyle47
        PanelHeaderStyle48.BackColor = System.Drawing.Color.MediumTurquoise
        PanelHeaderStyle48.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle48.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        PanelHeaderStyle48.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle48.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle48.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle48.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer))
        PanelHeaderStyle48.Size = PureComponents.NicePanel.PanelHeaderSize.Max
        PanelStyle23.HeaderStyle = PanelHeaderStyle48
        Me.NicePanel2.Style = PanelStyle23
        Me.NicePanel2.TabIndex = 0
        '
        'sNotesCli
        '
        Me.sNotesCli.AlwaysInEditMode = True
        Me.sNotesCli.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotesCli.Location = New System.Drawing.Point(422, 328)
        Me.sNotesCli.MaxLength = 4096
        Me.sNotesCli.Multiline = True
        Me.sNotesCli.Name = "sNotesCli"
        Me.sNotesCli.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotesCli.Size = New System.Drawing.Size(500, 170)
        Me.sNotesCli.TabIndex = 15
        '
        'sPlafInt
        '
        Me.sPlafInt.Location = New System.Drawing.Point(511, 221)
        Me.sPlafInt.Name = "sPlafInt"
        Me.sPlafInt.OcxState = CType(resources.GetObject("sPlafInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafInt.Size = New System.Drawing.Size(88, 22)
        Me.sPlafInt.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(422, 221)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 24)
        Me.Label25.TabIndex = 121
        Me.Label25.Text = "Plafond Extra"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(422, 300)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 24)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "Observações"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(511, 196)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.OcxState = CType(resources.GetObject("sPlafond.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafond.Size = New System.Drawing.Size(88, 22)
        Me.sPlafond.TabIndex = 12
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(422, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "Plafond"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(510, 96)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(268, 22)
        Me.sPhone.TabIndex = 8
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(129, 263)
        Me.sSin.Name = "sSin"
        Me.sSin.OcxState = CType(resources.GetObject("sSin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSin.Size = New System.Drawing.Size(128, 22)
        Me.sSin.TabIndex = 7
        '
        'lblContrib
        '
        Me.lblContrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrib.Location = New System.Drawing.Point(41, 263)
        Me.lblContrib.Name = "lblContrib"
        Me.lblContrib.Size = New System.Drawing.Size(80, 24)
        Me.lblContrib.TabIndex = 22
        Me.lblContrib.Text = "Contribuinte"
        Me.lblContrib.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(422, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "Fax"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(129, 223)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(268, 22)
        Me.sCountry.TabIndex = 6
        '
        'lblCliPostal
        '
        Me.lblCliPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliPostal.Location = New System.Drawing.Point(41, 199)
        Me.lblCliPostal.Name = "lblCliPostal"
        Me.lblCliPostal.Size = New System.Drawing.Size(80, 24)
        Me.lblCliPostal.TabIndex = 29
        Me.lblCliPostal.Text = "Cód Postal"
        Me.lblCliPostal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(129, 175)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(268, 22)
        Me.sCity.TabIndex = 3
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(129, 151)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(268, 22)
        Me.sAddr2.TabIndex = 2
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(209, 199)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(188, 22)
        Me.sPtlNm.TabIndex = 5
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(129, 127)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(268, 22)
        Me.sAddr1.TabIndex = 1
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(129, 199)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(72, 22)
        Me.sPostal.TabIndex = 4
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(129, 95)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(268, 22)
        Me.sName.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(422, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "Móvel"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(422, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 112
        Me.Label10.Text = "Email"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(41, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 24)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "Nome"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(510, 168)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(268, 22)
        Me.sEmail.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(422, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 24)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Telefone Fixo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(41, 127)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Endereço"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(510, 144)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(268, 22)
        Me.sFax.TabIndex = 10
        '
        'lblCliCity
        '
        Me.lblCliCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliCity.Location = New System.Drawing.Point(41, 175)
        Me.lblCliCity.Name = "lblCliCity"
        Me.lblCliCity.Size = New System.Drawing.Size(80, 24)
        Me.lblCliCity.TabIndex = 27
        Me.lblCliCity.Text = "Localidade"
        Me.lblCliCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliCountry
        '
        Me.lblCliCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliCountry.Location = New System.Drawing.Point(41, 223)
        Me.lblCliCountry.Name = "lblCliCountry"
        Me.lblCliCountry.Size = New System.Drawing.Size(80, 24)
        Me.lblCliCountry.TabIndex = 32
        Me.lblCliCountry.Text = "País "
        Me.lblCliCountry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMovel
        '
        Me.sMovel.Location = New System.Drawing.Point(510, 120)
        Me.sMovel.Name = "sMovel"
        Me.sMovel.OcxState = CType(resources.GetObject("sMovel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMovel.Size = New System.Drawing.Size(268, 22)
        Me.sMovel.TabIndex = 9
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.btnMapa)
        Me.UltraTabPageControl4.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(980, 642)
        '
        'btnMapa
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Appearance12.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnMapa.Appearance = Appearance12
        Me.btnMapa.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnMapa.Location = New System.Drawing.Point(811, 497)
        Me.btnMapa.Name = "btnMapa"
        Me.btnMapa.Size = New System.Drawing.Size(48, 48)
        Me.btnMapa.TabIndex = 1
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(980, 642)
        Me.WebBrowser1.TabIndex = 0
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Location = New System.Drawing.Point(3, 6)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(984, 665)
        Me.UltraTabControl1.TabIndex = 0
        '
        'UltraTab1
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab1.Appearance = Appearance8
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Actividade"
        '
        'UltraTab2
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab2.Appearance = Appearance9
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Contactos"
        '
        'UltraTab3
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab3.Appearance = Appearance10
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Ficha de Cliente"
        '
        'UltraTab4
        '
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Mapa"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(980, 642)
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(306, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(123, 22)
        Me.Label21.TabIndex = 48
        Me.Label21.Text = "Local"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocal
        '
        Me.sLocal.Location = New System.Drawing.Point(435, 181)
        Me.sLocal.Name = "sLocal"
        Me.sLocal.OcxState = CType(resources.GetObject("sLocal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal.Size = New System.Drawing.Size(36, 22)
        Me.sLocal.TabIndex = 47
        '
        'NORVALIA_CRM_Actividade_Tipo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 676)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NORVALIA_CRM_Actividade_Tipo1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowupInd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sActivNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.NicePanel8.ResumeLayout(False)
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        CType(Me.sNotesCli, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
