Partial Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_SpeedQuote_Mig))
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Matricula", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicial", 1)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Actual", 2, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 3)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Res", 4)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim CircularGauge1 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge
        Dim Knob1 As Dundas.Gauges.WinControl.Knob = New Dundas.Gauges.WinControl.Knob
        Dim CircularRange1 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange
        Dim CircularScale1 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LabelStyle8 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle9 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle10 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle11 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle12 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle13 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 0, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 1)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Docum", 2)
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço", 3)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Código", 4)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 5)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 6)
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LigaConsultaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DesligaConsultaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.sTot1 = New System.Windows.Forms.TextBox
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.NicePanel0 = New PureComponents.NicePanel.NicePanel
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sGen = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sOrcCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sEmbala = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.sBobine = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sQtyBobs = New AxPOWEREDITLib.AxPowerEdit
        Me.btnNo = New Infragistics.Win.Misc.UltraButton
        Me.btnYes = New Infragistics.Win.Misc.UltraButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.btnCustoBobs = New System.Windows.Forms.Button
        Me.sAdjust = New AxPOWEREDITLib.AxPowerEdit
        Me.sGauge1 = New Dundas.Gauges.WinControl.GaugeContainer
        Me.rbSelPrice = New Infragistics.Win.UltraWinEditors.UltraOptionSet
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
        Me.Label16 = New System.Windows.Forms.Label
        Me.sObsExt = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.sObsInt = New AxPOWEREDITLib.AxPowerEdit
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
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
        Me.sTotal = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.btnExcel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrtUltimos = New Infragistics.Win.Misc.UltraButton
        Me.sEnc = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sOrc = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.btnLeon = New Infragistics.Win.Misc.UltraButton
        Me.sGr = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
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
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.sFile = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnLoadTemp = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel
        Me.sExporta = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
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
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnTotais = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.NicePanel2.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel0.SuspendLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sBobine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQtyBobs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAdjust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbSelPrice, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NicePanel6.SuspendLayout()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sExporta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(637, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 16)
        Me.Label43.TabIndex = 234
        Me.Label43.Text = "Genérico"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(167, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 235
        Me.Label1.Text = "Cliente"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Grid1)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage8.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage8
        Me.NicePanel2.HeaderText = "Ficheiro de Produtos"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(1174, 4)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(736, 325)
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
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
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
        PanelHeaderStyle2.BackColor = System.Drawing.Color.RoyalBlue
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.RoyalBlue
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 2
        '
        'Grid1
        '
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.ContextMenuStrip = Me.ContextMenuStrip3
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance1.BackColor = System.Drawing.Color.White
        Me.Grid1.DisplayLayout.Appearance = Appearance1
        Me.Grid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Appearance2.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand1.Override.ActiveRowAppearance = Appearance2
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.Grid1.DisplayLayout.Override.CardAreaAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid1.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid1.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = CType(1, Infragistics.Win.UltraWinGrid.ViewStyleBand)
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(7, 50)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(721, 265)
        Me.Grid1.TabIndex = 230
        Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LigaConsultaToolStripMenuItem, Me.DesligaConsultaToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(179, 80)
        '
        'LigaConsultaToolStripMenuItem
        '
        Me.LigaConsultaToolStripMenuItem.Image = CType(resources.GetObject("LigaConsultaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LigaConsultaToolStripMenuItem.Name = "LigaConsultaToolStripMenuItem"
        Me.LigaConsultaToolStripMenuItem.Size = New System.Drawing.Size(178, 38)
        Me.LigaConsultaToolStripMenuItem.Text = "Liga Consulta"
        '
        'DesligaConsultaToolStripMenuItem
        '
        Me.DesligaConsultaToolStripMenuItem.Image = CType(resources.GetObject("DesligaConsultaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesligaConsultaToolStripMenuItem.Name = "DesligaConsultaToolStripMenuItem"
        Me.DesligaConsultaToolStripMenuItem.Size = New System.Drawing.Size(178, 38)
        Me.DesligaConsultaToolStripMenuItem.Text = "Desliga Consulta"
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage2
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.sTot1)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        HeaderImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage2
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage3
        Me.NicePanel3.HeaderText = "Stocks"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(1174, 333)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(736, 355)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 3
        '
        'sTot1
        '
        Me.sTot1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.sTot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sTot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTot1.Location = New System.Drawing.Point(195, 12)
        Me.sTot1.Name = "sTot1"
        Me.sTot1.ReadOnly = True
        Me.sTot1.Size = New System.Drawing.Size(89, 20)
        Me.sTot1.TabIndex = 230
        Me.sTot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Grid2
        '
        Me.Grid2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance7.BackColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Appearance = Appearance7
        Me.Grid2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.Editor = Nothing
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(96, 0)
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn1.Width = 90
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn2.CellAppearance = Appearance8
        UltraGridColumn2.DataType = GetType(Double)
        UltraGridColumn2.Header.Editor = Nothing
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(74, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.SortComparisonType = Infragistics.Win.UltraWinGrid.SortComparisonType.CaseSensitive
        UltraGridColumn2.Width = 80
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance9
        UltraGridColumn3.DataType = GetType(Double)
        UltraGridColumn3.Header.Editor = Nothing
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(78, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.SortComparisonType = Infragistics.Win.UltraWinGrid.SortComparisonType.CaseSensitive
        UltraGridColumn3.Width = 80
        Appearance10.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance10
        UltraGridColumn4.Header.Editor = Nothing
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 20
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 60
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn5.CellAppearance = Appearance11
        UltraGridColumn5.Header.Editor = Nothing
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn5.Width = 30
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Appearance13.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand2.Override.ActiveRowAppearance = Appearance13
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.RowSelectorWidth = 25
        UltraGridBand2.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.Grid2.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 10.0!
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.SelectedRowAppearance = Appearance17
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = CType(1, Infragistics.Win.UltraWinGrid.ViewStyleBand)
        Me.Grid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.Location = New System.Drawing.Point(2, 49)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(728, 300)
        Me.Grid2.TabIndex = 229
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'NicePanel0
        '
        Me.NicePanel0.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel0.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel0.ContainerImage = ContainerImage3
        Me.NicePanel0.ContextMenuButton = False
        Me.NicePanel0.Controls.Add(Me.CliControl)
        Me.NicePanel0.Controls.Add(Me.sGen)
        Me.NicePanel0.Controls.Add(Me.sOrcCliCode)
        Me.NicePanel0.Controls.Add(Me.Label43)
        Me.NicePanel0.Controls.Add(Me.Label1)
        HeaderImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel0.FooterImage = HeaderImage4
        Me.NicePanel0.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel0.FooterVisible = False
        Me.NicePanel0.ForeColor = System.Drawing.Color.Black
        HeaderImage5.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel0.HeaderImage = HeaderImage5
        Me.NicePanel0.HeaderText = "Selecciona Cliente/Grupo de Produtos"
        Me.NicePanel0.IsExpanded = True
        Me.NicePanel0.Location = New System.Drawing.Point(4, 4)
        Me.NicePanel0.Name = "NicePanel0"
        Me.NicePanel0.OriginalFooterVisible = False
        Me.NicePanel0.OriginalHeight = 0
        Me.NicePanel0.Resizable = False
        Me.NicePanel0.Size = New System.Drawing.Size(1166, 121)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel0.Style = PanelStyle3
        Me.NicePanel0.TabIndex = 0
        '
        'CliControl
        '
        Me.CliControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CliControl.Location = New System.Drawing.Point(291, 76)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(26, 26)
        Me.CliControl.TabIndex = 1
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sGen
        '
        Me.sGen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sGen.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sGen.DisplayStyle = CType(4, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sGen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sGen.Location = New System.Drawing.Point(637, 76)
        Me.sGen.MaxMRUItems = 30
        Me.sGen.Name = "sGen"
        Me.sGen.Size = New System.Drawing.Size(115, 26)
        Me.sGen.TabIndex = 2
        '
        'sOrcCliCode
        '
        Me.sOrcCliCode.AllowDrop = True
        Me.sOrcCliCode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sOrcCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sOrcCliCode.DisplayStyle = CType(4, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sOrcCliCode.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sOrcCliCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sOrcCliCode.Location = New System.Drawing.Point(167, 76)
        Me.sOrcCliCode.Name = "sOrcCliCode"
        Me.sOrcCliCode.Size = New System.Drawing.Size(115, 26)
        Me.sOrcCliCode.TabIndex = 1
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage4.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage4
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sEmbala)
        Me.NicePanel1.Controls.Add(Me.NicePanel4)
        Me.NicePanel1.Controls.Add(Me.btnCustoBobs)
        Me.NicePanel1.Controls.Add(Me.sAdjust)
        Me.NicePanel1.Controls.Add(Me.sGauge1)
        Me.NicePanel1.Controls.Add(Me.rbSelPrice)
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
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sObsExt)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.sObsInt)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        HeaderImage6.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage6
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage7.ClipArt = CType(37, PureComponents.NicePanel.ImageClipArt)
        HeaderImage7.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage7
        Me.NicePanel1.HeaderText = "Item de Orçamento"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(4, 129)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1166, 490)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle4.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel1.Style = PanelStyle4
        Me.NicePanel1.TabIndex = 1
        '
        'sEmbala
        '
        Me.sEmbala.AllowDrop = True
        Me.sEmbala.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sEmbala.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sEmbala.DisplayStyle = CType(3, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sEmbala.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem3.DataValue = "ValueListItem0"
        ValueListItem3.DisplayText = "Cli"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "Nome"
        Me.sEmbala.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sEmbala.Location = New System.Drawing.Point(304, 80)
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.Size = New System.Drawing.Size(104, 26)
        Me.sEmbala.TabIndex = 277
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage5.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage5
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.sBobine)
        Me.NicePanel4.Controls.Add(Me.sQtyBobs)
        Me.NicePanel4.Controls.Add(Me.btnNo)
        Me.NicePanel4.Controls.Add(Me.btnYes)
        Me.NicePanel4.Controls.Add(Me.Label15)
        Me.NicePanel4.Controls.Add(Me.Label36)
        HeaderImage9.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage9.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage9
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage10.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage10
        Me.NicePanel4.HeaderText = "Adiciona Custos das Bobines?"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(321, 263)
        Me.NicePanel4.MouseMoveTarget = CType(1, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(340, 131)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle5.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel4.Style = PanelStyle5
        Me.NicePanel4.TabIndex = 276
        '
        'sBobine
        '
        Me.sBobine.AllowDrop = True
        Me.sBobine.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sBobine.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sBobine.DisplayStyle = CType(4, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sBobine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem11.DataValue = "ValueListItem0"
        ValueListItem11.DisplayText = "Cli"
        ValueListItem12.DataValue = "ValueListItem1"
        ValueListItem12.DisplayText = "Nome"
        Me.sBobine.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem11, ValueListItem12})
        Me.sBobine.Location = New System.Drawing.Point(108, 41)
        Me.sBobine.Name = "sBobine"
        Me.sBobine.Size = New System.Drawing.Size(113, 23)
        Me.sBobine.TabIndex = 7
        '
        'sQtyBobs
        '
        Me.sQtyBobs.Location = New System.Drawing.Point(171, 73)
        Me.sQtyBobs.Name = "sQtyBobs"
        Me.sQtyBobs.OcxState = CType(resources.GetObject("sQtyBobs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQtyBobs.Size = New System.Drawing.Size(48, 22)
        Me.sQtyBobs.TabIndex = 2
        '
        'btnNo
        '
        Me.btnNo.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNo.Location = New System.Drawing.Point(248, 79)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(71, 30)
        Me.btnNo.TabIndex = 4
        Me.btnNo.Text = "Não"
        '
        'btnYes
        '
        Me.btnYes.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnYes.Location = New System.Drawing.Point(248, 38)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(71, 30)
        Me.btnYes.TabIndex = 3
        Me.btnYes.Text = "Sim"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(21, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Quantidade"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(21, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 21)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "Tipo de Bobine"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCustoBobs
        '
        Me.btnCustoBobs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCustoBobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustoBobs.Location = New System.Drawing.Point(415, 79)
        Me.btnCustoBobs.Name = "btnCustoBobs"
        Me.btnCustoBobs.Size = New System.Drawing.Size(210, 29)
        Me.btnCustoBobs.TabIndex = 275
        Me.btnCustoBobs.Text = "Adiciona Custo das Bobines"
        Me.btnCustoBobs.UseVisualStyleBackColor = True
        '
        'sAdjust
        '
        Me.sAdjust.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sAdjust.Location = New System.Drawing.Point(887, 379)
        Me.sAdjust.Name = "sAdjust"
        Me.sAdjust.OcxState = CType(resources.GetObject("sAdjust.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAdjust.Size = New System.Drawing.Size(59, 31)
        Me.sAdjust.TabIndex = 273
        '
        'sGauge1
        '
        Me.sGauge1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sGauge1.BackColor = System.Drawing.Color.Transparent
        Me.sGauge1.BackFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.sGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.sGauge1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.sGauge1.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        Me.sGauge1.BackFrame.FrameWidth = 5.0!
        CircularGauge1.BackFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(146, Byte), Integer))
        CircularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        CircularGauge1.BackFrame.FrameShape = CType(1003, Dundas.Gauges.WinControl.BackFrameShape)
        CircularGauge1.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        CircularGauge1.BackFrame.FrameWidth = 5.0!
        Knob1.CapFillColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(194, Byte), Integer))
        Knob1.CapFillGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(146, Byte), Integer))
        Knob1.CapShadowOffset = 1.0!
        Knob1.FillColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(146, Byte), Integer))
        Knob1.FillGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(105, Byte), Integer))
        Knob1.MarkerPosition = 38.0!
        Knob1.Name = "Default"
        Knob1.Width = 85.0!
        CircularGauge1.Knobs.Add(Knob1)
        CircularGauge1.Location.X = 0.0!
        CircularGauge1.Location.Y = 0.0!
        CircularGauge1.Name = "Default"
        CircularGauge1.PivotPoint.X = 50.0!
        CircularGauge1.PivotPoint.Y = 50.0!
        CircularRange1.BorderWidth = 0
        CircularRange1.DistanceFromScale = 0.0!
        CircularRange1.EndWidth = 10.0!
        CircularRange1.FillColor = System.Drawing.Color.ForestGreen
        CircularRange1.Name = "Green Range"
        CircularRange1.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        CircularRange1.StartValue = -100.0R
        CircularRange1.StartWidth = 10.0!
        CircularGauge1.Ranges.Add(CircularRange1)
        CircularScale1.FillColor = System.Drawing.Color.Transparent
        CircularScale1.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        CircularScale1.LabelStyle.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale1.MajorTickMark.Length = 24.0!
        CircularScale1.MajorTickMark.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale1.MajorTickMark.Width = 1.0!
        CircularScale1.Minimum = -100.0R
        CircularScale1.MinorTickMark.Length = 15.0!
        CircularScale1.MinorTickMark.Placement = CType(1, Dundas.Gauges.WinControl.Placement)
        CircularScale1.MinorTickMark.Width = 1.0!
        CircularScale1.Name = "Default"
        CircularScale1.Radius = 31.0!
        CircularScale1.Width = 10.0!
        CircularGauge1.Scales.Add(CircularScale1)
        CircularGauge1.Size.Height = 100.0!
        CircularGauge1.Size.Width = 100.0!
        Me.sGauge1.CircularGauges.Add(CircularGauge1)
        Me.sGauge1.InternalBackgroundPaint = False
        Me.sGauge1.Location = New System.Drawing.Point(778, 103)
        Me.sGauge1.Name = "sGauge1"
        Me.sGauge1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sGauge1.Size = New System.Drawing.Size(281, 269)
        Me.sGauge1.TabIndex = 272
        InputValue1.Name = "Default"
        Me.sGauge1.Values.Add(InputValue1)
        '
        'rbSelPrice
        '
        Me.rbSelPrice.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance18.FontData.SizeInPoints = 12.0!
        Me.rbSelPrice.Appearance = Appearance18
        Me.rbSelPrice.BorderStyle = CType(10, Infragistics.Win.UIElementBorderStyle)
        ValueListItem5.DataValue = "Default Item"
        ValueListItem5.DisplayText = "Preço 1"
        ValueListItem6.DataValue = "ValueListItem1"
        ValueListItem6.DisplayText = "Preço 2"
        ValueListItem7.DataValue = "ValueListItem2"
        ValueListItem7.DisplayText = "Preço 3"
        ValueListItem8.DataValue = "ValueListItem3"
        ValueListItem8.DisplayText = "Preço 4"
        ValueListItem9.DataValue = "ValueListItem4"
        ValueListItem9.DisplayText = "Preço 5"
        ValueListItem10.DataValue = "ValueListItem5"
        ValueListItem10.DisplayText = "Preço 6"
        Me.rbSelPrice.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10})
        Me.rbSelPrice.Location = New System.Drawing.Point(277, 423)
        Me.rbSelPrice.Name = "rbSelPrice"
        Me.rbSelPrice.Size = New System.Drawing.Size(525, 27)
        Me.rbSelPrice.TabIndex = 271
        '
        'btnLimpaDesc
        '
        Me.btnLimpaDesc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Appearance19.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Me.btnLimpaDesc.Appearance = Appearance19
        Me.btnLimpaDesc.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Me.btnLimpaDesc.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnLimpaDesc.Location = New System.Drawing.Point(468, 194)
        Me.btnLimpaDesc.Name = "btnLimpaDesc"
        Me.btnLimpaDesc.Size = New System.Drawing.Size(33, 32)
        Me.btnLimpaDesc.TabIndex = 270
        Me.btnLimpaDesc.TabStop = False
        Me.btnLimpaDesc.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCalcItem
        '
        Me.btnCalcItem.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance20.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        Me.btnCalcItem.Appearance = Appearance20
        Me.btnCalcItem.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnCalcItem.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalcItem.Location = New System.Drawing.Point(731, 84)
        Me.btnCalcItem.Name = "btnCalcItem"
        Me.btnCalcItem.Size = New System.Drawing.Size(38, 40)
        Me.btnCalcItem.TabIndex = 19
        Me.btnCalcItem.TabStop = False
        Me.C1SuperTooltip1.SetToolTip(Me.btnCalcItem, resources.GetString("btnCalcItem.ToolTip"))
        Me.btnCalcItem.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sComDesc)
        Me.GroupBox1.Controls.Add(Me.sLucro)
        Me.GroupBox1.Controls.Add(Me.sSemDesc)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.sDesconto)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(648, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(121, 202)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Valores"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(12, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Liq s/desc"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Lucro"
        '
        'sComDesc
        '
        Appearance21.BackColor = System.Drawing.Color.AliceBlue
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance21
        Me.sComDesc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sComDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sComDesc.Location = New System.Drawing.Point(12, 120)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(98, 22)
        Me.sComDesc.TabIndex = 5
        '
        'sLucro
        '
        Appearance22.BackColor = System.Drawing.Color.AliceBlue
        Appearance22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance22
        Me.sLucro.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sLucro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sLucro.Location = New System.Drawing.Point(12, 160)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(98, 22)
        Me.sLucro.TabIndex = 7
        '
        'sSemDesc
        '
        Appearance23.BackColor = System.Drawing.Color.AliceBlue
        Appearance23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance23
        Me.sSemDesc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sSemDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sSemDesc.Location = New System.Drawing.Point(12, 40)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(98, 22)
        Me.sSemDesc.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(12, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 16)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Desconto"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(12, 104)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 16)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Liq c/desc"
        '
        'sDesconto
        '
        Appearance24.BackColor = System.Drawing.Color.AliceBlue
        Appearance24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance24
        Me.sDesconto.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesconto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesconto.Location = New System.Drawing.Point(12, 80)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(98, 22)
        Me.sDesconto.TabIndex = 3
        '
        'sUnitCom
        '
        Me.sUnitCom.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sUnitCom.Location = New System.Drawing.Point(136, 233)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.OcxState = CType(resources.GetObject("sUnitCom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnitCom.Size = New System.Drawing.Size(80, 24)
        Me.sUnitCom.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 235)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(111, 21)
        Me.Label11.TabIndex = 269
        Me.Label11.Text = "Preço Liqº"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(450, 199)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 22)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "="
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sDesctGlob
        '
        Me.sDesctGlob.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sDesctGlob.BackColor = System.Drawing.Color.Transparent
        Me.sDesctGlob.ForeColor = System.Drawing.Color.Black
        Me.sDesctGlob.Location = New System.Drawing.Point(382, 198)
        Me.sDesctGlob.Name = "sDesctGlob"
        Me.sDesctGlob.Size = New System.Drawing.Size(68, 24)
        LabelStyle1.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle1.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle1.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.sDesctGlob.Style = LabelStyle1
        Me.sDesctGlob.TabIndex = 266
        Me.sDesctGlob.TabStop = False
        Me.sDesctGlob.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(699, 381)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 24)
        Me.Label29.TabIndex = 265
        Me.Label29.Text = "P6"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(589, 380)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 24)
        Me.Label28.TabIndex = 264
        Me.Label28.Text = "P5"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(478, 380)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 24)
        Me.Label27.TabIndex = 263
        Me.Label27.Text = "P4"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(368, 380)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 24)
        Me.Label26.TabIndex = 262
        Me.Label26.Text = "P3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(260, 380)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 24)
        Me.Label25.TabIndex = 261
        Me.Label25.Text = "P2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(152, 380)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 24)
        Me.Label24.TabIndex = 260
        Me.Label24.Text = "P1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1
        '
        Me.P1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.ForeColor = System.Drawing.Color.Black
        Me.P1.Location = New System.Drawing.Point(184, 380)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(73, 24)
        LabelStyle2.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle2.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle2.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.P1.Style = LabelStyle2
        Me.P1.TabIndex = 254
        Me.P1.TabStop = False
        Me.P1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2
        '
        Me.P2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P2.BackColor = System.Drawing.Color.Transparent
        Me.P2.ForeColor = System.Drawing.Color.Black
        Me.P2.Location = New System.Drawing.Point(288, 380)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(73, 24)
        LabelStyle3.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelStyle3.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle3.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.P2.Style = LabelStyle3
        Me.P2.TabIndex = 255
        Me.P2.TabStop = False
        Me.P2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P3
        '
        Me.P3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P3.BackColor = System.Drawing.Color.Transparent
        Me.P3.ForeColor = System.Drawing.Color.Black
        Me.P3.Location = New System.Drawing.Point(396, 380)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(73, 24)
        LabelStyle4.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle4.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle4.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.P3.Style = LabelStyle4
        Me.P3.TabIndex = 256
        Me.P3.TabStop = False
        Me.P3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P6
        '
        Me.P6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P6.BackColor = System.Drawing.Color.Transparent
        Me.P6.ForeColor = System.Drawing.Color.Black
        Me.P6.Location = New System.Drawing.Point(727, 381)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(73, 24)
        LabelStyle5.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle5.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle5.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.P6.Style = LabelStyle5
        Me.P6.TabIndex = 257
        Me.P6.TabStop = False
        Me.P6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P5
        '
        Me.P5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P5.BackColor = System.Drawing.Color.Transparent
        Me.P5.ForeColor = System.Drawing.Color.Black
        Me.P5.Location = New System.Drawing.Point(616, 380)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(73, 24)
        LabelStyle6.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle6.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle6.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.P5.Style = LabelStyle6
        Me.P5.TabIndex = 258
        Me.P5.TabStop = False
        Me.P5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P4
        '
        Me.P4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P4.BackColor = System.Drawing.Color.Transparent
        Me.P4.ForeColor = System.Drawing.Color.Black
        Me.P4.Location = New System.Drawing.Point(506, 380)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(73, 24)
        LabelStyle7.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle7.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle7.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.P4.Style = LabelStyle7
        Me.P4.TabIndex = 259
        Me.P4.TabStop = False
        Me.P4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnClearItem
        '
        Me.btnClearItem.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance25.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Me.btnClearItem.Appearance = Appearance25
        Me.btnClearItem.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnClearItem.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnClearItem.Location = New System.Drawing.Point(693, 84)
        Me.btnClearItem.Name = "btnClearItem"
        Me.btnClearItem.Size = New System.Drawing.Size(38, 40)
        Me.btnClearItem.TabIndex = 18
        Me.btnClearItem.TabStop = False
        Me.C1SuperTooltip1.SetToolTip(Me.btnClearItem, resources.GetString("btnClearItem.ToolTip"))
        Me.btnClearItem.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSaveItem
        '
        Me.btnSaveItem.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance26.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        Me.btnSaveItem.Appearance = Appearance26
        Me.btnSaveItem.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnSaveItem.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSaveItem.Location = New System.Drawing.Point(649, 84)
        Me.btnSaveItem.Name = "btnSaveItem"
        Me.btnSaveItem.Size = New System.Drawing.Size(38, 40)
        Me.btnSaveItem.TabIndex = 17
        Me.btnSaveItem.TabStop = False
        Me.C1SuperTooltip1.SetToolTip(Me.btnSaveItem, resources.GetString("btnSaveItem.ToolTip"))
        Me.btnSaveItem.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sCusto
        '
        Me.sCusto.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sCusto.Location = New System.Drawing.Point(415, 233)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(92, 24)
        Me.sCusto.TabIndex = 11
        '
        'sDesct4
        '
        Me.sDesct4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sDesct4.Location = New System.Drawing.Point(299, 198)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(50, 24)
        Me.sDesct4.TabIndex = 8
        '
        'sDesc1
        '
        Me.sDesc1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sDesc1.Location = New System.Drawing.Point(137, 111)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(366, 24)
        Me.sDesc1.TabIndex = 1
        '
        'sProduct
        '
        Me.sProduct.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sProduct.Location = New System.Drawing.Point(136, 81)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(160, 24)
        Me.sProduct.TabIndex = 0
        '
        'sDesct3
        '
        Me.sDesct3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sDesct3.Location = New System.Drawing.Point(244, 198)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(48, 24)
        Me.sDesct3.TabIndex = 7
        '
        'sKm
        '
        Me.sKm.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance59.FontData.BoldAsString = "False"
        Me.sKm.Appearance = Appearance59
        Me.sKm.Location = New System.Drawing.Point(374, 153)
        Me.sKm.Name = "sKm"
        Me.sKm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sKm.Size = New System.Drawing.Size(120, 24)
        Me.sKm.TabIndex = 3
        Me.sKm.Text = "Faturação ao Km"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(398, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 21)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Custo Unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 297)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(111, 21)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Obs (Internas)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 199)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 22)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Descontos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesct2
        '
        Me.sDesct2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sDesct2.Location = New System.Drawing.Point(189, 198)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(48, 24)
        Me.sDesct2.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 21)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Preço Unit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 21)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Quantidade"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 21)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Descrição"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliNm
        '
        Me.lblCliNm.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(13, 82)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(111, 21)
        Me.lblCliNm.TabIndex = 7
        Me.lblCliNm.Text = "Produto"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPrazoEntDt
        '
        Me.sPrazoEntDt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sPrazoEntDt.Location = New System.Drawing.Point(228, 263)
        Me.sPrazoEntDt.Name = "sPrazoEntDt"
        Me.sPrazoEntDt.OcxState = CType(resources.GetObject("sPrazoEntDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEntDt.Size = New System.Drawing.Size(92, 24)
        Me.sPrazoEntDt.TabIndex = 13
        Me.sPrazoEntDt.TabStop = False
        '
        'sPrazoEnt
        '
        Me.sPrazoEnt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sPrazoEnt.Location = New System.Drawing.Point(136, 263)
        Me.sPrazoEnt.Name = "sPrazoEnt"
        Me.sPrazoEnt.OcxState = CType(resources.GetObject("sPrazoEnt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEnt.Size = New System.Drawing.Size(64, 24)
        Me.sPrazoEnt.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 263)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 22)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "Prazo Entrega"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsExt
        '
        Me.sObsExt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sObsExt.Location = New System.Drawing.Point(136, 321)
        Me.sObsExt.Name = "sObsExt"
        Me.sObsExt.OcxState = CType(resources.GetObject("sObsExt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsExt.Size = New System.Drawing.Size(365, 24)
        Me.sObsExt.TabIndex = 15
        '
        'sDesct1
        '
        Me.sDesct1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sDesct1.Location = New System.Drawing.Point(136, 198)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(48, 24)
        Me.sDesct1.TabIndex = 5
        '
        'sUnit
        '
        Me.sUnit.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sUnit.Location = New System.Drawing.Point(136, 168)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(88, 24)
        Me.sUnit.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 323)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 21)
        Me.Label13.TabIndex = 119
        Me.Label13.Text = "Obs (Cliente)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsInt
        '
        Me.sObsInt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sObsInt.Location = New System.Drawing.Point(136, 295)
        Me.sObsInt.Name = "sObsInt"
        Me.sObsInt.OcxState = CType(resources.GetObject("sObsInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsInt.Size = New System.Drawing.Size(365, 24)
        Me.sObsInt.TabIndex = 14
        '
        'sQuant
        '
        Me.sQuant.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sQuant.Location = New System.Drawing.Point(136, 139)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 24)
        Me.sQuant.TabIndex = 2
        '
        'Grid5
        '
        Me.Grid5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid5.BackColor = System.Drawing.Color.White
        Me.Grid5.ColumnInfo = resources.GetString("Grid5.ColumnInfo")
        Me.Grid5.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid5.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Manual
        Me.Grid5.ExtendLastCol = True
        Me.Grid5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Grid5.Location = New System.Drawing.Point(4, 45)
        Me.Grid5.Name = "Grid5"
        Me.Grid5.Rows.Count = 200
        Me.Grid5.Rows.DefaultSize = 21
        Me.Grid5.Rows.MaxSize = 20
        Me.Grid5.Rows.MinSize = 20
        Me.Grid5.Size = New System.Drawing.Size(1151, 265)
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
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(310, 314)
        '
        'miSave
        '
        Me.miSave.Image = CType(resources.GetObject("miSave.Image"), System.Drawing.Image)
        Me.miSave.Name = "miSave"
        Me.miSave.Size = New System.Drawing.Size(309, 38)
        Me.miSave.Text = "Salva o Orçamento"
        '
        'miCalc
        '
        Me.miCalc.Image = CType(resources.GetObject("miCalc.Image"), System.Drawing.Image)
        Me.miCalc.Name = "miCalc"
        Me.miCalc.Size = New System.Drawing.Size(309, 38)
        Me.miCalc.Text = "Totais"
        '
        'miPrint
        '
        Me.miPrint.Image = CType(resources.GetObject("miPrint.Image"), System.Drawing.Image)
        Me.miPrint.Name = "miPrint"
        Me.miPrint.Size = New System.Drawing.Size(309, 38)
        Me.miPrint.Text = "Imprime"
        '
        'miDel
        '
        Me.miDel.Image = CType(resources.GetObject("miDel.Image"), System.Drawing.Image)
        Me.miDel.Name = "miDel"
        Me.miDel.Size = New System.Drawing.Size(309, 38)
        Me.miDel.Text = "Elimina uma Linha"
        '
        'miZap
        '
        Me.miZap.Image = CType(resources.GetObject("miZap.Image"), System.Drawing.Image)
        Me.miZap.Name = "miZap"
        Me.miZap.Size = New System.Drawing.Size(309, 38)
        Me.miZap.Text = "Limpa o Orçamento"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(306, 6)
        '
        'miSaveTemp
        '
        Me.miSaveTemp.Image = CType(resources.GetObject("miSaveTemp.Image"), System.Drawing.Image)
        Me.miSaveTemp.Name = "miSaveTemp"
        Me.miSaveTemp.Size = New System.Drawing.Size(309, 38)
        Me.miSaveTemp.Text = "Guarda Orçamento Temporário"
        '
        'miLoadTemp
        '
        Me.miLoadTemp.Image = CType(resources.GetObject("miLoadTemp.Image"), System.Drawing.Image)
        Me.miLoadTemp.Name = "miLoadTemp"
        Me.miLoadTemp.Size = New System.Drawing.Size(309, 38)
        Me.miLoadTemp.Text = "Carrega Orçamento Temporário"
        '
        'miDeleteTemps
        '
        Me.miDeleteTemps.Image = CType(resources.GetObject("miDeleteTemps.Image"), System.Drawing.Image)
        Me.miDeleteTemps.Name = "miDeleteTemps"
        Me.miDeleteTemps.Size = New System.Drawing.Size(309, 38)
        Me.miDeleteTemps.Text = "Apaga todos os Orçamentos Temporários"
        '
        'sTotal
        '
        Me.sTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sTotal.Location = New System.Drawing.Point(68, 370)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.OcxState = CType(resources.GetObject("sTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotal.Size = New System.Drawing.Size(90, 30)
        Me.sTotal.TabIndex = 248
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 373)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 24)
        Me.Label5.TabIndex = 249
        Me.Label5.Text = "Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage6.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage6
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.btnExcel)
        Me.NicePanel5.Controls.Add(Me.btnPrtUltimos)
        Me.NicePanel5.Controls.Add(Me.sEnc)
        Me.NicePanel5.Controls.Add(Me.sOrc)
        Me.NicePanel5.Controls.Add(Me.btnLeon)
        Me.NicePanel5.Controls.Add(Me.sGr)
        Me.NicePanel5.Controls.Add(Me.Label17)
        Me.NicePanel5.Controls.Add(Me.Label18)
        Me.NicePanel5.Controls.Add(Me.Label19)
        Me.NicePanel5.Controls.Add(Me.Label20)
        Me.NicePanel5.Controls.Add(Me.Label21)
        Me.NicePanel5.Controls.Add(Me.Label23)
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
        HeaderImage11.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage11.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage11
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage13.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage13.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage13
        Me.NicePanel5.HeaderText = "Últimos Preços"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(1174, 692)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(736, 356)
        ContainerStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle6.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle6.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle6.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle6.ContainerStyle = ContainerStyle6
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle11.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle11.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle11.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle11.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle11.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle6.FooterStyle = PanelHeaderStyle11
        PanelHeaderStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle12.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle12.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.NicePanel5.Style = PanelStyle6
        Me.NicePanel5.TabIndex = 5
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        Me.btnExcel.Appearance = Appearance27
        Me.btnExcel.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnExcel.ImageSize = New System.Drawing.Size(42, 42)
        Me.btnExcel.Location = New System.Drawing.Point(525, 0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(44, 40)
        Me.btnExcel.TabIndex = 282
        Me.btnExcel.TabStop = False
        Me.C1SuperTooltip1.SetToolTip(Me.btnExcel, resources.GetString("btnExcel.ToolTip"))
        Me.btnExcel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrtUltimos
        '
        Me.btnPrtUltimos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        Me.btnPrtUltimos.Appearance = Appearance28
        Me.btnPrtUltimos.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnPrtUltimos.ImageSize = New System.Drawing.Size(42, 42)
        Me.btnPrtUltimos.Location = New System.Drawing.Point(441, 1)
        Me.btnPrtUltimos.Name = "btnPrtUltimos"
        Me.btnPrtUltimos.Size = New System.Drawing.Size(51, 40)
        Me.btnPrtUltimos.TabIndex = 281
        Me.btnPrtUltimos.TabStop = False
        Me.C1SuperTooltip1.SetToolTip(Me.btnPrtUltimos, resources.GetString("btnPrtUltimos.ToolTip"))
        Me.btnPrtUltimos.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sEnc
        '
        Me.sEnc.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance29.FontData.BoldAsString = "False"
        Me.sEnc.Appearance = Appearance29
        Me.sEnc.Checked = True
        Me.sEnc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sEnc.Location = New System.Drawing.Point(516, 263)
        Me.sEnc.Name = "sEnc"
        Me.sEnc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sEnc.Size = New System.Drawing.Size(46, 16)
        Me.sEnc.TabIndex = 4
        Me.sEnc.Text = "Enc"
        '
        'sOrc
        '
        Me.sOrc.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance30.FontData.BoldAsString = "False"
        Me.sOrc.Appearance = Appearance30
        Me.sOrc.Checked = True
        Me.sOrc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sOrc.Location = New System.Drawing.Point(464, 263)
        Me.sOrc.Name = "sOrc"
        Me.sOrc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sOrc.Size = New System.Drawing.Size(46, 16)
        Me.sOrc.TabIndex = 3
        Me.sOrc.Text = "Orc"
        '
        'btnLeon
        '
        Me.btnLeon.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Me.btnLeon.Appearance = Appearance31
        Me.btnLeon.AutoSize = True
        Me.btnLeon.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Me.btnLeon.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnLeon.Location = New System.Drawing.Point(590, 242)
        Me.btnLeon.Name = "btnLeon"
        Me.btnLeon.Size = New System.Drawing.Size(56, 56)
        Me.btnLeon.TabIndex = 280
        Me.btnLeon.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sGr
        '
        Me.sGr.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance32.FontData.BoldAsString = "False"
        Me.sGr.Appearance = Appearance32
        Me.sGr.Checked = True
        Me.sGr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sGr.Location = New System.Drawing.Point(416, 263)
        Me.sGr.Name = "sGr"
        Me.sGr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sGr.Size = New System.Drawing.Size(46, 16)
        Me.sGr.TabIndex = 2
        Me.sGr.Text = "GR"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.Location = New System.Drawing.Point(562, 310)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 24)
        Me.Label17.TabIndex = 277
        Me.Label17.Text = "P6"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.Location = New System.Drawing.Point(470, 310)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 24)
        Me.Label18.TabIndex = 276
        Me.Label18.Text = "P5"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.Location = New System.Drawing.Point(370, 310)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 24)
        Me.Label19.TabIndex = 275
        Me.Label19.Text = "P4"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.Location = New System.Drawing.Point(263, 310)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 24)
        Me.Label20.TabIndex = 274
        Me.Label20.Text = "P3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.Location = New System.Drawing.Point(166, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 24)
        Me.Label21.TabIndex = 273
        Me.Label21.Text = "P2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.Location = New System.Drawing.Point(65, 309)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 24)
        Me.Label23.TabIndex = 272
        Me.Label23.Text = "P1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'U1
        '
        Me.U1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U1.BackColor = System.Drawing.Color.Transparent
        Me.U1.ForeColor = System.Drawing.Color.Black
        Me.U1.Location = New System.Drawing.Point(91, 310)
        Me.U1.Name = "U1"
        Me.U1.Size = New System.Drawing.Size(71, 24)
        LabelStyle8.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle8.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle8.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.U1.Style = LabelStyle8
        Me.U1.TabIndex = 266
        Me.U1.TabStop = False
        Me.U1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U2
        '
        Me.U2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U2.BackColor = System.Drawing.Color.Transparent
        Me.U2.ForeColor = System.Drawing.Color.Black
        Me.U2.Location = New System.Drawing.Point(191, 310)
        Me.U2.Name = "U2"
        Me.U2.Size = New System.Drawing.Size(71, 24)
        LabelStyle9.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelStyle9.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle9.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.U2.Style = LabelStyle9
        Me.U2.TabIndex = 267
        Me.U2.TabStop = False
        Me.U2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U3
        '
        Me.U3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U3.BackColor = System.Drawing.Color.Transparent
        Me.U3.ForeColor = System.Drawing.Color.Black
        Me.U3.Location = New System.Drawing.Point(291, 310)
        Me.U3.Name = "U3"
        Me.U3.Size = New System.Drawing.Size(71, 24)
        LabelStyle10.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle10.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle10.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.U3.Style = LabelStyle10
        Me.U3.TabIndex = 268
        Me.U3.TabStop = False
        Me.U3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U6
        '
        Me.U6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U6.BackColor = System.Drawing.Color.Transparent
        Me.U6.ForeColor = System.Drawing.Color.Black
        Me.U6.Location = New System.Drawing.Point(583, 310)
        Me.U6.Name = "U6"
        Me.U6.Size = New System.Drawing.Size(71, 24)
        LabelStyle11.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle11.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle11.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.U6.Style = LabelStyle11
        Me.U6.TabIndex = 269
        Me.U6.TabStop = False
        Me.U6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U5
        '
        Me.U5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U5.BackColor = System.Drawing.Color.Transparent
        Me.U5.ForeColor = System.Drawing.Color.Black
        Me.U5.Location = New System.Drawing.Point(491, 310)
        Me.U5.Name = "U5"
        Me.U5.Size = New System.Drawing.Size(71, 24)
        LabelStyle12.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle12.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle12.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.U5.Style = LabelStyle12
        Me.U5.TabIndex = 270
        Me.U5.TabStop = False
        Me.U5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U4
        '
        Me.U4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U4.BackColor = System.Drawing.Color.Transparent
        Me.U4.ForeColor = System.Drawing.Color.Black
        Me.U4.Location = New System.Drawing.Point(395, 310)
        Me.U4.Name = "U4"
        Me.U4.Size = New System.Drawing.Size(71, 24)
        LabelStyle13.BorderStyle = CType(1, PureComponents.EntrySet.BorderStyle)
        LabelStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle13.FillStyle = CType(4, PureComponents.EntrySet.FillStyle)
        LabelStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelStyle13.Shape = CType(1, PureComponents.EntrySet.Shape)
        Me.U4.Style = LabelStyle13
        Me.U4.TabIndex = 271
        Me.U4.TabStop = False
        Me.U4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnUltPreços
        '
        Me.btnUltPreços.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        Me.btnUltPreços.Appearance = Appearance33
        Me.btnUltPreços.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnUltPreços.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnUltPreços.Location = New System.Drawing.Point(363, -1)
        Me.btnUltPreços.Name = "btnUltPreços"
        Me.btnUltPreços.Size = New System.Drawing.Size(44, 40)
        Me.btnUltPreços.TabIndex = 5
        Me.btnUltPreços.TabStop = False
        Me.C1SuperTooltip1.SetToolTip(Me.btnUltPreços, resources.GetString("btnUltPreços.ToolTip"))
        Me.btnUltPreços.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sCli2
        '
        Me.sCli2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sCli2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCli2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCli2.Location = New System.Drawing.Point(131, 257)
        Me.sCli2.Name = "sCli2"
        Me.sCli2.Size = New System.Drawing.Size(138, 26)
        Me.sCli2.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(71, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 237
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTodos
        '
        Me.sTodos.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance34.FontData.BoldAsString = "False"
        Me.sTodos.Appearance = Appearance34
        Me.sTodos.Location = New System.Drawing.Point(287, 265)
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
        Appearance39.BackColor = System.Drawing.Color.White
        Me.Grid4.DisplayLayout.Appearance = Appearance39
        Me.Grid4.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance35.TextHAlignAsString = "Left"
        UltraGridColumn6.CellAppearance = Appearance35
        UltraGridColumn6.Header.Editor = Nothing
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(291, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.Width = 123
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance36
        UltraGridColumn7.DataType = GetType(Date)
        UltraGridColumn7.Header.Editor = Nothing
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.InitialSortDirection = Infragistics.Win.UltraWinGrid.SortDirection.Descending
        UltraGridColumn7.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn7.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(74, 0)
        UltraGridColumn7.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn7.Width = 161
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance37.TextHAlignAsString = "Left"
        UltraGridColumn8.CellAppearance = Appearance37
        UltraGridColumn8.Header.Editor = Nothing
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn8.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn8.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(77, 0)
        UltraGridColumn8.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn8.Width = 105
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        Appearance38.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance38
        UltraGridColumn9.DataType = GetType(Double)
        UltraGridColumn9.Format = "###,##0.00"
        Appearance42.TextHAlignAsString = "Right"
        UltraGridColumn9.Header.Appearance = Appearance42
        UltraGridColumn9.Header.Editor = Nothing
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn9.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn9.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(91, 0)
        UltraGridColumn9.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn9.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn9.Width = 139
        UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance43.TextHAlignAsString = "Left"
        UltraGridColumn10.CellAppearance = Appearance43
        UltraGridColumn10.Header.Editor = Nothing
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn10.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(55, 0)
        UltraGridColumn10.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn10.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn10.Width = 81
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn11.Header.Editor = Nothing
        UltraGridColumn11.Header.VisiblePosition = 6
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance44.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance44
        UltraGridColumn12.DataType = GetType(Double)
        UltraGridColumn12.Format = "###,###,##0"
        UltraGridColumn12.Header.Editor = Nothing
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn12.Width = 95
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Appearance45.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand3.Override.ActiveRowAppearance = Appearance45
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.RowLayoutLabelPosition = CType(4, Infragistics.Win.UltraWinGrid.LabelPosition)
        Me.Grid4.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid4.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Me.Grid4.DisplayLayout.Override.CardAreaAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance47.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 10.0!
        Appearance47.ForeColor = System.Drawing.Color.White
        Appearance47.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid4.DisplayLayout.Override.HeaderAppearance = Appearance47
        Me.Grid4.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid4.DisplayLayout.Override.NullText = ""
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance48.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid4.DisplayLayout.Override.RowSelectorAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance49.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid4.DisplayLayout.Override.SelectedRowAppearance = Appearance49
        Me.Grid4.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid4.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid4.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid4.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid4.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid4.Location = New System.Drawing.Point(5, 46)
        Me.Grid4.Name = "Grid4"
        Me.Grid4.Size = New System.Drawing.Size(725, 180)
        Me.Grid4.TabIndex = 229
        Me.Grid4.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage7.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage7
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.sFile)
        Me.NicePanel6.Controls.Add(Me.btnLoadTemp)
        Me.NicePanel6.Controls.Add(Me.NicePanel7)
        Me.NicePanel6.Controls.Add(Me.btnPrint)
        Me.NicePanel6.Controls.Add(Me.btnTotais)
        Me.NicePanel6.Controls.Add(Me.btnSave)
        Me.NicePanel6.Controls.Add(Me.btnReturn)
        Me.NicePanel6.Controls.Add(Me.Label5)
        Me.NicePanel6.Controls.Add(Me.sTotal)
        Me.NicePanel6.Controls.Add(Me.Grid5)
        HeaderImage14.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage14.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage14
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage15.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage15.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage15
        Me.NicePanel6.HeaderText = "Orçamento"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(4, 623)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(1166, 425)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle7.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle7.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle13.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle13.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel6.Style = PanelStyle7
        Me.NicePanel6.TabIndex = 4
        '
        'sFile
        '
        Me.sFile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.sFile.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sFile.DisplayStyle = CType(4, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFile.Location = New System.Drawing.Point(349, 10)
        Me.sFile.MaxMRUItems = 30
        Me.sFile.Name = "sFile"
        Me.sFile.Size = New System.Drawing.Size(290, 26)
        Me.sFile.TabIndex = 255
        '
        'btnLoadTemp
        '
        Me.btnLoadTemp.Anchor = System.Windows.Forms.AnchorStyles.Top
        Appearance50.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        Me.btnLoadTemp.Appearance = Appearance50
        Me.btnLoadTemp.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnLoadTemp.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnLoadTemp.Location = New System.Drawing.Point(660, 1)
        Me.btnLoadTemp.Name = "btnLoadTemp"
        Me.btnLoadTemp.Size = New System.Drawing.Size(40, 40)
        Me.btnLoadTemp.TabIndex = 254
        Me.C1SuperTooltip1.SetToolTip(Me.btnLoadTemp, "Carrega itens do Orçamento Temporário seleccionado na Grid")
        Me.btnLoadTemp.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NicePanel7
        '
        Me.NicePanel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage8.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage8
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.sExporta)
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
        HeaderImage16.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage16.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage16
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage17.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage17.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage17
        Me.NicePanel7.HeaderText = "Dados do Orçamento"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(208, 111)
        Me.NicePanel7.MouseMoveTarget = CType(1, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(433, 210)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle8.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle15.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle15.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle16.FillStyle = CType(0, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel7.Style = PanelStyle8
        Me.NicePanel7.TabIndex = 0
        '
        'sExporta
        '
        Me.sExporta.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance60.FontData.BoldAsString = "False"
        Me.sExporta.Appearance = Appearance60
        Me.sExporta.Location = New System.Drawing.Point(157, 176)
        Me.sExporta.Name = "sExporta"
        Me.sExporta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sExporta.Size = New System.Drawing.Size(120, 24)
        Me.sExporta.TabIndex = 300
        Me.sExporta.Text = "Exportação"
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
        Me.sObs1.Size = New System.Drawing.Size(262, 24)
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
        Appearance61.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        Me.btnConfirm.Appearance = Appearance61
        Me.btnConfirm.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnConfirm.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConfirm.Location = New System.Drawing.Point(325, -2)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(40, 40)
        Me.btnConfirm.TabIndex = 5
        Me.C1SuperTooltip1.SetToolTip(Me.btnConfirm, resources.GetString("btnConfirm.ToolTip"))
        Me.btnConfirm.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnDesiste
        '
        Appearance62.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        Me.btnDesiste.Appearance = Appearance62
        Me.btnDesiste.ButtonStyle = CType(9, Infragistics.Win.UIElementButtonStyle)
        Me.btnDesiste.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDesiste.Location = New System.Drawing.Point(377, -2)
        Me.btnDesiste.Name = "btnDesiste"
        Me.btnDesiste.Size = New System.Drawing.Size(40, 40)
        Me.btnDesiste.TabIndex = 6
        Me.C1SuperTooltip1.SetToolTip(Me.btnDesiste, resources.GetString("btnDesiste.ToolTip"))
        Me.btnDesiste.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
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
        Me.sRef.Size = New System.Drawing.Size(262, 24)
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
        Me.sContact.Size = New System.Drawing.Size(262, 24)
        Me.sContact.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance63.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        Me.btnPrint.Appearance = Appearance63
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(736, 360)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 46)
        Me.btnPrint.TabIndex = 252
        Me.btnPrint.Text = "Imprime"
        '
        'btnTotais
        '
        Me.btnTotais.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance64.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        Me.btnTotais.Appearance = Appearance64
        Me.btnTotais.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTotais.Location = New System.Drawing.Point(841, 360)
        Me.btnTotais.Name = "btnTotais"
        Me.btnTotais.Size = New System.Drawing.Size(96, 46)
        Me.btnTotais.TabIndex = 251
        Me.btnTotais.Text = "Totais"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance65.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        Me.btnSave.Appearance = Appearance65
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(944, 360)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 46)
        Me.btnSave.TabIndex = 250
        Me.btnSave.Text = "Salva"
        Me.C1SuperTooltip1.SetToolTip(Me.btnSave, resources.GetString("btnSave.ToolTip"))
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance66.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        Me.btnReturn.Appearance = Appearance66
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(1047, 360)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 46)
        Me.btnReturn.TabIndex = 0
        Me.btnReturn.Text = "Retorna"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel0)
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.C1Sizer1.Controls.Add(Me.NicePanel2)
        Me.C1Sizer1.Controls.Add(Me.NicePanel5)
        Me.C1Sizer1.Controls.Add(Me.NicePanel6)
        Me.C1Sizer1.Controls.Add(Me.NicePanel3)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = resources.GetString("C1Sizer1.GridDefinition")
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1914, 1052)
        Me.C1Sizer1.TabIndex = 283
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'PCFPRO_SpeedQuote_Mig
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1914, 1052)
        Me.Controls.Add(Me.C1Sizer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFPRO_SpeedQuote_Mig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orçamento Rápido"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel3.PerformLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel0.ResumeLayout(False)
        Me.NicePanel0.PerformLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel4.PerformLayout()
        CType(Me.sBobine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQtyBobs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAdjust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbSelPrice, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.NicePanel6.ResumeLayout(False)
        Me.NicePanel6.PerformLayout()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sExporta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
