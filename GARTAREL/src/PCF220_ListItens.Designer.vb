Partial Class PCF220_ListItens
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF220_ListItens))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Produto", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço1", 3)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço2", 4)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno2", 5)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço3", 6)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço4", 7)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço5", 8)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço6", 9)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Produto", 0)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 2, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço", 3)
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno3", 4)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Encomenda", 5)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linha", 6)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 7)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor", 8)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Moeda", 9)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Hdr2 = New Infragistics.Win.Misc.UltraLabel()
        Me.Hdr1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sUnitCom2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sUnitSem2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesconto2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sLiqSemDesc2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sLiqComDesc2 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sUnitSem = New Infragistics.Win.Misc.UltraLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sLiqSemDesc = New Infragistics.Win.Misc.UltraLabel()
        Me.sLiqComDesc = New Infragistics.Win.Misc.UltraLabel()
        Me.sObra = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sBonus = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sArm = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblMoeda = New System.Windows.Forms.Label()
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sProd = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblEmbala = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCliNm = New System.Windows.Forms.Label()
        Me.sEmbala = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.btnNom = New Infragistics.Win.Misc.UltraButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnGen = New Infragistics.Win.Misc.UltraButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnFam = New Infragistics.Win.Misc.UltraButton()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Grid3 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Grid3Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TransfereTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAdd = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnHeader = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.Context220 = New System.Windows.Forms.ContextMenu()
        Me.m1Add = New System.Windows.Forms.MenuItem()
        Me.m1Del = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.miPrint = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.miSerials = New System.Windows.Forms.MenuItem()
        Me.miTot = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.miMem = New System.Windows.Forms.MenuItem()
        Me.miProd = New System.Windows.Forms.MenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sEncNum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEncLin = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.sUnitSemDesconto = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnConfirm = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel2.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grid3Menu.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncLin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnitSemDesconto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage5.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage5
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Grid1)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage5
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Sqoole
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage6
        Me.NicePanel2.HeaderText = "Itens do Documento"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(2, 3)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(698, 364)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Bottom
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
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel2.Style = PanelStyle5
        Me.NicePanel2.TabIndex = 0
        '
        'Grid1
        '
        Me.Grid1.AllowEditing = False
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(8, 48)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 200
        Me.Grid1.Rows.DefaultSize = 19
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(684, 310)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 0
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'Hdr2
        '
        Appearance1.BackColor = System.Drawing.Color.LightYellow
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.Hdr2.Appearance = Appearance1
        Me.Hdr2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Hdr2.Enabled = False
        Me.Hdr2.Location = New System.Drawing.Point(596, 114)
        Me.Hdr2.Name = "Hdr2"
        Me.Hdr2.Size = New System.Drawing.Size(91, 22)
        Me.Hdr2.TabIndex = 33
        '
        'Hdr1
        '
        Appearance2.BackColor = System.Drawing.Color.Gainsboro
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.Hdr1.Appearance = Appearance2
        Me.Hdr1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Hdr1.Enabled = False
        Me.Hdr1.Location = New System.Drawing.Point(497, 115)
        Me.Hdr1.Name = "Hdr1"
        Me.Hdr1.Size = New System.Drawing.Size(91, 22)
        Me.Hdr1.TabIndex = 32
        '
        'sUnitCom2
        '
        Appearance3.BackColor = System.Drawing.Color.LightYellow
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.sUnitCom2.Appearance = Appearance3
        Me.sUnitCom2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom2.Enabled = False
        Me.sUnitCom2.Location = New System.Drawing.Point(596, 163)
        Me.sUnitCom2.Name = "sUnitCom2"
        Me.sUnitCom2.Size = New System.Drawing.Size(91, 22)
        Me.sUnitCom2.TabIndex = 39
        '
        'sUnitSem2
        '
        Appearance4.BackColor = System.Drawing.Color.LightYellow
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.ForeColorDisabled = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.sUnitSem2.Appearance = Appearance4
        Me.sUnitSem2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitSem2.Enabled = False
        Me.sUnitSem2.Location = New System.Drawing.Point(596, 139)
        Me.sUnitSem2.Name = "sUnitSem2"
        Me.sUnitSem2.Size = New System.Drawing.Size(91, 22)
        Me.sUnitSem2.TabIndex = 36
        '
        'sDesconto2
        '
        Appearance5.BackColor = System.Drawing.Color.LightYellow
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.ForeColorDisabled = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sDesconto2.Appearance = Appearance5
        Me.sDesconto2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto2.Enabled = False
        Me.sDesconto2.Location = New System.Drawing.Point(596, 211)
        Me.sDesconto2.Name = "sDesconto2"
        Me.sDesconto2.Size = New System.Drawing.Size(91, 22)
        Me.sDesconto2.TabIndex = 45
        '
        'sLiqSemDesc2
        '
        Appearance6.BackColor = System.Drawing.Color.LightYellow
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.ForeColorDisabled = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.sLiqSemDesc2.Appearance = Appearance6
        Me.sLiqSemDesc2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqSemDesc2.Enabled = False
        Me.sLiqSemDesc2.Location = New System.Drawing.Point(596, 187)
        Me.sLiqSemDesc2.Name = "sLiqSemDesc2"
        Me.sLiqSemDesc2.Size = New System.Drawing.Size(91, 22)
        Me.sLiqSemDesc2.TabIndex = 42
        '
        'sLiqComDesc2
        '
        Appearance7.BackColor = System.Drawing.Color.LightYellow
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.ForeColorDisabled = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.sLiqComDesc2.Appearance = Appearance7
        Me.sLiqComDesc2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqComDesc2.Enabled = False
        Me.sLiqComDesc2.Location = New System.Drawing.Point(596, 236)
        Me.sLiqComDesc2.Name = "sLiqComDesc2"
        Me.sLiqComDesc2.Size = New System.Drawing.Size(91, 22)
        Me.sLiqComDesc2.TabIndex = 48
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(397, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 22)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Unitº c/desconto"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sUnitCom
        '
        Appearance8.BackColor = System.Drawing.Color.Gainsboro
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance8
        Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom.Enabled = False
        Me.sUnitCom.Location = New System.Drawing.Point(497, 164)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(91, 22)
        Me.sUnitCom.TabIndex = 38
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(397, 139)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 22)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Unitº s/desconto"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sUnitSem
        '
        Appearance9.BackColor = System.Drawing.Color.Gainsboro
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sUnitSem.Appearance = Appearance9
        Me.sUnitSem.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitSem.Enabled = False
        Me.sUnitSem.Location = New System.Drawing.Point(497, 140)
        Me.sUnitSem.Name = "sUnitSem"
        Me.sUnitSem.Size = New System.Drawing.Size(91, 22)
        Me.sUnitSem.TabIndex = 35
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(397, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 22)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "Desconto"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesconto
        '
        Appearance10.BackColor = System.Drawing.Color.Gainsboro
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.ForeColorDisabled = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance10
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto.Enabled = False
        Me.sDesconto.Location = New System.Drawing.Point(497, 212)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(91, 22)
        Me.sDesconto.TabIndex = 44
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(397, 236)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 22)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "Liquido c/Descº"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(397, 186)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 22)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Liquido s/Descº"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLiqSemDesc
        '
        Appearance11.BackColor = System.Drawing.Color.Gainsboro
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.ForeColorDisabled = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sLiqSemDesc.Appearance = Appearance11
        Me.sLiqSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqSemDesc.Enabled = False
        Me.sLiqSemDesc.Location = New System.Drawing.Point(497, 188)
        Me.sLiqSemDesc.Name = "sLiqSemDesc"
        Me.sLiqSemDesc.Size = New System.Drawing.Size(91, 22)
        Me.sLiqSemDesc.TabIndex = 41
        '
        'sLiqComDesc
        '
        Appearance12.BackColor = System.Drawing.Color.Gainsboro
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sLiqComDesc.Appearance = Appearance12
        Me.sLiqComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqComDesc.Enabled = False
        Me.sLiqComDesc.Location = New System.Drawing.Point(497, 237)
        Me.sLiqComDesc.Name = "sLiqComDesc"
        Me.sLiqComDesc.Size = New System.Drawing.Size(91, 22)
        Me.sLiqComDesc.TabIndex = 47
        '
        'sObra
        '
        Me.sObra.DataSource = Nothing
        Me.sObra.Location = New System.Drawing.Point(293, 293)
        Me.sObra.Name = "sObra"
        Me.sObra.OcxState = CType(resources.GetObject("sObra.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObra.Size = New System.Drawing.Size(130, 21)
        Me.sObra.TabIndex = 19
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(397, 115)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 22)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Câmbio"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBonus
        '
        Me.sBonus.Location = New System.Drawing.Point(91, 269)
        Me.sBonus.Name = "sBonus"
        Me.sBonus.OcxState = CType(resources.GetObject("sBonus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBonus.Size = New System.Drawing.Size(67, 22)
        Me.sBonus.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 272)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 24)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Bónus"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(222, 293)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 21)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Obra"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 244)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 24)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Taxa de IVA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIvaTp
        '
        Appearance13.FontData.BoldAsString = "False"
        Me.sIvaTp.Appearance = Appearance13
        Me.sIvaTp.Location = New System.Drawing.Point(169, 244)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(96, 24)
        Me.sIvaTp.TabIndex = 16
        Me.sIvaTp.Text = "IVA incluído"
        '
        'sArm
        '
        Me.sArm.DataSource = Nothing
        Me.sArm.Location = New System.Drawing.Point(91, 293)
        Me.sArm.Name = "sArm"
        Me.sArm.OcxState = CType(resources.GetObject("sArm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sArm.Size = New System.Drawing.Size(123, 21)
        Me.sArm.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 293)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 21)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Armazém"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(91, 244)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 15
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.ForeColor = System.Drawing.Color.White
        Me.lblMoeda.Location = New System.Drawing.Point(590, 8)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(87, 22)
        Me.lblMoeda.TabIndex = 30
        Me.lblMoeda.Text = "Eur"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(91, 219)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(67, 22)
        Me.sDesct1.TabIndex = 11
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(91, 169)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 7
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(91, 145)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(291, 22)
        Me.sDesc4.TabIndex = 6
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(91, 121)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(291, 22)
        Me.sDesc3.TabIndex = 5
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(91, 97)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(291, 22)
        Me.sDesc2.TabIndex = 4
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(91, 73)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(291, 22)
        Me.sDesc1.TabIndex = 3
        '
        'sProd
        '
        Me.sProd.Location = New System.Drawing.Point(91, 47)
        Me.sProd.Name = "sProd"
        Me.sProd.OcxState = CType(resources.GetObject("sProd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProd.Size = New System.Drawing.Size(155, 24)
        Me.sProd.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(228, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 22)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Unidades"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmbala
        '
        Me.lblEmbala.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmbala.Location = New System.Drawing.Point(211, 169)
        Me.lblEmbala.Name = "lblEmbala"
        Me.lblEmbala.Size = New System.Drawing.Size(85, 22)
        Me.lblEmbala.TabIndex = 27
        Me.lblEmbala.Text = "Embalagem"
        Me.lblEmbala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 22)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Quantidade"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(277, 47)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 24)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Linha"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(339, 48)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(43, 22)
        Me.sLinha.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 219)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 22)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Descontos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 22)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Descrição"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(8, 47)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(81, 24)
        Me.lblCliNm.TabIndex = 19
        Me.lblCliNm.Text = "Produto"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmbala
        '
        Me.sEmbala.DataSource = Nothing
        Me.sEmbala.Location = New System.Drawing.Point(299, 169)
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.OcxState = CType(resources.GetObject("sEmbala.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmbala.Size = New System.Drawing.Size(83, 21)
        Me.sEmbala.TabIndex = 8
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(299, 195)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(83, 21)
        Me.sUn.TabIndex = 10
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(315, 219)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(67, 22)
        Me.sDesct4.TabIndex = 14
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(241, 219)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(67, 22)
        Me.sDesct3.TabIndex = 13
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(166, 219)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(67, 22)
        Me.sDesct2.TabIndex = 12
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage6.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage6
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.btnNom)
        Me.NicePanel3.Controls.Add(Me.Label2)
        Me.NicePanel3.Controls.Add(Me.btnGen)
        Me.NicePanel3.Controls.Add(Me.Label1)
        Me.NicePanel3.Controls.Add(Me.btnFam)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        Me.NicePanel3.Controls.Add(Me.Label4)
        Me.NicePanel3.Controls.Add(Me.sProduct)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage7
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.Sqoole
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage8
        Me.NicePanel3.HeaderText = "Produtos"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(705, 5)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(565, 440)
        ContainerStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Bottom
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
        PanelHeaderStyle11.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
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
        PanelHeaderStyle12.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle12.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.NicePanel3.Style = PanelStyle6
        Me.NicePanel3.TabIndex = 2
        '
        'btnNom
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.White
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnNom.Appearance = Appearance15
        Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNom.Location = New System.Drawing.Point(304, 400)
        Me.btnNom.Name = "btnNom"
        Me.btnNom.Size = New System.Drawing.Size(40, 32)
        Me.btnNom.TabIndex = 4
        Me.btnNom.TabStop = False
        Me.btnNom.Text = "Nom"
        Me.btnNom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(314, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 14)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "recno"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGen
        '
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance16.BackColor2 = System.Drawing.Color.White
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnGen.Appearance = Appearance16
        Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGen.Location = New System.Drawing.Point(352, 400)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(40, 32)
        Me.btnGen.TabIndex = 5
        Me.btnGen.TabStop = False
        Me.btnGen.Text = "Gen"
        Me.btnGen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(157, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 14)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "grid"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFam
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.White
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnFam.Appearance = Appearance17
        Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFam.Location = New System.Drawing.Point(256, 400)
        Me.btnFam.Name = "btnFam"
        Me.btnFam.Size = New System.Drawing.Size(40, 32)
        Me.btnFam.TabIndex = 3
        Me.btnFam.TabStop = False
        Me.btnFam.Text = "Fam"
        Me.btnFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Grid2
        '
        Me.Grid2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance18.BackColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Appearance = Appearance18
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 74
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 235
        Appearance19.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance19
        UltraGridColumn3.DataType = GetType(Double)
        UltraGridColumn3.Format = "###,##0"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn3.Width = 64
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance20
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "###,##0.00000"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn4.Width = 70
        Appearance21.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance21
        UltraGridColumn5.DataType = GetType(Double)
        UltraGridColumn5.Format = "###,##0.00000"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 70
        Appearance22.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance22
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.Hidden = True
        Appearance23.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance23
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "###,##0.00000"
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.Width = 70
        Appearance24.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance24
        UltraGridColumn8.DataType = GetType(Double)
        UltraGridColumn8.Format = "###,##0.00000"
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.Width = 70
        Appearance25.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance25
        UltraGridColumn9.DataType = GetType(Double)
        UltraGridColumn9.Format = "###,##0.00000"
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn9.Width = 70
        Appearance26.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance26
        UltraGridColumn10.DataType = GetType(Double)
        UltraGridColumn10.Format = "###,##0.00000"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn10.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        UltraGridBand1.Override.RowSelectorWidth = 20
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.Grid2.DisplayLayout.Override.CardAreaAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 10.0!
        Appearance28.ForeColor = System.Drawing.Color.White
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance29
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.SelectedRowAppearance = Appearance30
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid2.Location = New System.Drawing.Point(8, 48)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(550, 344)
        Me.Grid2.TabIndex = 0
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 22)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Família"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(88, 408)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(152, 22)
        Me.sProduct.TabIndex = 2
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage7.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage7
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Grid3)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage9
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.Sqoole
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage10
        Me.NicePanel1.HeaderText = "Encomendas Pendentes"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(705, 448)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(565, 303)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Bottom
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
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle13.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel1.Style = PanelStyle7
        Me.NicePanel1.TabIndex = 3
        '
        'Grid3
        '
        Me.Grid3.ContextMenuStrip = Me.Grid3Menu
        Me.Grid3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid3.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance31.BackColor = System.Drawing.Color.White
        Me.Grid3.DisplayLayout.Appearance = Appearance31
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn11.Width = 75
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Width = 233
        UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance32
        UltraGridColumn13.DataType = GetType(Double)
        UltraGridColumn13.Format = "###,##0"
        UltraGridColumn13.Header.VisiblePosition = 2
        UltraGridColumn13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn13.Width = 58
        UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Appearance33.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance33
        UltraGridColumn14.DataType = GetType(Double)
        UltraGridColumn14.Format = "###,##0.00000"
        UltraGridColumn14.Header.VisiblePosition = 3
        UltraGridColumn14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn14.Width = 70
        UltraGridColumn15.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Appearance34.TextHAlignAsString = "Right"
        UltraGridColumn15.CellAppearance = Appearance34
        UltraGridColumn15.Header.VisiblePosition = 9
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn16.Width = 77
        UltraGridColumn17.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn17.Header.VisiblePosition = 8
        UltraGridColumn17.Width = 35
        UltraGridColumn18.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn18.Header.VisiblePosition = 7
        UltraGridColumn18.Width = 90
        UltraGridColumn19.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn19.DataType = GetType(Double)
        UltraGridColumn19.Format = "###,##0.00000"
        UltraGridColumn19.Header.VisiblePosition = 5
        UltraGridColumn20.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn20.CellAppearance = Appearance35
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn20.Width = 41
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        UltraGridBand2.Override.RowSelectorWidth = 20
        Me.Grid3.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.Grid3.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid3.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.Grid3.DisplayLayout.Override.CardAreaAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance37.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 10.0!
        Appearance37.ForeColor = System.Drawing.Color.White
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid3.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.Grid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid3.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid3.DisplayLayout.Override.NullText = ""
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid3.DisplayLayout.Override.RowSelectorAppearance = Appearance38
        Me.Grid3.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid3.DisplayLayout.Override.SelectedRowAppearance = Appearance39
        Me.Grid3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid3.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid3.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid3.Location = New System.Drawing.Point(8, 48)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Size = New System.Drawing.Size(549, 247)
        Me.Grid3.TabIndex = 248
        Me.Grid3.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'Grid3Menu
        '
        Me.Grid3Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransfereTodosToolStripMenuItem})
        Me.Grid3Menu.Name = "ContextMenuStrip1"
        Me.Grid3Menu.Size = New System.Drawing.Size(157, 26)
        '
        'TransfereTodosToolStripMenuItem
        '
        Me.TransfereTodosToolStripMenuItem.Name = "TransfereTodosToolStripMenuItem"
        Me.TransfereTodosToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.TransfereTodosToolStripMenuItem.Text = "Transfere todos"
        '
        'btnAdd
        '
        Appearance40.Image = CType(resources.GetObject("Appearance59.Image"), Object)
        Me.btnAdd.Appearance = Appearance40
        Me.btnAdd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAdd.Location = New System.Drawing.Point(124, 700)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(104, 44)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Adiciona"
        '
        'btnPrint
        '
        Appearance41.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        Me.btnPrint.Appearance = Appearance41
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(348, 700)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 44)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Imprime"
        '
        'btnReturn
        '
        Appearance42.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Me.btnReturn.Appearance = Appearance42
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(464, 700)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 44)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.Text = "Retorna"
        '
        'btnHeader
        '
        Appearance43.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        Me.btnHeader.Appearance = Appearance43
        Me.btnHeader.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnHeader.Location = New System.Drawing.Point(236, 700)
        Me.btnHeader.Name = "btnHeader"
        Me.btnHeader.Size = New System.Drawing.Size(104, 44)
        Me.btnHeader.TabIndex = 7
        Me.btnHeader.Text = "Cabeçalho"
        '
        'btnNext
        '
        Appearance44.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance44.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance44
        Me.btnNext.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnNext.Location = New System.Drawing.Point(67, 700)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 5
        '
        'btnPrev
        '
        Appearance45.Image = CType(resources.GetObject("Appearance64.Image"), Object)
        Appearance45.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance45
        Me.btnPrev.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnPrev.Location = New System.Drawing.Point(11, 700)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 4
        '
        'Context220
        '
        Me.Context220.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.m1Add, Me.m1Del, Me.MenuItem1, Me.miPrint, Me.MenuItem21, Me.miSerials, Me.miTot, Me.MenuItem22, Me.miMem, Me.miProd})
        '
        'm1Add
        '
        Me.m1Add.Index = 0
        Me.m1Add.Text = "Adiciona"
        '
        'm1Del
        '
        Me.m1Del.Index = 1
        Me.m1Del.Text = "Elimina"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'miPrint
        '
        Me.miPrint.Index = 3
        Me.miPrint.Text = "Imprime"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 4
        Me.MenuItem21.Text = "-"
        '
        'miSerials
        '
        Me.miSerials.Index = 5
        Me.miSerials.Text = "Números de Série"
        '
        'miTot
        '
        Me.miTot.Index = 6
        Me.miTot.Text = "Totais"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 7
        Me.MenuItem22.Text = "-"
        '
        'miMem
        '
        Me.miMem.Index = 8
        Me.miMem.Text = "Memoriza Código"
        '
        'miProd
        '
        Me.miProd.Index = 9
        Me.miProd.Text = "Novo Produto"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(632, 725)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "PCF220"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage8.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage8
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.Label23)
        Me.NicePanel4.Controls.Add(Me.sEncNum)
        Me.NicePanel4.Controls.Add(Me.sEncLin)
        Me.NicePanel4.Controls.Add(Me.Label18)
        Me.NicePanel4.Controls.Add(Me.Label20)
        Me.NicePanel4.Controls.Add(Me.sUnitSemDesconto)
        Me.NicePanel4.Controls.Add(Me.Label21)
        Me.NicePanel4.Controls.Add(Me.btnConfirm)
        Me.NicePanel4.Controls.Add(Me.lblCliNm)
        Me.NicePanel4.Controls.Add(Me.Hdr2)
        Me.NicePanel4.Controls.Add(Me.sDesct2)
        Me.NicePanel4.Controls.Add(Me.Hdr1)
        Me.NicePanel4.Controls.Add(Me.sDesct3)
        Me.NicePanel4.Controls.Add(Me.sUnitCom2)
        Me.NicePanel4.Controls.Add(Me.sDesct4)
        Me.NicePanel4.Controls.Add(Me.sUnitSem2)
        Me.NicePanel4.Controls.Add(Me.sUn)
        Me.NicePanel4.Controls.Add(Me.sDesconto2)
        Me.NicePanel4.Controls.Add(Me.sEmbala)
        Me.NicePanel4.Controls.Add(Me.sLiqSemDesc2)
        Me.NicePanel4.Controls.Add(Me.Label8)
        Me.NicePanel4.Controls.Add(Me.sLiqComDesc2)
        Me.NicePanel4.Controls.Add(Me.Label9)
        Me.NicePanel4.Controls.Add(Me.Label7)
        Me.NicePanel4.Controls.Add(Me.sLinha)
        Me.NicePanel4.Controls.Add(Me.sUnitCom)
        Me.NicePanel4.Controls.Add(Me.Label22)
        Me.NicePanel4.Controls.Add(Me.Label12)
        Me.NicePanel4.Controls.Add(Me.Label6)
        Me.NicePanel4.Controls.Add(Me.sUnitSem)
        Me.NicePanel4.Controls.Add(Me.lblEmbala)
        Me.NicePanel4.Controls.Add(Me.Label13)
        Me.NicePanel4.Controls.Add(Me.Label5)
        Me.NicePanel4.Controls.Add(Me.sDesconto)
        Me.NicePanel4.Controls.Add(Me.sProd)
        Me.NicePanel4.Controls.Add(Me.Label17)
        Me.NicePanel4.Controls.Add(Me.sDesc1)
        Me.NicePanel4.Controls.Add(Me.Label19)
        Me.NicePanel4.Controls.Add(Me.sDesc2)
        Me.NicePanel4.Controls.Add(Me.sLiqSemDesc)
        Me.NicePanel4.Controls.Add(Me.sDesc3)
        Me.NicePanel4.Controls.Add(Me.sLiqComDesc)
        Me.NicePanel4.Controls.Add(Me.sDesc4)
        Me.NicePanel4.Controls.Add(Me.sObra)
        Me.NicePanel4.Controls.Add(Me.sQuant)
        Me.NicePanel4.Controls.Add(Me.Label16)
        Me.NicePanel4.Controls.Add(Me.sDesct1)
        Me.NicePanel4.Controls.Add(Me.sBonus)
        Me.NicePanel4.Controls.Add(Me.lblMoeda)
        Me.NicePanel4.Controls.Add(Me.Label15)
        Me.NicePanel4.Controls.Add(Me.sTaxaIva)
        Me.NicePanel4.Controls.Add(Me.Label10)
        Me.NicePanel4.Controls.Add(Me.Label14)
        Me.NicePanel4.Controls.Add(Me.Label11)
        Me.NicePanel4.Controls.Add(Me.sArm)
        Me.NicePanel4.Controls.Add(Me.sIvaTp)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage11
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.Sqoole
        HeaderImage12.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage12
        Me.NicePanel4.HeaderText = "Detalhes do Item"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(1, 370)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(699, 323)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Bottom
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
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle15.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle16.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel4.Style = PanelStyle8
        Me.NicePanel4.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightYellow
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label23.Location = New System.Drawing.Point(497, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(188, 22)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Não Actualiza Stocks"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sEncNum
        '
        Me.sEncNum.Location = New System.Drawing.Point(293, 268)
        Me.sEncNum.Name = "sEncNum"
        Me.sEncNum.OcxState = CType(resources.GetObject("sEncNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncNum.Size = New System.Drawing.Size(83, 22)
        Me.sEncNum.TabIndex = 55
        '
        'sEncLin
        '
        Me.sEncLin.Location = New System.Drawing.Point(380, 268)
        Me.sEncLin.Name = "sEncLin"
        Me.sEncLin.OcxState = CType(resources.GetObject("sEncLin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncLin.Size = New System.Drawing.Size(43, 22)
        Me.sEncLin.TabIndex = 54
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(204, 268)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 22)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Encomenda"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(182, 195)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 22)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Eur"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnitSemDesconto
        '
        Me.sUnitSemDesconto.Location = New System.Drawing.Point(91, 195)
        Me.sUnitSemDesconto.Name = "sUnitSemDesconto"
        Me.sUnitSemDesconto.OcxState = CType(resources.GetObject("sUnitSemDesconto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnitSemDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sUnitSemDesconto.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 195)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 22)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "Preço Unitº"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnConfirm
        '
        Appearance46.Image = CType(resources.GetObject("Appearance63.Image"), Object)
        Me.btnConfirm.Appearance = Appearance46
        Me.btnConfirm.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConfirm.Location = New System.Drawing.Point(594, 275)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(93, 40)
        Me.btnConfirm.TabIndex = 0
        Me.btnConfirm.Text = "Salva"
        Me.btnConfirm.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'PCF220_ListItens
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 757)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnHeader)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.btnPrev)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF220_ListItens"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Itens de Documento de Fornecedor"
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grid3Menu.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncLin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnitSemDesconto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
