' Layout of PCFFOR_Faturas: the same controls as its client twin PCFFCT_Faturas_de_Cliente, laid out the same way.
Partial Class PCFFOR_Faturas
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 0, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sit", 1)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo", 2)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero", 3)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vencimento", 4)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recebido", 5)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Saldo", 6)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Moeda", 7)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor", 8)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 9)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vend", 10)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stocks", 11)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IVA", 12)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Liquido", 13)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFFOR_Faturas))
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage21 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage22 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage19 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage20 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage23 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage21 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage22 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage24 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage23 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage24 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle10 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle10 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle19 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle20 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.sCond = New Infragistics.Win.Misc.UltraLabel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.sRemarks = New Infragistics.Win.Misc.UltraLabel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.sRecibos = New Infragistics.Win.Misc.UltraLabel()
        Me.sPrint = New Infragistics.Win.Misc.UltraLabel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sCambio = New Infragistics.Win.Misc.UltraLabel()
        Me.sMoeda = New Infragistics.Win.Misc.UltraLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.sRecvdDt = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sDocName = New Infragistics.Win.Misc.UltraLabel()
        Me.sClass = New Infragistics.Win.Misc.UltraLabel()
        Me.sRegion = New Infragistics.Win.Misc.UltraLabel()
        Me.sDept = New Infragistics.Win.Misc.UltraLabel()
        Me.sVend = New Infragistics.Win.Misc.UltraLabel()
        Me.sMethod = New Infragistics.Win.Misc.UltraLabel()
        Me.sRate = New Infragistics.Win.Misc.UltraLabel()
        Me.sPortesIva = New Infragistics.Win.Misc.UltraLabel()
        Me.sPortesX = New Infragistics.Win.Misc.UltraLabel()
        Me.sPortes = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesctX = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct = New Infragistics.Win.Misc.UltraLabel()
        Me.sRef = New Infragistics.Win.Misc.UltraLabel()
        Me.sPrazo = New Infragistics.Win.Misc.UltraLabel()
        Me.sNumber = New Infragistics.Win.Misc.UltraLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sVencDt = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblPaymt = New System.Windows.Forms.Label()
        Me.lblCond = New System.Windows.Forms.Label()
        Me.lblVend = New System.Windows.Forms.Label()
        Me.sInvDt = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblCliNm = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sIVAAmt = New Infragistics.Win.Misc.UltraLabel()
        Me.sComIva = New Infragistics.Win.Misc.UltraLabel()
        Me.sProforma = New Infragistics.Win.Misc.UltraLabel()
        Me.sRecvd = New Infragistics.Win.Misc.UltraLabel()
        Me.sSaldo = New Infragistics.Win.Misc.UltraLabel()
        Me.sSemIVA = New Infragistics.Win.Misc.UltraLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.sTotSaldo = New Infragistics.Win.Misc.UltraLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sTotRecebido = New Infragistics.Win.Misc.UltraLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.sTotFaturas = New Infragistics.Win.Misc.UltraLabel()
        Me.sStatus = New Infragistics.Win.Misc.UltraLabel()
        Me.sStocks = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sStatusC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sStatusB = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sStatusA = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.sTypes = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btnTxn = New Infragistics.Win.Misc.UltraButton()
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sRecvdDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sStatusC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn18.CellAppearance = Appearance13
        UltraGridColumn18.Header.VisiblePosition = 13
        UltraGridColumn18.Width = 70
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn19.CellAppearance = Appearance14
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn19.Width = 30
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn20.CellAppearance = Appearance15
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn20.Width = 35
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Width = 75
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn22.CellAppearance = Appearance16
        UltraGridColumn22.Header.VisiblePosition = 7
        UltraGridColumn22.Width = 90
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn23.CellAppearance = Appearance17
        UltraGridColumn23.Header.VisiblePosition = 8
        UltraGridColumn23.Width = 80
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn24.CellAppearance = Appearance18
        UltraGridColumn24.Header.VisiblePosition = 9
        UltraGridColumn24.Width = 80
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn25.CellAppearance = Appearance19
        UltraGridColumn25.Header.VisiblePosition = 10
        UltraGridColumn25.Width = 50
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn26.CellAppearance = Appearance20
        UltraGridColumn26.Header.VisiblePosition = 6
        UltraGridColumn26.Width = 80
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn27.CellAppearance = Appearance21
        UltraGridColumn27.Header.VisiblePosition = 0
        UltraGridColumn27.Width = 90
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn28.CellAppearance = Appearance22
        UltraGridColumn28.Header.VisiblePosition = 11
        UltraGridColumn28.Width = 60
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn29.CellAppearance = Appearance23
        UltraGridColumn29.Header.VisiblePosition = 12
        UltraGridColumn29.Width = 40
        Appearance24.TextHAlignAsString = "Right"
        UltraGridColumn30.CellAppearance = Appearance24
        UltraGridColumn30.Header.VisiblePosition = 5
        UltraGridColumn30.Width = 80
        Appearance25.TextHAlignAsString = "Right"
        UltraGridColumn31.CellAppearance = Appearance25
        UltraGridColumn31.Header.VisiblePosition = 4
        UltraGridColumn31.Width = 80
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(3, 47)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(1013, 248)
        Me.UltraGrid1.TabIndex = 134
        '
        'btnReturn
        '
        Appearance41.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        Me.btnReturn.Appearance = Appearance41
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(16, 536)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 44)
        Me.btnReturn.TabIndex = 143
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        Appearance42.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance42
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(72, 584)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 142
        '
        'btnPrev
        '
        Appearance43.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        Appearance43.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance43
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(16, 584)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 141
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.sCond)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.sRemarks)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.sRecibos)
        Me.GroupBox1.Controls.Add(Me.sPrint)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.sCambio)
        Me.GroupBox1.Controls.Add(Me.sMoeda)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.sRecvdDt)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.sDocName)
        Me.GroupBox1.Controls.Add(Me.sClass)
        Me.GroupBox1.Controls.Add(Me.sRegion)
        Me.GroupBox1.Controls.Add(Me.sDept)
        Me.GroupBox1.Controls.Add(Me.sVend)
        Me.GroupBox1.Controls.Add(Me.sMethod)
        Me.GroupBox1.Controls.Add(Me.sRate)
        Me.GroupBox1.Controls.Add(Me.sPortesIva)
        Me.GroupBox1.Controls.Add(Me.sPortesX)
        Me.GroupBox1.Controls.Add(Me.sPortes)
        Me.GroupBox1.Controls.Add(Me.sDesctX)
        Me.GroupBox1.Controls.Add(Me.sDesct)
        Me.GroupBox1.Controls.Add(Me.sRef)
        Me.GroupBox1.Controls.Add(Me.sPrazo)
        Me.GroupBox1.Controls.Add(Me.sNumber)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.sVencDt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblPaymt)
        Me.GroupBox1.Controls.Add(Me.lblCond)
        Me.GroupBox1.Controls.Add(Me.lblVend)
        Me.GroupBox1.Controls.Add(Me.sInvDt)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.lblCliNm)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 336)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(504, 312)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 15)
        Me.Label27.TabIndex = 187
        Me.Label27.Text = "Impressões"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'sCond
        '
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance44.TextHAlignAsString = "Left"
        Appearance44.TextVAlignAsString = "Middle"
        Me.sCond.Appearance = Appearance44
        Me.sCond.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCond.Location = New System.Drawing.Point(416, 144)
        Me.sCond.Name = "sCond"
        Me.sCond.Size = New System.Drawing.Size(208, 20)
        Me.sCond.TabIndex = 186
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(312, 144)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 22)
        Me.Label26.TabIndex = 185
        Me.Label26.Text = "Condições"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRemarks
        '
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance45.TextHAlignAsString = "Left"
        Appearance45.TextVAlignAsString = "Middle"
        Me.sRemarks.Appearance = Appearance45
        Me.sRemarks.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRemarks.Location = New System.Drawing.Point(120, 288)
        Me.sRemarks.Name = "sRemarks"
        Me.sRemarks.Size = New System.Drawing.Size(368, 40)
        Me.sRemarks.TabIndex = 184
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 288)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 22)
        Me.Label25.TabIndex = 183
        Me.Label25.Text = "Observações"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 264)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 22)
        Me.Label24.TabIndex = 182
        Me.Label24.Text = "Recibo"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecibos
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance46.TextHAlignAsString = "Left"
        Appearance46.TextVAlignAsString = "Middle"
        Me.sRecibos.Appearance = Appearance46
        Me.sRecibos.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRecibos.Location = New System.Drawing.Point(120, 264)
        Me.sRecibos.Name = "sRecibos"
        Me.sRecibos.Size = New System.Drawing.Size(424, 20)
        Me.sRecibos.TabIndex = 181
        '
        'sPrint
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.sPrint.Appearance = Appearance47
        Me.sPrint.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPrint.Location = New System.Drawing.Point(576, 312)
        Me.sPrint.Name = "sPrint"
        Me.sPrint.Size = New System.Drawing.Size(48, 20)
        Me.sPrint.TabIndex = 180
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(304, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 22)
        Me.Label23.TabIndex = 179
        Me.Label23.Text = "Cambio"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCambio
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.sCambio.Appearance = Appearance48
        Me.sCambio.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sCambio.Location = New System.Drawing.Point(208, 240)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 178
        '
        'sMoeda
        '
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance49.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance49.TextHAlignAsString = "Right"
        Appearance49.TextVAlignAsString = "Middle"
        Me.sMoeda.Appearance = Appearance49
        Me.sMoeda.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sMoeda.Location = New System.Drawing.Point(120, 240)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.Size = New System.Drawing.Size(80, 20)
        Me.sMoeda.TabIndex = 177
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 240)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 22)
        Me.Label22.TabIndex = 176
        Me.Label22.Text = "Moeda"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecvdDt
        '
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sRecvdDt.Appearance = Appearance50
        Me.sRecvdDt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sRecvdDt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRecvdDt.Location = New System.Drawing.Point(120, 144)
        Me.sRecvdDt.Name = "sRecvdDt"
        Me.sRecvdDt.Size = New System.Drawing.Size(96, 21)
        Me.sRecvdDt.TabIndex = 174
        Me.sRecvdDt.TabStop = False
        Me.sRecvdDt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 175
        Me.Label21.Text = "Data Recibo"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDocName
        '
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance51.FontData.BoldAsString = "True"
        Appearance51.FontData.Name = "Arial"
        Appearance51.FontData.SizeInPoints = 12.0!
        Appearance51.ForeColor = System.Drawing.Color.Maroon
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.sDocName.Appearance = Appearance51
        Me.sDocName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1
        Me.sDocName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDocName.Location = New System.Drawing.Point(8, 12)
        Me.sDocName.Name = "sDocName"
        Me.sDocName.Size = New System.Drawing.Size(616, 26)
        Me.sDocName.TabIndex = 173
        Me.sDocName.Text = "UltraLabel1"
        '
        'sClass
        '
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance52.TextHAlignAsString = "Left"
        Appearance52.TextVAlignAsString = "Middle"
        Me.sClass.Appearance = Appearance52
        Me.sClass.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sClass.Location = New System.Drawing.Point(416, 96)
        Me.sClass.Name = "sClass"
        Me.sClass.Size = New System.Drawing.Size(32, 20)
        Me.sClass.TabIndex = 172
        '
        'sRegion
        '
        Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance53.TextHAlignAsString = "Left"
        Appearance53.TextVAlignAsString = "Middle"
        Me.sRegion.Appearance = Appearance53
        Me.sRegion.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRegion.Location = New System.Drawing.Point(560, 120)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.Size = New System.Drawing.Size(64, 20)
        Me.sRegion.TabIndex = 171
        '
        'sDept
        '
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.TextVAlignAsString = "Middle"
        Me.sDept.Appearance = Appearance54
        Me.sDept.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDept.Location = New System.Drawing.Point(416, 120)
        Me.sDept.Name = "sDept"
        Me.sDept.Size = New System.Drawing.Size(64, 20)
        Me.sDept.TabIndex = 170
        '
        'sVend
        '
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.TextVAlignAsString = "Middle"
        Me.sVend.Appearance = Appearance55
        Me.sVend.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sVend.Location = New System.Drawing.Point(416, 72)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(64, 20)
        Me.sVend.TabIndex = 169
        '
        'sMethod
        '
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance56.TextHAlignAsString = "Left"
        Appearance56.TextVAlignAsString = "Middle"
        Me.sMethod.Appearance = Appearance56
        Me.sMethod.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sMethod.Location = New System.Drawing.Point(416, 48)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.Size = New System.Drawing.Size(64, 20)
        Me.sMethod.TabIndex = 168
        '
        'sRate
        '
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.sRate.Appearance = Appearance57
        Me.sRate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRate.Location = New System.Drawing.Point(560, 72)
        Me.sRate.Name = "sRate"
        Me.sRate.Size = New System.Drawing.Size(64, 20)
        Me.sRate.TabIndex = 167
        '
        'sPortesIva
        '
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.sPortesIva.Appearance = Appearance58
        Me.sPortesIva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPortesIva.Location = New System.Drawing.Point(488, 216)
        Me.sPortesIva.Name = "sPortesIva"
        Me.sPortesIva.Size = New System.Drawing.Size(48, 20)
        Me.sPortesIva.TabIndex = 166
        '
        'sPortesX
        '
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance59.TextHAlignAsString = "Left"
        Appearance59.TextVAlignAsString = "Middle"
        Me.sPortesX.Appearance = Appearance59
        Me.sPortesX.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPortesX.Location = New System.Drawing.Point(208, 216)
        Me.sPortesX.Name = "sPortesX"
        Me.sPortesX.Size = New System.Drawing.Size(272, 20)
        Me.sPortesX.TabIndex = 165
        '
        'sPortes
        '
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance60.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.sPortes.Appearance = Appearance60
        Me.sPortes.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPortes.Location = New System.Drawing.Point(120, 216)
        Me.sPortes.Name = "sPortes"
        Me.sPortes.Size = New System.Drawing.Size(80, 20)
        Me.sPortes.TabIndex = 164
        '
        'sDesctX
        '
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.TextVAlignAsString = "Middle"
        Me.sDesctX.Appearance = Appearance61
        Me.sDesctX.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesctX.Location = New System.Drawing.Point(208, 192)
        Me.sDesctX.Name = "sDesctX"
        Me.sDesctX.Size = New System.Drawing.Size(272, 20)
        Me.sDesctX.TabIndex = 163
        '
        'sDesct
        '
        Appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.sDesct.Appearance = Appearance62
        Me.sDesct.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesct.Location = New System.Drawing.Point(120, 192)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.Size = New System.Drawing.Size(80, 20)
        Me.sDesct.TabIndex = 162
        '
        'sRef
        '
        Appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance63.TextHAlignAsString = "Left"
        Appearance63.TextVAlignAsString = "Middle"
        Me.sRef.Appearance = Appearance63
        Me.sRef.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRef.Location = New System.Drawing.Point(120, 168)
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(360, 20)
        Me.sRef.TabIndex = 161
        '
        'sPrazo
        '
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance64.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance64.TextHAlignAsString = "Right"
        Appearance64.TextVAlignAsString = "Middle"
        Me.sPrazo.Appearance = Appearance64
        Me.sPrazo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPrazo.Location = New System.Drawing.Point(120, 96)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.Size = New System.Drawing.Size(48, 20)
        Me.sPrazo.TabIndex = 160
        '
        'sNumber
        '
        Appearance65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance65.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance65.TextHAlignAsString = "Left"
        Appearance65.TextVAlignAsString = "Middle"
        Me.sNumber.Appearance = Appearance65
        Me.sNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sNumber.Location = New System.Drawing.Point(120, 48)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.Size = New System.Drawing.Size(88, 20)
        Me.sNumber.TabIndex = 159
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(496, 204)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 12)
        Me.Label17.TabIndex = 158
        Me.Label17.Text = "IVA"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 216)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 22)
        Me.Label16.TabIndex = 154
        Me.Label16.Text = "Portes"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 22)
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "Desconto"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(312, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 22)
        Me.Label10.TabIndex = 149
        Me.Label10.Text = "Classe"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(488, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "Comissão"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 22)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "Ref"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVencDt
        '
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sVencDt.Appearance = Appearance66
        Me.sVencDt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sVencDt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sVencDt.Location = New System.Drawing.Point(120, 120)
        Me.sVencDt.Name = "sVencDt"
        Me.sVencDt.Size = New System.Drawing.Size(96, 21)
        Me.sVencDt.TabIndex = 137
        Me.sVencDt.TabStop = False
        Me.sVencDt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Data Vencimento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(504, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 22)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Região"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(312, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 22)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "Departamento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 22)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "dias"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaymt
        '
        Me.lblPaymt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymt.Location = New System.Drawing.Point(8, 96)
        Me.lblPaymt.Name = "lblPaymt"
        Me.lblPaymt.Size = New System.Drawing.Size(104, 22)
        Me.lblPaymt.TabIndex = 130
        Me.lblPaymt.Text = "Prazo de Pagº"
        Me.lblPaymt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCond
        '
        Me.lblCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCond.Location = New System.Drawing.Point(312, 48)
        Me.lblCond.Name = "lblCond"
        Me.lblCond.Size = New System.Drawing.Size(96, 22)
        Me.lblCond.TabIndex = 129
        Me.lblCond.Text = "Método de Pagº"
        Me.lblCond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(312, 72)
        Me.lblVend.Name = "lblVend"
        Me.lblVend.Size = New System.Drawing.Size(96, 20)
        Me.lblVend.TabIndex = 128
        Me.lblVend.Text = "Vendedor"
        Me.lblVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInvDt
        '
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sInvDt.Appearance = Appearance67
        Me.sInvDt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sInvDt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sInvDt.Location = New System.Drawing.Point(120, 72)
        Me.sInvDt.Name = "sInvDt"
        Me.sInvDt.Size = New System.Drawing.Size(96, 21)
        Me.sInvDt.TabIndex = 122
        Me.sInvDt.TabStop = False
        Me.sInvDt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 123
        Me.Label15.Text = "Data Documento"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(8, 48)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(104, 24)
        Me.lblCliNm.TabIndex = 118
        Me.lblCliNm.Text = "Número"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.sIVAAmt)
        Me.GroupBox2.Controls.Add(Me.sComIva)
        Me.GroupBox2.Controls.Add(Me.sProforma)
        Me.GroupBox2.Controls.Add(Me.sRecvd)
        Me.GroupBox2.Controls.Add(Me.sSaldo)
        Me.GroupBox2.Controls.Add(Me.sSemIVA)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 168)
        Me.GroupBox2.TabIndex = 146
        Me.GroupBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 24)
        Me.Label14.TabIndex = 150
        Me.Label14.Text = "Saldo"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIVAAmt
        '
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance68.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance68.TextHAlignAsString = "Right"
        Appearance68.TextVAlignAsString = "Middle"
        Me.sIVAAmt.Appearance = Appearance68
        Me.sIVAAmt.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sIVAAmt.Location = New System.Drawing.Point(104, 40)
        Me.sIVAAmt.Name = "sIVAAmt"
        Me.sIVAAmt.Size = New System.Drawing.Size(88, 20)
        Me.sIVAAmt.TabIndex = 149
        '
        'sComIva
        '
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.sComIva.Appearance = Appearance69
        Me.sComIva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sComIva.Location = New System.Drawing.Point(104, 64)
        Me.sComIva.Name = "sComIva"
        Me.sComIva.Size = New System.Drawing.Size(88, 20)
        Me.sComIva.TabIndex = 148
        '
        'sProforma
        '
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance70.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance70.TextHAlignAsString = "Right"
        Appearance70.TextVAlignAsString = "Middle"
        Me.sProforma.Appearance = Appearance70
        Me.sProforma.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sProforma.Location = New System.Drawing.Point(104, 88)
        Me.sProforma.Name = "sProforma"
        Me.sProforma.Size = New System.Drawing.Size(88, 20)
        Me.sProforma.TabIndex = 147
        '
        'sRecvd
        '
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance71.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.sRecvd.Appearance = Appearance71
        Me.sRecvd.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRecvd.Location = New System.Drawing.Point(104, 112)
        Me.sRecvd.Name = "sRecvd"
        Me.sRecvd.Size = New System.Drawing.Size(88, 20)
        Me.sRecvd.TabIndex = 146
        '
        'sSaldo
        '
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance72.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.sSaldo.Appearance = Appearance72
        Me.sSaldo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sSaldo.Location = New System.Drawing.Point(104, 136)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.Size = New System.Drawing.Size(88, 20)
        Me.sSaldo.TabIndex = 145
        '
        'sSemIVA
        '
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance73.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.sSemIVA.Appearance = Appearance73
        Me.sSemIVA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sSemIVA.Location = New System.Drawing.Point(104, 16)
        Me.sSemIVA.Name = "sSemIVA"
        Me.sSemIVA.Size = New System.Drawing.Size(88, 20)
        Me.sSemIVA.TabIndex = 144
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 142
        Me.Label8.Text = "Pago"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 140
        Me.Label7.Text = "Proforma"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Valor Liquido"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 133
        Me.Label13.Text = "Total com IVA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 132
        Me.Label12.Text = "IVA"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.sTotSaldo)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.sTotRecebido)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.sTotFaturas)
        Me.Panel1.Location = New System.Drawing.Point(216, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 136)
        Me.Panel1.TabIndex = 161
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(24, 86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 16)
        Me.Label20.TabIndex = 163
        Me.Label20.Text = "Saldo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTotSaldo
        '
        Appearance74.BackColor = System.Drawing.Color.Honeydew
        Appearance74.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.sTotSaldo.Appearance = Appearance74
        Me.sTotSaldo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotSaldo.Location = New System.Drawing.Point(24, 102)
        Me.sTotSaldo.Name = "sTotSaldo"
        Me.sTotSaldo.Size = New System.Drawing.Size(88, 20)
        Me.sTotSaldo.TabIndex = 162
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 161
        Me.Label19.Text = "Recebido"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTotRecebido
        '
        Appearance75.BackColor = System.Drawing.Color.Honeydew
        Appearance75.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance75.TextHAlignAsString = "Right"
        Appearance75.TextVAlignAsString = "Middle"
        Me.sTotRecebido.Appearance = Appearance75
        Me.sTotRecebido.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotRecebido.Location = New System.Drawing.Point(24, 62)
        Me.sTotRecebido.Name = "sTotRecebido"
        Me.sTotRecebido.Size = New System.Drawing.Size(88, 20)
        Me.sTotRecebido.TabIndex = 160
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(24, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 159
        Me.Label18.Text = "Total"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTotFaturas
        '
        Appearance76.BackColor = System.Drawing.Color.Honeydew
        Appearance76.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance76.TextHAlignAsString = "Right"
        Appearance76.TextVAlignAsString = "Middle"
        Me.sTotFaturas.Appearance = Appearance76
        Me.sTotFaturas.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotFaturas.Location = New System.Drawing.Point(24, 22)
        Me.sTotFaturas.Name = "sTotFaturas"
        Me.sTotFaturas.Size = New System.Drawing.Size(88, 20)
        Me.sTotFaturas.TabIndex = 158
        '
        'sStatus
        '
        Appearance77.BackColor = System.Drawing.Color.Gold
        Appearance77.BackColor2 = System.Drawing.Color.DarkGray
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance77.ForeColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.sStatus.Appearance = Appearance77
        Me.sStatus.BackColorInternal = System.Drawing.Color.Silver
        Me.sStatus.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.RoundedThick
        Me.sStatus.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded1
        Me.sStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStatus.ImageSize = New System.Drawing.Size(32, 32)
        Me.sStatus.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.sStatus.Location = New System.Drawing.Point(8, 8)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(200, 40)
        Me.sStatus.TabIndex = 162
        Me.sStatus.Text = "Aberto"
        '
        'sStocks
        '
        Me.sStocks.Location = New System.Drawing.Point(40, 56)
        Me.sStocks.Name = "sStocks"
        Me.sStocks.Size = New System.Drawing.Size(152, 24)
        Me.sStocks.TabIndex = 163
        Me.sStocks.Text = "Actualiza Stocks"
        '
        'btnFicha
        '
        Appearance79.Image = CType(resources.GetObject("Appearance56.Image"), Object)
        Me.btnFicha.Appearance = Appearance79
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(16, 488)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(104, 44)
        Me.btnFicha.TabIndex = 165
        Me.btnFicha.Text = "Ficha"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sStatusC)
        Me.GroupBox3.Controls.Add(Me.sStatusB)
        Me.GroupBox3.Controls.Add(Me.sStatusA)
        Me.GroupBox3.Location = New System.Drawing.Point(216, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(136, 96)
        Me.GroupBox3.TabIndex = 166
        Me.GroupBox3.TabStop = False
        '
        'sStatusC
        '
        Me.sStatusC.Location = New System.Drawing.Point(16, 64)
        Me.sStatusC.Name = "sStatusC"
        Me.sStatusC.Size = New System.Drawing.Size(88, 24)
        Me.sStatusC.TabIndex = 154
        Me.sStatusC.Text = "Situação C"
        '
        'sStatusB
        '
        Me.sStatusB.Location = New System.Drawing.Point(16, 40)
        Me.sStatusB.Name = "sStatusB"
        Me.sStatusB.Size = New System.Drawing.Size(88, 24)
        Me.sStatusB.TabIndex = 153
        Me.sStatusB.Text = "Situação B"
        '
        'sStatusA
        '
        Me.sStatusA.Location = New System.Drawing.Point(16, 16)
        Me.sStatusA.Name = "sStatusA"
        Me.sStatusA.Size = New System.Drawing.Size(88, 24)
        Me.sStatusA.TabIndex = 152
        Me.sStatusA.Text = "Situação A"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.sTypes)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 256)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(344, 80)
        Me.GroupBox4.TabIndex = 167
        Me.GroupBox4.TabStop = False
        '
        'sTypes
        '
        Me.sTypes.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Todos"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Faturas"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "Guias"
        ValueListItem4.DataValue = "ValueListItem3"
        ValueListItem4.DisplayText = "Créditos"
        ValueListItem5.DataValue = "ValueListItem4"
        ValueListItem5.DisplayText = "Débitos"
        ValueListItem6.DataValue = "ValueListItem6"
        ValueListItem6.DisplayText = "Proformas"
        ValueListItem7.DataValue = "ValueListItem6"
        ValueListItem7.DisplayText = "G.T."
        ValueListItem8.DataValue = "ValueListItem7"
        ValueListItem8.DisplayText = "F.R."
        Me.sTypes.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.sTypes.ItemSpacingHorizontal = 5
        Me.sTypes.ItemSpacingVertical = 5
        Me.sTypes.Location = New System.Drawing.Point(40, 24)
        Me.sTypes.Name = "sTypes"
        Me.sTypes.Size = New System.Drawing.Size(296, 40)
        Me.sTypes.TabIndex = 145
        '
        'btnTxn
        '
        Appearance80.Image = CType(resources.GetObject("Appearance78.Image"), Object)
        Me.btnTxn.Appearance = Appearance80
        Me.btnTxn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTxn.Location = New System.Drawing.Point(16, 392)
        Me.btnTxn.Name = "btnTxn"
        Me.btnTxn.Size = New System.Drawing.Size(104, 44)
        Me.btnTxn.TabIndex = 168
        Me.btnTxn.Text = "Trans"
        '
        'btnCRec
        '
        Appearance81.Image = CType(resources.GetObject("Appearance59.Image"), Object)
        Me.btnCRec.Appearance = Appearance81
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(16, 344)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(104, 44)
        Me.btnCRec.TabIndex = 169
        Me.btnCRec.Text = "C/Pagar"
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage21.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage21.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage21.Image = Nothing
        ContainerImage21.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage21.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage21
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.UltraGrid1)
        HeaderImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage17.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage17
        Me.NicePanel2.FooterText = "mPath1"
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.List
        HeaderImage18.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage18
        Me.NicePanel2.HeaderText = "Lista de Faturas"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(152, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(1024, 304)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleWithThin
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Inset
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle7.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonalLine
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle13.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel2.Style = PanelStyle7
        Me.NicePanel2.TabIndex = 250
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage22.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage22.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage22.Image = Nothing
        ContainerImage22.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage22.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage22
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.btnFicha)
        Me.NicePanel1.Controls.Add(Me.btnCRec)
        Me.NicePanel1.Controls.Add(Me.btnTxn)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        HeaderImage19.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage19.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage19
        Me.NicePanel1.FooterText = "PCFFOR_Faturas"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.Information
        HeaderImage20.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage20
        Me.NicePanel1.HeaderText = "Info"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(136, 664)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleWithThin
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Inset
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonalLine
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle15.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle16.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel1.Style = PanelStyle8
        Me.NicePanel1.TabIndex = 251
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage23.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage23.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage23.Image = Nothing
        ContainerImage23.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage23.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage23
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.GroupBox1)
        HeaderImage21.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage21.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage21
        Me.NicePanel3.FooterText = "mPath1"
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage22.ClipArt = PureComponents.NicePanel.ImageClipArt.List
        HeaderImage22.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage22
        Me.NicePanel3.HeaderText = "Lista de Ficheiros"
        Me.NicePanel3.HeaderVisible = False
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(152, 320)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(656, 352)
        ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleWithThin
        ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Inset
        ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle9.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle9.ForeColor = System.Drawing.Color.Black
        ContainerStyle9.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle9.ContainerStyle = ContainerStyle9
        PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonalLine
        PanelHeaderStyle17.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle17.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle17.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle17.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle9.FooterStyle = PanelHeaderStyle17
        PanelHeaderStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle18.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle18.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle18.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle18.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle18.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle18.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle9.HeaderStyle = PanelHeaderStyle18
        Me.NicePanel3.Style = PanelStyle9
        Me.NicePanel3.TabIndex = 252
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage24.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage24.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage24.Image = Nothing
        ContainerImage24.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage24.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage24
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.sStatus)
        Me.NicePanel4.Controls.Add(Me.GroupBox2)
        Me.NicePanel4.Controls.Add(Me.Panel1)
        Me.NicePanel4.Controls.Add(Me.sStocks)
        Me.NicePanel4.Controls.Add(Me.GroupBox3)
        Me.NicePanel4.Controls.Add(Me.GroupBox4)
        HeaderImage23.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage23.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage23
        Me.NicePanel4.FooterText = "mPath1"
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage24.ClipArt = PureComponents.NicePanel.ImageClipArt.List
        HeaderImage24.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage24
        Me.NicePanel4.HeaderText = "Lista de Ficheiros"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(816, 320)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(360, 352)
        ContainerStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle10.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle10.BorderStyle = PureComponents.NicePanel.BorderStyle.SingleWithThin
        ContainerStyle10.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Inset
        ContainerStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle10.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle10.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle10.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle10.ForeColor = System.Drawing.Color.Black
        ContainerStyle10.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle10.ContainerStyle = ContainerStyle10
        PanelHeaderStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle19.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonalLine
        PanelHeaderStyle19.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle19.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle19.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle19.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle10.FooterStyle = PanelHeaderStyle19
        PanelHeaderStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle20.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle20.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle20.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle20.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle20.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle20.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle10.HeaderStyle = PanelHeaderStyle20
        Me.NicePanel4.Style = PanelStyle10
        Me.NicePanel4.TabIndex = 253
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFFOR_Faturas
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1182, 676)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFFOR_Faturas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documentos do Fornecedor ..."
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.sRecvdDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.sStatusC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.sTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
