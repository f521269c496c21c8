<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFFOR_Transacções
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFFOR_Transacções))
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdName", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 3)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 4)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sit", 5)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor", 6)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unit", 7)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo", 8)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 9)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ActStk", 10, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.sAll = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sGrupo = New Infragistics.Win.Misc.UltraLabel()
        Me.sEnc = New Infragistics.Win.Misc.UltraLabel()
        Me.lDesct = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sObra = New Infragistics.Win.Misc.UltraLabel()
        Me.lLiq = New System.Windows.Forms.Label()
        Me.sClass = New Infragistics.Win.Misc.UltraLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lPrUnit = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lQuant = New System.Windows.Forms.Label()
        Me.sTotal = New Infragistics.Win.Misc.UltraLabel()
        Me.sArm = New Infragistics.Win.Misc.UltraLabel()
        Me.sEncLin = New Infragistics.Win.Misc.UltraLabel()
        Me.lCusto = New System.Windows.Forms.Label()
        Me.lTot2 = New System.Windows.Forms.Label()
        Me.sVend = New Infragistics.Win.Misc.UltraLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sIVAValue = New Infragistics.Win.Misc.UltraLabel()
        Me.lUnit = New System.Windows.Forms.Label()
        Me.lTotIva = New System.Windows.Forms.Label()
        Me.sDesc2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc3 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc4 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sLinha = New Infragistics.Win.Misc.UltraLabel()
        Me.sProduct = New Infragistics.Win.Misc.UltraLabel()
        Me.lTot1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sCliEnc = New Infragistics.Win.Misc.UltraLabel()
        Me.sCusto = New Infragistics.Win.Misc.UltraLabel()
        Me.sUnit2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sUnit = New Infragistics.Win.Misc.UltraLabel()
        Me.sQuant = New Infragistics.Win.Misc.UltraLabel()
        Me.sCambio = New Infragistics.Win.Misc.UltraLabel()
        Me.sUn = New Infragistics.Win.Misc.UltraLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sMoeda = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sDesct2 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sDesct3 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sDesct4 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lTaxaIva = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sTaxaIVA = New Infragistics.Win.Misc.UltraLabel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel6.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage1
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.UltraGrid1)
        Me.NicePanel6.Controls.Add(Me.sAll)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage1
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel6.HeaderImage = HeaderImage2
        Me.NicePanel6.HeaderText = "Transacções do Fornecedor"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(2, 2)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(1004, 336)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel6.Style = PanelStyle1
        Me.NicePanel6.TabIndex = 213
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance1.BackColor = System.Drawing.Color.White
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.Caption = "Número"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 88
        UltraGridColumn2.Header.Caption = "Produto"
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn2.Width = 83
        UltraGridColumn3.Header.Caption = "Nome"
        UltraGridColumn3.Header.VisiblePosition = 5
        UltraGridColumn3.Width = 322
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance2
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.Width = 98
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance3
        UltraGridColumn5.Header.VisiblePosition = 10
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 70
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance4
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn6.Width = 34
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance5
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Width = 92
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance6
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Width = 71
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Width = 57
        UltraGridColumn10.Header.VisiblePosition = 7
        UltraGridColumn10.Width = 84
        UltraGridColumn11.Header.Caption = "Act"
        UltraGridColumn11.Header.VisiblePosition = 6
        UltraGridColumn11.Width = 35
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance8.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Appearance9.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance9.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = CType(1, Infragistics.Win.UltraWinGrid.RowSizing)
        Appearance10.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance10.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = Appearance10
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(989, 280)
        Me.UltraGrid1.TabIndex = 134
        '
        'sAll
        '
        Appearance11.FontData.BoldAsString = "False"
        Appearance11.ForeColor = System.Drawing.Color.White
        Me.sAll.Appearance = Appearance11
        Me.sAll.BackColor = System.Drawing.Color.Transparent
        Me.sAll.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAll.Location = New System.Drawing.Point(590, 7)
        Me.sAll.Name = "sAll"
        Me.sAll.Size = New System.Drawing.Size(292, 23)
        Me.sAll.TabIndex = 214
        Me.sAll.Text = "Só os que actualizam Stocks"
        '
        'sGrupo
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sGrupo.Appearance = Appearance12
        Me.sGrupo.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sGrupo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sGrupo.Location = New System.Drawing.Point(564, 162)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.Size = New System.Drawing.Size(53, 20)
        Me.sGrupo.TabIndex = 245
        '
        'sEnc
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance13.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.sEnc.Appearance = Appearance13
        Me.sEnc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sEnc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sEnc.Location = New System.Drawing.Point(162, 24)
        Me.sEnc.Name = "sEnc"
        Me.sEnc.Size = New System.Drawing.Size(91, 20)
        Me.sEnc.TabIndex = 228
        '
        'lDesct
        '
        Me.lDesct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDesct.ForeColor = System.Drawing.Color.Black
        Me.lDesct.Location = New System.Drawing.Point(13, 80)
        Me.lDesct.Name = "lDesct"
        Me.lDesct.Size = New System.Drawing.Size(104, 20)
        Me.lDesct.TabIndex = 192
        Me.lDesct.Text = "Descontos"
        Me.lDesct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(434, 161)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 20)
        Me.Label15.TabIndex = 244
        Me.Label15.Text = "Grupo"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObra
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance14.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.sObra.Appearance = Appearance14
        Me.sObra.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sObra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sObra.Location = New System.Drawing.Point(162, 47)
        Me.sObra.Name = "sObra"
        Me.sObra.Size = New System.Drawing.Size(91, 20)
        Me.sObra.TabIndex = 230
        '
        'lLiq
        '
        Me.lLiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lLiq.ForeColor = System.Drawing.Color.Black
        Me.lLiq.Location = New System.Drawing.Point(515, 81)
        Me.lLiq.Name = "lLiq"
        Me.lLiq.Size = New System.Drawing.Size(117, 20)
        Me.lLiq.TabIndex = 194
        Me.lLiq.Text = "Preço c/desconto"
        Me.lLiq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClass
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance15.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.sClass.Appearance = Appearance15
        Me.sClass.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sClass.Location = New System.Drawing.Point(564, 140)
        Me.sClass.Name = "sClass"
        Me.sClass.Size = New System.Drawing.Size(53, 20)
        Me.sClass.TabIndex = 243
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(434, 139)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(125, 20)
        Me.Label14.TabIndex = 242
        Me.Label14.Text = "Classe"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lPrUnit
        '
        Me.lPrUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrUnit.ForeColor = System.Drawing.Color.Black
        Me.lPrUnit.Location = New System.Drawing.Point(13, 54)
        Me.lPrUnit.Name = "lPrUnit"
        Me.lPrUnit.Size = New System.Drawing.Size(104, 20)
        Me.lPrUnit.TabIndex = 191
        Me.lPrUnit.Text = "Preço Unitário"
        Me.lPrUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(32, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 20)
        Me.Label10.TabIndex = 232
        Me.Label10.Text = "Armazém"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lQuant
        '
        Me.lQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lQuant.ForeColor = System.Drawing.Color.Black
        Me.lQuant.Location = New System.Drawing.Point(13, 30)
        Me.lQuant.Name = "lQuant"
        Me.lQuant.Size = New System.Drawing.Size(104, 20)
        Me.lQuant.TabIndex = 190
        Me.lQuant.Text = "Quantidade"
        Me.lQuant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotal
        '
        Appearance16.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance16.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.sTotal.Appearance = Appearance16
        Me.sTotal.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTotal.Location = New System.Drawing.Point(124, 224)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(96, 20)
        Me.sTotal.TabIndex = 141
        '
        'sArm
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance17.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.sArm.Appearance = Appearance17
        Me.sArm.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sArm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sArm.Location = New System.Drawing.Point(162, 69)
        Me.sArm.Name = "sArm"
        Me.sArm.Size = New System.Drawing.Size(31, 20)
        Me.sArm.TabIndex = 233
        '
        'sEncLin
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance18.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sEncLin.Appearance = Appearance18
        Me.sEncLin.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sEncLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sEncLin.Location = New System.Drawing.Point(257, 24)
        Me.sEncLin.Name = "sEncLin"
        Me.sEncLin.Size = New System.Drawing.Size(39, 20)
        Me.sEncLin.TabIndex = 236
        '
        'lCusto
        '
        Me.lCusto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCusto.ForeColor = System.Drawing.Color.Black
        Me.lCusto.Location = New System.Drawing.Point(13, 151)
        Me.lCusto.Name = "lCusto"
        Me.lCusto.Size = New System.Drawing.Size(104, 20)
        Me.lCusto.TabIndex = 196
        Me.lCusto.Text = "Custos Associados"
        Me.lCusto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTot2
        '
        Me.lTot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot2.ForeColor = System.Drawing.Color.Black
        Me.lTot2.Location = New System.Drawing.Point(13, 224)
        Me.lTot2.Name = "lTot2"
        Me.lTot2.Size = New System.Drawing.Size(104, 20)
        Me.lTot2.TabIndex = 138
        Me.lTot2.Text = "Valor com IVA"
        Me.lTot2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVend
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance19.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sVend.Appearance = Appearance19
        Me.sVend.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sVend.Location = New System.Drawing.Point(564, 119)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(53, 20)
        Me.sVend.TabIndex = 241
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(434, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 20)
        Me.Label13.TabIndex = 240
        Me.Label13.Text = "Vendedor"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(32, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 20)
        Me.Label12.TabIndex = 238
        Me.Label12.Text = "Encª Fornecedor"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sKm
        '
        Appearance20.FontData.BoldAsString = "False"
        Appearance20.FontData.SizeInPoints = 9.0!
        Appearance20.ForeColor = System.Drawing.Color.Black
        Me.sKm.Appearance = Appearance20
        Me.sKm.Location = New System.Drawing.Point(226, 54)
        Me.sKm.Name = "sKm"
        Me.sKm.Size = New System.Drawing.Size(80, 20)
        Me.sKm.TabIndex = 189
        Me.sKm.Text = "por Km"
        '
        'sIVAValue
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sIVAValue.Appearance = Appearance21
        Me.sIVAValue.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sIVAValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sIVAValue.Location = New System.Drawing.Point(124, 199)
        Me.sIVAValue.Name = "sIVAValue"
        Me.sIVAValue.Size = New System.Drawing.Size(96, 20)
        Me.sIVAValue.TabIndex = 140
        '
        'lUnit
        '
        Me.lUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lUnit.ForeColor = System.Drawing.Color.Black
        Me.lUnit.Location = New System.Drawing.Point(226, 31)
        Me.lUnit.Name = "lUnit"
        Me.lUnit.Size = New System.Drawing.Size(104, 20)
        Me.lUnit.TabIndex = 197
        Me.lUnit.Text = "Unidades"
        Me.lUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTotIva
        '
        Me.lTotIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotIva.ForeColor = System.Drawing.Color.Black
        Me.lTotIva.Location = New System.Drawing.Point(13, 199)
        Me.lTotIva.Name = "lTotIva"
        Me.lTotIva.Size = New System.Drawing.Size(104, 20)
        Me.lTotIva.TabIndex = 137
        Me.lTotIva.Text = "IVA"
        Me.lTotIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesc2
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance22.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sDesc2.Appearance = Appearance22
        Me.sDesc2.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesc2.Location = New System.Drawing.Point(8, 69)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.Size = New System.Drawing.Size(321, 20)
        Me.sDesc2.TabIndex = 204
        '
        'sLiq
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance23.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.sLiq.Appearance = Appearance23
        Me.sLiq.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sLiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sLiq.Location = New System.Drawing.Point(124, 176)
        Me.sLiq.Name = "sLiq"
        Me.sLiq.Size = New System.Drawing.Size(96, 20)
        Me.sLiq.TabIndex = 139
        '
        'sDesc3
        '
        Appearance24.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance24.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.sDesc3.Appearance = Appearance24
        Me.sDesc3.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesc3.Location = New System.Drawing.Point(8, 93)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.Size = New System.Drawing.Size(321, 20)
        Me.sDesc3.TabIndex = 205
        '
        'sDesc4
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance25.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.sDesc4.Appearance = Appearance25
        Me.sDesc4.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesc4.Location = New System.Drawing.Point(8, 117)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.Size = New System.Drawing.Size(321, 20)
        Me.sDesc4.TabIndex = 206
        '
        'sDesc1
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance26.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.sDesc1.Appearance = Appearance26
        Me.sDesc1.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesc1.Location = New System.Drawing.Point(8, 45)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.Size = New System.Drawing.Size(321, 20)
        Me.sDesc1.TabIndex = 221
        '
        'sLinha
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance27.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance27.TextHAlignAsString = "Left"
        Appearance27.TextVAlignAsString = "Middle"
        Me.sLinha.Appearance = Appearance27
        Me.sLinha.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sLinha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sLinha.Location = New System.Drawing.Point(290, 20)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.Size = New System.Drawing.Size(39, 20)
        Me.sLinha.TabIndex = 237
        '
        'sProduct
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance28.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.sProduct.Appearance = Appearance28
        Me.sProduct.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sProduct.Location = New System.Drawing.Point(8, 21)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(104, 20)
        Me.sProduct.TabIndex = 222
        '
        'lTot1
        '
        Me.lTot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot1.ForeColor = System.Drawing.Color.Black
        Me.lTot1.Location = New System.Drawing.Point(13, 176)
        Me.lTot1.Name = "lTot1"
        Me.lTot1.Size = New System.Drawing.Size(104, 20)
        Me.lTot1.TabIndex = 136
        Me.lTot1.Text = "Valor sem IVA"
        Me.lTot1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sDesc2)
        Me.GroupBox1.Controls.Add(Me.sDesc3)
        Me.GroupBox1.Controls.Add(Me.sDesc4)
        Me.GroupBox1.Controls.Add(Me.sDesc1)
        Me.GroupBox1.Controls.Add(Me.sProduct)
        Me.GroupBox1.Controls.Add(Me.sLinha)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(659, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 144)
        Me.GroupBox1.TabIndex = 246
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Produto / Descrição"
        '
        'sCliEnc
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance29.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.sCliEnc.Appearance = Appearance29
        Me.sCliEnc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sCliEnc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCliEnc.Location = New System.Drawing.Point(162, 91)
        Me.sCliEnc.Name = "sCliEnc"
        Me.sCliEnc.Size = New System.Drawing.Size(91, 20)
        Me.sCliEnc.TabIndex = 239
        '
        'sCusto
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance30.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.sCusto.Appearance = Appearance30
        Me.sCusto.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sCusto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCusto.Location = New System.Drawing.Point(123, 151)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.Size = New System.Drawing.Size(96, 20)
        Me.sCusto.TabIndex = 198
        '
        'sUnit2
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance31.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.sUnit2.Appearance = Appearance31
        Me.sUnit2.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUnit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sUnit2.Location = New System.Drawing.Point(422, 81)
        Me.sUnit2.Name = "sUnit2"
        Me.sUnit2.Size = New System.Drawing.Size(88, 20)
        Me.sUnit2.TabIndex = 199
        '
        'sUnit
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance32.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.sUnit.Appearance = Appearance32
        Me.sUnit.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sUnit.Location = New System.Drawing.Point(123, 54)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.Size = New System.Drawing.Size(96, 20)
        Me.sUnit.TabIndex = 200
        '
        'sQuant
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance33.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.sQuant.Appearance = Appearance33
        Me.sQuant.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sQuant.Location = New System.Drawing.Point(123, 30)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.Size = New System.Drawing.Size(88, 20)
        Me.sQuant.TabIndex = 201
        '
        'sCambio
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance34.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.sCambio.Appearance = Appearance34
        Me.sCambio.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCambio.Location = New System.Drawing.Point(311, 128)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.Size = New System.Drawing.Size(86, 20)
        Me.sCambio.TabIndex = 226
        '
        'sUn
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance35.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.sUn.Appearance = Appearance35
        Me.sUn.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sUn.Location = New System.Drawing.Point(336, 31)
        Me.sUn.Name = "sUn"
        Me.sUn.Size = New System.Drawing.Size(56, 20)
        Me.sUn.TabIndex = 208
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(197, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 20)
        Me.Label6.TabIndex = 225
        Me.Label6.Text = "Câmbio"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMoeda
        '
        Appearance36.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance36.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance36.TextHAlignAsString = "Left"
        Appearance36.TextVAlignAsString = "Middle"
        Me.sMoeda.Appearance = Appearance36
        Me.sMoeda.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMoeda.Location = New System.Drawing.Point(123, 128)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.Size = New System.Drawing.Size(56, 20)
        Me.sMoeda.TabIndex = 224
        '
        'sDesct1
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance37.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.sDesct1.Appearance = Appearance37
        Me.sDesct1.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesct1.Location = New System.Drawing.Point(123, 80)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.Size = New System.Drawing.Size(56, 20)
        Me.sDesct1.TabIndex = 209
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(32, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 20)
        Me.Label7.TabIndex = 227
        Me.Label7.Text = "Nº de Encomenda"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(32, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 20)
        Me.Label8.TabIndex = 229
        Me.Label8.Text = "Obra"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct2
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance38.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.sDesct2.Appearance = Appearance38
        Me.sDesct2.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesct2.Location = New System.Drawing.Point(197, 81)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.Size = New System.Drawing.Size(56, 20)
        Me.sDesct2.TabIndex = 210
        '
        'btnReturn
        '
        Appearance40.ForeColor = System.Drawing.Color.Black
        Appearance40.Image = resources.GetObject("Appearance40.Image")
        Me.btnReturn.Appearance = Appearance40
        Me.btnReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(527, 217)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 217
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.lQuant)
        Me.GroupBox3.Controls.Add(Me.btnReturn)
        Me.GroupBox3.Controls.Add(Me.lPrUnit)
        Me.GroupBox3.Controls.Add(Me.btnNext)
        Me.GroupBox3.Controls.Add(Me.sGrupo)
        Me.GroupBox3.Controls.Add(Me.btnPrev)
        Me.GroupBox3.Controls.Add(Me.lDesct)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.lLiq)
        Me.GroupBox3.Controls.Add(Me.sTotal)
        Me.GroupBox3.Controls.Add(Me.sClass)
        Me.GroupBox3.Controls.Add(Me.lCusto)
        Me.GroupBox3.Controls.Add(Me.lTot2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.sKm)
        Me.GroupBox3.Controls.Add(Me.sIVAValue)
        Me.GroupBox3.Controls.Add(Me.sVend)
        Me.GroupBox3.Controls.Add(Me.lUnit)
        Me.GroupBox3.Controls.Add(Me.lTotIva)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.sCusto)
        Me.GroupBox3.Controls.Add(Me.sLiq)
        Me.GroupBox3.Controls.Add(Me.sUnit2)
        Me.GroupBox3.Controls.Add(Me.lTot1)
        Me.GroupBox3.Controls.Add(Me.sUnit)
        Me.GroupBox3.Controls.Add(Me.sQuant)
        Me.GroupBox3.Controls.Add(Me.sCambio)
        Me.GroupBox3.Controls.Add(Me.sUn)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.sDesct1)
        Me.GroupBox3.Controls.Add(Me.sMoeda)
        Me.GroupBox3.Controls.Add(Me.sDesct2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.sDesct3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.sDesct4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.lTaxaIva)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.sIvaTp)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.sTaxaIVA)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(7, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(648, 278)
        Me.GroupBox3.TabIndex = 248
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fatura"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(500, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 15)
        Me.Label9.TabIndex = 246
        Me.Label9.Text = "PCFFOR_Transacções"
        '
        'btnNext
        '
        Appearance45.Image = resources.GetObject("Appearance45.Image")
        Appearance45.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance45
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(467, 217)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 216
        '
        'btnPrev
        '
        Appearance46.Image = resources.GetObject("Appearance46.Image")
        Appearance46.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance46
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(411, 217)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 215
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 20)
        Me.Label5.TabIndex = 223
        Me.Label5.Text = "Moeda"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct3
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance39.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.sDesct3.Appearance = Appearance39
        Me.sDesct3.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesct3.Location = New System.Drawing.Point(269, 81)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.Size = New System.Drawing.Size(56, 20)
        Me.sDesct3.TabIndex = 211
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(402, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 20)
        Me.Label4.TabIndex = 220
        Me.Label4.Text = "="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct4
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance41.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.sDesct4.Appearance = Appearance41
        Me.sDesct4.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDesct4.Location = New System.Drawing.Point(341, 81)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.Size = New System.Drawing.Size(56, 20)
        Me.sDesct4.TabIndex = 212
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(325, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 20)
        Me.Label3.TabIndex = 219
        Me.Label3.Text = "+"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTaxaIva
        '
        Me.lTaxaIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTaxaIva.ForeColor = System.Drawing.Color.Black
        Me.lTaxaIva.Location = New System.Drawing.Point(13, 104)
        Me.lTaxaIva.Name = "lTaxaIva"
        Me.lTaxaIva.Size = New System.Drawing.Size(104, 20)
        Me.lTaxaIva.TabIndex = 214
        Me.lTaxaIva.Text = "Taxa de IVA"
        Me.lTaxaIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(253, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 20)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "+"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIvaTp
        '
        Appearance42.FontData.BoldAsString = "False"
        Appearance42.FontData.SizeInPoints = 9.0!
        Appearance42.ForeColor = System.Drawing.Color.Black
        Me.sIvaTp.Appearance = Appearance42
        Me.sIvaTp.Location = New System.Drawing.Point(198, 104)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(112, 20)
        Me.sIvaTp.TabIndex = 215
        Me.sIvaTp.Text = "Iva incluido"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(181, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 20)
        Me.Label1.TabIndex = 217
        Me.Label1.Text = "+"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTaxaIVA
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance43.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.sTaxaIVA.Appearance = Appearance43
        Me.sTaxaIVA.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTaxaIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sTaxaIVA.Location = New System.Drawing.Point(123, 104)
        Me.sTaxaIVA.Name = "sTaxaIVA"
        Me.sTaxaIVA.Size = New System.Drawing.Size(56, 20)
        Me.sTaxaIVA.TabIndex = 216
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sCode)
        Me.NicePanel1.Controls.Add(Me.GroupBox3)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "Sistema Dranovik para Windows"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        HeaderImage4.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Produto 9876543 - Nome do Produto"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(2, 343)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1004, 328)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        ContainerStyle2.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle4.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 212
        '
        'sCode
        '
        Me.sCode.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.sCode.DisplayStyle = CType(4, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.sCode.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sCode.Location = New System.Drawing.Point(688, 7)
        Me.sCode.Name = "sCode"
        Me.sCode.Size = New System.Drawing.Size(289, 21)
        Me.sCode.TabIndex = 219
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.sEnc)
        Me.GroupBox2.Controls.Add(Me.sObra)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.sArm)
        Me.GroupBox2.Controls.Add(Me.sEncLin)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.sCliEnc)
        Me.GroupBox2.Location = New System.Drawing.Point(657, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(342, 123)
        Me.GroupBox2.TabIndex = 247
        Me.GroupBox2.TabStop = False
        '
        'PCFFOR_Transacções
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.ClientSize = New System.Drawing.Size(1011, 676)
        Me.Controls.Add(Me.NicePanel6)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFFOR_Transacções"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transacções para um Fornecedor"
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sGrupo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sEnc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lDesct As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sObra As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lLiq As System.Windows.Forms.Label
    Friend WithEvents sClass As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lPrUnit As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lQuant As System.Windows.Forms.Label
    Friend WithEvents sTotal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sArm As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sEncLin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lCusto As System.Windows.Forms.Label
    Friend WithEvents lTot2 As System.Windows.Forms.Label
    Friend WithEvents sVend As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sIVAValue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lUnit As System.Windows.Forms.Label
    Friend WithEvents lTotIva As System.Windows.Forms.Label
    Friend WithEvents sDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLinha As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sProduct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lTot1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sCliEnc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCusto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnit2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sQuant As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCambio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sMoeda As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesct2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDesct3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDesct4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lTaxaIva As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTaxaIVA As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sAll As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents sCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
