Partial Class NORVALIA_Generic_Info
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento que se segue é necessário ao Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique utilizando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Generic_Info))
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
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
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sTotT = New Infragistics.Win.Misc.UltraLabel
        Me.sTot5 = New Infragistics.Win.Misc.UltraLabel
        Me.sTot4 = New Infragistics.Win.Misc.UltraLabel
        Me.sTot3 = New Infragistics.Win.Misc.UltraLabel
        Me.sTot2 = New Infragistics.Win.Misc.UltraLabel
        Me.sLetT = New Infragistics.Win.Misc.UltraLabel
        Me.sLet5 = New Infragistics.Win.Misc.UltraLabel
        Me.sLet4 = New Infragistics.Win.Misc.UltraLabel
        Me.sLet3 = New Infragistics.Win.Misc.UltraLabel
        Me.sLet2 = New Infragistics.Win.Misc.UltraLabel
        Me.sPDT = New Infragistics.Win.Misc.UltraLabel
        Me.sPD5 = New Infragistics.Win.Misc.UltraLabel
        Me.sPD4 = New Infragistics.Win.Misc.UltraLabel
        Me.sPD3 = New Infragistics.Win.Misc.UltraLabel
        Me.sPD2 = New Infragistics.Win.Misc.UltraLabel
        Me.lPagares = New Infragistics.Win.Misc.UltraLabel
        Me.lCheques = New Infragistics.Win.Misc.UltraLabel
        Me.sInvT = New Infragistics.Win.Misc.UltraLabel
        Me.sInv5 = New Infragistics.Win.Misc.UltraLabel
        Me.sInv4 = New Infragistics.Win.Misc.UltraLabel
        Me.sInv3 = New Infragistics.Win.Misc.UltraLabel
        Me.sInv2 = New Infragistics.Win.Misc.UltraLabel
        Me.lTot = New Infragistics.Win.Misc.UltraLabel
        Me.lOver = New Infragistics.Win.Misc.UltraLabel
        Me.l90 = New Infragistics.Win.Misc.UltraLabel
        Me.l60 = New Infragistics.Win.Misc.UltraLabel
        Me.l30 = New Infragistics.Win.Misc.UltraLabel
        Me.lDescr = New Infragistics.Win.Misc.UltraLabel
        Me.lInv = New Infragistics.Win.Misc.UltraLabel
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblPlafond2 = New System.Windows.Forms.Label
        Me.sPlafond2 = New Infragistics.Win.Misc.UltraLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblPlafond1 = New System.Windows.Forms.Label
        Me.sCurrent2 = New Infragistics.Win.Misc.UltraLabel
        Me.sLetras2 = New Infragistics.Win.Misc.UltraLabel
        Me.sPredatados2 = New Infragistics.Win.Misc.UltraLabel
        Me.sCredit2 = New Infragistics.Win.Misc.UltraLabel
        Me.sPredatados = New Infragistics.Win.Misc.UltraLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.sOrders = New Infragistics.Win.Misc.UltraLabel
        Me.lPend = New System.Windows.Forms.Label
        Me.sCredit = New Infragistics.Win.Misc.UltraLabel
        Me.sLetras = New Infragistics.Win.Misc.UltraLabel
        Me.lDisp = New System.Windows.Forms.Label
        Me.lLetras = New System.Windows.Forms.Label
        Me.sShipped = New Infragistics.Win.Misc.UltraLabel
        Me.lGRs = New System.Windows.Forms.Label
        Me.sLate = New Infragistics.Win.Misc.UltraLabel
        Me.sCurrent = New Infragistics.Win.Misc.UltraLabel
        Me.lLate = New System.Windows.Forms.Label
        Me.lCorr = New System.Windows.Forms.Label
        Me.sPlafond = New Infragistics.Win.Misc.UltraLabel
        Me.lPlafond = New System.Windows.Forms.Label
        Me.sPurchases = New Infragistics.Win.Misc.UltraLabel
        Me.lCompras = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.sType = New Infragistics.Win.Misc.UltraLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.sVend = New Infragistics.Win.Misc.UltraLabel
        Me.lVend = New System.Windows.Forms.Label
        Me.sRegion = New Infragistics.Win.Misc.UltraLabel
        Me.lReg = New System.Windows.Forms.Label
        Me.sClass = New Infragistics.Win.Misc.UltraLabel
        Me.lClass = New System.Windows.Forms.Label
        Me.sRemarks = New Infragistics.Win.Misc.UltraLabel
        Me.lObs = New System.Windows.Forms.Label
        Me.sAverage = New Infragistics.Win.Misc.UltraLabel
        Me.lMedio = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.sWeb = New Infragistics.Win.Misc.UltraLabel
        Me.lWeb = New System.Windows.Forms.Label
        Me.sEmail = New Infragistics.Win.Misc.UltraLabel
        Me.lEmail = New System.Windows.Forms.Label
        Me.sFax = New Infragistics.Win.Misc.UltraLabel
        Me.lFax = New System.Windows.Forms.Label
        Me.sVAT = New Infragistics.Win.Misc.UltraLabel
        Me.lVAT = New System.Windows.Forms.Label
        Me.sPhone = New Infragistics.Win.Misc.UltraLabel
        Me.lPhone = New System.Windows.Forms.Label
        Me.sContact = New Infragistics.Win.Misc.UltraLabel
        Me.lContact = New System.Windows.Forms.Label
        Me.sAddr = New Infragistics.Win.Misc.UltraLabel
        Me.lAddr = New System.Windows.Forms.Label
        Me.sCliName = New Infragistics.Win.Misc.UltraLabel
        Me.lNome = New System.Windows.Forms.Label
        Me.lStatus = New Infragistics.Win.Misc.UltraLabel
        Me.btnFact = New Infragistics.Win.Misc.UltraButton
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton
        Me.btnTxn = New Infragistics.Win.Misc.UltraButton
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.sLate2 = New Infragistics.Win.Misc.UltraLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.sTotT)
        Me.GroupBox1.Controls.Add(Me.sTot5)
        Me.GroupBox1.Controls.Add(Me.sTot4)
        Me.GroupBox1.Controls.Add(Me.sTot3)
        Me.GroupBox1.Controls.Add(Me.sTot2)
        Me.GroupBox1.Controls.Add(Me.sLetT)
        Me.GroupBox1.Controls.Add(Me.sLet5)
        Me.GroupBox1.Controls.Add(Me.sLet4)
        Me.GroupBox1.Controls.Add(Me.sLet3)
        Me.GroupBox1.Controls.Add(Me.sLet2)
        Me.GroupBox1.Controls.Add(Me.sPDT)
        Me.GroupBox1.Controls.Add(Me.sPD5)
        Me.GroupBox1.Controls.Add(Me.sPD4)
        Me.GroupBox1.Controls.Add(Me.sPD3)
        Me.GroupBox1.Controls.Add(Me.sPD2)
        Me.GroupBox1.Controls.Add(Me.lPagares)
        Me.GroupBox1.Controls.Add(Me.lCheques)
        Me.GroupBox1.Controls.Add(Me.sInvT)
        Me.GroupBox1.Controls.Add(Me.sInv5)
        Me.GroupBox1.Controls.Add(Me.sInv4)
        Me.GroupBox1.Controls.Add(Me.sInv3)
        Me.GroupBox1.Controls.Add(Me.sInv2)
        Me.GroupBox1.Controls.Add(Me.lTot)
        Me.GroupBox1.Controls.Add(Me.lOver)
        Me.GroupBox1.Controls.Add(Me.l90)
        Me.GroupBox1.Controls.Add(Me.l60)
        Me.GroupBox1.Controls.Add(Me.l30)
        Me.GroupBox1.Controls.Add(Me.lDescr)
        Me.GroupBox1.Controls.Add(Me.lInv)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(808, 144)
        Me.GroupBox1.TabIndex = 133
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(104, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Total"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotT
        '
        Appearance1.BackColor = System.Drawing.Color.LavenderBlush
        Appearance1.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.sTotT.Appearance = Appearance1
        Me.sTotT.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTotT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotT.Location = New System.Drawing.Point(664, 112)
        Me.sTotT.Name = "sTotT"
        Me.sTotT.Size = New System.Drawing.Size(128, 21)
        Me.sTotT.TabIndex = 132
        '
        'sTot5
        '
        Appearance2.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sTot5.Appearance = Appearance2
        Me.sTot5.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTot5.Location = New System.Drawing.Point(544, 112)
        Me.sTot5.Name = "sTot5"
        Me.sTot5.Size = New System.Drawing.Size(112, 21)
        Me.sTot5.TabIndex = 131
        '
        'sTot4
        '
        Appearance3.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.sTot4.Appearance = Appearance3
        Me.sTot4.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTot4.Location = New System.Drawing.Point(424, 112)
        Me.sTot4.Name = "sTot4"
        Me.sTot4.Size = New System.Drawing.Size(112, 21)
        Me.sTot4.TabIndex = 130
        '
        'sTot3
        '
        Appearance4.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.sTot3.Appearance = Appearance4
        Me.sTot3.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTot3.Location = New System.Drawing.Point(304, 112)
        Me.sTot3.Name = "sTot3"
        Me.sTot3.Size = New System.Drawing.Size(112, 21)
        Me.sTot3.TabIndex = 129
        '
        'sTot2
        '
        Appearance5.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sTot2.Appearance = Appearance5
        Me.sTot2.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTot2.Location = New System.Drawing.Point(184, 112)
        Me.sTot2.Name = "sTot2"
        Me.sTot2.Size = New System.Drawing.Size(112, 21)
        Me.sTot2.TabIndex = 128
        '
        'sLetT
        '
        Appearance6.BackColor = System.Drawing.Color.LavenderBlush
        Appearance6.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.sLetT.Appearance = Appearance6
        Me.sLetT.BackColorInternal = System.Drawing.Color.White
        Me.sLetT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLetT.Location = New System.Drawing.Point(664, 88)
        Me.sLetT.Name = "sLetT"
        Me.sLetT.Size = New System.Drawing.Size(128, 21)
        Me.sLetT.TabIndex = 126
        '
        'sLet5
        '
        Appearance7.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.sLet5.Appearance = Appearance7
        Me.sLet5.BackColorInternal = System.Drawing.Color.White
        Me.sLet5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLet5.Location = New System.Drawing.Point(544, 88)
        Me.sLet5.Name = "sLet5"
        Me.sLet5.Size = New System.Drawing.Size(112, 21)
        Me.sLet5.TabIndex = 125
        '
        'sLet4
        '
        Appearance8.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sLet4.Appearance = Appearance8
        Me.sLet4.BackColorInternal = System.Drawing.Color.White
        Me.sLet4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLet4.Location = New System.Drawing.Point(424, 88)
        Me.sLet4.Name = "sLet4"
        Me.sLet4.Size = New System.Drawing.Size(112, 21)
        Me.sLet4.TabIndex = 124
        '
        'sLet3
        '
        Appearance9.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sLet3.Appearance = Appearance9
        Me.sLet3.BackColorInternal = System.Drawing.Color.White
        Me.sLet3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLet3.Location = New System.Drawing.Point(304, 88)
        Me.sLet3.Name = "sLet3"
        Me.sLet3.Size = New System.Drawing.Size(112, 21)
        Me.sLet3.TabIndex = 123
        '
        'sLet2
        '
        Appearance10.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sLet2.Appearance = Appearance10
        Me.sLet2.BackColorInternal = System.Drawing.Color.White
        Me.sLet2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLet2.Location = New System.Drawing.Point(184, 88)
        Me.sLet2.Name = "sLet2"
        Me.sLet2.Size = New System.Drawing.Size(112, 21)
        Me.sLet2.TabIndex = 122
        '
        'sPDT
        '
        Appearance11.BackColor = System.Drawing.Color.LavenderBlush
        Appearance11.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sPDT.Appearance = Appearance11
        Me.sPDT.BackColorInternal = System.Drawing.Color.White
        Me.sPDT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPDT.Location = New System.Drawing.Point(664, 64)
        Me.sPDT.Name = "sPDT"
        Me.sPDT.Size = New System.Drawing.Size(128, 21)
        Me.sPDT.TabIndex = 120
        '
        'sPD5
        '
        Appearance12.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sPD5.Appearance = Appearance12
        Me.sPD5.BackColorInternal = System.Drawing.Color.White
        Me.sPD5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPD5.Location = New System.Drawing.Point(544, 64)
        Me.sPD5.Name = "sPD5"
        Me.sPD5.Size = New System.Drawing.Size(112, 21)
        Me.sPD5.TabIndex = 119
        '
        'sPD4
        '
        Appearance13.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.sPD4.Appearance = Appearance13
        Me.sPD4.BackColorInternal = System.Drawing.Color.White
        Me.sPD4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPD4.Location = New System.Drawing.Point(424, 64)
        Me.sPD4.Name = "sPD4"
        Me.sPD4.Size = New System.Drawing.Size(112, 21)
        Me.sPD4.TabIndex = 118
        '
        'sPD3
        '
        Appearance14.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.sPD3.Appearance = Appearance14
        Me.sPD3.BackColorInternal = System.Drawing.Color.White
        Me.sPD3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPD3.Location = New System.Drawing.Point(304, 64)
        Me.sPD3.Name = "sPD3"
        Me.sPD3.Size = New System.Drawing.Size(112, 21)
        Me.sPD3.TabIndex = 117
        '
        'sPD2
        '
        Appearance15.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.sPD2.Appearance = Appearance15
        Me.sPD2.BackColorInternal = System.Drawing.Color.White
        Me.sPD2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPD2.Location = New System.Drawing.Point(184, 64)
        Me.sPD2.Name = "sPD2"
        Me.sPD2.Size = New System.Drawing.Size(112, 21)
        Me.sPD2.TabIndex = 116
        '
        'lPagares
        '
        Appearance16.BackColor = System.Drawing.Color.Honeydew
        Appearance16.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance16.TextVAlignAsString = "Middle"
        Me.lPagares.Appearance = Appearance16
        Me.lPagares.BackColorInternal = System.Drawing.Color.White
        Me.lPagares.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lPagares.Location = New System.Drawing.Point(16, 88)
        Me.lPagares.Name = "lPagares"
        Me.lPagares.Size = New System.Drawing.Size(160, 21)
        Me.lPagares.TabIndex = 114
        Me.lPagares.Text = "Letras"
        '
        'lCheques
        '
        Appearance17.BackColor = System.Drawing.Color.Honeydew
        Appearance17.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance17.TextVAlignAsString = "Middle"
        Me.lCheques.Appearance = Appearance17
        Me.lCheques.BackColorInternal = System.Drawing.Color.White
        Me.lCheques.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lCheques.Location = New System.Drawing.Point(16, 64)
        Me.lCheques.Name = "lCheques"
        Me.lCheques.Size = New System.Drawing.Size(160, 21)
        Me.lCheques.TabIndex = 113
        Me.lCheques.Text = "Cheques Predatados"
        '
        'sInvT
        '
        Appearance18.BackColor = System.Drawing.Color.LavenderBlush
        Appearance18.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sInvT.Appearance = Appearance18
        Me.sInvT.BackColorInternal = System.Drawing.Color.White
        Me.sInvT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInvT.Location = New System.Drawing.Point(664, 40)
        Me.sInvT.Name = "sInvT"
        Me.sInvT.Size = New System.Drawing.Size(128, 21)
        Me.sInvT.TabIndex = 112
        '
        'sInv5
        '
        Appearance19.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sInv5.Appearance = Appearance19
        Me.sInv5.BackColorInternal = System.Drawing.Color.White
        Me.sInv5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInv5.Location = New System.Drawing.Point(544, 40)
        Me.sInv5.Name = "sInv5"
        Me.sInv5.Size = New System.Drawing.Size(112, 21)
        Me.sInv5.TabIndex = 111
        '
        'sInv4
        '
        Appearance20.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.sInv4.Appearance = Appearance20
        Me.sInv4.BackColorInternal = System.Drawing.Color.White
        Me.sInv4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInv4.Location = New System.Drawing.Point(424, 40)
        Me.sInv4.Name = "sInv4"
        Me.sInv4.Size = New System.Drawing.Size(112, 21)
        Me.sInv4.TabIndex = 110
        '
        'sInv3
        '
        Appearance21.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sInv3.Appearance = Appearance21
        Me.sInv3.BackColorInternal = System.Drawing.Color.White
        Me.sInv3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInv3.Location = New System.Drawing.Point(304, 40)
        Me.sInv3.Name = "sInv3"
        Me.sInv3.Size = New System.Drawing.Size(112, 21)
        Me.sInv3.TabIndex = 109
        '
        'sInv2
        '
        Appearance22.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sInv2.Appearance = Appearance22
        Me.sInv2.BackColorInternal = System.Drawing.Color.White
        Me.sInv2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInv2.Location = New System.Drawing.Point(184, 40)
        Me.sInv2.Name = "sInv2"
        Me.sInv2.Size = New System.Drawing.Size(112, 21)
        Me.sInv2.TabIndex = 108
        '
        'lTot
        '
        Appearance23.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lTot.Appearance = Appearance23
        Me.lTot.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTot.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lTot.Location = New System.Drawing.Point(664, 16)
        Me.lTot.Name = "lTot"
        Me.lTot.Size = New System.Drawing.Size(128, 21)
        Me.lTot.TabIndex = 106
        Me.lTot.Text = "Total"
        '
        'lOver
        '
        Appearance24.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lOver.Appearance = Appearance24
        Me.lOver.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lOver.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lOver.Location = New System.Drawing.Point(544, 16)
        Me.lOver.Name = "lOver"
        Me.lOver.Size = New System.Drawing.Size(112, 21)
        Me.lOver.TabIndex = 105
        Me.lOver.Text = "Mais de 90 dias"
        '
        'l90
        '
        Appearance25.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.l90.Appearance = Appearance25
        Me.l90.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l90.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.l90.Location = New System.Drawing.Point(424, 16)
        Me.l90.Name = "l90"
        Me.l90.Size = New System.Drawing.Size(112, 21)
        Me.l90.TabIndex = 104
        Me.l90.Text = "61 a 90 dias"
        '
        'l60
        '
        Appearance26.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.l60.Appearance = Appearance26
        Me.l60.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l60.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.l60.Location = New System.Drawing.Point(304, 16)
        Me.l60.Name = "l60"
        Me.l60.Size = New System.Drawing.Size(112, 21)
        Me.l60.TabIndex = 103
        Me.l60.Text = "31 a 60 dias"
        '
        'l30
        '
        Appearance27.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.l30.Appearance = Appearance27
        Me.l30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.l30.Location = New System.Drawing.Point(184, 16)
        Me.l30.Name = "l30"
        Me.l30.Size = New System.Drawing.Size(112, 21)
        Me.l30.TabIndex = 102
        Me.l30.Text = "0 a 30 dias"
        '
        'lDescr
        '
        Appearance28.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lDescr.Appearance = Appearance28
        Me.lDescr.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lDescr.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lDescr.Location = New System.Drawing.Point(16, 16)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(160, 21)
        Me.lDescr.TabIndex = 100
        Me.lDescr.Text = "Descrição"
        '
        'lInv
        '
        Appearance29.BackColor = System.Drawing.Color.Honeydew
        Appearance29.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance29.TextVAlignAsString = "Middle"
        Me.lInv.Appearance = Appearance29
        Me.lInv.BackColorInternal = System.Drawing.Color.White
        Me.lInv.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lInv.Location = New System.Drawing.Point(16, 40)
        Me.lInv.Name = "lInv"
        Me.lInv.Size = New System.Drawing.Size(160, 21)
        Me.lInv.TabIndex = 97
        Me.lInv.Text = "Faturas"
        '
        'btnNext
        '
        Appearance30.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Appearance30.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance30
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(104, 112)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 143
        '
        'btnPrev
        '
        Appearance31.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        Appearance31.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance31
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(48, 112)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 142
        '
        'btnReturn
        '
        Appearance32.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        Me.btnReturn.Appearance = Appearance32
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(256, 64)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 44)
        Me.btnReturn.TabIndex = 141
        Me.btnReturn.TabStop = False
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnPrint
        '
        Appearance33.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        Me.btnPrint.Appearance = Appearance33
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(152, 64)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 44)
        Me.btnPrint.TabIndex = 144
        Me.btnPrint.TabStop = False
        Me.btnPrint.Text = "Imprime"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sLate2)
        Me.GroupBox2.Controls.Add(Me.lblPlafond2)
        Me.GroupBox2.Controls.Add(Me.sPlafond2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblPlafond1)
        Me.GroupBox2.Controls.Add(Me.sCurrent2)
        Me.GroupBox2.Controls.Add(Me.sLetras2)
        Me.GroupBox2.Controls.Add(Me.sPredatados2)
        Me.GroupBox2.Controls.Add(Me.sCredit2)
        Me.GroupBox2.Controls.Add(Me.sPredatados)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.sOrders)
        Me.GroupBox2.Controls.Add(Me.lPend)
        Me.GroupBox2.Controls.Add(Me.sCredit)
        Me.GroupBox2.Controls.Add(Me.sLetras)
        Me.GroupBox2.Controls.Add(Me.lDisp)
        Me.GroupBox2.Controls.Add(Me.lLetras)
        Me.GroupBox2.Controls.Add(Me.sShipped)
        Me.GroupBox2.Controls.Add(Me.lGRs)
        Me.GroupBox2.Controls.Add(Me.sLate)
        Me.GroupBox2.Controls.Add(Me.sCurrent)
        Me.GroupBox2.Controls.Add(Me.lLate)
        Me.GroupBox2.Controls.Add(Me.lCorr)
        Me.GroupBox2.Controls.Add(Me.sPlafond)
        Me.GroupBox2.Controls.Add(Me.lPlafond)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 264)
        Me.GroupBox2.TabIndex = 145
        Me.GroupBox2.TabStop = False
        '
        'lblPlafond2
        '
        Me.lblPlafond2.BackColor = System.Drawing.Color.Transparent
        Me.lblPlafond2.Location = New System.Drawing.Point(216, 46)
        Me.lblPlafond2.Name = "lblPlafond2"
        Me.lblPlafond2.Size = New System.Drawing.Size(120, 24)
        Me.lblPlafond2.TabIndex = 167
        Me.lblPlafond2.Text = "(10,000 + 5,000)"
        Me.lblPlafond2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPlafond2
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance34.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.sPlafond2.Appearance = Appearance34
        Me.sPlafond2.BackColorInternal = System.Drawing.Color.White
        Me.sPlafond2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPlafond2.Location = New System.Drawing.Point(344, 48)
        Me.sPlafond2.Name = "sPlafond2"
        Me.sPlafond2.Size = New System.Drawing.Size(72, 21)
        Me.sPlafond2.TabIndex = 164
        Me.sPlafond2.Text = "1,234.00"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(17, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 21)
        Me.Label6.TabIndex = 163
        Me.Label6.Text = "Plafond de Crédito 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPlafond1
        '
        Me.lblPlafond1.BackColor = System.Drawing.Color.Transparent
        Me.lblPlafond1.Location = New System.Drawing.Point(248, 22)
        Me.lblPlafond1.Name = "lblPlafond1"
        Me.lblPlafond1.Size = New System.Drawing.Size(160, 24)
        Me.lblPlafond1.TabIndex = 159
        Me.lblPlafond1.Text = "(14,000 + 6,000)"
        Me.lblPlafond1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCurrent2
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance35.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.sCurrent2.Appearance = Appearance35
        Me.sCurrent2.BackColorInternal = System.Drawing.Color.White
        Me.sCurrent2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCurrent2.Location = New System.Drawing.Point(344, 72)
        Me.sCurrent2.Name = "sCurrent2"
        Me.sCurrent2.Size = New System.Drawing.Size(72, 21)
        Me.sCurrent2.TabIndex = 158
        Me.sCurrent2.Text = "0"
        '
        'sLetras2
        '
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance36.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.sLetras2.Appearance = Appearance36
        Me.sLetras2.BackColorInternal = System.Drawing.Color.White
        Me.sLetras2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLetras2.Location = New System.Drawing.Point(344, 144)
        Me.sLetras2.Name = "sLetras2"
        Me.sLetras2.Size = New System.Drawing.Size(72, 21)
        Me.sLetras2.TabIndex = 156
        Me.sLetras2.Text = "0"
        '
        'sPredatados2
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance37.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.sPredatados2.Appearance = Appearance37
        Me.sPredatados2.BackColorInternal = System.Drawing.Color.White
        Me.sPredatados2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPredatados2.Location = New System.Drawing.Point(344, 168)
        Me.sPredatados2.Name = "sPredatados2"
        Me.sPredatados2.Size = New System.Drawing.Size(72, 21)
        Me.sPredatados2.TabIndex = 155
        Me.sPredatados2.Text = "0"
        '
        'sCredit2
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance38.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.sCredit2.Appearance = Appearance38
        Me.sCredit2.BackColorInternal = System.Drawing.Color.White
        Me.sCredit2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCredit2.Location = New System.Drawing.Point(344, 192)
        Me.sCredit2.Name = "sCredit2"
        Me.sCredit2.Size = New System.Drawing.Size(72, 21)
        Me.sCredit2.TabIndex = 154
        Me.sCredit2.Text = "0"
        '
        'sPredatados
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance39.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.sPredatados.Appearance = Appearance39
        Me.sPredatados.BackColorInternal = System.Drawing.Color.White
        Me.sPredatados.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPredatados.Location = New System.Drawing.Point(168, 168)
        Me.sPredatados.Name = "sPredatados"
        Me.sPredatados.Size = New System.Drawing.Size(72, 21)
        Me.sPredatados.TabIndex = 153
        Me.sPredatados.Text = "1,234.00"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 21)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "Cheques Predatados"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrders
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance40.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.sOrders.Appearance = Appearance40
        Me.sOrders.BackColorInternal = System.Drawing.Color.White
        Me.sOrders.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sOrders.Location = New System.Drawing.Point(344, 240)
        Me.sOrders.Name = "sOrders"
        Me.sOrders.Size = New System.Drawing.Size(72, 21)
        Me.sOrders.TabIndex = 151
        Me.sOrders.Text = "0"
        '
        'lPend
        '
        Me.lPend.Location = New System.Drawing.Point(15, 240)
        Me.lPend.Name = "lPend"
        Me.lPend.Size = New System.Drawing.Size(144, 21)
        Me.lPend.TabIndex = 150
        Me.lPend.Text = "Encª Pendentes c/IVA"
        Me.lPend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCredit
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance41.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.sCredit.Appearance = Appearance41
        Me.sCredit.BackColorInternal = System.Drawing.Color.White
        Me.sCredit.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCredit.Location = New System.Drawing.Point(168, 192)
        Me.sCredit.Name = "sCredit"
        Me.sCredit.Size = New System.Drawing.Size(72, 21)
        Me.sCredit.TabIndex = 149
        Me.sCredit.Text = "1,234.00"
        '
        'sLetras
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance42.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.sLetras.Appearance = Appearance42
        Me.sLetras.BackColorInternal = System.Drawing.Color.White
        Me.sLetras.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLetras.Location = New System.Drawing.Point(168, 144)
        Me.sLetras.Name = "sLetras"
        Me.sLetras.Size = New System.Drawing.Size(72, 21)
        Me.sLetras.TabIndex = 148
        Me.sLetras.Text = "1,234.00"
        '
        'lDisp
        '
        Me.lDisp.Location = New System.Drawing.Point(15, 192)
        Me.lDisp.Name = "lDisp"
        Me.lDisp.Size = New System.Drawing.Size(144, 21)
        Me.lDisp.TabIndex = 147
        Me.lDisp.Text = "Crédito Disponível"
        Me.lDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLetras
        '
        Me.lLetras.Location = New System.Drawing.Point(15, 144)
        Me.lLetras.Name = "lLetras"
        Me.lLetras.Size = New System.Drawing.Size(144, 21)
        Me.lLetras.TabIndex = 146
        Me.lLetras.Text = "Letras"
        Me.lLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sShipped
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance43.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.sShipped.Appearance = Appearance43
        Me.sShipped.BackColorInternal = System.Drawing.Color.White
        Me.sShipped.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sShipped.Location = New System.Drawing.Point(344, 120)
        Me.sShipped.Name = "sShipped"
        Me.sShipped.Size = New System.Drawing.Size(72, 21)
        Me.sShipped.TabIndex = 144
        Me.sShipped.Text = "0"
        '
        'lGRs
        '
        Me.lGRs.Location = New System.Drawing.Point(15, 120)
        Me.lGRs.Name = "lGRs"
        Me.lGRs.Size = New System.Drawing.Size(144, 21)
        Me.lGRs.TabIndex = 142
        Me.lGRs.Text = "Guias Remª por Faturar"
        Me.lGRs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLate
        '
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance44.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.sLate.Appearance = Appearance44
        Me.sLate.BackColorInternal = System.Drawing.Color.White
        Me.sLate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLate.Location = New System.Drawing.Point(168, 96)
        Me.sLate.Name = "sLate"
        Me.sLate.Size = New System.Drawing.Size(72, 21)
        Me.sLate.TabIndex = 141
        Me.sLate.Text = "1,234.00"
        '
        'sCurrent
        '
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance45.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.sCurrent.Appearance = Appearance45
        Me.sCurrent.BackColorInternal = System.Drawing.Color.White
        Me.sCurrent.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCurrent.Location = New System.Drawing.Point(168, 72)
        Me.sCurrent.Name = "sCurrent"
        Me.sCurrent.Size = New System.Drawing.Size(72, 21)
        Me.sCurrent.TabIndex = 140
        Me.sCurrent.Text = "1,234.00"
        '
        'lLate
        '
        Me.lLate.Location = New System.Drawing.Point(15, 96)
        Me.lLate.Name = "lLate"
        Me.lLate.Size = New System.Drawing.Size(144, 21)
        Me.lLate.TabIndex = 139
        Me.lLate.Text = "Saldo Atrazado"
        Me.lLate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCorr
        '
        Me.lCorr.Location = New System.Drawing.Point(15, 72)
        Me.lCorr.Name = "lCorr"
        Me.lCorr.Size = New System.Drawing.Size(144, 21)
        Me.lCorr.TabIndex = 138
        Me.lCorr.Text = "Saldo Corrente"
        Me.lCorr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafond
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance46.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.sPlafond.Appearance = Appearance46
        Me.sPlafond.BackColorInternal = System.Drawing.Color.White
        Me.sPlafond.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPlafond.Location = New System.Drawing.Point(169, 24)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.Size = New System.Drawing.Size(72, 21)
        Me.sPlafond.TabIndex = 137
        Me.sPlafond.Text = "1,234.00"
        '
        'lPlafond
        '
        Me.lPlafond.Location = New System.Drawing.Point(15, 24)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(144, 21)
        Me.lPlafond.TabIndex = 135
        Me.lPlafond.Text = "Plafond de Crédito 1"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPurchases
        '
        Appearance47.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.sPurchases.Appearance = Appearance47
        Me.sPurchases.BackColorInternal = System.Drawing.Color.White
        Me.sPurchases.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPurchases.Location = New System.Drawing.Point(168, 112)
        Me.sPurchases.Name = "sPurchases"
        Me.sPurchases.Size = New System.Drawing.Size(72, 21)
        Me.sPurchases.TabIndex = 136
        Me.sPurchases.Text = "1,234.00"
        '
        'lCompras
        '
        Me.lCompras.Location = New System.Drawing.Point(8, 112)
        Me.lCompras.Name = "lCompras"
        Me.lCompras.Size = New System.Drawing.Size(152, 21)
        Me.lCompras.TabIndex = 134
        Me.lCompras.Text = "Compras Ultimos 12 Mêses"
        Me.lCompras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sType)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.sVend)
        Me.GroupBox3.Controls.Add(Me.lVend)
        Me.GroupBox3.Controls.Add(Me.sRegion)
        Me.GroupBox3.Controls.Add(Me.lReg)
        Me.GroupBox3.Controls.Add(Me.sClass)
        Me.GroupBox3.Controls.Add(Me.lClass)
        Me.GroupBox3.Controls.Add(Me.sRemarks)
        Me.GroupBox3.Controls.Add(Me.lObs)
        Me.GroupBox3.Controls.Add(Me.sAverage)
        Me.GroupBox3.Controls.Add(Me.lMedio)
        Me.GroupBox3.Controls.Add(Me.sPurchases)
        Me.GroupBox3.Controls.Add(Me.lCompras)
        Me.GroupBox3.Location = New System.Drawing.Point(456, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 144)
        Me.GroupBox3.TabIndex = 146
        Me.GroupBox3.TabStop = False
        '
        'sType
        '
        Appearance48.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance48.TextHAlignAsString = "Left"
        Appearance48.TextVAlignAsString = "Middle"
        Me.sType.Appearance = Appearance48
        Me.sType.BackColorInternal = System.Drawing.Color.White
        Me.sType.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sType.Location = New System.Drawing.Point(304, 88)
        Me.sType.Name = "sType"
        Me.sType.Size = New System.Drawing.Size(40, 21)
        Me.sType.TabIndex = 149
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(200, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 21)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = "Tipo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Appearance49.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance49.TextHAlignAsString = "Left"
        Appearance49.TextVAlignAsString = "Middle"
        Me.sVend.Appearance = Appearance49
        Me.sVend.BackColorInternal = System.Drawing.Color.White
        Me.sVend.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sVend.Location = New System.Drawing.Point(280, 64)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(64, 21)
        Me.sVend.TabIndex = 147
        '
        'lVend
        '
        Me.lVend.Location = New System.Drawing.Point(200, 64)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(72, 21)
        Me.lVend.TabIndex = 146
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRegion
        '
        Appearance50.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance50.TextHAlignAsString = "Left"
        Appearance50.TextVAlignAsString = "Middle"
        Me.sRegion.Appearance = Appearance50
        Me.sRegion.BackColorInternal = System.Drawing.Color.White
        Me.sRegion.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRegion.Location = New System.Drawing.Point(104, 88)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.Size = New System.Drawing.Size(48, 21)
        Me.sRegion.TabIndex = 145
        '
        'lReg
        '
        Me.lReg.Location = New System.Drawing.Point(8, 88)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(104, 21)
        Me.lReg.TabIndex = 144
        Me.lReg.Text = "Região"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClass
        '
        Appearance51.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance51.TextHAlignAsString = "Left"
        Appearance51.TextVAlignAsString = "Middle"
        Me.sClass.Appearance = Appearance51
        Me.sClass.BackColorInternal = System.Drawing.Color.White
        Me.sClass.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sClass.Location = New System.Drawing.Point(104, 64)
        Me.sClass.Name = "sClass"
        Me.sClass.Size = New System.Drawing.Size(48, 21)
        Me.sClass.TabIndex = 143
        '
        'lClass
        '
        Me.lClass.Location = New System.Drawing.Point(8, 64)
        Me.lClass.Name = "lClass"
        Me.lClass.Size = New System.Drawing.Size(104, 21)
        Me.lClass.TabIndex = 142
        Me.lClass.Text = "Classe"
        Me.lClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRemarks
        '
        Appearance52.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance52.TextHAlignAsString = "Left"
        Appearance52.TextVAlignAsString = "Middle"
        Me.sRemarks.Appearance = Appearance52
        Me.sRemarks.BackColorInternal = System.Drawing.Color.White
        Me.sRemarks.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRemarks.Location = New System.Drawing.Point(104, 40)
        Me.sRemarks.Name = "sRemarks"
        Me.sRemarks.Size = New System.Drawing.Size(240, 21)
        Me.sRemarks.TabIndex = 141
        '
        'lObs
        '
        Me.lObs.Location = New System.Drawing.Point(8, 40)
        Me.lObs.Name = "lObs"
        Me.lObs.Size = New System.Drawing.Size(104, 21)
        Me.lObs.TabIndex = 140
        Me.lObs.Text = "Observações"
        Me.lObs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAverage
        '
        Appearance53.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.sAverage.Appearance = Appearance53
        Me.sAverage.BackColorInternal = System.Drawing.Color.White
        Me.sAverage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sAverage.Location = New System.Drawing.Point(104, 16)
        Me.sAverage.Name = "sAverage"
        Me.sAverage.Size = New System.Drawing.Size(72, 21)
        Me.sAverage.TabIndex = 138
        Me.sAverage.Text = "0 dias"
        '
        'lMedio
        '
        Me.lMedio.Location = New System.Drawing.Point(8, 16)
        Me.lMedio.Name = "lMedio"
        Me.lMedio.Size = New System.Drawing.Size(104, 21)
        Me.lMedio.TabIndex = 137
        Me.lMedio.Text = "Prazo médio pagº"
        Me.lMedio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.sWeb)
        Me.GroupBox4.Controls.Add(Me.lWeb)
        Me.GroupBox4.Controls.Add(Me.sEmail)
        Me.GroupBox4.Controls.Add(Me.lEmail)
        Me.GroupBox4.Controls.Add(Me.sFax)
        Me.GroupBox4.Controls.Add(Me.lFax)
        Me.GroupBox4.Controls.Add(Me.sVAT)
        Me.GroupBox4.Controls.Add(Me.lVAT)
        Me.GroupBox4.Controls.Add(Me.sPhone)
        Me.GroupBox4.Controls.Add(Me.lPhone)
        Me.GroupBox4.Controls.Add(Me.sContact)
        Me.GroupBox4.Controls.Add(Me.lContact)
        Me.GroupBox4.Controls.Add(Me.sAddr)
        Me.GroupBox4.Controls.Add(Me.lAddr)
        Me.GroupBox4.Controls.Add(Me.sCliName)
        Me.GroupBox4.Controls.Add(Me.lNome)
        Me.GroupBox4.Controls.Add(Me.lStatus)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(808, 144)
        Me.GroupBox4.TabIndex = 147
        Me.GroupBox4.TabStop = False
        '
        'sWeb
        '
        Appearance54.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.TextVAlignAsString = "Middle"
        Me.sWeb.Appearance = Appearance54
        Me.sWeb.BackColorInternal = System.Drawing.Color.White
        Me.sWeb.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sWeb.Location = New System.Drawing.Point(512, 112)
        Me.sWeb.Name = "sWeb"
        Me.sWeb.Size = New System.Drawing.Size(280, 21)
        Me.sWeb.TabIndex = 157
        '
        'lWeb
        '
        Me.lWeb.Location = New System.Drawing.Point(424, 112)
        Me.lWeb.Name = "lWeb"
        Me.lWeb.Size = New System.Drawing.Size(88, 21)
        Me.lWeb.TabIndex = 156
        Me.lWeb.Text = "Web site"
        Me.lWeb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEmail
        '
        Appearance55.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.TextVAlignAsString = "Middle"
        Me.sEmail.Appearance = Appearance55
        Me.sEmail.BackColorInternal = System.Drawing.Color.White
        Me.sEmail.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sEmail.Location = New System.Drawing.Point(512, 88)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.Size = New System.Drawing.Size(280, 21)
        Me.sEmail.TabIndex = 155
        '
        'lEmail
        '
        Me.lEmail.Location = New System.Drawing.Point(424, 88)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(88, 21)
        Me.lEmail.TabIndex = 154
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFax
        '
        Appearance56.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance56.TextHAlignAsString = "Left"
        Appearance56.TextVAlignAsString = "Middle"
        Me.sFax.Appearance = Appearance56
        Me.sFax.BackColorInternal = System.Drawing.Color.White
        Me.sFax.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sFax.Location = New System.Drawing.Point(512, 64)
        Me.sFax.Name = "sFax"
        Me.sFax.Size = New System.Drawing.Size(152, 21)
        Me.sFax.TabIndex = 153
        '
        'lFax
        '
        Me.lFax.Location = New System.Drawing.Point(424, 64)
        Me.lFax.Name = "lFax"
        Me.lFax.Size = New System.Drawing.Size(88, 21)
        Me.lFax.TabIndex = 152
        Me.lFax.Text = "Fax"
        Me.lFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVAT
        '
        Appearance57.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance57.TextHAlignAsString = "Left"
        Appearance57.TextVAlignAsString = "Middle"
        Me.sVAT.Appearance = Appearance57
        Me.sVAT.BackColorInternal = System.Drawing.Color.White
        Me.sVAT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sVAT.Location = New System.Drawing.Point(512, 16)
        Me.sVAT.Name = "sVAT"
        Me.sVAT.Size = New System.Drawing.Size(152, 21)
        Me.sVAT.TabIndex = 151
        '
        'lVAT
        '
        Me.lVAT.Location = New System.Drawing.Point(424, 16)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(88, 21)
        Me.lVAT.TabIndex = 150
        Me.lVAT.Text = "Nº Contribuinte"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Appearance58.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance58.TextHAlignAsString = "Left"
        Appearance58.TextVAlignAsString = "Middle"
        Me.sPhone.Appearance = Appearance58
        Me.sPhone.BackColorInternal = System.Drawing.Color.White
        Me.sPhone.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPhone.Location = New System.Drawing.Point(512, 40)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(152, 21)
        Me.sPhone.TabIndex = 149
        '
        'lPhone
        '
        Me.lPhone.Location = New System.Drawing.Point(424, 40)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(88, 21)
        Me.lPhone.TabIndex = 148
        Me.lPhone.Text = "Telefone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Appearance59.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance59.TextHAlignAsString = "Left"
        Appearance59.TextVAlignAsString = "Middle"
        Me.sContact.Appearance = Appearance59
        Me.sContact.BackColorInternal = System.Drawing.Color.White
        Me.sContact.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sContact.Location = New System.Drawing.Point(104, 40)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(304, 21)
        Me.sContact.TabIndex = 147
        '
        'lContact
        '
        Me.lContact.Location = New System.Drawing.Point(8, 40)
        Me.lContact.Name = "lContact"
        Me.lContact.Size = New System.Drawing.Size(104, 21)
        Me.lContact.TabIndex = 146
        Me.lContact.Text = "Contacto Principal"
        Me.lContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr
        '
        Appearance60.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance60.TextHAlignAsString = "Left"
        Appearance60.TextVAlignAsString = "Middle"
        Me.sAddr.Appearance = Appearance60
        Me.sAddr.BackColorInternal = System.Drawing.Color.White
        Me.sAddr.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sAddr.Location = New System.Drawing.Point(104, 64)
        Me.sAddr.Name = "sAddr"
        Me.sAddr.Size = New System.Drawing.Size(304, 72)
        Me.sAddr.TabIndex = 145
        '
        'lAddr
        '
        Me.lAddr.Location = New System.Drawing.Point(8, 64)
        Me.lAddr.Name = "lAddr"
        Me.lAddr.Size = New System.Drawing.Size(104, 21)
        Me.lAddr.TabIndex = 144
        Me.lAddr.Text = "Endereço"
        Me.lAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCliName
        '
        Appearance61.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.TextVAlignAsString = "Middle"
        Me.sCliName.Appearance = Appearance61
        Me.sCliName.BackColorInternal = System.Drawing.Color.White
        Me.sCliName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCliName.Location = New System.Drawing.Point(104, 16)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.Size = New System.Drawing.Size(304, 21)
        Me.sCliName.TabIndex = 143
        '
        'lNome
        '
        Me.lNome.Location = New System.Drawing.Point(8, 16)
        Me.lNome.Name = "lNome"
        Me.lNome.Size = New System.Drawing.Size(104, 21)
        Me.lNome.TabIndex = 142
        Me.lNome.Text = "Nome"
        Me.lNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lStatus
        '
        Appearance62.BackColor = System.Drawing.Color.Gold
        Appearance62.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance62.ForeColor = System.Drawing.Color.Black
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lStatus.Appearance = Appearance62
        Me.lStatus.BackColorInternal = System.Drawing.Color.Silver
        Me.lStatus.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lStatus.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.ImageSize = New System.Drawing.Size(32, 32)
        Me.lStatus.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lStatus.Location = New System.Drawing.Point(672, 16)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(120, 32)
        Me.lStatus.TabIndex = 149
        Me.lStatus.Text = "Activo"
        '
        'btnFact
        '
        Appearance63.Image = CType(resources.GetObject("Appearance59.Image"), Object)
        Me.btnFact.Appearance = Appearance63
        Me.btnFact.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFact.Location = New System.Drawing.Point(152, 16)
        Me.btnFact.Name = "btnFact"
        Me.btnFact.Size = New System.Drawing.Size(100, 44)
        Me.btnFact.TabIndex = 149
        Me.btnFact.TabStop = False
        Me.btnFact.Text = "Faturas"
        '
        'btnFicha
        '
        Appearance64.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        Me.btnFicha.Appearance = Appearance64
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(48, 16)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(100, 44)
        Me.btnFicha.TabIndex = 166
        Me.btnFicha.TabStop = False
        Me.btnFicha.Text = "Ficha"
        '
        'btnTxn
        '
        Appearance65.Image = CType(resources.GetObject("Appearance61.Image"), Object)
        Me.btnTxn.Appearance = Appearance65
        Me.btnTxn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTxn.Location = New System.Drawing.Point(256, 16)
        Me.btnTxn.Name = "btnTxn"
        Me.btnTxn.Size = New System.Drawing.Size(100, 44)
        Me.btnTxn.TabIndex = 169
        Me.btnTxn.TabStop = False
        Me.btnTxn.Text = "Trans"
        '
        'btnCRec
        '
        Appearance66.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        Me.btnCRec.Appearance = Appearance66
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(48, 64)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(100, 44)
        Me.btnCRec.TabIndex = 170
        Me.btnCRec.TabStop = False
        Me.btnCRec.Text = "C/Receber"
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(8, 48)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 40
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(376, 400)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 172
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Silver
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(456, 200)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(352, 112)
        Me.sNotes.TabIndex = 238
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Grid1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "NORVALIA_Generic"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Paperclips_02
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Actividades"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(840, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(392, 472)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.SolidSingle
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.LINEAR_EAST
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundedRectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.CAP_STYLE
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Narrow
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.GLASS
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Expanded
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 332
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.GroupBox4)
        Me.NicePanel2.Controls.Add(Me.GroupBox2)
        Me.NicePanel2.Controls.Add(Me.sNotes)
        Me.NicePanel2.Controls.Add(Me.GroupBox3)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "NORVALIA_Generic"
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Business
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Informação Genérica"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(824, 464)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.SolidSingle
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.LINEAR_EAST
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.RoundedRectangle
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.CAP_STYLE
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Narrow
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.GLASS
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Expanded
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 333
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.GroupBox1)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "NORVALIA_Generic"
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Business
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Responsabilidades"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(8, 480)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(824, 192)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.SolidSingle
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.LINEAR_EAST
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.RoundedRectangle
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.CAP_STYLE
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Narrow
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.GLASS
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Expanded
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 334
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage4.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage4
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.btnTxn)
        Me.NicePanel4.Controls.Add(Me.btnFact)
        Me.NicePanel4.Controls.Add(Me.btnFicha)
        Me.NicePanel4.Controls.Add(Me.btnReturn)
        Me.NicePanel4.Controls.Add(Me.btnNext)
        Me.NicePanel4.Controls.Add(Me.btnCRec)
        Me.NicePanel4.Controls.Add(Me.btnPrev)
        Me.NicePanel4.Controls.Add(Me.btnPrint)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage7
        Me.NicePanel4.FooterText = "NORVALIA_Generic"
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.Business
        HeaderImage8.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage8
        Me.NicePanel4.HeaderText = "Actividades"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(840, 488)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = True
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(392, 184)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.SolidSingle
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.LINEAR_EAST
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.RoundedRectangle
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.CAP_STYLE
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Narrow
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.GLASS
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Expanded
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel4.Style = PanelStyle4
        Me.NicePanel4.TabIndex = 335
        '
        'sLate2
        '
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance67.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance67.TextHAlignAsString = "Right"
        Appearance67.TextVAlignAsString = "Middle"
        Me.sLate2.Appearance = Appearance67
        Me.sLate2.BackColorInternal = System.Drawing.Color.White
        Me.sLate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLate2.Location = New System.Drawing.Point(344, 96)
        Me.sLate2.Name = "sLate2"
        Me.sLate2.Size = New System.Drawing.Size(72, 21)
        Me.sLate2.TabIndex = 168
        Me.sLate2.Text = "0"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'NORVALIA_Generic_Info
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1238, 676)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NORVALIA_Generic_Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informação Genérica"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
