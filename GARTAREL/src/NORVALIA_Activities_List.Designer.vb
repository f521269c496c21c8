<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_Activities_List
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descrição", 2, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 3)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vend", 5)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Activities_List))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImprimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnMapa = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.pAddress = New PureComponents.NicePanel.NicePanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sAniv = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sSubst = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sEquip = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.lEmail = New System.Windows.Forms.Label()
        Me.lGroup = New System.Windows.Forms.Label()
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.lPost = New System.Windows.Forms.Label()
        Me.lPhone = New System.Windows.Forms.Label()
        Me.lLoc = New System.Windows.Forms.Label()
        Me.lEnd = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.pAddress.SuspendLayout()
        CType(Me.sAniv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSubst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid1
        '
        Me.Grid1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance2.BackColor = System.Drawing.Color.White
        Me.Grid1.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(66, 0)
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn1.Width = 50
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(103, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 3
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Width = 80
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(407, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Width = 250
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance5
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 11
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(54, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 70
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn5.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(118, 0)
        UltraGridColumn5.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn5.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn6.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(91, 0)
        UltraGridColumn6.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Appearance6.BackColor = System.Drawing.Color.Gold
        Appearance6.ForeColor = System.Drawing.Color.Blue
        UltraGridBand1.Override.ActiveRowAppearance = Appearance6
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.Grid1.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.Grid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Appearance12.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid1.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance13.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid1.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid1.DisplayLayout.PriorityScrolling = True
        Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(144, 446)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(728, 240)
        Me.Grid1.TabIndex = 247
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdToolStripMenuItem, Me.ModificaToolStripMenuItem, Me.EliminaToolStripMenuItem, Me.ImprimeToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(122, 92)
        '
        'AdToolStripMenuItem
        '
        Me.AdToolStripMenuItem.Name = "AdToolStripMenuItem"
        Me.AdToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.AdToolStripMenuItem.Text = "Adiciona"
        '
        'ModificaToolStripMenuItem
        '
        Me.ModificaToolStripMenuItem.Name = "ModificaToolStripMenuItem"
        Me.ModificaToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ModificaToolStripMenuItem.Text = "Modifica"
        '
        'EliminaToolStripMenuItem
        '
        Me.EliminaToolStripMenuItem.Name = "EliminaToolStripMenuItem"
        Me.EliminaToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.EliminaToolStripMenuItem.Text = "Elimina"
        '
        'ImprimeToolStripMenuItem
        '
        Me.ImprimeToolStripMenuItem.Name = "ImprimeToolStripMenuItem"
        Me.ImprimeToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ImprimeToolStripMenuItem.Text = "Imprime"
        '
        'btnReturn
        '
        Appearance8.Image = resources.GetObject("Appearance8.Image")
        Me.btnReturn.Appearance = Appearance8
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(16, 590)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 46)
        Me.btnReturn.TabIndex = 250
        Me.btnReturn.Text = "Retorna"
        '
        'btnPrint
        '
        Appearance10.Image = resources.GetObject("Appearance10.Image")
        Me.btnPrint.Appearance = Appearance10
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(16, 407)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 46)
        Me.btnPrint.TabIndex = 253
        Me.btnPrint.Text = "Imprime"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.btnMapa)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.pAddress)
        Me.NicePanel1.Controls.Add(Me.Grid1)
        Me.NicePanel1.Controls.Add(Me.NicePanel4)
        Me.NicePanel1.Controls.Add(Me.PictureBox1)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage6
        Me.NicePanel1.HeaderText = "Cliente C12345"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(894, 698)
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
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 256
        '
        'btnMapa
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnMapa.Appearance = Appearance3
        Me.btnMapa.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnMapa.Location = New System.Drawing.Point(16, 464)
        Me.btnMapa.Name = "btnMapa"
        Me.btnMapa.Size = New System.Drawing.Size(104, 46)
        Me.btnMapa.TabIndex = 265
        Me.btnMapa.Text = "Mapa"
        '
        'btnSave
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnSave.Appearance = Appearance1
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(16, 351)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(104, 46)
        Me.btnSave.TabIndex = 264
        Me.btnSave.Text = "Salva"
        '
        'btnPrev
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance4
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(16, 526)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 46)
        Me.btnPrev.TabIndex = 262
        '
        'btnNext
        '
        Appearance9.Image = resources.GetObject("Appearance9.Image")
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance9
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(72, 526)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 46)
        Me.btnNext.TabIndex = 263
        '
        'pAddress
        '
        Me.pAddress.BackColor = System.Drawing.Color.Transparent
        Me.pAddress.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.pAddress.ContainerImage = ContainerImage2
        Me.pAddress.ContextMenuButton = False
        Me.pAddress.Controls.Add(Me.Label16)
        Me.pAddress.Controls.Add(Me.sAniv)
        Me.pAddress.Controls.Add(Me.Label15)
        Me.pAddress.Controls.Add(Me.sSubst)
        Me.pAddress.Controls.Add(Me.Label14)
        Me.pAddress.Controls.Add(Me.Label12)
        Me.pAddress.Controls.Add(Me.Label7)
        Me.pAddress.Controls.Add(Me.sEquip)
        Me.pAddress.Controls.Add(Me.sNotes)
        Me.pAddress.Controls.Add(Me.sObs)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.pAddress.FooterImage = HeaderImage3
        Me.pAddress.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pAddress.FooterVisible = False
        Me.pAddress.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.pAddress.HeaderImage = HeaderImage2
        Me.pAddress.HeaderText = "Endereço"
        Me.pAddress.HeaderVisible = False
        Me.pAddress.IsExpanded = True
        Me.pAddress.Location = New System.Drawing.Point(144, 248)
        Me.pAddress.Name = "pAddress"
        Me.pAddress.OriginalFooterVisible = False
        Me.pAddress.OriginalHeight = 0
        Me.pAddress.Resizable = False
        Me.pAddress.Size = New System.Drawing.Size(728, 192)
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
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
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
        PanelHeaderStyle4.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.pAddress.Style = PanelStyle2
        Me.pAddress.TabIndex = 261
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(16, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 21)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Notas"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAniv
        '
        Me.sAniv.Location = New System.Drawing.Point(440, 56)
        Me.sAniv.Name = "sAniv"
        Me.sAniv.OcxState = CType(resources.GetObject("sAniv.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAniv.Size = New System.Drawing.Size(128, 22)
        Me.sAniv.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(360, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 21)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Aniversário"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSubst
        '
        Me.sSubst.Location = New System.Drawing.Point(120, 32)
        Me.sSubst.Name = "sSubst"
        Me.sSubst.OcxState = CType(resources.GetObject("sSubst.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSubst.Size = New System.Drawing.Size(236, 22)
        Me.sSubst.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(16, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 21)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Aviso"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(16, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 21)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Substituição"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 21)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Equipamento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEquip
        '
        Me.sEquip.Location = New System.Drawing.Point(120, 8)
        Me.sEquip.Name = "sEquip"
        Me.sEquip.OcxState = CType(resources.GetObject("sEquip.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip.Size = New System.Drawing.Size(448, 22)
        Me.sEquip.TabIndex = 4
        '
        'sNotes
        '
        Me.sNotes.AlwaysInEditMode = True
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sNotes.Location = New System.Drawing.Point(120, 80)
        Me.sNotes.MaxLength = 250
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(600, 102)
        Me.sNotes.TabIndex = 2
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(120, 56)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(236, 22)
        Me.sObs.TabIndex = 3
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage3
        Me.NicePanel4.Controls.Add(Me.sGrupo)
        Me.NicePanel4.Controls.Add(Me.sEmail)
        Me.NicePanel4.Controls.Add(Me.lEmail)
        Me.NicePanel4.Controls.Add(Me.lGroup)
        Me.NicePanel4.Controls.Add(Me.sPhone3)
        Me.NicePanel4.Controls.Add(Me.sPtlNm)
        Me.NicePanel4.Controls.Add(Me.Label11)
        Me.NicePanel4.Controls.Add(Me.sPostal)
        Me.NicePanel4.Controls.Add(Me.sPhone2)
        Me.NicePanel4.Controls.Add(Me.sCity)
        Me.NicePanel4.Controls.Add(Me.Label10)
        Me.NicePanel4.Controls.Add(Me.sAddr2)
        Me.NicePanel4.Controls.Add(Me.sPhone1)
        Me.NicePanel4.Controls.Add(Me.sAddr1)
        Me.NicePanel4.Controls.Add(Me.sContact)
        Me.NicePanel4.Controls.Add(Me.sCliNm)
        Me.NicePanel4.Controls.Add(Me.lPost)
        Me.NicePanel4.Controls.Add(Me.lPhone)
        Me.NicePanel4.Controls.Add(Me.lLoc)
        Me.NicePanel4.Controls.Add(Me.lEnd)
        Me.NicePanel4.Controls.Add(Me.Label8)
        Me.NicePanel4.Controls.Add(Me.Label9)
        HeaderImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage4
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage5.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage5
        Me.NicePanel4.HeaderText = "NicePanel4"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(144, 48)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(728, 192)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle5.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle6.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel4.Style = PanelStyle3
        Me.NicePanel4.TabIndex = 260
        '
        'sGrupo
        '
        Me.sGrupo.Location = New System.Drawing.Point(568, 152)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(88, 22)
        Me.sGrupo.TabIndex = 24
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(120, 152)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(328, 22)
        Me.sEmail.TabIndex = 22
        '
        'lEmail
        '
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Location = New System.Drawing.Point(12, 152)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(108, 21)
        Me.lEmail.TabIndex = 23
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lGroup
        '
        Me.lGroup.BackColor = System.Drawing.Color.Transparent
        Me.lGroup.Location = New System.Drawing.Point(480, 152)
        Me.lGroup.Name = "lGroup"
        Me.lGroup.Size = New System.Drawing.Size(80, 21)
        Me.lGroup.TabIndex = 21
        Me.lGroup.Text = "Grupo"
        Me.lGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone3
        '
        Me.sPhone3.Location = New System.Drawing.Point(568, 56)
        Me.sPhone3.Name = "sPhone3"
        Me.sPhone3.OcxState = CType(resources.GetObject("sPhone3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone3.Size = New System.Drawing.Size(136, 22)
        Me.sPhone3.TabIndex = 16
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(240, 128)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(208, 22)
        Me.sPtlNm.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(480, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 22)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Telefone 3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(120, 128)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(104, 22)
        Me.sPostal.TabIndex = 3
        '
        'sPhone2
        '
        Me.sPhone2.Location = New System.Drawing.Point(568, 32)
        Me.sPhone2.Name = "sPhone2"
        Me.sPhone2.OcxState = CType(resources.GetObject("sPhone2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone2.Size = New System.Drawing.Size(136, 22)
        Me.sPhone2.TabIndex = 14
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(120, 104)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(328, 22)
        Me.sCity.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(480, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 22)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Telefone 2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(120, 80)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(328, 22)
        Me.sAddr2.TabIndex = 1
        '
        'sPhone1
        '
        Me.sPhone1.Location = New System.Drawing.Point(568, 8)
        Me.sPhone1.Name = "sPhone1"
        Me.sPhone1.OcxState = CType(resources.GetObject("sPhone1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone1.Size = New System.Drawing.Size(136, 22)
        Me.sPhone1.TabIndex = 6
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(120, 56)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(328, 22)
        Me.sAddr1.TabIndex = 0
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(120, 32)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(328, 22)
        Me.sContact.TabIndex = 3
        '
        'sCliNm
        '
        Me.sCliNm.Location = New System.Drawing.Point(120, 8)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.OcxState = CType(resources.GetObject("sCliNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliNm.Size = New System.Drawing.Size(328, 22)
        Me.sCliNm.TabIndex = 1
        '
        'lPost
        '
        Me.lPost.BackColor = System.Drawing.Color.Transparent
        Me.lPost.Location = New System.Drawing.Point(12, 128)
        Me.lPost.Name = "lPost"
        Me.lPost.Size = New System.Drawing.Size(108, 21)
        Me.lPost.TabIndex = 11
        Me.lPost.Text = "Código Postal"
        Me.lPost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPhone
        '
        Me.lPhone.BackColor = System.Drawing.Color.Transparent
        Me.lPhone.Location = New System.Drawing.Point(480, 8)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(80, 22)
        Me.lPhone.TabIndex = 13
        Me.lPhone.Text = "Telefone 1"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLoc
        '
        Me.lLoc.BackColor = System.Drawing.Color.Transparent
        Me.lLoc.Location = New System.Drawing.Point(12, 104)
        Me.lLoc.Name = "lLoc"
        Me.lLoc.Size = New System.Drawing.Size(108, 21)
        Me.lLoc.TabIndex = 10
        Me.lLoc.Text = "Localidade"
        Me.lLoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(12, 56)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(108, 21)
        Me.lEnd.TabIndex = 9
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(12, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 21)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Contacto Principal"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(12, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 21)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Nome"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 258
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 667)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 21)
        Me.Label1.TabIndex = 266
        Me.Label1.Text = "NORVALIA_Activities_List"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NORVALIA_Activities_List
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(894, 698)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NORVALIA_Activities_List"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Actividades"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.pAddress.ResumeLayout(False)
        Me.pAddress.PerformLayout()
        CType(Me.sAniv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSubst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pAddress As PureComponents.NicePanel.NicePanel
    Friend WithEvents sPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lPost As System.Windows.Forms.Label
    Friend WithEvents lLoc As System.Windows.Forms.Label
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents sPhone3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sPhone2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sPhone1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lPhone As System.Windows.Forms.Label
    Friend WithEvents lGroup As System.Windows.Forms.Label
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lEmail As System.Windows.Forms.Label
    Friend WithEvents sAniv As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sSubst As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sEquip As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sObs As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnMapa As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sGrupo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
