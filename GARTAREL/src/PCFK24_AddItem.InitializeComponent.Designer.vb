Partial Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK24_AddItem))
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Produto", 0)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço1", 3)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço2", 4)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço3", 5)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço4", 6)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço5", 7)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço6", 8)
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Matricula", 0)
        Dim Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 1)
        Dim Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local", 2)
        Dim Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forn", 3)
        Dim Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tip", 4)
        Dim Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pas", 5)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicial", 6)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Actual", 7)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 8)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Res", 9)
        Dim Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cortes", 10)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NicePanel1_ContainerImage As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NicePanel1_FooterImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel1_HeaderImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel1_Style As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim NicePanel1_Style_ContainerStyle As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim NicePanel1_Style_FooterStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel1_Style_HeaderStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim NicePanel2_ContainerImage As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NicePanel2_FooterImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel2_HeaderImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel2_Style As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim NicePanel2_Style_ContainerStyle As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim NicePanel2_Style_FooterStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel2_Style_HeaderStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel3_ContainerImage As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NicePanel3_FooterImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel3_HeaderImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel3_Style As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim NicePanel3_Style_ContainerStyle As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim NicePanel3_Style_FooterStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel3_Style_HeaderStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel5_ContainerImage As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NicePanel5_FooterImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel5_HeaderImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel5_Style As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim NicePanel5_Style_ContainerStyle As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim NicePanel5_Style_FooterStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel5_Style_HeaderStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim NicePanel4_ContainerImage As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NicePanel4_FooterImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel4_HeaderImage As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanel4_Style As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim NicePanel4_Style_ContainerStyle As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim NicePanel4_Style_FooterStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanel4_Style_HeaderStyle As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label12 = New System.Windows.Forms.Label
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sPrazoEntDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrazoEnt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.sAlter = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.sObsExt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.sObsInt = New AxPOWEREDITLib.AxPowerEdit
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblEmbala = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCliNm = New System.Windows.Forms.Label
        Me.btnNom = New Infragistics.Win.Misc.UltraButton
        Me.btnGen = New Infragistics.Win.Misc.UltraButton
        Me.btnFam = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sEmbala = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnCustoBobs = New System.Windows.Forms.Button
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.sBobine = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sQtyBobs = New AxPOWEREDITLib.AxPowerEdit
        Me.btnNo = New Infragistics.Win.Misc.UltraButton
        Me.btnYes = New Infragistics.Win.Misc.UltraButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.btnNewProd = New Infragistics.Win.Misc.UltraButton
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazoEntDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazoEnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAlter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObsExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObsInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sBobine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQtyBobs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(24, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 16)
        Me.Label12.TabIndex = 142
        Me.Label12.Text = "Preço Unit c/desconto"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnitCom
        '
        Appearance1.BackColor = System.Drawing.Color.AliceBlue
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance1
        Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom.Location = New System.Drawing.Point(32, 64)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(88, 22)
        Me.sUnitCom.TabIndex = 141
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(216, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 140
        Me.Label11.Text = "Lucro"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLucro
        '
        Appearance11.BackColor = System.Drawing.Color.AliceBlue
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance11
        Me.sLucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLucro.Location = New System.Drawing.Point(304, 104)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(88, 22)
        Me.sLucro.TabIndex = 139
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(216, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "Desconto"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesconto
        '
        Appearance9.BackColor = System.Drawing.Color.AliceBlue
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance9
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto.Location = New System.Drawing.Point(304, 56)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sDesconto.TabIndex = 137
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(216, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Liq c/desc"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(216, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Liq s/desc"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSemDesc
        '
        Appearance3.BackColor = System.Drawing.Color.AliceBlue
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance3
        Me.sSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sSemDesc.Location = New System.Drawing.Point(304, 32)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(88, 22)
        Me.sSemDesc.TabIndex = 134
        '
        'sComDesc
        '
        Appearance5.BackColor = System.Drawing.Color.AliceBlue
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance5
        Me.sComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sComDesc.Location = New System.Drawing.Point(304, 80)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(88, 22)
        Me.sComDesc.TabIndex = 133
        '
        'btnCalc
        '
        Appearance10.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        Me.btnCalc.Appearance = Appearance10
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(122, 629)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 6
        Me.btnCalc.Text = "Calcula"
        '
        'Grid1
        '
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance26.BackColor = System.Drawing.Color.AliceBlue
        Appearance26.BorderColor = System.Drawing.Color.MidnightBlue
        Me.Grid1.DisplayLayout.Appearance = Appearance26
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn14.Width = 74
        UltraGridColumn15.Header.VisiblePosition = 1
        UltraGridColumn15.Width = 236
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn16.CellAppearance = Appearance15
        UltraGridColumn16.DataType = GetType(Decimal)
        UltraGridColumn16.Format = "###,##0"
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn16.Width = 64
        Appearance16.TextHAlignAsString = "Right"
        UltraGridColumn17.CellAppearance = Appearance16
        UltraGridColumn17.DataType = GetType(Double)
        UltraGridColumn17.Format = "###,##0.00000"
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn17.Width = 70
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn18.CellAppearance = Appearance17
        UltraGridColumn18.Format = "###,###.00000"
        UltraGridColumn18.Header.VisiblePosition = 4
        UltraGridColumn18.Width = 70
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn19.CellAppearance = Appearance18
        UltraGridColumn19.DataType = GetType(Double)
        UltraGridColumn19.Format = "###,##0.00000"
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn19.Width = 70
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn20.CellAppearance = Appearance19
        UltraGridColumn20.DataType = GetType(Double)
        UltraGridColumn20.Format = "###,##0.00000"
        UltraGridColumn20.Header.VisiblePosition = 6
        UltraGridColumn20.Width = 70
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn21.CellAppearance = Appearance20
        UltraGridColumn21.DataType = GetType(Double)
        UltraGridColumn21.Format = "###,##0.00000"
        UltraGridColumn21.Header.VisiblePosition = 7
        UltraGridColumn21.Width = 70
        Appearance28.TextHAlignAsString = "Right"
        UltraGridColumn22.CellAppearance = Appearance28
        UltraGridColumn22.DataType = GetType(Double)
        UltraGridColumn22.Format = "###,##0.00000"
        UltraGridColumn22.Header.VisiblePosition = 8
        UltraGridColumn22.Width = 70
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid1.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.Color.AliceBlue
        Me.Grid1.DisplayLayout.Override.CellAppearance = Appearance29
        Appearance30.AlphaLevel = CType(255, Short)
        Appearance30.BackColor = System.Drawing.Color.PaleTurquoise
        Appearance30.BackColor2 = System.Drawing.Color.White
        Appearance30.BackColorDisabled = System.Drawing.Color.White
        Appearance30.BackColorDisabled2 = System.Drawing.Color.White
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance30
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid1.DisplayLayout.RowConnectorColor = System.Drawing.SystemColors.Highlight
        Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(8, 48)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(544, 312)
        Me.Grid1.TabIndex = 1
        Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        Me.Grid1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCancel
        '
        Appearance27.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.btnCancel.Appearance = Appearance27
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(234, 629)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Desiste"
        '
        'Grid2
        '
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance13.BackColor = System.Drawing.Color.LightYellow
        Me.Grid2.DisplayLayout.Appearance = Appearance13
        Column0.Header.VisiblePosition = 1
        Column0.Width = 100
        Column1.Header.VisiblePosition = 2
        Column1.Width = 80
        Column2.Header.VisiblePosition = 3
        Column2.Width = 80
        Column3.Header.VisiblePosition = 4
        Column3.Width = 80
        Column4.Header.VisiblePosition = 0
        Column4.Width = 30
        Appearance7.TextHAlignAsString = "Center"
        Column5.CellAppearance = Appearance7
        Column5.Header.VisiblePosition = 5
        Column5.Width = 30
        Appearance6.TextHAlignAsString = "Right"
        Column6.CellAppearance = Appearance6
        Column6.Header.VisiblePosition = 7
        Column6.Width = 80
        Appearance4.TextHAlignAsString = "Right"
        Column7.CellAppearance = Appearance4
        Column7.Header.VisiblePosition = 9
        Column7.Width = 80
        Appearance2.TextHAlignAsString = "Right"
        Column8.CellAppearance = Appearance2
        Column8.Header.VisiblePosition = 10
        Column8.Width = 60
        Column9.Header.VisiblePosition = 6
        Column9.Width = 30
        Appearance8.TextHAlignAsString = "Right"
        Column10.CellAppearance = Appearance8
        Column10.Header.VisiblePosition = 8
        Column10.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {Column0, Column1, Column2, Column3, Column4, Column5, Column6, Column7, Column8, Column9, Column10})
        Appearance12.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand1.Override.ActiveRowAppearance = Appearance12
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance22.BackColor = System.Drawing.Color.DarkGoldenrod
        Appearance22.BackColor2 = System.Drawing.Color.White
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.FontData.BoldAsString = "True"
        Me.Grid2.DisplayLayout.CaptionAppearance = Appearance22
        Me.Grid2.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance32.BackColor = System.Drawing.Color.LightYellow
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance32
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid2.Location = New System.Drawing.Point(8, 32)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(544, 248)
        Me.Grid2.TabIndex = 239
        Me.Grid2.Text = "Bobines"
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        Me.Grid2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'sPrazoEntDt
        '
        Me.sPrazoEntDt.Location = New System.Drawing.Point(240, 376)
        Me.sPrazoEntDt.Name = "sPrazoEntDt"
        Me.sPrazoEntDt.OcxState = CType(resources.GetObject("sPrazoEntDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEntDt.Size = New System.Drawing.Size(88, 22)
        Me.sPrazoEntDt.TabIndex = 215
        Me.sPrazoEntDt.TabStop = False
        '
        'sPrazoEnt
        '
        Me.sPrazoEnt.Location = New System.Drawing.Point(120, 376)
        Me.sPrazoEnt.Name = "sPrazoEnt"
        Me.sPrazoEnt.OcxState = CType(resources.GetObject("sPrazoEnt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEnt.Size = New System.Drawing.Size(64, 22)
        Me.sPrazoEnt.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(192, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 22)
        Me.Label15.TabIndex = 211
        Me.Label15.Text = "dias -->"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(24, 376)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 22)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "Prazo Entrega"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAlter
        '
        Appearance33.FontData.BoldAsString = "False"
        Appearance33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sAlter.Appearance = Appearance33
        Me.sAlter.Location = New System.Drawing.Point(280, 8)
        Me.sAlter.Name = "sAlter"
        Me.sAlter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sAlter.Size = New System.Drawing.Size(120, 24)
        Me.sAlter.TabIndex = 10
        Me.sAlter.Text = "Produto Alternativo"
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(120, 184)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(48, 22)
        Me.sLinha.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 183)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 24)
        Me.Label14.TabIndex = 122
        Me.Label14.Text = "Linha"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsExt
        '
        Me.sObsExt.Location = New System.Drawing.Point(120, 432)
        Me.sObsExt.Name = "sObsExt"
        Me.sObsExt.OcxState = CType(resources.GetObject("sObsExt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsExt.Size = New System.Drawing.Size(288, 22)
        Me.sObsExt.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(24, 431)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 119
        Me.Label13.Text = "Obs (Cliente)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsInt
        '
        Me.sObsInt.Location = New System.Drawing.Point(120, 408)
        Me.sObsInt.Name = "sObsInt"
        Me.sObsInt.OcxState = CType(resources.GetObject("sObsInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsInt.Size = New System.Drawing.Size(288, 22)
        Me.sObsInt.TabIndex = 23
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(120, 304)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 18
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(120, 328)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 20
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(288, 280)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(48, 22)
        Me.sDesct4.TabIndex = 17
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(232, 280)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(48, 22)
        Me.sDesct3.TabIndex = 16
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(176, 280)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(48, 22)
        Me.sDesct2.TabIndex = 15
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(120, 280)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(48, 22)
        Me.sDesct1.TabIndex = 14
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(120, 256)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(88, 22)
        Me.sUnit.TabIndex = 13
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(120, 208)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 11
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(120, 352)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 21
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(120, 160)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(288, 22)
        Me.sDesc4.TabIndex = 8
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(120, 136)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(288, 22)
        Me.sDesc3.TabIndex = 7
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(120, 112)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(288, 22)
        Me.sDesc2.TabIndex = 6
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(120, 88)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(288, 22)
        Me.sDesc1.TabIndex = 5
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(120, 56)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(160, 24)
        Me.sProduct.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 328)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 21)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "Unidades"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sKm
        '
        Appearance35.FontData.BoldAsString = "False"
        Me.sKm.Appearance = Appearance35
        Me.sKm.Location = New System.Drawing.Point(272, 208)
        Me.sKm.Name = "sKm"
        Me.sKm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sKm.Size = New System.Drawing.Size(120, 24)
        Me.sKm.TabIndex = 21
        Me.sKm.Text = "Faturação ao Km"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Custo Unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEmbala
        '
        Me.lblEmbala.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmbala.Location = New System.Drawing.Point(24, 230)
        Me.lblEmbala.Name = "lblEmbala"
        Me.lblEmbala.Size = New System.Drawing.Size(96, 24)
        Me.lblEmbala.TabIndex = 113
        Me.lblEmbala.Text = "Embalagem"
        Me.lblEmbala.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(24, 407)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 24)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Obs (Internas)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 302)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Taxa de IVA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 279)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Descontos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Preço Unit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Quantidade"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 22)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Descrição"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(24, 56)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(88, 24)
        Me.lblCliNm.TabIndex = 7
        Me.lblCliNm.Text = "Produto"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNom
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.White
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Me.btnNom.Appearance = Appearance14
        Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007CalendarCellButtonNeighborVert
        Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNom.Location = New System.Drawing.Point(336, 52)
        Me.btnNom.Name = "btnNom"
        Me.btnNom.Size = New System.Drawing.Size(40, 32)
        Me.btnNom.TabIndex = 3
        Me.btnNom.TabStop = False
        Me.btnNom.Text = "Nom"
        Me.btnNom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnGen
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.White
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Me.btnGen.Appearance = Appearance21
        Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007CalendarCellButtonNeighborVert
        Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGen.Location = New System.Drawing.Point(384, 52)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(40, 32)
        Me.btnGen.TabIndex = 4
        Me.btnGen.TabStop = False
        Me.btnGen.Text = "Gen"
        Me.btnGen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnFam
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance23.BackColor2 = System.Drawing.Color.White
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Me.btnFam.Appearance = Appearance23
        Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007CalendarCellButtonNeighborVert
        Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFam.Location = New System.Drawing.Point(288, 52)
        Me.btnFam.Name = "btnFam"
        Me.btnFam.Size = New System.Drawing.Size(40, 32)
        Me.btnFam.TabIndex = 2
        Me.btnFam.TabStop = False
        Me.btnFam.Text = "Fam"
        Me.btnFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        Appearance24.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        Me.btnSave.Appearance = Appearance24
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(10, 629)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Salva"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 16)
        Me.Label17.TabIndex = 240
        Me.Label17.Text = "PCFK24_AddItem"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        NicePanel1_ContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight
        NicePanel1_ContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel1_ContainerImage.Image = Nothing
        NicePanel1_ContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Default_Size
        NicePanel1_ContainerImage.Transparency = 50
        Me.NicePanel1.ContainerImage = NicePanel1_ContainerImage
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sEmbala)
        Me.NicePanel1.Controls.Add(Me.btnCustoBobs)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.lblEmbala)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.btnNom)
        Me.NicePanel1.Controls.Add(Me.btnGen)
        Me.NicePanel1.Controls.Add(Me.sPrazoEntDt)
        Me.NicePanel1.Controls.Add(Me.btnFam)
        Me.NicePanel1.Controls.Add(Me.sPrazoEnt)
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sAlter)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.Label14)
        Me.NicePanel1.Controls.Add(Me.sObsExt)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.sObsInt)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        NicePanel1_FooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel1_FooterImage.Image = Nothing
        Me.NicePanel1.FooterImage = NicePanel1_FooterImage
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        NicePanel1_HeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.Pencil
        NicePanel1_HeaderImage.Image = Nothing
        Me.NicePanel1.HeaderImage = NicePanel1_HeaderImage
        Me.NicePanel1.HeaderText = "Item de Orçamento"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(432, 464)
        NicePanel1_Style_ContainerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NicePanel1_Style_ContainerStyle.BaseColor = System.Drawing.Color.Transparent
        NicePanel1_Style_ContainerStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NicePanel1_Style_ContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        NicePanel1_Style_ContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        NicePanel1_Style_ContainerStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NicePanel1_Style_ContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.RadialFade
        NicePanel1_Style_ContainerStyle.FlashItemBackColor = System.Drawing.Color.Red
        NicePanel1_Style_ContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NicePanel1_Style_ContainerStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NicePanel1_Style_ContainerStyle.ForeColor = System.Drawing.Color.Black
        NicePanel1_Style_ContainerStyle.Shape = PureComponents.NicePanel.Shape.Square
        NicePanel1_Style.ContainerStyle = NicePanel1_Style_ContainerStyle
        NicePanel1_Style_FooterStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel1_Style_FooterStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel1_Style_FooterStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel1_Style_FooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        NicePanel1_Style_FooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel1_Style_FooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel1_Style_FooterStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel1_Style_FooterStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanel1_Style_FooterStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanel1_Style_FooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Wide
        NicePanel1_Style.FooterStyle = NicePanel1_Style_FooterStyle
        NicePanel1_Style_HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel1_Style_HeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel1_Style_HeaderStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel1_Style_HeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFade
        NicePanel1_Style_HeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel1_Style_HeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel1_Style_HeaderStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel1_Style_HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanel1_Style_HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanel1_Style_HeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Tall
        NicePanel1_Style.HeaderStyle = NicePanel1_Style_HeaderStyle
        Me.NicePanel1.Style = NicePanel1_Style
        Me.NicePanel1.TabIndex = 0
        '
        'sEmbala
        '
        Me.sEmbala.AllowDrop = True
        Me.sEmbala.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sEmbala.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sEmbala.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.sEmbala.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sEmbala.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sEmbala.Location = New System.Drawing.Point(120, 232)
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.Size = New System.Drawing.Size(80, 21)
        Me.sEmbala.TabIndex = 279
        '
        'btnCustoBobs
        '
        Me.btnCustoBobs.Location = New System.Drawing.Point(219, 233)
        Me.btnCustoBobs.Name = "btnCustoBobs"
        Me.btnCustoBobs.Size = New System.Drawing.Size(168, 23)
        Me.btnCustoBobs.TabIndex = 216
        Me.btnCustoBobs.Text = "Adiciona Custo das Bobines"
        Me.btnCustoBobs.UseVisualStyleBackColor = True
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        NicePanel2_ContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight
        NicePanel2_ContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel2_ContainerImage.Image = Nothing
        NicePanel2_ContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Default_Size
        NicePanel2_ContainerImage.Transparency = 50
        Me.NicePanel2.ContainerImage = NicePanel2_ContainerImage
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sLucro)
        Me.NicePanel2.Controls.Add(Me.Label8)
        Me.NicePanel2.Controls.Add(Me.sDesconto)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.Label17)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.sSemDesc)
        Me.NicePanel2.Controls.Add(Me.sComDesc)
        Me.NicePanel2.Controls.Add(Me.Label12)
        Me.NicePanel2.Controls.Add(Me.sUnitCom)
        Me.NicePanel2.Controls.Add(Me.Label11)
        NicePanel2_FooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel2_FooterImage.Image = Nothing
        Me.NicePanel2.FooterImage = NicePanel2_FooterImage
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        NicePanel2_HeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.Calculator
        NicePanel2_HeaderImage.Image = Nothing
        Me.NicePanel2.HeaderImage = NicePanel2_HeaderImage
        Me.NicePanel2.HeaderText = "Totais"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 478)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(432, 146)
        NicePanel2_Style_ContainerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NicePanel2_Style_ContainerStyle.BaseColor = System.Drawing.Color.Transparent
        NicePanel2_Style_ContainerStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NicePanel2_Style_ContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        NicePanel2_Style_ContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        NicePanel2_Style_ContainerStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NicePanel2_Style_ContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.RadialFade
        NicePanel2_Style_ContainerStyle.FlashItemBackColor = System.Drawing.Color.Red
        NicePanel2_Style_ContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NicePanel2_Style_ContainerStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NicePanel2_Style_ContainerStyle.ForeColor = System.Drawing.Color.Black
        NicePanel2_Style_ContainerStyle.Shape = PureComponents.NicePanel.Shape.Square
        NicePanel2_Style.ContainerStyle = NicePanel2_Style_ContainerStyle
        NicePanel2_Style_FooterStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel2_Style_FooterStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel2_Style_FooterStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel2_Style_FooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        NicePanel2_Style_FooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel2_Style_FooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel2_Style_FooterStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel2_Style_FooterStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanel2_Style_FooterStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanel2_Style_FooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Wide
        NicePanel2_Style.FooterStyle = NicePanel2_Style_FooterStyle
        NicePanel2_Style_HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel2_Style_HeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel2_Style_HeaderStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel2_Style_HeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFade
        NicePanel2_Style_HeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel2_Style_HeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel2_Style_HeaderStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel2_Style_HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanel2_Style_HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanel2_Style_HeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        NicePanel2_Style.HeaderStyle = NicePanel2_Style_HeaderStyle
        Me.NicePanel2.Style = NicePanel2_Style
        Me.NicePanel2.TabIndex = 2
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        NicePanel3_ContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight
        NicePanel3_ContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel3_ContainerImage.Image = Nothing
        NicePanel3_ContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Default_Size
        NicePanel3_ContainerImage.Transparency = 50
        Me.NicePanel3.ContainerImage = NicePanel3_ContainerImage
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.NicePanel5)
        Me.NicePanel3.Controls.Add(Me.Grid1)
        NicePanel3_FooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel3_FooterImage.Image = Nothing
        Me.NicePanel3.FooterImage = NicePanel3_FooterImage
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        NicePanel3_HeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.Envelope
        NicePanel3_HeaderImage.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = NicePanel3_HeaderImage
        Me.NicePanel3.HeaderText = "Ficheiro de Produtos"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(448, 8)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(560, 368)
        NicePanel3_Style_ContainerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NicePanel3_Style_ContainerStyle.BaseColor = System.Drawing.Color.Transparent
        NicePanel3_Style_ContainerStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NicePanel3_Style_ContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        NicePanel3_Style_ContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        NicePanel3_Style_ContainerStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NicePanel3_Style_ContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.RadialFade
        NicePanel3_Style_ContainerStyle.FlashItemBackColor = System.Drawing.Color.Red
        NicePanel3_Style_ContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NicePanel3_Style_ContainerStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NicePanel3_Style_ContainerStyle.ForeColor = System.Drawing.Color.Black
        NicePanel3_Style_ContainerStyle.Shape = PureComponents.NicePanel.Shape.Square
        NicePanel3_Style.ContainerStyle = NicePanel3_Style_ContainerStyle
        NicePanel3_Style_FooterStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel3_Style_FooterStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel3_Style_FooterStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel3_Style_FooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        NicePanel3_Style_FooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel3_Style_FooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel3_Style_FooterStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel3_Style_FooterStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanel3_Style_FooterStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanel3_Style_FooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Wide
        NicePanel3_Style.FooterStyle = NicePanel3_Style_FooterStyle
        NicePanel3_Style_HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel3_Style_HeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel3_Style_HeaderStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel3_Style_HeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFade
        NicePanel3_Style_HeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel3_Style_HeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel3_Style_HeaderStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel3_Style_HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanel3_Style_HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanel3_Style_HeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Tall
        NicePanel3_Style.HeaderStyle = NicePanel3_Style_HeaderStyle
        Me.NicePanel3.Style = NicePanel3_Style
        Me.NicePanel3.TabIndex = 1
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        NicePanel5_ContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight
        NicePanel5_ContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel5_ContainerImage.Image = Nothing
        NicePanel5_ContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Default_Size
        NicePanel5_ContainerImage.Transparency = 50
        Me.NicePanel5.ContainerImage = NicePanel5_ContainerImage
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sBobine)
        Me.NicePanel5.Controls.Add(Me.sQtyBobs)
        Me.NicePanel5.Controls.Add(Me.btnNo)
        Me.NicePanel5.Controls.Add(Me.btnYes)
        Me.NicePanel5.Controls.Add(Me.Label18)
        Me.NicePanel5.Controls.Add(Me.Label21)
        NicePanel5_FooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel5_FooterImage.Image = Nothing
        Me.NicePanel5.FooterImage = NicePanel5_FooterImage
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        NicePanel5_HeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.Calculator
        NicePanel5_HeaderImage.Image = Nothing
        Me.NicePanel5.HeaderImage = NicePanel5_HeaderImage
        Me.NicePanel5.HeaderText = "Adiciona Custos das Bobines?"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(102, 160)
        Me.NicePanel5.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Container
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(340, 131)
        NicePanel5_Style_ContainerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NicePanel5_Style_ContainerStyle.BaseColor = System.Drawing.Color.Transparent
        NicePanel5_Style_ContainerStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NicePanel5_Style_ContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        NicePanel5_Style_ContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        NicePanel5_Style_ContainerStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NicePanel5_Style_ContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.RadialFade
        NicePanel5_Style_ContainerStyle.FlashItemBackColor = System.Drawing.Color.Red
        NicePanel5_Style_ContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NicePanel5_Style_ContainerStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NicePanel5_Style_ContainerStyle.ForeColor = System.Drawing.Color.Black
        NicePanel5_Style_ContainerStyle.Shape = PureComponents.NicePanel.Shape.Square
        NicePanel5_Style.ContainerStyle = NicePanel5_Style_ContainerStyle
        NicePanel5_Style_FooterStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel5_Style_FooterStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel5_Style_FooterStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel5_Style_FooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        NicePanel5_Style_FooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel5_Style_FooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel5_Style_FooterStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel5_Style_FooterStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanel5_Style_FooterStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanel5_Style_FooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Wide
        NicePanel5_Style.FooterStyle = NicePanel5_Style_FooterStyle
        NicePanel5_Style_HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel5_Style_HeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel5_Style_HeaderStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel5_Style_HeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFade
        NicePanel5_Style_HeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel5_Style_HeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel5_Style_HeaderStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel5_Style_HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanel5_Style_HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanel5_Style_HeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        NicePanel5_Style.HeaderStyle = NicePanel5_Style_HeaderStyle
        Me.NicePanel5.Style = NicePanel5_Style
        Me.NicePanel5.TabIndex = 4
        '
        'sBobine
        '
        Me.sBobine.AllowDrop = True
        Me.sBobine.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sBobine.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sBobine.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.sBobine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem3.DataValue = "ValueListItem0"
        ValueListItem3.DisplayText = "Cli"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "Nome"
        Me.sBobine.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sBobine.Location = New System.Drawing.Point(139, 42)
        Me.sBobine.Name = "sBobine"
        Me.sBobine.Size = New System.Drawing.Size(80, 23)
        Me.sBobine.TabIndex = 280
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
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(21, 74)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Quantidade"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(21, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 21)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Tipo de Bobine"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        NicePanel4_ContainerImage.Alignment = System.Drawing.ContentAlignment.BottomRight
        NicePanel4_ContainerImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel4_ContainerImage.Image = Nothing
        NicePanel4_ContainerImage.Size = PureComponents.NicePanel.ContainerImageSize.Default_Size
        NicePanel4_ContainerImage.Transparency = 50
        Me.NicePanel4.ContainerImage = NicePanel4_ContainerImage
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.Grid2)
        NicePanel4_FooterImage.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanel4_FooterImage.Image = Nothing
        Me.NicePanel4.FooterImage = NicePanel4_FooterImage
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        NicePanel4_HeaderImage.ClipArt = PureComponents.NicePanel.ImageClipArt.Envelope
        NicePanel4_HeaderImage.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = NicePanel4_HeaderImage
        Me.NicePanel4.HeaderText = "Ficheiro de Bobines/Embalagens"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(448, 384)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(560, 288)
        NicePanel4_Style_ContainerStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NicePanel4_Style_ContainerStyle.BaseColor = System.Drawing.Color.Transparent
        NicePanel4_Style_ContainerStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NicePanel4_Style_ContainerStyle.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        NicePanel4_Style_ContainerStyle.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        NicePanel4_Style_ContainerStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NicePanel4_Style_ContainerStyle.FillStyle = PureComponents.NicePanel.FillStyle.RadialFade
        NicePanel4_Style_ContainerStyle.FlashItemBackColor = System.Drawing.Color.Red
        NicePanel4_Style_ContainerStyle.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NicePanel4_Style_ContainerStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NicePanel4_Style_ContainerStyle.ForeColor = System.Drawing.Color.Black
        NicePanel4_Style_ContainerStyle.Shape = PureComponents.NicePanel.Shape.Square
        NicePanel4_Style.ContainerStyle = NicePanel4_Style_ContainerStyle
        NicePanel4_Style_FooterStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel4_Style_FooterStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel4_Style_FooterStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel4_Style_FooterStyle.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        NicePanel4_Style_FooterStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel4_Style_FooterStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel4_Style_FooterStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel4_Style_FooterStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanel4_Style_FooterStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanel4_Style_FooterStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Wide
        NicePanel4_Style.FooterStyle = NicePanel4_Style_FooterStyle
        NicePanel4_Style_HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanel4_Style_HeaderStyle.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanel4_Style_HeaderStyle.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanel4_Style_HeaderStyle.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFade
        NicePanel4_Style_HeaderStyle.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanel4_Style_HeaderStyle.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanel4_Style_HeaderStyle.FlashForeColor = System.Drawing.Color.White
        NicePanel4_Style_HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanel4_Style_HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanel4_Style_HeaderStyle.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        NicePanel4_Style.HeaderStyle = NicePanel4_Style_HeaderStyle
        Me.NicePanel4.Style = NicePanel4_Style
        Me.NicePanel4.TabIndex = 3
        '
        'btnNewProd
        '
        Appearance25.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnNewProd.Appearance = Appearance25
        Me.btnNewProd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNewProd.Location = New System.Drawing.Point(343, 629)
        Me.btnNewProd.Name = "btnNewProd"
        Me.btnNewProd.Size = New System.Drawing.Size(96, 44)
        Me.btnNewProd.TabIndex = 8
        Me.btnNewProd.Text = "Novo"
        '
        'PCFK24_AddItem
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1014, 676)
        Me.Controls.Add(Me.btnNewProd)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFK24_AddItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dranovik 2000"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazoEntDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazoEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAlter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObsExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObsInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel5.ResumeLayout(False)
        Me.NicePanel5.PerformLayout()
        CType(Me.sBobine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQtyBobs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
