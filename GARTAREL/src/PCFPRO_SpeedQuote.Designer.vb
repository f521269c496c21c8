Partial Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento que se segue é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_SpeedQuote))
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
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
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LabelStyle15 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle16 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle17 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle18 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle19 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle20 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 0)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Docum", 2)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço", 3)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Código", 4)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 5)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 6)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.btnLimpaDesc = New Infragistics.Win.Misc.UltraButton
        Me.btnCalcItem = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel
        Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.sUnitCom = New AxPOWEREDITLib.AxPowerEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.sDesctGlob = New PureComponents.EntrySet.Controls.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.P1 = New PureComponents.EntrySet.Controls.Label
        Me.P2 = New PureComponents.EntrySet.Controls.Label
        Me.P3 = New PureComponents.EntrySet.Controls.Label
        Me.P6 = New PureComponents.EntrySet.Controls.Label
        Me.P5 = New PureComponents.EntrySet.Controls.Label
        Me.P4 = New PureComponents.EntrySet.Controls.Label
        Me.btnClearItem = New Infragistics.Win.Misc.UltraButton
        Me.btnSaveItem = New Infragistics.Win.Misc.UltraButton
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblCliNm = New System.Windows.Forms.Label
        Me.sPrazoEntDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrazoEnt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.sObsExt = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.sObsInt = New AxPOWEREDITLib.AxPowerEdit
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel0 = New PureComponents.NicePanel.NicePanel
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sGen = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sOrcCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel
        Me.Label34 = New System.Windows.Forms.Label
        Me.sObs1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.sValid = New AxPOWEREDITLib.AxPowerEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnConfirm = New Infragistics.Win.Misc.UltraButton
        Me.btnDesiste = New Infragistics.Win.Misc.UltraButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.btnLoadTemp = New Infragistics.Win.Misc.UltraButton
        Me.sFile = New AxPOWERCOMBOLib.AxPowerCombo
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnTotais = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.sTotal = New AxPOWEREDITLib.AxPowerEdit
        Me.Grid5 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miSave = New System.Windows.Forms.ToolStripMenuItem
        Me.miCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.miPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.miDel = New System.Windows.Forms.ToolStripMenuItem
        Me.miZap = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.miSaveTemp = New System.Windows.Forms.ToolStripMenuItem
        Me.miLoadTemp = New System.Windows.Forms.ToolStripMenuItem
        Me.miDeleteTemps = New System.Windows.Forms.ToolStripMenuItem
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.GridProds = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.sEnc = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sOrc = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sGr = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.U1 = New PureComponents.EntrySet.Controls.Label
        Me.U2 = New PureComponents.EntrySet.Controls.Label
        Me.U3 = New PureComponents.EntrySet.Controls.Label
        Me.U6 = New PureComponents.EntrySet.Controls.Label
        Me.U5 = New PureComponents.EntrySet.Controls.Label
        Me.U4 = New PureComponents.EntrySet.Controls.Label
        Me.btnUltPreços = New Infragistics.Win.Misc.UltraButton
        Me.sCli2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.sTodos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Grid4 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sUnitCom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesctGlob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazoEntDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazoEnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObsExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObsInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel0.SuspendLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel6.SuspendLayout()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        CType(Me.GridProds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sEnc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCli2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnLimpaDesc)
        Me.NicePanel1.Controls.Add(Me.btnCalcItem)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        Me.NicePanel1.Controls.Add(Me.sUnitCom)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sDesctGlob)
        Me.NicePanel1.Controls.Add(Me.Label29)
        Me.NicePanel1.Controls.Add(Me.Label28)
        Me.NicePanel1.Controls.Add(Me.Label27)
        Me.NicePanel1.Controls.Add(Me.Label26)
        Me.NicePanel1.Controls.Add(Me.Label25)
        Me.NicePanel1.Controls.Add(Me.Label24)
        Me.NicePanel1.Controls.Add(Me.P1)
        Me.NicePanel1.Controls.Add(Me.P2)
        Me.NicePanel1.Controls.Add(Me.P3)
        Me.NicePanel1.Controls.Add(Me.P6)
        Me.NicePanel1.Controls.Add(Me.P5)
        Me.NicePanel1.Controls.Add(Me.P4)
        Me.NicePanel1.Controls.Add(Me.btnClearItem)
        Me.NicePanel1.Controls.Add(Me.btnSaveItem)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.sPrazoEntDt)
        Me.NicePanel1.Controls.Add(Me.sPrazoEnt)
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sObsExt)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.sObsInt)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Calendar3
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Item de Orçamento"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(4, 102)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(629, 306)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.OutlineFrame
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Simple
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Reflection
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 276
        '
        'btnLimpaDesc
        '
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Me.btnLimpaDesc.Appearance = Appearance23
        Me.btnLimpaDesc.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnLimpaDesc.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnLimpaDesc.Location = New System.Drawing.Point(404, 140)
        Me.btnLimpaDesc.Name = "btnLimpaDesc"
        Me.btnLimpaDesc.Size = New System.Drawing.Size(33, 32)
        Me.btnLimpaDesc.TabIndex = 270
        Me.btnLimpaDesc.TabStop = False
        Me.btnLimpaDesc.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'btnCalcItem
        '
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Me.btnCalcItem.Appearance = Appearance24
        Me.btnCalcItem.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnCalcItem.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalcItem.Location = New System.Drawing.Point(569, 0)
        Me.btnCalcItem.Name = "btnCalcItem"
        Me.btnCalcItem.Size = New System.Drawing.Size(38, 40)
        Me.btnCalcItem.TabIndex = 19
        Me.btnCalcItem.TabStop = False
        Me.btnCalcItem.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sComDesc)
        Me.GroupBox1.Controls.Add(Me.sLucro)
        Me.GroupBox1.Controls.Add(Me.sSemDesc)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.sDesconto)
        Me.GroupBox1.Location = New System.Drawing.Point(501, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(112, 184)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Valores"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(12, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Liq s/desc"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Lucro"
        '
        'sComDesc
        '
        Appearance28.BackColor = System.Drawing.Color.AliceBlue
        Appearance28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance28
        Me.sComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sComDesc.Location = New System.Drawing.Point(12, 112)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(88, 22)
        Me.sComDesc.TabIndex = 5
        '
        'sLucro
        '
        Appearance29.BackColor = System.Drawing.Color.AliceBlue
        Appearance29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance29
        Me.sLucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sLucro.Location = New System.Drawing.Point(12, 152)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(88, 22)
        Me.sLucro.TabIndex = 7
        '
        'sSemDesc
        '
        Appearance30.BackColor = System.Drawing.Color.AliceBlue
        Appearance30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance30
        Me.sSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sSemDesc.Location = New System.Drawing.Point(12, 32)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(88, 22)
        Me.sSemDesc.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(12, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 16)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Desconto"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(12, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 16)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Liq c/desc"
        '
        'sDesconto
        '
        Appearance32.BackColor = System.Drawing.Color.AliceBlue
        Appearance32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance32
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sDesconto.Location = New System.Drawing.Point(12, 72)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sDesconto.TabIndex = 3
        '
        'sUnitCom
        '
        Me.sUnitCom.Location = New System.Drawing.Point(106, 172)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.OcxState = CType(resources.GetObject("sUnitCom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnitCom.Size = New System.Drawing.Size(80, 22)
        Me.sUnitCom.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 21)
        Me.Label11.TabIndex = 269
        Me.Label11.Text = "Preço Liqº"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(322, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 22)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "="
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sDesctGlob
        '
        Me.sDesctGlob.BackColor = System.Drawing.Color.Transparent
        Me.sDesctGlob.ForeColor = System.Drawing.Color.Black
        Me.sDesctGlob.Location = New System.Drawing.Point(347, 146)
        Me.sDesctGlob.Name = "sDesctGlob"
        Me.sDesctGlob.Size = New System.Drawing.Size(49, 22)
        LabelStyle1.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle1.Shape = PureComponents.EntrySet.Shape.Simple
        Me.sDesctGlob.Style = LabelStyle1
        Me.sDesctGlob.TabIndex = 266
        Me.sDesctGlob.TabStop = False
        Me.sDesctGlob.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(524, 272)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 24)
        Me.Label29.TabIndex = 265
        Me.Label29.Text = "P6"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(421, 272)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 24)
        Me.Label28.TabIndex = 264
        Me.Label28.Text = "P5"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(325, 272)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 24)
        Me.Label27.TabIndex = 263
        Me.Label27.Text = "P4"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(225, 272)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 24)
        Me.Label26.TabIndex = 262
        Me.Label26.Text = "P3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(117, 272)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 24)
        Me.Label25.TabIndex = 261
        Me.Label25.Text = "P2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(9, 272)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 24)
        Me.Label24.TabIndex = 260
        Me.Label24.Text = "P1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.ForeColor = System.Drawing.Color.Black
        Me.P1.Location = New System.Drawing.Point(41, 272)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(64, 24)
        LabelStyle2.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle2.Shape = PureComponents.EntrySet.Shape.Simple
        Me.P1.Style = LabelStyle2
        Me.P1.TabIndex = 254
        Me.P1.TabStop = False
        Me.P1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.Transparent
        Me.P2.ForeColor = System.Drawing.Color.Black
        Me.P2.Location = New System.Drawing.Point(145, 272)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(64, 24)
        LabelStyle3.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelStyle3.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle3.Shape = PureComponents.EntrySet.Shape.Simple
        Me.P2.Style = LabelStyle3
        Me.P2.TabIndex = 255
        Me.P2.TabStop = False
        Me.P2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.Transparent
        Me.P3.ForeColor = System.Drawing.Color.Black
        Me.P3.Location = New System.Drawing.Point(253, 272)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(64, 24)
        LabelStyle4.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle4.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle4.Shape = PureComponents.EntrySet.Shape.Simple
        Me.P3.Style = LabelStyle4
        Me.P3.TabIndex = 256
        Me.P3.TabStop = False
        Me.P3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.Transparent
        Me.P6.ForeColor = System.Drawing.Color.Black
        Me.P6.Location = New System.Drawing.Point(552, 272)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(64, 24)
        LabelStyle5.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle5.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle5.Shape = PureComponents.EntrySet.Shape.Simple
        Me.P6.Style = LabelStyle5
        Me.P6.TabIndex = 257
        Me.P6.TabStop = False
        Me.P6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.Transparent
        Me.P5.ForeColor = System.Drawing.Color.Black
        Me.P5.Location = New System.Drawing.Point(448, 272)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(64, 24)
        LabelStyle6.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle6.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle6.Shape = PureComponents.EntrySet.Shape.Simple
        Me.P5.Style = LabelStyle6
        Me.P5.TabIndex = 258
        Me.P5.TabStop = False
        Me.P5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.Transparent
        Me.P4.ForeColor = System.Drawing.Color.Black
        Me.P4.Location = New System.Drawing.Point(353, 272)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(64, 24)
        LabelStyle7.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle7.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle7.Shape = PureComponents.EntrySet.Shape.Simple
        Me.P4.Style = LabelStyle7
        Me.P4.TabIndex = 259
        Me.P4.TabStop = False
        Me.P4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnClearItem
        '
        Appearance35.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        Me.btnClearItem.Appearance = Appearance35
        Me.btnClearItem.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnClearItem.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnClearItem.Location = New System.Drawing.Point(531, 0)
        Me.btnClearItem.Name = "btnClearItem"
        Me.btnClearItem.Size = New System.Drawing.Size(38, 40)
        Me.btnClearItem.TabIndex = 18
        Me.btnClearItem.TabStop = False
        Me.btnClearItem.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'btnSaveItem
        '
        Appearance36.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        Me.btnSaveItem.Appearance = Appearance36
        Me.btnSaveItem.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnSaveItem.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSaveItem.Location = New System.Drawing.Point(487, 0)
        Me.btnSaveItem.Name = "btnSaveItem"
        Me.btnSaveItem.Size = New System.Drawing.Size(38, 40)
        Me.btnSaveItem.TabIndex = 17
        Me.btnSaveItem.TabStop = False
        Me.btnSaveItem.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(308, 172)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(92, 22)
        Me.sCusto.TabIndex = 11
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(269, 146)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(48, 22)
        Me.sDesct4.TabIndex = 8
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(106, 72)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(366, 22)
        Me.sDesc1.TabIndex = 1
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(106, 48)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(160, 22)
        Me.sProduct.TabIndex = 0
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(214, 146)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(48, 22)
        Me.sDesct3.TabIndex = 7
        '
        'sKm
        '
        Appearance37.FontData.BoldAsString = "False"
        Me.sKm.Appearance = Appearance37
        Me.sKm.Location = New System.Drawing.Point(270, 96)
        Me.sKm.Name = "sKm"
        Me.sKm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sKm.Size = New System.Drawing.Size(120, 24)
        Me.sKm.TabIndex = 3
        Me.sKm.Text = "Faturação ao Km"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(222, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 21)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Custo Unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 220)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 21)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Obs (Internas)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 22)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Descontos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(159, 146)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(48, 22)
        Me.sDesct2.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 21)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Preço Unit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 21)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Quantidade"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 21)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Descrição"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(8, 48)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(88, 21)
        Me.lblCliNm.TabIndex = 7
        Me.lblCliNm.Text = "Produto"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPrazoEntDt
        '
        Me.sPrazoEntDt.Location = New System.Drawing.Point(308, 196)
        Me.sPrazoEntDt.Name = "sPrazoEntDt"
        Me.sPrazoEntDt.OcxState = CType(resources.GetObject("sPrazoEntDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEntDt.Size = New System.Drawing.Size(92, 22)
        Me.sPrazoEntDt.TabIndex = 13
        Me.sPrazoEntDt.TabStop = False
        '
        'sPrazoEnt
        '
        Me.sPrazoEnt.Location = New System.Drawing.Point(106, 196)
        Me.sPrazoEnt.Name = "sPrazoEnt"
        Me.sPrazoEnt.OcxState = CType(resources.GetObject("sPrazoEnt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEnt.Size = New System.Drawing.Size(64, 22)
        Me.sPrazoEnt.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(252, 196)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 22)
        Me.Label15.TabIndex = 211
        Me.Label15.Text = "dias -->"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 196)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 22)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "Prazo Entrega"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsExt
        '
        Me.sObsExt.Location = New System.Drawing.Point(106, 244)
        Me.sObsExt.Name = "sObsExt"
        Me.sObsExt.OcxState = CType(resources.GetObject("sObsExt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsExt.Size = New System.Drawing.Size(365, 22)
        Me.sObsExt.TabIndex = 15
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(106, 146)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(48, 22)
        Me.sDesct1.TabIndex = 5
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(106, 120)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(88, 22)
        Me.sUnit.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 243)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 21)
        Me.Label13.TabIndex = 119
        Me.Label13.Text = "Obs (Cliente)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsInt
        '
        Me.sObsInt.Location = New System.Drawing.Point(106, 221)
        Me.sObsInt.Name = "sObsInt"
        Me.sObsInt.OcxState = CType(resources.GetObject("sObsInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsInt.Size = New System.Drawing.Size(365, 22)
        Me.sObsInt.TabIndex = 14
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(106, 96)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 2
        '
        'NicePanel0
        '
        Me.NicePanel0.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel0.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.NicePanel0.ContainerImage = ContainerImage2
        Me.NicePanel0.ContextMenuButton = False
        Me.NicePanel0.Controls.Add(Me.CliControl)
        Me.NicePanel0.Controls.Add(Me.sGen)
        Me.NicePanel0.Controls.Add(Me.sOrcCliCode)
        Me.NicePanel0.Controls.Add(Me.Label43)
        Me.NicePanel0.Controls.Add(Me.Label5)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel0.FooterImage = HeaderImage3
        Me.NicePanel0.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel0.FooterVisible = False
        Me.NicePanel0.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Component
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel0.HeaderImage = HeaderImage4
        Me.NicePanel0.HeaderText = "Selecciona Cliente/Grupo de Produtos"
        Me.NicePanel0.IsExpanded = True
        Me.NicePanel0.Location = New System.Drawing.Point(3, 5)
        Me.NicePanel0.Name = "NicePanel0"
        Me.NicePanel0.OriginalFooterVisible = False
        Me.NicePanel0.OriginalHeight = 0
        Me.NicePanel0.Resizable = False
        Me.NicePanel0.Size = New System.Drawing.Size(629, 94)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.OutlineFrame
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Simple
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Reflection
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel0.Style = PanelStyle2
        Me.NicePanel0.TabIndex = 275
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(128, 62)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(26, 23)
        Me.CliControl.TabIndex = 1
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sGen
        '
        Me.sGen.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sGen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.sGen.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sGen.Location = New System.Drawing.Point(412, 63)
        Me.sGen.MaxMRUItems = 30
        Me.sGen.Name = "sGen"
        Me.sGen.Size = New System.Drawing.Size(202, 21)
        Me.sGen.TabIndex = 2
        '
        'sOrcCliCode
        '
        Me.sOrcCliCode.AllowDrop = True
        Me.sOrcCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sOrcCliCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.sOrcCliCode.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sOrcCliCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sOrcCliCode.Location = New System.Drawing.Point(8, 63)
        Me.sOrcCliCode.Name = "sOrcCliCode"
        Me.sOrcCliCode.Size = New System.Drawing.Size(115, 21)
        Me.sOrcCliCode.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(412, 47)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 16)
        Me.Label43.TabIndex = 234
        Me.Label43.Text = "Família"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 235
        Me.Label5.Text = "Cliente"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage3.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage3
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.NicePanel7)
        Me.NicePanel6.Controls.Add(Me.btnLoadTemp)
        Me.NicePanel6.Controls.Add(Me.sFile)
        Me.NicePanel6.Controls.Add(Me.btnPrint)
        Me.NicePanel6.Controls.Add(Me.btnTotais)
        Me.NicePanel6.Controls.Add(Me.btnSave)
        Me.NicePanel6.Controls.Add(Me.btnReturn)
        Me.NicePanel6.Controls.Add(Me.sTotal)
        Me.NicePanel6.Controls.Add(Me.Grid5)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage5
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Component
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel6.HeaderImage = HeaderImage6
        Me.NicePanel6.HeaderText = "Orçamento"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(5, 411)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(628, 260)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.OutlineFrame
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Simple
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Reflection
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel6.Style = PanelStyle3
        Me.NicePanel6.TabIndex = 277
        '
        'NicePanel7
        '
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage4.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage4
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.Label34)
        Me.NicePanel7.Controls.Add(Me.sObs1)
        Me.NicePanel7.Controls.Add(Me.sPrazo)
        Me.NicePanel7.Controls.Add(Me.Label33)
        Me.NicePanel7.Controls.Add(Me.sValid)
        Me.NicePanel7.Controls.Add(Me.Label35)
        Me.NicePanel7.Controls.Add(Me.btnConfirm)
        Me.NicePanel7.Controls.Add(Me.btnDesiste)
        Me.NicePanel7.Controls.Add(Me.Label12)
        Me.NicePanel7.Controls.Add(Me.sRef)
        Me.NicePanel7.Controls.Add(Me.Label14)
        Me.NicePanel7.Controls.Add(Me.sContact)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage7
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel7.HeaderImage = HeaderImage8
        Me.NicePanel7.HeaderText = "Dados do Orçamento"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(113, 23)
        Me.NicePanel7.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(388, 180)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.OutlineFrame
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Simple
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Reflection
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.None
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel7.Style = PanelStyle4
        Me.NicePanel7.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(10, 145)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(88, 21)
        Me.Label34.TabIndex = 299
        Me.Label34.Text = "Observações"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs1
        '
        Me.sObs1.Location = New System.Drawing.Point(106, 145)
        Me.sObs1.Name = "sObs1"
        Me.sObs1.OcxState = CType(resources.GetObject("sObs1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs1.Size = New System.Drawing.Size(262, 22)
        Me.sObs1.TabIndex = 4
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(106, 121)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(64, 22)
        Me.sPrazo.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(11, 121)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 22)
        Me.Label33.TabIndex = 297
        Me.Label33.Text = "Prazo"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValid
        '
        Me.sValid.Location = New System.Drawing.Point(106, 97)
        Me.sValid.Name = "sValid"
        Me.sValid.OcxState = CType(resources.GetObject("sValid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValid.Size = New System.Drawing.Size(64, 22)
        Me.sValid.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(11, 97)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 22)
        Me.Label35.TabIndex = 295
        Me.Label35.Text = "Validade"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnConfirm
        '
        Appearance40.Image = CType(resources.GetObject("Appearance63.Image"), Object)
        Me.btnConfirm.Appearance = Appearance40
        Me.btnConfirm.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnConfirm.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConfirm.Location = New System.Drawing.Point(277, 1)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(40, 40)
        Me.btnConfirm.TabIndex = 5
        Me.btnConfirm.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'btnDesiste
        '
        Appearance41.Image = CType(resources.GetObject("Appearance64.Image"), Object)
        Me.btnDesiste.Appearance = Appearance41
        Me.btnDesiste.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnDesiste.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDesiste.Location = New System.Drawing.Point(329, 1)
        Me.btnDesiste.Name = "btnDesiste"
        Me.btnDesiste.Size = New System.Drawing.Size(40, 40)
        Me.btnDesiste.TabIndex = 6
        Me.btnDesiste.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(10, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 21)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Refª do Cliente"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(106, 73)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(262, 22)
        Me.sRef.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(10, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 21)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Contacto"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(106, 49)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(262, 22)
        Me.sContact.TabIndex = 0
        '
        'btnLoadTemp
        '
        Appearance42.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        Me.btnLoadTemp.Appearance = Appearance42
        Me.btnLoadTemp.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnLoadTemp.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnLoadTemp.Location = New System.Drawing.Point(560, 1)
        Me.btnLoadTemp.Name = "btnLoadTemp"
        Me.btnLoadTemp.Size = New System.Drawing.Size(40, 40)
        Me.btnLoadTemp.TabIndex = 254
        Me.btnLoadTemp.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'sFile
        '
        Me.sFile.AllowDrop = True
        Me.sFile.CausesValidation = False
        Me.sFile.DataSource = Nothing
        Me.sFile.Location = New System.Drawing.Point(293, 9)
        Me.sFile.Name = "sFile"
        Me.sFile.OcxState = CType(resources.GetObject("sFile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFile.Size = New System.Drawing.Size(260, 21)
        Me.sFile.TabIndex = 253
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance43.Image = CType(resources.GetObject("Appearance65.Image"), Object)
        Me.btnPrint.Appearance = Appearance43
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(200, 214)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 41)
        Me.btnPrint.TabIndex = 252
        Me.btnPrint.Text = "Imprime"
        '
        'btnTotais
        '
        Me.btnTotais.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance44.Image = CType(resources.GetObject("Appearance66.Image"), Object)
        Me.btnTotais.Appearance = Appearance44
        Me.btnTotais.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTotais.Location = New System.Drawing.Point(305, 214)
        Me.btnTotais.Name = "btnTotais"
        Me.btnTotais.Size = New System.Drawing.Size(96, 41)
        Me.btnTotais.TabIndex = 251
        Me.btnTotais.Text = "Totais"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance45.Image = CType(resources.GetObject("Appearance67.Image"), Object)
        Me.btnSave.Appearance = Appearance45
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(408, 214)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 41)
        Me.btnSave.TabIndex = 250
        Me.btnSave.Text = "Salva"
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance46.Image = CType(resources.GetObject("Appearance68.Image"), Object)
        Me.btnReturn.Appearance = Appearance46
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(511, 214)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 41)
        Me.btnReturn.TabIndex = 0
        Me.btnReturn.Text = "Retorna"
        '
        'sTotal
        '
        Me.sTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sTotal.Location = New System.Drawing.Point(49, 215)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.OcxState = CType(resources.GetObject("sTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotal.Size = New System.Drawing.Size(90, 24)
        Me.sTotal.TabIndex = 248
        '
        'Grid5
        '
        Me.Grid5.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid5.AllowEditing = False
        Me.Grid5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Grid5.ColumnInfo = resources.GetString("Grid5.ColumnInfo")
        Me.Grid5.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid5.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Manual
        Me.Grid5.ExtendLastCol = True
        Me.Grid5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid5.Location = New System.Drawing.Point(4, 44)
        Me.Grid5.Name = "Grid5"
        Me.Grid5.Rows.Count = 200
        Me.Grid5.Rows.DefaultSize = 19
        Me.Grid5.Rows.MaxSize = 20
        Me.Grid5.Rows.MinSize = 20
        Me.Grid5.Size = New System.Drawing.Size(617, 163)
        Me.Grid5.StyleInfo = resources.GetString("Grid5.StyleInfo")
        Me.Grid5.TabIndex = 243
        Me.Grid5.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextMenuStrip1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miSave, Me.miCalc, Me.miPrint, Me.miDel, Me.miZap, Me.ToolStripSeparator1, Me.miSaveTemp, Me.miLoadTemp, Me.miDeleteTemps})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(311, 314)
        '
        'miSave
        '
        Me.miSave.Image = CType(resources.GetObject("miSave.Image"), System.Drawing.Image)
        Me.miSave.Name = "miSave"
        Me.miSave.Size = New System.Drawing.Size(310, 38)
        Me.miSave.Text = "Salva o Orçamento"
        '
        'miCalc
        '
        Me.miCalc.Image = CType(resources.GetObject("miCalc.Image"), System.Drawing.Image)
        Me.miCalc.Name = "miCalc"
        Me.miCalc.Size = New System.Drawing.Size(310, 38)
        Me.miCalc.Text = "Totais"
        '
        'miPrint
        '
        Me.miPrint.Image = CType(resources.GetObject("miPrint.Image"), System.Drawing.Image)
        Me.miPrint.Name = "miPrint"
        Me.miPrint.Size = New System.Drawing.Size(310, 38)
        Me.miPrint.Text = "Imprime"
        '
        'miDel
        '
        Me.miDel.Image = CType(resources.GetObject("miDel.Image"), System.Drawing.Image)
        Me.miDel.Name = "miDel"
        Me.miDel.Size = New System.Drawing.Size(310, 38)
        Me.miDel.Text = "Elimina uma Linha"
        '
        'miZap
        '
        Me.miZap.Image = CType(resources.GetObject("miZap.Image"), System.Drawing.Image)
        Me.miZap.Name = "miZap"
        Me.miZap.Size = New System.Drawing.Size(310, 38)
        Me.miZap.Text = "Limpa o Orçamento"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(307, 6)
        '
        'miSaveTemp
        '
        Me.miSaveTemp.Image = CType(resources.GetObject("miSaveTemp.Image"), System.Drawing.Image)
        Me.miSaveTemp.Name = "miSaveTemp"
        Me.miSaveTemp.Size = New System.Drawing.Size(310, 38)
        Me.miSaveTemp.Text = "Guarda Orçamento Temporário"
        '
        'miLoadTemp
        '
        Me.miLoadTemp.Image = CType(resources.GetObject("miLoadTemp.Image"), System.Drawing.Image)
        Me.miLoadTemp.Name = "miLoadTemp"
        Me.miLoadTemp.Size = New System.Drawing.Size(310, 38)
        Me.miLoadTemp.Text = "Carrega Orçamento Temporário"
        '
        'miDeleteTemps
        '
        Me.miDeleteTemps.Image = CType(resources.GetObject("miDeleteTemps.Image"), System.Drawing.Image)
        Me.miDeleteTemps.Name = "miDeleteTemps"
        Me.miDeleteTemps.Size = New System.Drawing.Size(310, 38)
        Me.miDeleteTemps.Text = "Apaga todos os Orçamentos Temporários"
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage5.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage5
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.GridProds)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage9
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.Component
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage10
        Me.NicePanel2.HeaderText = "Ficheiro de Produtos"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(638, 7)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(542, 341)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.OutlineFrame
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Simple
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Reflection
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.RoyalBlue
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.RoyalBlue
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel2.Style = PanelStyle5
        Me.NicePanel2.TabIndex = 278
        '
        'GridProds
        '
        Me.GridProds.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GridProds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridProds.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.GridProds.DisplayLayout.Appearance = Appearance13
        Appearance3.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand1.Override.ActiveRowAppearance = Appearance3
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.GridProds.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridProds.DisplayLayout.InterBandSpacing = 10
        Me.GridProds.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.GridProds.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridProds.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.GridProds.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridProds.DisplayLayout.Override.NullText = ""
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridProds.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.GridProds.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Me.GridProds.DisplayLayout.Override.RowSelectorWidth = 12
        Me.GridProds.DisplayLayout.Override.RowSpacingBefore = 2
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(254, Byte), Integer))
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.ForeColor = System.Drawing.Color.Black
        Me.GridProds.DisplayLayout.Override.SelectedRowAppearance = Appearance31
        Me.GridProds.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridProds.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridProds.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.GridProds.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.GridProds.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridProds.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Dashed
        Me.GridProds.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridProds.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GridProds.Location = New System.Drawing.Point(5, 46)
        Me.GridProds.Name = "GridProds"
        Me.GridProds.Size = New System.Drawing.Size(532, 291)
        Me.GridProds.TabIndex = 271
        Me.GridProds.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChange
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage6.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage6
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sEnc)
        Me.NicePanel5.Controls.Add(Me.sOrc)
        Me.NicePanel5.Controls.Add(Me.sGr)
        Me.NicePanel5.Controls.Add(Me.U1)
        Me.NicePanel5.Controls.Add(Me.U2)
        Me.NicePanel5.Controls.Add(Me.U3)
        Me.NicePanel5.Controls.Add(Me.U6)
        Me.NicePanel5.Controls.Add(Me.U5)
        Me.NicePanel5.Controls.Add(Me.U4)
        Me.NicePanel5.Controls.Add(Me.btnUltPreços)
        Me.NicePanel5.Controls.Add(Me.sCli2)
        Me.NicePanel5.Controls.Add(Me.Label8)
        Me.NicePanel5.Controls.Add(Me.sTodos)
        Me.NicePanel5.Controls.Add(Me.Grid4)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage11
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.Component
        HeaderImage12.Image = CType(resources.GetObject("HeaderImage12.Image"), System.Drawing.Image)
        Me.NicePanel5.HeaderImage = HeaderImage12
        Me.NicePanel5.HeaderText = "Últimos Preços"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(638, 353)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(542, 319)
        ContainerStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.OutlineFrame
        ContainerStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = PureComponents.NicePanel.Shape.Simple
        PanelStyle6.ContainerStyle = ContainerStyle6
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle11.FillStyle = PureComponents.NicePanel.FillStyle.Reflection
        PanelHeaderStyle11.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle11.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle11.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle11.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle6.FooterStyle = PanelHeaderStyle11
        PanelHeaderStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle12.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle12.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.NicePanel5.Style = PanelStyle6
        Me.NicePanel5.TabIndex = 279
        '
        'sEnc
        '
        Me.sEnc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance38.FontData.BoldAsString = "False"
        Me.sEnc.Appearance = Appearance38
        Me.sEnc.Location = New System.Drawing.Point(481, 258)
        Me.sEnc.Name = "sEnc"
        Me.sEnc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sEnc.Size = New System.Drawing.Size(46, 16)
        Me.sEnc.TabIndex = 4
        Me.sEnc.Text = "Enc"
        '
        'sOrc
        '
        Me.sOrc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance39.FontData.BoldAsString = "False"
        Me.sOrc.Appearance = Appearance39
        Me.sOrc.Location = New System.Drawing.Point(429, 258)
        Me.sOrc.Name = "sOrc"
        Me.sOrc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sOrc.Size = New System.Drawing.Size(46, 16)
        Me.sOrc.TabIndex = 3
        Me.sOrc.Text = "Orc"
        '
        'sGr
        '
        Me.sGr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance47.FontData.BoldAsString = "False"
        Me.sGr.Appearance = Appearance47
        Me.sGr.Checked = True
        Me.sGr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sGr.Location = New System.Drawing.Point(374, 258)
        Me.sGr.Name = "sGr"
        Me.sGr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sGr.Size = New System.Drawing.Size(53, 17)
        Me.sGr.TabIndex = 2
        Me.sGr.Text = "Fact"
        '
        'U1
        '
        Me.U1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U1.BackColor = System.Drawing.Color.Transparent
        Me.U1.ForeColor = System.Drawing.Color.Black
        Me.U1.Location = New System.Drawing.Point(12, 286)
        Me.U1.Name = "U1"
        Me.U1.Size = New System.Drawing.Size(64, 24)
        LabelStyle15.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle15.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle15.Shape = PureComponents.EntrySet.Shape.Simple
        Me.U1.Style = LabelStyle15
        Me.U1.TabIndex = 266
        Me.U1.TabStop = False
        Me.U1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U2
        '
        Me.U2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U2.BackColor = System.Drawing.Color.Transparent
        Me.U2.ForeColor = System.Drawing.Color.Black
        Me.U2.Location = New System.Drawing.Point(103, 286)
        Me.U2.Name = "U2"
        Me.U2.Size = New System.Drawing.Size(64, 24)
        LabelStyle16.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelStyle16.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle16.Shape = PureComponents.EntrySet.Shape.Simple
        Me.U2.Style = LabelStyle16
        Me.U2.TabIndex = 267
        Me.U2.TabStop = False
        Me.U2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U3
        '
        Me.U3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U3.BackColor = System.Drawing.Color.Transparent
        Me.U3.ForeColor = System.Drawing.Color.Black
        Me.U3.Location = New System.Drawing.Point(199, 286)
        Me.U3.Name = "U3"
        Me.U3.Size = New System.Drawing.Size(64, 24)
        LabelStyle17.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle17.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle17.Shape = PureComponents.EntrySet.Shape.Simple
        Me.U3.Style = LabelStyle17
        Me.U3.TabIndex = 268
        Me.U3.TabStop = False
        Me.U3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U6
        '
        Me.U6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U6.BackColor = System.Drawing.Color.Transparent
        Me.U6.ForeColor = System.Drawing.Color.Black
        Me.U6.Location = New System.Drawing.Point(464, 286)
        Me.U6.Name = "U6"
        Me.U6.Size = New System.Drawing.Size(64, 24)
        LabelStyle18.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle18.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle18.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle18.Shape = PureComponents.EntrySet.Shape.Simple
        Me.U6.Style = LabelStyle18
        Me.U6.TabIndex = 269
        Me.U6.TabStop = False
        Me.U6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U5
        '
        Me.U5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U5.BackColor = System.Drawing.Color.Transparent
        Me.U5.ForeColor = System.Drawing.Color.Black
        Me.U5.Location = New System.Drawing.Point(376, 286)
        Me.U5.Name = "U5"
        Me.U5.Size = New System.Drawing.Size(64, 24)
        LabelStyle19.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle19.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle19.Shape = PureComponents.EntrySet.Shape.Simple
        Me.U5.Style = LabelStyle19
        Me.U5.TabIndex = 270
        Me.U5.TabStop = False
        Me.U5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U4
        '
        Me.U4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.U4.BackColor = System.Drawing.Color.Transparent
        Me.U4.ForeColor = System.Drawing.Color.Black
        Me.U4.Location = New System.Drawing.Point(286, 286)
        Me.U4.Name = "U4"
        Me.U4.Size = New System.Drawing.Size(64, 24)
        LabelStyle20.BorderStyle = PureComponents.EntrySet.BorderStyle.None
        LabelStyle20.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle20.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
        LabelStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle20.Shape = PureComponents.EntrySet.Shape.Simple
        Me.U4.Style = LabelStyle20
        Me.U4.TabIndex = 271
        Me.U4.TabStop = False
        Me.U4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnUltPreços
        '
        Appearance19.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        Me.btnUltPreços.Appearance = Appearance19
        Me.btnUltPreços.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnUltPreços.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnUltPreços.Location = New System.Drawing.Point(443, 0)
        Me.btnUltPreços.Name = "btnUltPreços"
        Me.btnUltPreços.Size = New System.Drawing.Size(44, 40)
        Me.btnUltPreços.TabIndex = 5
        Me.btnUltPreços.TabStop = False
        Me.btnUltPreços.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'sCli2
        '
        Me.sCli2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sCli2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCli2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCli2.Location = New System.Drawing.Point(58, 258)
        Me.sCli2.Name = "sCli2"
        Me.sCli2.Size = New System.Drawing.Size(138, 21)
        Me.sCli2.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 258)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 237
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTodos
        '
        Me.sTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance20.FontData.BoldAsString = "False"
        Me.sTodos.Appearance = Appearance20
        Me.sTodos.Location = New System.Drawing.Point(240, 258)
        Me.sTodos.Name = "sTodos"
        Me.sTodos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sTodos.Size = New System.Drawing.Size(120, 16)
        Me.sTodos.TabIndex = 1
        Me.sTodos.Text = "Todos os Clientes"
        '
        'Grid4
        '
        Me.Grid4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid4.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.Grid4.DisplayLayout.Appearance = Appearance21
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance14.TextHAlignAsString = "Left"
        UltraGridColumn1.CellAppearance = Appearance14
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(291, 0)
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn1.Width = 55
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance15
        UltraGridColumn2.DataType = GetType(Date)
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(74, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Width = 130
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance22.TextHAlignAsString = "Left"
        UltraGridColumn3.CellAppearance = Appearance22
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Width = 103
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance18
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "###,##0.00"
        Appearance16.TextHAlignAsString = "Right"
        UltraGridColumn4.Header.Appearance = Appearance16
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(91, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 87
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance17.TextHAlignAsString = "Left"
        UltraGridColumn5.CellAppearance = Appearance17
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(55, 0)
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Width = 52
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance1
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "###,###,##0"
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn7.Width = 88
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Appearance7.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand2.Override.ActiveRowAppearance = Appearance7
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand2.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        Me.Grid4.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid4.DisplayLayout.InterBandSpacing = 10
        Me.Grid4.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.Grid4.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid4.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Grid4.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Grid4.DisplayLayout.Override.NullText = ""
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Grid4.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid4.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Me.Grid4.DisplayLayout.Override.RowSelectorWidth = 12
        Me.Grid4.DisplayLayout.Override.RowSpacingBefore = 2
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(254, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.Grid4.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.Grid4.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid4.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid4.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid4.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.Grid4.DisplayLayout.RowConnectorColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Grid4.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Dashed
        Me.Grid4.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid4.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid4.Location = New System.Drawing.Point(6, 44)
        Me.Grid4.Name = "Grid4"
        Me.Grid4.Size = New System.Drawing.Size(529, 206)
        Me.Grid4.TabIndex = 229
        Me.Grid4.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChange
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFPRO_SpeedQuote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 676)
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel0)
        Me.Controls.Add(Me.NicePanel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFPRO_SpeedQuote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orçamento Rápido"
        Me.NicePanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sUnitCom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesctGlob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazoEntDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazoEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObsExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObsInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel0.ResumeLayout(False)
        Me.NicePanel0.PerformLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel6.ResumeLayout(False)
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.GridProds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        Me.NicePanel5.PerformLayout()
        CType(Me.sEnc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCli2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
