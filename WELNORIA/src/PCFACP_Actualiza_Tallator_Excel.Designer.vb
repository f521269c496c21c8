<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFACP_Actualiza_Tallator_Excel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType6 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NumberCellType7 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFACP_Actualiza_Tallator_Excel))
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim ButtonStyle5 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ButtonStyle6 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FpSpread1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.FormManager1 = New PureComponents.EntrySet.Controls.FormManager()
        Me.Forest_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel02 = New PureComponents.NicePanel.NicePanel()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.sTeste = New System.Windows.Forms.CheckBox()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnActualiza = New Infragistics.Win.Misc.UltraButton()
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.Produto = New System.Windows.Forms.RadioButton()
        Me.sEcoDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sFam = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sDivide = New System.Windows.Forms.CheckBox()
        Me.RefGen = New System.Windows.Forms.RadioButton()
        Me.RefForn = New System.Windows.Forms.RadioButton()
        Me.sFicheiro = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnFileDialog = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread()
        Me.SheetView1 = New FarPoint.Win.Spread.SheetView()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mMapName = New AxPOWEREDITLib.AxPowerEdit()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblPicture = New PureComponents.EntrySet.Controls.Label()
        Me.lblDescription = New PureComponents.EntrySet.Controls.Label()
        Me.buttonYes = New PureComponents.EntrySet.Controls.Button()
        Me.buttonNo = New PureComponents.EntrySet.Controls.Button()
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel02.SuspendLayout()
        CType(Me.sEcoDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFicheiro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.mMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buttonYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buttonNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpread1_Sheet1
        '
        Me.FpSpread1_Sheet1.Reset()
        Me.FpSpread1_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.FpSpread1_Sheet1.ColumnCount = 15
        Me.FpSpread1_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Colorful2
        Me.FpSpread1_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FpSpread1_Sheet1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FpSpread1_Sheet1.Columns.Get(0).CellType = TextCellType4
        Me.FpSpread1_Sheet1.Columns.Get(0).Width = 100.0!
        NumberCellType6.DecimalSeparator = ","
        Me.FpSpread1_Sheet1.Columns.Get(1).CellType = NumberCellType6
        Me.FpSpread1_Sheet1.Columns.Get(1).Width = 100.0!
        Me.FpSpread1_Sheet1.Columns.Get(2).Width = 98.0!
        Me.FpSpread1_Sheet1.Columns.Get(3).Width = 398.0!
        Me.FpSpread1_Sheet1.Columns.Get(4).Width = 182.0!
        Me.FpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.FpSpread1_Sheet1.RowHeader.Columns.Get(0).Width = 42.0!
        Me.FpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'FormManager1
        '
        Me.FormManager1.HostingForm = Me
        Me.FormManager1.Styles.AddRange(New PureComponents.EntrySet.Controls.FormManagerStyle() {Me.Forest_Container, Me.Forest_EditBox, Me.Forest_Label, Me.Gold_Container, Me.Gold_EditBox, Me.Gold_Label, Me.Ocean_Container, Me.Ocean_EditBox, Me.Ocean_Label, Me.Rose_Container, Me.Rose_EditBox, Me.Rose_Label, Me.Silver_Container, Me.Silver_EditBox, Me.Silver_Label, Me.Sky_Container, Me.Sky_EditBox, Me.Sky_Label, Me.Sunset_Container, Me.Sunset_EditBox, Me.Sunset_Label, Me.Wood_Container, Me.Wood_EditBox, Me.Wood_Label})
        '
        'Forest_Container
        '
        Me.Forest_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Forest_Container.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container.Name = "Forest_Container"
        '
        'Forest_EditBox
        '
        Me.Forest_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox.Name = "Forest_EditBox"
        '
        'Forest_Label
        '
        Me.Forest_Label.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label.ForeColor = System.Drawing.Color.White
        Me.Forest_Label.Name = "Forest_Label"
        '
        'Gold_Container
        '
        Me.Gold_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Gold_Container.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container.Name = "Gold_Container"
        '
        'Gold_EditBox
        '
        Me.Gold_EditBox.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox.Name = "Gold_EditBox"
        '
        'Gold_Label
        '
        Me.Gold_Label.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label.ForeColor = System.Drawing.Color.White
        Me.Gold_Label.Name = "Gold_Label"
        '
        'Ocean_Container
        '
        Me.Ocean_Container.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Ocean_Container.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container.Name = "Ocean_Container"
        '
        'Ocean_EditBox
        '
        Me.Ocean_EditBox.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox.Name = "Ocean_EditBox"
        '
        'Ocean_Label
        '
        Me.Ocean_Label.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label.Name = "Ocean_Label"
        '
        'Rose_Container
        '
        Me.Rose_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Rose_Container.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container.Name = "Rose_Container"
        '
        'Rose_EditBox
        '
        Me.Rose_EditBox.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox.Name = "Rose_EditBox"
        '
        'Rose_Label
        '
        Me.Rose_Label.BackColor = System.Drawing.Color.Red
        Me.Rose_Label.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label.ForeColor = System.Drawing.Color.White
        Me.Rose_Label.Name = "Rose_Label"
        '
        'Silver_Container
        '
        Me.Silver_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Silver_Container.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container.Name = "Silver_Container"
        '
        'Silver_EditBox
        '
        Me.Silver_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox.Name = "Silver_EditBox"
        '
        'Silver_Label
        '
        Me.Silver_Label.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label.ForeColor = System.Drawing.Color.White
        Me.Silver_Label.Name = "Silver_Label"
        '
        'Sky_Container
        '
        Me.Sky_Container.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Sky_Container.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container.Name = "Sky_Container"
        '
        'Sky_EditBox
        '
        Me.Sky_EditBox.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox.Name = "Sky_EditBox"
        '
        'Sky_Label
        '
        Me.Sky_Label.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label.ForeColor = System.Drawing.Color.White
        Me.Sky_Label.Name = "Sky_Label"
        '
        'Sunset_Container
        '
        Me.Sunset_Container.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Sunset_Container.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container.Name = "Sunset_Container"
        '
        'Sunset_EditBox
        '
        Me.Sunset_EditBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox.Name = "Sunset_EditBox"
        '
        'Sunset_Label
        '
        Me.Sunset_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label.Name = "Sunset_Label"
        '
        'Wood_Container
        '
        Me.Wood_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container.FillStyle = PureComponents.EntrySet.FillStyle.PaintBrush
        Me.Wood_Container.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container.Name = "Wood_Container"
        '
        'Wood_EditBox
        '
        Me.Wood_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox.Name = "Wood_EditBox"
        '
        'Wood_Label
        '
        Me.Wood_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label.ForeColor = System.Drawing.Color.White
        Me.Wood_Label.Name = "Wood_Label"
        '
        'NicePanel02
        '
        Me.NicePanel02.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel02.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel02.ContainerImage = ContainerImage1
        Me.NicePanel02.ContextMenuButton = False
        Me.NicePanel02.Controls.Add(Me.Label02)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel02.FooterImage = HeaderImage1
        Me.NicePanel02.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel02.FooterVisible = False
        Me.NicePanel02.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.SailBoat
        HeaderImage2.Image = Nothing
        Me.NicePanel02.HeaderImage = HeaderImage2
        Me.NicePanel02.HeaderText = "NicePanel02"
        Me.NicePanel02.IsExpanded = True
        Me.NicePanel02.Location = New System.Drawing.Point(3, 3)
        Me.NicePanel02.Name = "NicePanel02"
        Me.NicePanel02.OriginalFooterVisible = False
        Me.NicePanel02.OriginalHeight = 0
        Me.NicePanel02.Resizable = False
        Me.NicePanel02.Size = New System.Drawing.Size(280, 600)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.DarkGoldenrod
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.InternalControls
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.PaintBrush
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RectAngle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(30, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.Gold
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.Goldenrod
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.SaddleBrown
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel02.Style = PanelStyle1
        Me.NicePanel02.TabIndex = 36
        '
        'Label02
        '
        Me.Label02.Location = New System.Drawing.Point(8, 48)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(264, 544)
        Me.Label02.TabIndex = 0
        Me.Label02.Text = "Label02"
        '
        'sTeste
        '
        Me.sTeste.BackColor = System.Drawing.Color.Transparent
        Me.sTeste.Location = New System.Drawing.Point(104, 621)
        Me.sTeste.Name = "sTeste"
        Me.sTeste.Size = New System.Drawing.Size(72, 24)
        Me.sTeste.TabIndex = 301
        Me.sTeste.Text = "Só Teste"
        Me.sTeste.UseVisualStyleBackColor = False
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(161, 651)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 300
        Me.btnReturn.Text = "Retorna"
        '
        'btnActualiza
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnActualiza.Appearance = Appearance2
        Me.btnActualiza.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnActualiza.Location = New System.Drawing.Point(33, 651)
        Me.btnActualiza.Name = "btnActualiza"
        Me.btnActualiza.Size = New System.Drawing.Size(96, 44)
        Me.btnActualiza.TabIndex = 299
        Me.btnActualiza.Text = "Actualiza"
        '
        'lblFormTitle
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance3
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(48, 48)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(289, 3)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(906, 59)
        Me.lblFormTitle.TabIndex = 303
        Me.lblFormTitle.Text = "Actualiza Produtos com Tabela de Fornecedor (Papélia)"
        '
        'Produto
        '
        Me.Produto.BackColor = System.Drawing.Color.Transparent
        Me.Produto.Location = New System.Drawing.Point(819, 76)
        Me.Produto.Name = "Produto"
        Me.Produto.Size = New System.Drawing.Size(72, 24)
        Me.Produto.TabIndex = 315
        Me.Produto.Text = "Produto"
        Me.Produto.UseVisualStyleBackColor = False
        '
        'sEcoDate
        '
        Me.sEcoDate.Location = New System.Drawing.Point(1068, 103)
        Me.sEcoDate.Name = "sEcoDate"
        Me.sEcoDate.OcxState = CType(resources.GetObject("sEcoDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEcoDate.Size = New System.Drawing.Size(96, 22)
        Me.sEcoDate.TabIndex = 313
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(1057, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(135, 34)
        Me.Label4.TabIndex = 314
        Me.Label4.Text = "Data de Início do Ecovalor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(624, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(392, 24)
        Me.Label3.TabIndex = 312
        Me.Label3.Text = "Introduza as famílias a considerar separadas por virgulas. Exemplo: 50,53,76"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFam
        '
        Me.sFam.Location = New System.Drawing.Point(368, 109)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(240, 24)
        Me.sFam.TabIndex = 311
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(304, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 310
        Me.Label1.Text = "Famílias"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDivide
        '
        Me.sDivide.BackColor = System.Drawing.Color.Transparent
        Me.sDivide.Location = New System.Drawing.Point(676, 77)
        Me.sDivide.Name = "sDivide"
        Me.sDivide.Size = New System.Drawing.Size(144, 24)
        Me.sDivide.TabIndex = 309
        Me.sDivide.Text = "Preços por Embalagem"
        Me.sDivide.UseVisualStyleBackColor = False
        '
        'RefGen
        '
        Me.RefGen.BackColor = System.Drawing.Color.Transparent
        Me.RefGen.Location = New System.Drawing.Point(975, 77)
        Me.RefGen.Name = "RefGen"
        Me.RefGen.Size = New System.Drawing.Size(76, 24)
        Me.RefGen.TabIndex = 308
        Me.RefGen.Text = "Ref Gen"
        Me.RefGen.UseVisualStyleBackColor = False
        '
        'RefForn
        '
        Me.RefForn.BackColor = System.Drawing.Color.Transparent
        Me.RefForn.Location = New System.Drawing.Point(897, 76)
        Me.RefForn.Name = "RefForn"
        Me.RefForn.Size = New System.Drawing.Size(72, 24)
        Me.RefForn.TabIndex = 307
        Me.RefForn.Text = "Ref Forn"
        Me.RefForn.UseVisualStyleBackColor = False
        '
        'sFicheiro
        '
        Me.sFicheiro.Location = New System.Drawing.Point(368, 77)
        Me.sFicheiro.Name = "sFicheiro"
        Me.sFicheiro.OcxState = CType(resources.GetObject("sFicheiro.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFicheiro.Size = New System.Drawing.Size(264, 24)
        Me.sFicheiro.TabIndex = 304
        '
        'btnFileDialog
        '
        Me.btnFileDialog.Location = New System.Drawing.Point(632, 77)
        Me.btnFileDialog.Name = "btnFileDialog"
        Me.btnFileDialog.Size = New System.Drawing.Size(24, 24)
        Me.btnFileDialog.TabIndex = 306
        Me.btnFileDialog.Text = "..."
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(304, 77)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 24)
        Me.Label51.TabIndex = 305
        Me.Label51.Text = "Ficheiro"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "2.0.7.0"
        Me.FpSpread1.AccessibleDescription = "FpSpread1"
        Me.FpSpread1.AllowColumnMove = True
        Me.FpSpread1.BackColor = System.Drawing.SystemColors.Control
        Me.FpSpread1.Location = New System.Drawing.Point(290, 139)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SheetView1})
        Me.FpSpread1.Size = New System.Drawing.Size(905, 535)
        Me.FpSpread1.TabIndex = 316
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.FpSpread1.TextTipAppearance = TipAppearance1
        '
        'SheetView1
        '
        Me.SheetView1.Reset()
        Me.SheetView1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView1.ColumnCount = 17
        Me.SheetView1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Colorful2
        Me.SheetView1.Cells.Get(0, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SheetView1.Columns.Get(0).BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SheetView1.Columns.Get(0).CellType = TextCellType5
        Me.SheetView1.Columns.Get(0).Width = 100.0!
        NumberCellType7.DecimalSeparator = ","
        Me.SheetView1.Columns.Get(1).CellType = NumberCellType7
        Me.SheetView1.Columns.Get(1).Width = 100.0!
        Me.SheetView1.Columns.Get(2).Width = 98.0!
        Me.SheetView1.Columns.Get(3).Width = 398.0!
        Me.SheetView1.Columns.Get(4).Width = 182.0!
        Me.SheetView1.RowHeader.Columns.Default.Resizable = False
        Me.SheetView1.RowHeader.Columns.Get(0).Width = 42.0!
        Me.SheetView1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.mMapName)
        Me.NicePanel1.Controls.Add(Me.pictureBox1)
        Me.NicePanel1.Controls.Add(Me.lblPicture)
        Me.NicePanel1.Controls.Add(Me.lblDescription)
        Me.NicePanel1.Controls.Add(Me.buttonYes)
        Me.NicePanel1.Controls.Add(Me.buttonNo)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Imprime ?"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(647, 334)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Parent
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(344, 224)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.DarkGoldenrod
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.InternalControls
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.PaintBrush
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.RectAngle
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(30, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.Gold
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.Goldenrod
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(130, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.SaddleBrown
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 317
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Nome do Mapa"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mMapName
        '
        Me.mMapName.Location = New System.Drawing.Point(8, 152)
        Me.mMapName.Name = "mMapName"
        Me.mMapName.OcxState = CType(resources.GetObject("mMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mMapName.Size = New System.Drawing.Size(328, 24)
        Me.mMapName.TabIndex = 32
        '
        'pictureBox1
        '
        Me.pictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
        Me.pictureBox1.Location = New System.Drawing.Point(21, 54)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(56, 52)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox1.TabIndex = 3
        Me.pictureBox1.TabStop = False
        '
        'lblPicture
        '
        Me.lblPicture.BackColor = System.Drawing.Color.Transparent
        Me.lblPicture.ForeColor = System.Drawing.Color.Black
        Me.lblPicture.Location = New System.Drawing.Point(16, 48)
        Me.lblPicture.Name = "lblPicture"
        Me.lblPicture.Size = New System.Drawing.Size(64, 64)
        LabelStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle5.BorderColor = System.Drawing.Color.LightCyan
        LabelStyle5.BorderStyle = PureComponents.EntrySet.BorderStyle.System
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle5.Shape = PureComponents.EntrySet.Shape.RectAngle
        Me.lblPicture.Style = LabelStyle5
        Me.lblPicture.TabIndex = 6
        Me.lblPicture.TabStop = False
        '
        'lblDescription
        '
        Me.lblDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDescription.Location = New System.Drawing.Point(88, 56)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(248, 80)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        LabelStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDescription.Style = LabelStyle6
        Me.lblDescription.TabIndex = 9
        Me.lblDescription.TabStop = False
        Me.lblDescription.Text = "Imprime um mapa com o resultado da Actualização?"
        '
        'buttonYes
        '
        Me.buttonYes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.buttonYes.Description = Nothing
        Me.buttonYes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.buttonYes.Location = New System.Drawing.Point(160, 192)
        Me.buttonYes.Name = "buttonYes"
        Me.buttonYes.Size = New System.Drawing.Size(76, 24)
        ButtonStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.buttonYes.Style = ButtonStyle5
        Me.buttonYes.TabIndex = 8
        Me.buttonYes.Text = "Sim"
        '
        'buttonNo
        '
        Me.buttonNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.buttonNo.Description = Nothing
        Me.buttonNo.DialogResult = System.Windows.Forms.DialogResult.No
        Me.buttonNo.Location = New System.Drawing.Point(256, 192)
        Me.buttonNo.Name = "buttonNo"
        Me.buttonNo.Size = New System.Drawing.Size(76, 24)
        ButtonStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.buttonNo.Style = ButtonStyle6
        Me.buttonNo.TabIndex = 9
        Me.buttonNo.Text = "Não"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFACP_Actualiza_Tallator_Excel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1204, 704)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.FpSpread1)
        Me.Controls.Add(Me.Produto)
        Me.Controls.Add(Me.sEcoDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sFam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sDivide)
        Me.Controls.Add(Me.RefGen)
        Me.Controls.Add(Me.RefForn)
        Me.Controls.Add(Me.sFicheiro)
        Me.Controls.Add(Me.btnFileDialog)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.sTeste)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnActualiza)
        Me.Controls.Add(Me.NicePanel02)
        Me.Name = "PCFACP_Actualiza_Tallator_Excel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PCFACP_Actualiza_Tallator_Excel"
        CType(Me.FpSpread1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel02.ResumeLayout(False)
        CType(Me.sEcoDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFicheiro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.mMapName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buttonYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buttonNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FormManager1 As PureComponents.EntrySet.Controls.FormManager
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Forest_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NicePanel02 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents sTeste As System.Windows.Forms.CheckBox
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnActualiza As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Produto As System.Windows.Forms.RadioButton
    Friend WithEvents sEcoDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sFam As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sDivide As System.Windows.Forms.CheckBox
    Friend WithEvents RefGen As System.Windows.Forms.RadioButton
    Friend WithEvents RefForn As System.Windows.Forms.RadioButton
    Friend WithEvents sFicheiro As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnFileDialog As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SheetView1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mMapName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPicture As PureComponents.EntrySet.Controls.Label
    Friend WithEvents lblDescription As PureComponents.EntrySet.Controls.Label
    Friend WithEvents buttonYes As PureComponents.EntrySet.Controls.Button
    Friend WithEvents buttonNo As PureComponents.EntrySet.Controls.Button
End Class
