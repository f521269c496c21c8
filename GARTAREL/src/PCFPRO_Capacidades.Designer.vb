Partial Class PCFPRO_Capacidades
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Capacidades))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lbl4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sCap1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMin7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStk7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCap7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sStkVirt = New AxPOWEREDITLib.AxPowerEdit()
        Me.sForPec = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliPec = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStkTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSug1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lbl5 = New Infragistics.Win.Misc.UltraLabel()
        Me.sCliBob = New AxPOWEREDITLib.AxPowerEdit()
        Me.sForBob = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sSg8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSg1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliSum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCli1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sForSum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEnc1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sSugeSum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStockSum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStkMin = New Infragistics.Win.Misc.UltraLabel()
        Me.lblProdNm = New Infragistics.Win.Misc.UltraLabel()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnOrders = New Infragistics.Win.Misc.UltraButton()
        Me.btnSugere = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.sCap1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMin7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStk7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCap7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkVirt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sForPec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliPec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSug1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliBob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sForBob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sSg8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sForSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEnc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSugeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStockSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl4
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lbl4.Appearance = Appearance1
        Me.lbl4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl4.Location = New System.Drawing.Point(336, 85)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(92, 20)
        Me.lbl4.TabIndex = 152
        Me.lbl4.Text = "Stock Actual"
        '
        'lbl3
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lbl3.Appearance = Appearance2
        Me.lbl3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl3.Location = New System.Drawing.Point(236, 85)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(84, 20)
        Me.lbl3.TabIndex = 151
        Me.lbl3.Text = "Stock Minímo"
        '
        'lbl2
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lbl2.Appearance = Appearance3
        Me.lbl2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl2.Location = New System.Drawing.Point(128, 85)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(92, 20)
        Me.lbl2.TabIndex = 150
        Me.lbl2.Text = "Capacidade"
        '
        'lbl1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lbl1.Appearance = Appearance4
        Me.lbl1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl1.Location = New System.Drawing.Point(12, 85)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(108, 20)
        Me.lbl1.TabIndex = 149
        Me.lbl1.Text = "Descrição"
        '
        'sCap1
        '
        Me.sCap1.Location = New System.Drawing.Point(128, 113)
        Me.sCap1.Name = "sCap1"
        Me.sCap1.OcxState = CType(resources.GetObject("sCap1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap1.Size = New System.Drawing.Size(92, 22)
        Me.sCap1.TabIndex = 1
        Me.sCap1.TabStop = False
        '
        'sStk1
        '
        Me.sStk1.Location = New System.Drawing.Point(336, 113)
        Me.sStk1.Name = "sStk1"
        Me.sStk1.OcxState = CType(resources.GetObject("sStk1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk1.Size = New System.Drawing.Size(92, 22)
        Me.sStk1.TabIndex = 3
        Me.sStk1.TabStop = False
        '
        'sMin1
        '
        Me.sMin1.Location = New System.Drawing.Point(236, 113)
        Me.sMin1.Name = "sMin1"
        Me.sMin1.OcxState = CType(resources.GetObject("sMin1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin1.Size = New System.Drawing.Size(84, 22)
        Me.sMin1.TabIndex = 2
        '
        'sMin2
        '
        Me.sMin2.Location = New System.Drawing.Point(236, 141)
        Me.sMin2.Name = "sMin2"
        Me.sMin2.OcxState = CType(resources.GetObject("sMin2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin2.Size = New System.Drawing.Size(84, 22)
        Me.sMin2.TabIndex = 7
        '
        'sStk2
        '
        Me.sStk2.Location = New System.Drawing.Point(336, 141)
        Me.sStk2.Name = "sStk2"
        Me.sStk2.OcxState = CType(resources.GetObject("sStk2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk2.Size = New System.Drawing.Size(92, 22)
        Me.sStk2.TabIndex = 8
        Me.sStk2.TabStop = False
        '
        'sCap2
        '
        Me.sCap2.Location = New System.Drawing.Point(128, 141)
        Me.sCap2.Name = "sCap2"
        Me.sCap2.OcxState = CType(resources.GetObject("sCap2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap2.Size = New System.Drawing.Size(92, 22)
        Me.sCap2.TabIndex = 6
        Me.sCap2.TabStop = False
        '
        'sMin3
        '
        Me.sMin3.Location = New System.Drawing.Point(236, 169)
        Me.sMin3.Name = "sMin3"
        Me.sMin3.OcxState = CType(resources.GetObject("sMin3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin3.Size = New System.Drawing.Size(84, 22)
        Me.sMin3.TabIndex = 12
        '
        'sStk3
        '
        Me.sStk3.Location = New System.Drawing.Point(336, 169)
        Me.sStk3.Name = "sStk3"
        Me.sStk3.OcxState = CType(resources.GetObject("sStk3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk3.Size = New System.Drawing.Size(92, 22)
        Me.sStk3.TabIndex = 13
        Me.sStk3.TabStop = False
        '
        'sCap3
        '
        Me.sCap3.Location = New System.Drawing.Point(128, 169)
        Me.sCap3.Name = "sCap3"
        Me.sCap3.OcxState = CType(resources.GetObject("sCap3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap3.Size = New System.Drawing.Size(92, 22)
        Me.sCap3.TabIndex = 11
        Me.sCap3.TabStop = False
        '
        'sMin6
        '
        Me.sMin6.Location = New System.Drawing.Point(236, 253)
        Me.sMin6.Name = "sMin6"
        Me.sMin6.OcxState = CType(resources.GetObject("sMin6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin6.Size = New System.Drawing.Size(84, 22)
        Me.sMin6.TabIndex = 27
        '
        'sStk6
        '
        Me.sStk6.Location = New System.Drawing.Point(336, 253)
        Me.sStk6.Name = "sStk6"
        Me.sStk6.OcxState = CType(resources.GetObject("sStk6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk6.Size = New System.Drawing.Size(92, 22)
        Me.sStk6.TabIndex = 28
        Me.sStk6.TabStop = False
        '
        'sCap6
        '
        Me.sCap6.Location = New System.Drawing.Point(128, 253)
        Me.sCap6.Name = "sCap6"
        Me.sCap6.OcxState = CType(resources.GetObject("sCap6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap6.Size = New System.Drawing.Size(92, 22)
        Me.sCap6.TabIndex = 26
        Me.sCap6.TabStop = False
        '
        'sMin5
        '
        Me.sMin5.Location = New System.Drawing.Point(236, 225)
        Me.sMin5.Name = "sMin5"
        Me.sMin5.OcxState = CType(resources.GetObject("sMin5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin5.Size = New System.Drawing.Size(84, 22)
        Me.sMin5.TabIndex = 22
        '
        'sStk5
        '
        Me.sStk5.Location = New System.Drawing.Point(336, 225)
        Me.sStk5.Name = "sStk5"
        Me.sStk5.OcxState = CType(resources.GetObject("sStk5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk5.Size = New System.Drawing.Size(92, 22)
        Me.sStk5.TabIndex = 23
        Me.sStk5.TabStop = False
        '
        'sCap5
        '
        Me.sCap5.Location = New System.Drawing.Point(128, 225)
        Me.sCap5.Name = "sCap5"
        Me.sCap5.OcxState = CType(resources.GetObject("sCap5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap5.Size = New System.Drawing.Size(92, 22)
        Me.sCap5.TabIndex = 21
        Me.sCap5.TabStop = False
        '
        'sMin4
        '
        Me.sMin4.Location = New System.Drawing.Point(236, 197)
        Me.sMin4.Name = "sMin4"
        Me.sMin4.OcxState = CType(resources.GetObject("sMin4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin4.Size = New System.Drawing.Size(84, 22)
        Me.sMin4.TabIndex = 17
        '
        'sStk4
        '
        Me.sStk4.Location = New System.Drawing.Point(336, 197)
        Me.sStk4.Name = "sStk4"
        Me.sStk4.OcxState = CType(resources.GetObject("sStk4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk4.Size = New System.Drawing.Size(92, 22)
        Me.sStk4.TabIndex = 18
        Me.sStk4.TabStop = False
        '
        'sCap4
        '
        Me.sCap4.Location = New System.Drawing.Point(128, 197)
        Me.sCap4.Name = "sCap4"
        Me.sCap4.OcxState = CType(resources.GetObject("sCap4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap4.Size = New System.Drawing.Size(92, 22)
        Me.sCap4.TabIndex = 16
        Me.sCap4.TabStop = False
        '
        'sMin9
        '
        Me.sMin9.Location = New System.Drawing.Point(236, 337)
        Me.sMin9.Name = "sMin9"
        Me.sMin9.OcxState = CType(resources.GetObject("sMin9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin9.Size = New System.Drawing.Size(84, 22)
        Me.sMin9.TabIndex = 42
        '
        'sStk9
        '
        Me.sStk9.Location = New System.Drawing.Point(336, 337)
        Me.sStk9.Name = "sStk9"
        Me.sStk9.OcxState = CType(resources.GetObject("sStk9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk9.Size = New System.Drawing.Size(92, 22)
        Me.sStk9.TabIndex = 43
        Me.sStk9.TabStop = False
        '
        'sCap9
        '
        Me.sCap9.Location = New System.Drawing.Point(128, 337)
        Me.sCap9.Name = "sCap9"
        Me.sCap9.OcxState = CType(resources.GetObject("sCap9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap9.Size = New System.Drawing.Size(92, 22)
        Me.sCap9.TabIndex = 41
        Me.sCap9.TabStop = False
        '
        'sMin8
        '
        Me.sMin8.Location = New System.Drawing.Point(236, 309)
        Me.sMin8.Name = "sMin8"
        Me.sMin8.OcxState = CType(resources.GetObject("sMin8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin8.Size = New System.Drawing.Size(84, 22)
        Me.sMin8.TabIndex = 37
        '
        'sStk8
        '
        Me.sStk8.Location = New System.Drawing.Point(336, 309)
        Me.sStk8.Name = "sStk8"
        Me.sStk8.OcxState = CType(resources.GetObject("sStk8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk8.Size = New System.Drawing.Size(92, 22)
        Me.sStk8.TabIndex = 38
        Me.sStk8.TabStop = False
        '
        'sCap8
        '
        Me.sCap8.Location = New System.Drawing.Point(128, 309)
        Me.sCap8.Name = "sCap8"
        Me.sCap8.OcxState = CType(resources.GetObject("sCap8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap8.Size = New System.Drawing.Size(92, 22)
        Me.sCap8.TabIndex = 36
        Me.sCap8.TabStop = False
        '
        'sMin7
        '
        Me.sMin7.Location = New System.Drawing.Point(236, 281)
        Me.sMin7.Name = "sMin7"
        Me.sMin7.OcxState = CType(resources.GetObject("sMin7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMin7.Size = New System.Drawing.Size(84, 22)
        Me.sMin7.TabIndex = 32
        '
        'sStk7
        '
        Me.sStk7.Location = New System.Drawing.Point(336, 281)
        Me.sStk7.Name = "sStk7"
        Me.sStk7.OcxState = CType(resources.GetObject("sStk7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStk7.Size = New System.Drawing.Size(92, 22)
        Me.sStk7.TabIndex = 33
        Me.sStk7.TabStop = False
        '
        'sCap7
        '
        Me.sCap7.Location = New System.Drawing.Point(128, 281)
        Me.sCap7.Name = "sCap7"
        Me.sCap7.OcxState = CType(resources.GetObject("sCap7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCap7.Size = New System.Drawing.Size(92, 22)
        Me.sCap7.TabIndex = 31
        Me.sCap7.TabStop = False
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(162, 146)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(226, 21)
        Me.Label62.TabIndex = 319
        Me.Label62.Text = "Total de Encomendas de Clientes"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(162, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 21)
        Me.Label1.TabIndex = 321
        Me.Label1.Text = "Total de Encomendas a Fornecedores"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(276, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 22)
        Me.Label2.TabIndex = 326
        Me.Label2.Text = "Stock Virtual"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(162, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(226, 21)
        Me.Label3.TabIndex = 328
        Me.Label3.Text = "Total em Stock"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStkVirt
        '
        Me.sStkVirt.Location = New System.Drawing.Point(392, 207)
        Me.sStkVirt.Name = "sStkVirt"
        Me.sStkVirt.OcxState = CType(resources.GetObject("sStkVirt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkVirt.Size = New System.Drawing.Size(88, 22)
        Me.sStkVirt.TabIndex = 5
        Me.sStkVirt.TabStop = False
        '
        'sForPec
        '
        Me.sForPec.Location = New System.Drawing.Point(392, 75)
        Me.sForPec.Name = "sForPec"
        Me.sForPec.OcxState = CType(resources.GetObject("sForPec.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sForPec.Size = New System.Drawing.Size(88, 22)
        Me.sForPec.TabIndex = 3
        Me.sForPec.TabStop = False
        '
        'sCliPec
        '
        Me.sCliPec.Location = New System.Drawing.Point(392, 146)
        Me.sCliPec.Name = "sCliPec"
        Me.sCliPec.OcxState = CType(resources.GetObject("sCliPec.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliPec.Size = New System.Drawing.Size(88, 22)
        Me.sCliPec.TabIndex = 1
        Me.sCliPec.TabStop = False
        '
        'sStkTot
        '
        Me.sStkTot.Location = New System.Drawing.Point(392, 49)
        Me.sStkTot.Name = "sStkTot"
        Me.sStkTot.OcxState = CType(resources.GetObject("sStkTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkTot.Size = New System.Drawing.Size(88, 22)
        Me.sStkTot.TabIndex = 0
        Me.sStkTot.TabStop = False
        '
        'sSug8
        '
        Me.sSug8.Location = New System.Drawing.Point(636, 309)
        Me.sSug8.Name = "sSug8"
        Me.sSug8.OcxState = CType(resources.GetObject("sSug8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug8.Size = New System.Drawing.Size(92, 22)
        Me.sSug8.TabIndex = 39
        Me.sSug8.TabStop = False
        '
        'sSug7
        '
        Me.sSug7.Location = New System.Drawing.Point(636, 281)
        Me.sSug7.Name = "sSug7"
        Me.sSug7.OcxState = CType(resources.GetObject("sSug7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug7.Size = New System.Drawing.Size(92, 22)
        Me.sSug7.TabIndex = 34
        Me.sSug7.TabStop = False
        '
        'sSug6
        '
        Me.sSug6.Location = New System.Drawing.Point(636, 253)
        Me.sSug6.Name = "sSug6"
        Me.sSug6.OcxState = CType(resources.GetObject("sSug6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug6.Size = New System.Drawing.Size(92, 22)
        Me.sSug6.TabIndex = 29
        Me.sSug6.TabStop = False
        '
        'sSug5
        '
        Me.sSug5.Location = New System.Drawing.Point(636, 225)
        Me.sSug5.Name = "sSug5"
        Me.sSug5.OcxState = CType(resources.GetObject("sSug5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug5.Size = New System.Drawing.Size(92, 22)
        Me.sSug5.TabIndex = 24
        Me.sSug5.TabStop = False
        '
        'sSug4
        '
        Me.sSug4.Location = New System.Drawing.Point(636, 197)
        Me.sSug4.Name = "sSug4"
        Me.sSug4.OcxState = CType(resources.GetObject("sSug4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug4.Size = New System.Drawing.Size(92, 22)
        Me.sSug4.TabIndex = 19
        Me.sSug4.TabStop = False
        '
        'sSug3
        '
        Me.sSug3.Location = New System.Drawing.Point(636, 169)
        Me.sSug3.Name = "sSug3"
        Me.sSug3.OcxState = CType(resources.GetObject("sSug3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug3.Size = New System.Drawing.Size(92, 22)
        Me.sSug3.TabIndex = 14
        Me.sSug3.TabStop = False
        '
        'sSug2
        '
        Me.sSug2.Location = New System.Drawing.Point(636, 141)
        Me.sSug2.Name = "sSug2"
        Me.sSug2.OcxState = CType(resources.GetObject("sSug2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug2.Size = New System.Drawing.Size(92, 22)
        Me.sSug2.TabIndex = 9
        Me.sSug2.TabStop = False
        '
        'sSug1
        '
        Me.sSug1.Location = New System.Drawing.Point(636, 113)
        Me.sSug1.Name = "sSug1"
        Me.sSug1.OcxState = CType(resources.GetObject("sSug1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSug1.Size = New System.Drawing.Size(92, 22)
        Me.sSug1.TabIndex = 4
        Me.sSug1.TabStop = False
        '
        'lbl5
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lbl5.Appearance = Appearance5
        Me.lbl5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl5.Location = New System.Drawing.Point(635, 85)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(130, 20)
        Me.lbl5.TabIndex = 334
        Me.lbl5.Text = "Sugestão"
        '
        'sCliBob
        '
        Me.sCliBob.Location = New System.Drawing.Point(392, 169)
        Me.sCliBob.Name = "sCliBob"
        Me.sCliBob.OcxState = CType(resources.GetObject("sCliBob.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliBob.Size = New System.Drawing.Size(88, 22)
        Me.sCliBob.TabIndex = 2
        Me.sCliBob.TabStop = False
        '
        'sForBob
        '
        Me.sForBob.Location = New System.Drawing.Point(392, 98)
        Me.sForBob.Name = "sForBob"
        Me.sForBob.OcxState = CType(resources.GetObject("sForBob.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sForBob.Size = New System.Drawing.Size(88, 22)
        Me.sForBob.TabIndex = 4
        Me.sForBob.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(482, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 21)
        Me.Label4.TabIndex = 346
        Me.Label4.Text = "Bobines"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(483, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 21)
        Me.Label5.TabIndex = 347
        Me.Label5.Text = "Peças"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(484, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 21)
        Me.Label6.TabIndex = 349
        Me.Label6.Text = "Peças"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(484, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 21)
        Me.Label7.TabIndex = 348
        Me.Label7.Text = "Bobines"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Automatic
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sSg8)
        Me.NicePanel1.Controls.Add(Me.sSg7)
        Me.NicePanel1.Controls.Add(Me.sSg6)
        Me.NicePanel1.Controls.Add(Me.sSg5)
        Me.NicePanel1.Controls.Add(Me.sSg4)
        Me.NicePanel1.Controls.Add(Me.sSg3)
        Me.NicePanel1.Controls.Add(Me.sSg2)
        Me.NicePanel1.Controls.Add(Me.sSg1)
        Me.NicePanel1.Controls.Add(Me.sCliSum)
        Me.NicePanel1.Controls.Add(Me.sCli9)
        Me.NicePanel1.Controls.Add(Me.sCli8)
        Me.NicePanel1.Controls.Add(Me.sCli7)
        Me.NicePanel1.Controls.Add(Me.sCli6)
        Me.NicePanel1.Controls.Add(Me.sCli5)
        Me.NicePanel1.Controls.Add(Me.sCli4)
        Me.NicePanel1.Controls.Add(Me.sCli3)
        Me.NicePanel1.Controls.Add(Me.sCli2)
        Me.NicePanel1.Controls.Add(Me.sCli1)
        Me.NicePanel1.Controls.Add(Me.UltraLabel2)
        Me.NicePanel1.Controls.Add(Me.sForSum)
        Me.NicePanel1.Controls.Add(Me.sEnc9)
        Me.NicePanel1.Controls.Add(Me.sEnc8)
        Me.NicePanel1.Controls.Add(Me.sEnc7)
        Me.NicePanel1.Controls.Add(Me.sEnc6)
        Me.NicePanel1.Controls.Add(Me.sEnc5)
        Me.NicePanel1.Controls.Add(Me.sEnc4)
        Me.NicePanel1.Controls.Add(Me.sEnc3)
        Me.NicePanel1.Controls.Add(Me.sEnc2)
        Me.NicePanel1.Controls.Add(Me.sEnc1)
        Me.NicePanel1.Controls.Add(Me.UltraLabel1)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sSugeSum)
        Me.NicePanel1.Controls.Add(Me.sStockSum)
        Me.NicePanel1.Controls.Add(Me.sDescr1)
        Me.NicePanel1.Controls.Add(Me.sDescr9)
        Me.NicePanel1.Controls.Add(Me.sDescr8)
        Me.NicePanel1.Controls.Add(Me.sDescr7)
        Me.NicePanel1.Controls.Add(Me.sDescr6)
        Me.NicePanel1.Controls.Add(Me.sDescr5)
        Me.NicePanel1.Controls.Add(Me.sDescr4)
        Me.NicePanel1.Controls.Add(Me.sDescr3)
        Me.NicePanel1.Controls.Add(Me.sDescr2)
        Me.NicePanel1.Controls.Add(Me.sStkMin)
        Me.NicePanel1.Controls.Add(Me.lblProdNm)
        Me.NicePanel1.Controls.Add(Me.lbl1)
        Me.NicePanel1.Controls.Add(Me.lbl2)
        Me.NicePanel1.Controls.Add(Me.lbl3)
        Me.NicePanel1.Controls.Add(Me.lbl4)
        Me.NicePanel1.Controls.Add(Me.sCap1)
        Me.NicePanel1.Controls.Add(Me.sStk1)
        Me.NicePanel1.Controls.Add(Me.sMin1)
        Me.NicePanel1.Controls.Add(Me.sCap2)
        Me.NicePanel1.Controls.Add(Me.sStk2)
        Me.NicePanel1.Controls.Add(Me.sMin2)
        Me.NicePanel1.Controls.Add(Me.sSug8)
        Me.NicePanel1.Controls.Add(Me.sSug7)
        Me.NicePanel1.Controls.Add(Me.sCap3)
        Me.NicePanel1.Controls.Add(Me.sSug6)
        Me.NicePanel1.Controls.Add(Me.sStk3)
        Me.NicePanel1.Controls.Add(Me.sSug5)
        Me.NicePanel1.Controls.Add(Me.sMin3)
        Me.NicePanel1.Controls.Add(Me.sSug4)
        Me.NicePanel1.Controls.Add(Me.sSug3)
        Me.NicePanel1.Controls.Add(Me.sCap4)
        Me.NicePanel1.Controls.Add(Me.sSug2)
        Me.NicePanel1.Controls.Add(Me.sStk4)
        Me.NicePanel1.Controls.Add(Me.sSug1)
        Me.NicePanel1.Controls.Add(Me.sMin4)
        Me.NicePanel1.Controls.Add(Me.lbl5)
        Me.NicePanel1.Controls.Add(Me.sCap5)
        Me.NicePanel1.Controls.Add(Me.sStk5)
        Me.NicePanel1.Controls.Add(Me.sMin5)
        Me.NicePanel1.Controls.Add(Me.sCap6)
        Me.NicePanel1.Controls.Add(Me.sStk6)
        Me.NicePanel1.Controls.Add(Me.sMin6)
        Me.NicePanel1.Controls.Add(Me.sCap7)
        Me.NicePanel1.Controls.Add(Me.sStk7)
        Me.NicePanel1.Controls.Add(Me.sMin7)
        Me.NicePanel1.Controls.Add(Me.sMin9)
        Me.NicePanel1.Controls.Add(Me.sCap8)
        Me.NicePanel1.Controls.Add(Me.sStk9)
        Me.NicePanel1.Controls.Add(Me.sStk8)
        Me.NicePanel1.Controls.Add(Me.sCap9)
        Me.NicePanel1.Controls.Add(Me.sMin8)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Capacidades para o Produto 8123456"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(4, 4)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.NAVIGATION
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(770, 405)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.PanelVerticalLeft
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.BackSolid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'sSg8
        '
        Me.sSg8.Location = New System.Drawing.Point(731, 309)
        Me.sSg8.Name = "sSg8"
        Me.sSg8.OcxState = CType(resources.GetObject("sSg8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg8.Size = New System.Drawing.Size(32, 22)
        Me.sSg8.TabIndex = 379
        Me.sSg8.TabStop = False
        '
        'sSg7
        '
        Me.sSg7.Location = New System.Drawing.Point(731, 281)
        Me.sSg7.Name = "sSg7"
        Me.sSg7.OcxState = CType(resources.GetObject("sSg7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg7.Size = New System.Drawing.Size(32, 22)
        Me.sSg7.TabIndex = 378
        Me.sSg7.TabStop = False
        '
        'sSg6
        '
        Me.sSg6.Location = New System.Drawing.Point(731, 253)
        Me.sSg6.Name = "sSg6"
        Me.sSg6.OcxState = CType(resources.GetObject("sSg6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg6.Size = New System.Drawing.Size(32, 22)
        Me.sSg6.TabIndex = 377
        Me.sSg6.TabStop = False
        '
        'sSg5
        '
        Me.sSg5.Location = New System.Drawing.Point(731, 225)
        Me.sSg5.Name = "sSg5"
        Me.sSg5.OcxState = CType(resources.GetObject("sSg5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg5.Size = New System.Drawing.Size(32, 22)
        Me.sSg5.TabIndex = 376
        Me.sSg5.TabStop = False
        '
        'sSg4
        '
        Me.sSg4.Location = New System.Drawing.Point(731, 197)
        Me.sSg4.Name = "sSg4"
        Me.sSg4.OcxState = CType(resources.GetObject("sSg4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg4.Size = New System.Drawing.Size(32, 22)
        Me.sSg4.TabIndex = 375
        Me.sSg4.TabStop = False
        '
        'sSg3
        '
        Me.sSg3.Location = New System.Drawing.Point(731, 169)
        Me.sSg3.Name = "sSg3"
        Me.sSg3.OcxState = CType(resources.GetObject("sSg3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg3.Size = New System.Drawing.Size(32, 22)
        Me.sSg3.TabIndex = 374
        Me.sSg3.TabStop = False
        '
        'sSg2
        '
        Me.sSg2.Location = New System.Drawing.Point(731, 141)
        Me.sSg2.Name = "sSg2"
        Me.sSg2.OcxState = CType(resources.GetObject("sSg2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg2.Size = New System.Drawing.Size(32, 22)
        Me.sSg2.TabIndex = 373
        Me.sSg2.TabStop = False
        '
        'sSg1
        '
        Me.sSg1.Location = New System.Drawing.Point(731, 113)
        Me.sSg1.Name = "sSg1"
        Me.sSg1.OcxState = CType(resources.GetObject("sSg1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSg1.Size = New System.Drawing.Size(32, 22)
        Me.sSg1.TabIndex = 372
        Me.sSg1.TabStop = False
        '
        'sCliSum
        '
        Me.sCliSum.Location = New System.Drawing.Point(536, 372)
        Me.sCliSum.Name = "sCliSum"
        Me.sCliSum.OcxState = CType(resources.GetObject("sCliSum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliSum.Size = New System.Drawing.Size(92, 22)
        Me.sCliSum.TabIndex = 371
        Me.sCliSum.TabStop = False
        '
        'sCli9
        '
        Me.sCli9.Location = New System.Drawing.Point(537, 337)
        Me.sCli9.Name = "sCli9"
        Me.sCli9.OcxState = CType(resources.GetObject("sCli9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli9.Size = New System.Drawing.Size(92, 22)
        Me.sCli9.TabIndex = 369
        Me.sCli9.TabStop = False
        '
        'sCli8
        '
        Me.sCli8.Location = New System.Drawing.Point(537, 309)
        Me.sCli8.Name = "sCli8"
        Me.sCli8.OcxState = CType(resources.GetObject("sCli8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli8.Size = New System.Drawing.Size(92, 22)
        Me.sCli8.TabIndex = 368
        Me.sCli8.TabStop = False
        '
        'sCli7
        '
        Me.sCli7.Location = New System.Drawing.Point(537, 281)
        Me.sCli7.Name = "sCli7"
        Me.sCli7.OcxState = CType(resources.GetObject("sCli7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli7.Size = New System.Drawing.Size(92, 22)
        Me.sCli7.TabIndex = 367
        Me.sCli7.TabStop = False
        '
        'sCli6
        '
        Me.sCli6.Location = New System.Drawing.Point(537, 253)
        Me.sCli6.Name = "sCli6"
        Me.sCli6.OcxState = CType(resources.GetObject("sCli6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli6.Size = New System.Drawing.Size(92, 22)
        Me.sCli6.TabIndex = 366
        Me.sCli6.TabStop = False
        '
        'sCli5
        '
        Me.sCli5.Location = New System.Drawing.Point(537, 225)
        Me.sCli5.Name = "sCli5"
        Me.sCli5.OcxState = CType(resources.GetObject("sCli5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli5.Size = New System.Drawing.Size(92, 22)
        Me.sCli5.TabIndex = 365
        Me.sCli5.TabStop = False
        '
        'sCli4
        '
        Me.sCli4.Location = New System.Drawing.Point(537, 197)
        Me.sCli4.Name = "sCli4"
        Me.sCli4.OcxState = CType(resources.GetObject("sCli4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli4.Size = New System.Drawing.Size(92, 22)
        Me.sCli4.TabIndex = 364
        Me.sCli4.TabStop = False
        '
        'sCli3
        '
        Me.sCli3.Location = New System.Drawing.Point(537, 169)
        Me.sCli3.Name = "sCli3"
        Me.sCli3.OcxState = CType(resources.GetObject("sCli3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli3.Size = New System.Drawing.Size(92, 22)
        Me.sCli3.TabIndex = 363
        Me.sCli3.TabStop = False
        '
        'sCli2
        '
        Me.sCli2.Location = New System.Drawing.Point(537, 141)
        Me.sCli2.Name = "sCli2"
        Me.sCli2.OcxState = CType(resources.GetObject("sCli2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli2.Size = New System.Drawing.Size(92, 22)
        Me.sCli2.TabIndex = 362
        Me.sCli2.TabStop = False
        '
        'sCli1
        '
        Me.sCli1.Location = New System.Drawing.Point(537, 113)
        Me.sCli1.Name = "sCli1"
        Me.sCli1.OcxState = CType(resources.GetObject("sCli1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCli1.Size = New System.Drawing.Size(92, 22)
        Me.sCli1.TabIndex = 361
        Me.sCli1.TabStop = False
        '
        'UltraLabel2
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance6
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel2.Location = New System.Drawing.Point(538, 85)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(92, 20)
        Me.UltraLabel2.TabIndex = 370
        Me.UltraLabel2.Text = "Enc. Clientes"
        '
        'sForSum
        '
        Me.sForSum.Location = New System.Drawing.Point(437, 372)
        Me.sForSum.Name = "sForSum"
        Me.sForSum.OcxState = CType(resources.GetObject("sForSum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sForSum.Size = New System.Drawing.Size(92, 22)
        Me.sForSum.TabIndex = 360
        Me.sForSum.TabStop = False
        '
        'sEnc9
        '
        Me.sEnc9.Location = New System.Drawing.Point(438, 337)
        Me.sEnc9.Name = "sEnc9"
        Me.sEnc9.OcxState = CType(resources.GetObject("sEnc9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc9.Size = New System.Drawing.Size(92, 22)
        Me.sEnc9.TabIndex = 358
        Me.sEnc9.TabStop = False
        '
        'sEnc8
        '
        Me.sEnc8.Location = New System.Drawing.Point(438, 309)
        Me.sEnc8.Name = "sEnc8"
        Me.sEnc8.OcxState = CType(resources.GetObject("sEnc8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc8.Size = New System.Drawing.Size(92, 22)
        Me.sEnc8.TabIndex = 357
        Me.sEnc8.TabStop = False
        '
        'sEnc7
        '
        Me.sEnc7.Location = New System.Drawing.Point(438, 281)
        Me.sEnc7.Name = "sEnc7"
        Me.sEnc7.OcxState = CType(resources.GetObject("sEnc7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc7.Size = New System.Drawing.Size(92, 22)
        Me.sEnc7.TabIndex = 356
        Me.sEnc7.TabStop = False
        '
        'sEnc6
        '
        Me.sEnc6.Location = New System.Drawing.Point(438, 253)
        Me.sEnc6.Name = "sEnc6"
        Me.sEnc6.OcxState = CType(resources.GetObject("sEnc6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc6.Size = New System.Drawing.Size(92, 22)
        Me.sEnc6.TabIndex = 355
        Me.sEnc6.TabStop = False
        '
        'sEnc5
        '
        Me.sEnc5.Location = New System.Drawing.Point(438, 225)
        Me.sEnc5.Name = "sEnc5"
        Me.sEnc5.OcxState = CType(resources.GetObject("sEnc5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc5.Size = New System.Drawing.Size(92, 22)
        Me.sEnc5.TabIndex = 354
        Me.sEnc5.TabStop = False
        '
        'sEnc4
        '
        Me.sEnc4.Location = New System.Drawing.Point(438, 197)
        Me.sEnc4.Name = "sEnc4"
        Me.sEnc4.OcxState = CType(resources.GetObject("sEnc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc4.Size = New System.Drawing.Size(92, 22)
        Me.sEnc4.TabIndex = 353
        Me.sEnc4.TabStop = False
        '
        'sEnc3
        '
        Me.sEnc3.Location = New System.Drawing.Point(438, 169)
        Me.sEnc3.Name = "sEnc3"
        Me.sEnc3.OcxState = CType(resources.GetObject("sEnc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc3.Size = New System.Drawing.Size(92, 22)
        Me.sEnc3.TabIndex = 352
        Me.sEnc3.TabStop = False
        '
        'sEnc2
        '
        Me.sEnc2.Location = New System.Drawing.Point(438, 141)
        Me.sEnc2.Name = "sEnc2"
        Me.sEnc2.OcxState = CType(resources.GetObject("sEnc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc2.Size = New System.Drawing.Size(92, 22)
        Me.sEnc2.TabIndex = 351
        Me.sEnc2.TabStop = False
        '
        'sEnc1
        '
        Me.sEnc1.Location = New System.Drawing.Point(438, 113)
        Me.sEnc1.Name = "sEnc1"
        Me.sEnc1.OcxState = CType(resources.GetObject("sEnc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEnc1.Size = New System.Drawing.Size(92, 22)
        Me.sEnc1.TabIndex = 350
        Me.sEnc1.TabStop = False
        '
        'UltraLabel1
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance7
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel1.Location = New System.Drawing.Point(439, 85)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(92, 20)
        Me.UltraLabel1.TabIndex = 359
        Me.UltraLabel1.Text = "Pedidos a Forn"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(281, 372)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 21)
        Me.Label8.TabIndex = 349
        Me.Label8.Text = "Soma"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSugeSum
        '
        Me.sSugeSum.Location = New System.Drawing.Point(636, 372)
        Me.sSugeSum.Name = "sSugeSum"
        Me.sSugeSum.OcxState = CType(resources.GetObject("sSugeSum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSugeSum.Size = New System.Drawing.Size(92, 22)
        Me.sSugeSum.TabIndex = 348
        Me.sSugeSum.TabStop = False
        '
        'sStockSum
        '
        Me.sStockSum.Location = New System.Drawing.Point(336, 372)
        Me.sStockSum.Name = "sStockSum"
        Me.sStockSum.OcxState = CType(resources.GetObject("sStockSum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStockSum.Size = New System.Drawing.Size(92, 22)
        Me.sStockSum.TabIndex = 347
        Me.sStockSum.TabStop = False
        '
        'sDescr1
        '
        Me.sDescr1.Location = New System.Drawing.Point(12, 113)
        Me.sDescr1.Name = "sDescr1"
        Me.sDescr1.OcxState = CType(resources.GetObject("sDescr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr1.Size = New System.Drawing.Size(108, 22)
        Me.sDescr1.TabIndex = 0
        Me.sDescr1.TabStop = False
        '
        'sDescr9
        '
        Me.sDescr9.Location = New System.Drawing.Point(12, 337)
        Me.sDescr9.Name = "sDescr9"
        Me.sDescr9.OcxState = CType(resources.GetObject("sDescr9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr9.Size = New System.Drawing.Size(108, 22)
        Me.sDescr9.TabIndex = 40
        Me.sDescr9.TabStop = False
        '
        'sDescr8
        '
        Me.sDescr8.Location = New System.Drawing.Point(12, 309)
        Me.sDescr8.Name = "sDescr8"
        Me.sDescr8.OcxState = CType(resources.GetObject("sDescr8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr8.Size = New System.Drawing.Size(108, 22)
        Me.sDescr8.TabIndex = 35
        Me.sDescr8.TabStop = False
        '
        'sDescr7
        '
        Me.sDescr7.Location = New System.Drawing.Point(12, 281)
        Me.sDescr7.Name = "sDescr7"
        Me.sDescr7.OcxState = CType(resources.GetObject("sDescr7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr7.Size = New System.Drawing.Size(108, 22)
        Me.sDescr7.TabIndex = 30
        Me.sDescr7.TabStop = False
        '
        'sDescr6
        '
        Me.sDescr6.Location = New System.Drawing.Point(12, 253)
        Me.sDescr6.Name = "sDescr6"
        Me.sDescr6.OcxState = CType(resources.GetObject("sDescr6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr6.Size = New System.Drawing.Size(108, 22)
        Me.sDescr6.TabIndex = 25
        Me.sDescr6.TabStop = False
        '
        'sDescr5
        '
        Me.sDescr5.Location = New System.Drawing.Point(12, 225)
        Me.sDescr5.Name = "sDescr5"
        Me.sDescr5.OcxState = CType(resources.GetObject("sDescr5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr5.Size = New System.Drawing.Size(108, 22)
        Me.sDescr5.TabIndex = 20
        Me.sDescr5.TabStop = False
        '
        'sDescr4
        '
        Me.sDescr4.Location = New System.Drawing.Point(12, 197)
        Me.sDescr4.Name = "sDescr4"
        Me.sDescr4.OcxState = CType(resources.GetObject("sDescr4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr4.Size = New System.Drawing.Size(108, 22)
        Me.sDescr4.TabIndex = 15
        Me.sDescr4.TabStop = False
        '
        'sDescr3
        '
        Me.sDescr3.Location = New System.Drawing.Point(12, 169)
        Me.sDescr3.Name = "sDescr3"
        Me.sDescr3.OcxState = CType(resources.GetObject("sDescr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr3.Size = New System.Drawing.Size(108, 22)
        Me.sDescr3.TabIndex = 10
        Me.sDescr3.TabStop = False
        '
        'sDescr2
        '
        Me.sDescr2.Location = New System.Drawing.Point(12, 141)
        Me.sDescr2.Name = "sDescr2"
        Me.sDescr2.OcxState = CType(resources.GetObject("sDescr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr2.Size = New System.Drawing.Size(108, 22)
        Me.sDescr2.TabIndex = 5
        Me.sDescr2.TabStop = False
        '
        'sStkMin
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sStkMin.Appearance = Appearance8
        Me.sStkMin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.sStkMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStkMin.Location = New System.Drawing.Point(438, 48)
        Me.sStkMin.Name = "sStkMin"
        Me.sStkMin.Size = New System.Drawing.Size(327, 27)
        Me.sStkMin.TabIndex = 346
        Me.sStkMin.Text = "12,345"
        '
        'lblProdNm
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblProdNm.Appearance = Appearance9
        Me.lblProdNm.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblProdNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProdNm.Location = New System.Drawing.Point(12, 48)
        Me.lblProdNm.Name = "lblProdNm"
        Me.lblProdNm.Size = New System.Drawing.Size(416, 27)
        Me.lblProdNm.TabIndex = 345
        Me.lblProdNm.Text = "Nome do Produto"
        '
        'btnNext
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnNext.Appearance = Appearance10
        Me.btnNext.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(69, 157)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(40, 40)
        Me.btnNext.TabIndex = 3
        Me.btnNext.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrev
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnPrev.Appearance = Appearance11
        Me.btnPrev.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(20, 157)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(40, 40)
        Me.btnPrev.TabIndex = 2
        Me.btnPrev.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Automatic
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.btnOrders)
        Me.NicePanel2.Controls.Add(Me.Label62)
        Me.NicePanel2.Controls.Add(Me.btnSugere)
        Me.NicePanel2.Controls.Add(Me.btnSave)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.btnPrint)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.sStkTot)
        Me.NicePanel2.Controls.Add(Me.sCliPec)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.sForPec)
        Me.NicePanel2.Controls.Add(Me.Label7)
        Me.NicePanel2.Controls.Add(Me.sStkVirt)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.sCliBob)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.sForBob)
        Me.NicePanel2.Controls.Add(Me.btnPrev)
        Me.NicePanel2.Controls.Add(Me.btnNext)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Stocks"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(5, 416)
        Me.NicePanel2.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.NAVIGATION
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(770, 252)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.PanelVerticalLeft
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.BackSolid
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 13)
        Me.Label9.TabIndex = 351
        Me.Label9.Text = "PCFPRO_Capacidades"
        '
        'btnOrders
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnOrders.Appearance = Appearance12
        Me.btnOrders.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.btnOrders.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnOrders.Location = New System.Drawing.Point(85, 73)
        Me.btnOrders.Name = "btnOrders"
        Me.btnOrders.Size = New System.Drawing.Size(33, 37)
        Me.btnOrders.TabIndex = 350
        Me.btnOrders.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSugere
        '
        Me.btnSugere.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnSugere.Appearance = Appearance13
        Me.btnSugere.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSugere.Location = New System.Drawing.Point(621, 145)
        Me.btnSugere.Name = "btnSugere"
        Me.btnSugere.Size = New System.Drawing.Size(113, 45)
        Me.btnSugere.TabIndex = 8
        Me.btnSugere.Text = "Sugere"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnSave.Appearance = Appearance14
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(621, 96)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(113, 45)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Salva"
        '
        'btnReturn
        '
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Me.btnReturn.Appearance = Appearance15
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(621, 195)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(113, 45)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.TabStop = False
        Me.btnReturn.Text = "Retorna"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Me.btnPrint.Appearance = Appearance16
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(621, 48)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(113, 45)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "Mapa de Capacidades"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFPRO_Capacidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 672)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFPRO_Capacidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Capacidades"
        CType(Me.sCap1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStk7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCap7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkVirt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sForPec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliPec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSug1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliBob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sForBob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sSg8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sForSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEnc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSugeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStockSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
