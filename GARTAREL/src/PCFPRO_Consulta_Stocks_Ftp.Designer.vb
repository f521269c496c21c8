<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Consulta_Stocks_Ftp
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents sRefForn As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sVen6E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen5E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen4E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen3E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen2E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen1E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sStkAct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sRefGen As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents View1 As Infragistics.Win.Misc.CommonControls.AnimationControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sPass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUser As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sIP As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sProduct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sIPSel As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnSend As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sProduct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProdNm1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProdNm2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sPorta As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen1E2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen6E2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkAct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen4E2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen3E2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen2E2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen5E2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents sTotBob As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTotPec As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTotRol As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTabControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Consulta_Stocks_Ftp))
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Res", 0)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Matricula", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quant", 2)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Emb", 3)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sVen1E = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sVen5E = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVen6E = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.sVen3E = New AxPOWEREDITLib.AxPowerEdit()
        Me.sStkAct = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sVen2E = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVen4E = New AxPOWEREDITLib.AxPowerEdit()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.sProdNm1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCliNm = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sRefGen = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sProduct1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRefForn = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.sVen3E2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTotBob = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVen2E2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.sVen1E2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sVen6E2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sStkAct2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sVen5E2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTotRol = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVen4E2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTotPec = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sProduct2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sProdNm2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.sUser = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sIP = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sPorta = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sIPSel = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sPass = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSend = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.View1 = New Infragistics.Win.Misc.CommonControls.AnimationControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.UltraTabPageControl4.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sVen1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProdNm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRefGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRefForn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen3E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotBob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen2E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen1E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen6E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkAct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen5E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotRol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen4E2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotPec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProdNm2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPorta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIPSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTab1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.NicePanel2)
        Me.UltraTabPageControl4.Controls.Add(Me.PictureBox2)
        Me.UltraTabPageControl4.Controls.Add(Me.sProdNm1)
        Me.UltraTabPageControl4.Controls.Add(Me.lblCliNm)
        Me.UltraTabPageControl4.Controls.Add(Me.Label16)
        Me.UltraTabPageControl4.Controls.Add(Me.sRefGen)
        Me.UltraTabPageControl4.Controls.Add(Me.Label19)
        Me.UltraTabPageControl4.Controls.Add(Me.Label1)
        Me.UltraTabPageControl4.Controls.Add(Me.sProduct1)
        Me.UltraTabPageControl4.Controls.Add(Me.sRefForn)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(820, 417)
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
        Me.NicePanel2.Controls.Add(Me.Label24)
        Me.NicePanel2.Controls.Add(Me.Label21)
        Me.NicePanel2.Controls.Add(Me.sVen1E)
        Me.NicePanel2.Controls.Add(Me.Label22)
        Me.NicePanel2.Controls.Add(Me.Label23)
        Me.NicePanel2.Controls.Add(Me.sVen5E)
        Me.NicePanel2.Controls.Add(Me.sVen6E)
        Me.NicePanel2.Controls.Add(Me.Label20)
        Me.NicePanel2.Controls.Add(Me.Label18)
        Me.NicePanel2.Controls.Add(Me.sVen3E)
        Me.NicePanel2.Controls.Add(Me.sStkAct)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.sVen2E)
        Me.NicePanel2.Controls.Add(Me.sVen4E)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Stock"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(240, 152)
        Me.NicePanel2.MouseMoveTarget = CType(1, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(280, 240)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(179, Byte), CType(231, Byte))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(1, Byte), CType(45, Byte), CType(150, Byte))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(232, Byte), CType(252, Byte))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(2, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(169, Byte), CType(198, Byte), CType(237, Byte))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(215, Byte), CType(230, Byte), CType(251, Byte))
        PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 280
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(16, 152)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 21)
        Me.Label24.TabIndex = 259
        Me.Label24.Text = "Preço D"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(16, 128)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 21)
        Me.Label21.TabIndex = 258
        Me.Label21.Text = "Preço C"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen1E
        '
        Me.sVen1E.Location = New System.Drawing.Point(152, 80)
        Me.sVen1E.Name = "sVen1E"
        Me.sVen1E.OcxState = CType(resources.GetObject("sVen1E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen1E.Size = New System.Drawing.Size(88, 22)
        Me.sVen1E.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(16, 200)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 21)
        Me.Label22.TabIndex = 261
        Me.Label22.Text = "Preço F"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(16, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 21)
        Me.Label23.TabIndex = 260
        Me.Label23.Text = "Preço E"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen5E
        '
        Me.sVen5E.Location = New System.Drawing.Point(152, 176)
        Me.sVen5E.Name = "sVen5E"
        Me.sVen5E.OcxState = CType(resources.GetObject("sVen5E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen5E.Size = New System.Drawing.Size(88, 22)
        Me.sVen5E.TabIndex = 9
        '
        'sVen6E
        '
        Me.sVen6E.Location = New System.Drawing.Point(152, 200)
        Me.sVen6E.Name = "sVen6E"
        Me.sVen6E.OcxState = CType(resources.GetObject("sVen6E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen6E.Size = New System.Drawing.Size(88, 22)
        Me.sVen6E.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(16, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 21)
        Me.Label20.TabIndex = 257
        Me.Label20.Text = "Preço B"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(16, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 21)
        Me.Label18.TabIndex = 256
        Me.Label18.Text = "Preço A"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen3E
        '
        Me.sVen3E.Location = New System.Drawing.Point(152, 128)
        Me.sVen3E.Name = "sVen3E"
        Me.sVen3E.OcxState = CType(resources.GetObject("sVen3E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen3E.Size = New System.Drawing.Size(88, 22)
        Me.sVen3E.TabIndex = 7
        '
        'sStkAct
        '
        Me.sStkAct.Location = New System.Drawing.Point(152, 40)
        Me.sStkAct.Name = "sStkAct"
        Me.sStkAct.OcxState = CType(resources.GetObject("sStkAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkAct.Size = New System.Drawing.Size(88, 22)
        Me.sStkAct.TabIndex = 4
        Me.sStkAct.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 263
        Me.Label2.Text = "Stock Actual"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen2E
        '
        Me.sVen2E.Location = New System.Drawing.Point(152, 104)
        Me.sVen2E.Name = "sVen2E"
        Me.sVen2E.OcxState = CType(resources.GetObject("sVen2E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen2E.Size = New System.Drawing.Size(88, 22)
        Me.sVen2E.TabIndex = 6
        '
        'sVen4E
        '
        Me.sVen4E.Location = New System.Drawing.Point(152, 152)
        Me.sVen4E.Name = "sVen4E"
        Me.sVen4E.OcxState = CType(resources.GetObject("sVen4E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen4E.Size = New System.Drawing.Size(88, 22)
        Me.sVen4E.TabIndex = 8
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(32, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(152, 144)
        Me.PictureBox2.TabIndex = 276
        Me.PictureBox2.TabStop = False
        '
        'sProdNm1
        '
        Me.sProdNm1.Location = New System.Drawing.Point(360, 48)
        Me.sProdNm1.Name = "sProdNm1"
        Me.sProdNm1.OcxState = CType(resources.GetObject("sProdNm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProdNm1.Size = New System.Drawing.Size(304, 22)
        Me.sProdNm1.TabIndex = 1
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(224, 72)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(120, 22)
        Me.lblCliNm.TabIndex = 240
        Me.lblCliNm.Text = "Refª de Fornecedor"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(224, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 22)
        Me.Label16.TabIndex = 245
        Me.Label16.Text = "Nome"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRefGen
        '
        Me.sRefGen.Location = New System.Drawing.Point(360, 96)
        Me.sRefGen.Name = "sRefGen"
        Me.sRefGen.OcxState = CType(resources.GetObject("sRefGen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRefGen.Size = New System.Drawing.Size(120, 22)
        Me.sRefGen.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(224, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.TabIndex = 247
        Me.Label19.Text = "Produto"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(224, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 22)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = "Refª Genérica"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sProduct1
        '
        Me.sProduct1.Location = New System.Drawing.Point(360, 24)
        Me.sProduct1.Name = "sProduct1"
        Me.sProduct1.OcxState = CType(resources.GetObject("sProduct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct1.Size = New System.Drawing.Size(80, 22)
        Me.sProduct1.TabIndex = 0
        '
        'sRefForn
        '
        Me.sRefForn.Location = New System.Drawing.Point(360, 72)
        Me.sRefForn.Name = "sRefForn"
        Me.sRefForn.OcxState = CType(resources.GetObject("sRefForn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRefForn.Size = New System.Drawing.Size(120, 22)
        Me.sRefForn.TabIndex = 2
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.NicePanel3)
        Me.UltraTabPageControl5.Controls.Add(Me.PictureBox1)
        Me.UltraTabPageControl5.Controls.Add(Me.sVen3E2)
        Me.UltraTabPageControl5.Controls.Add(Me.sTotBob)
        Me.UltraTabPageControl5.Controls.Add(Me.sVen2E2)
        Me.UltraTabPageControl5.Controls.Add(Me.Label27)
        Me.UltraTabPageControl5.Controls.Add(Me.Label26)
        Me.UltraTabPageControl5.Controls.Add(Me.Label25)
        Me.UltraTabPageControl5.Controls.Add(Me.sVen1E2)
        Me.UltraTabPageControl5.Controls.Add(Me.Label9)
        Me.UltraTabPageControl5.Controls.Add(Me.Label10)
        Me.UltraTabPageControl5.Controls.Add(Me.sVen6E2)
        Me.UltraTabPageControl5.Controls.Add(Me.Label11)
        Me.UltraTabPageControl5.Controls.Add(Me.Label12)
        Me.UltraTabPageControl5.Controls.Add(Me.sStkAct2)
        Me.UltraTabPageControl5.Controls.Add(Me.Label13)
        Me.UltraTabPageControl5.Controls.Add(Me.Label14)
        Me.UltraTabPageControl5.Controls.Add(Me.Label15)
        Me.UltraTabPageControl5.Controls.Add(Me.sVen5E2)
        Me.UltraTabPageControl5.Controls.Add(Me.sTotRol)
        Me.UltraTabPageControl5.Controls.Add(Me.sVen4E2)
        Me.UltraTabPageControl5.Controls.Add(Me.sTotPec)
        Me.UltraTabPageControl5.Controls.Add(Me.Label7)
        Me.UltraTabPageControl5.Controls.Add(Me.sProduct2)
        Me.UltraTabPageControl5.Controls.Add(Me.sProdNm2)
        Me.UltraTabPageControl5.Controls.Add(Me.Label8)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(820, 417)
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
        Me.NicePanel3.Controls.Add(Me.Grid1)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage3
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage4
        Me.NicePanel3.HeaderText = "Stock"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(480, 8)
        Me.NicePanel3.MouseMoveTarget = CType(1, PureComponents.NicePanel.MouseMoveTarget)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(328, 400)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(179, Byte), CType(231, Byte))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(1, Byte), CType(45, Byte), CType(150, Byte))
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(232, Byte), CType(252, Byte))
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(2, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(169, Byte), CType(198, Byte), CType(237, Byte))
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(215, Byte), CType(230, Byte), CType(251, Byte))
        PanelHeaderStyle4.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 296
        '
        'Grid1
        '
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance1.TextHAlignAsString = "Center"
        UltraGridColumn1.CellAppearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn1.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(36, 0)
        UltraGridColumn1.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn1.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn1.Width = 90
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn2.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(83, 0)
        UltraGridColumn2.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn2.Width = 100
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance2
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(87, 0)
        UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn3.Width = 40
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance3
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn4.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(43, 0)
        UltraGridColumn4.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn4.Width = 30
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Appearance4.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand1.Override.ActiveRowAppearance = Appearance4
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid1.Location = New System.Drawing.Point(8, 32)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(312, 360)
        Me.Grid1.TabIndex = 10
        Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 112)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 80)
        Me.PictureBox1.TabIndex = 274
        Me.PictureBox1.TabStop = False
        '
        'sVen3E2
        '
        Me.sVen3E2.Location = New System.Drawing.Point(296, 256)
        Me.sVen3E2.Name = "sVen3E2"
        Me.sVen3E2.OcxState = CType(resources.GetObject("sVen3E2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen3E2.Size = New System.Drawing.Size(88, 22)
        Me.sVen3E2.TabIndex = 6
        '
        'sTotBob
        '
        Me.sTotBob.Location = New System.Drawing.Point(296, 104)
        Me.sTotBob.Name = "sTotBob"
        Me.sTotBob.OcxState = CType(resources.GetObject("sTotBob.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotBob.Size = New System.Drawing.Size(88, 22)
        Me.sTotBob.TabIndex = 281
        Me.sTotBob.TabStop = False
        '
        'sVen2E2
        '
        Me.sVen2E2.Location = New System.Drawing.Point(296, 232)
        Me.sVen2E2.Name = "sVen2E2"
        Me.sVen2E2.OcxState = CType(resources.GetObject("sVen2E2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen2E2.Size = New System.Drawing.Size(88, 22)
        Me.sVen2E2.TabIndex = 5
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(160, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 24)
        Me.Label27.TabIndex = 280
        Me.Label27.Text = "Total em Rolos"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(160, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 24)
        Me.Label26.TabIndex = 279
        Me.Label26.Text = "Total em Peças"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(160, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 24)
        Me.Label25.TabIndex = 278
        Me.Label25.Text = "Total em Bobines"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen1E2
        '
        Me.sVen1E2.Location = New System.Drawing.Point(296, 208)
        Me.sVen1E2.Name = "sVen1E2"
        Me.sVen1E2.OcxState = CType(resources.GetObject("sVen1E2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen1E2.Size = New System.Drawing.Size(88, 22)
        Me.sVen1E2.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(160, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 275
        Me.Label9.Text = "Preço F"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(160, 304)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 21)
        Me.Label10.TabIndex = 274
        Me.Label10.Text = "Preço E"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen6E2
        '
        Me.sVen6E2.Location = New System.Drawing.Point(296, 328)
        Me.sVen6E2.Name = "sVen6E2"
        Me.sVen6E2.OcxState = CType(resources.GetObject("sVen6E2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen6E2.Size = New System.Drawing.Size(88, 22)
        Me.sVen6E2.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(160, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 21)
        Me.Label11.TabIndex = 271
        Me.Label11.Text = "Preço B"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(160, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 21)
        Me.Label12.TabIndex = 270
        Me.Label12.Text = "Preço A"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStkAct2
        '
        Me.sStkAct2.Location = New System.Drawing.Point(296, 176)
        Me.sStkAct2.Name = "sStkAct2"
        Me.sStkAct2.OcxState = CType(resources.GetObject("sStkAct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkAct2.Size = New System.Drawing.Size(88, 22)
        Me.sStkAct2.TabIndex = 3
        Me.sStkAct2.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(160, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 24)
        Me.Label13.TabIndex = 277
        Me.Label13.Text = "Stock Actual"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(160, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 21)
        Me.Label14.TabIndex = 273
        Me.Label14.Text = "Preço D"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(160, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 21)
        Me.Label15.TabIndex = 272
        Me.Label15.Text = "Preço C"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVen5E2
        '
        Me.sVen5E2.Location = New System.Drawing.Point(296, 304)
        Me.sVen5E2.Name = "sVen5E2"
        Me.sVen5E2.OcxState = CType(resources.GetObject("sVen5E2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen5E2.Size = New System.Drawing.Size(88, 22)
        Me.sVen5E2.TabIndex = 8
        '
        'sTotRol
        '
        Me.sTotRol.Location = New System.Drawing.Point(296, 152)
        Me.sTotRol.Name = "sTotRol"
        Me.sTotRol.OcxState = CType(resources.GetObject("sTotRol.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotRol.Size = New System.Drawing.Size(88, 22)
        Me.sTotRol.TabIndex = 283
        Me.sTotRol.TabStop = False
        '
        'sVen4E2
        '
        Me.sVen4E2.Location = New System.Drawing.Point(296, 280)
        Me.sVen4E2.Name = "sVen4E2"
        Me.sVen4E2.OcxState = CType(resources.GetObject("sVen4E2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen4E2.Size = New System.Drawing.Size(88, 22)
        Me.sVen4E2.TabIndex = 7
        '
        'sTotPec
        '
        Me.sTotPec.Location = New System.Drawing.Point(296, 128)
        Me.sTotPec.Name = "sTotPec"
        Me.sTotPec.OcxState = CType(resources.GetObject("sTotPec.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotPec.Size = New System.Drawing.Size(88, 22)
        Me.sTotPec.TabIndex = 282
        Me.sTotPec.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 22)
        Me.Label7.TabIndex = 251
        Me.Label7.Text = "Produto"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sProduct2
        '
        Me.sProduct2.Location = New System.Drawing.Point(160, 24)
        Me.sProduct2.Name = "sProduct2"
        Me.sProduct2.OcxState = CType(resources.GetObject("sProduct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct2.Size = New System.Drawing.Size(80, 22)
        Me.sProduct2.TabIndex = 0
        '
        'sProdNm2
        '
        Me.sProdNm2.Location = New System.Drawing.Point(160, 48)
        Me.sProdNm2.Name = "sProdNm2"
        Me.sProdNm2.OcxState = CType(resources.GetObject("sProdNm2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProdNm2.Size = New System.Drawing.Size(288, 22)
        Me.sProdNm2.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 22)
        Me.Label8.TabIndex = 249
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.PictureBox3)
        Me.UltraTabPageControl6.Controls.Add(Me.sUser)
        Me.UltraTabPageControl6.Controls.Add(Me.Label4)
        Me.UltraTabPageControl6.Controls.Add(Me.sIP)
        Me.UltraTabPageControl6.Controls.Add(Me.Label17)
        Me.UltraTabPageControl6.Controls.Add(Me.sPorta)
        Me.UltraTabPageControl6.Controls.Add(Me.Label6)
        Me.UltraTabPageControl6.Controls.Add(Me.sIPSel)
        Me.UltraTabPageControl6.Controls.Add(Me.sPass)
        Me.UltraTabPageControl6.Controls.Add(Me.Label5)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(820, 417)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(24, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(88, 80)
        Me.PictureBox3.TabIndex = 275
        Me.PictureBox3.TabStop = False
        '
        'sUser
        '
        Me.sUser.Location = New System.Drawing.Point(328, 152)
        Me.sUser.Name = "sUser"
        Me.sUser.OcxState = CType(resources.GetObject("sUser.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUser.Size = New System.Drawing.Size(96, 22)
        Me.sUser.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(160, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 22)
        Me.Label4.TabIndex = 249
        Me.Label4.Text = "IP do Servidor de FTP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIP
        '
        Me.sIP.Location = New System.Drawing.Point(328, 104)
        Me.sIP.Name = "sIP"
        Me.sIP.OcxState = CType(resources.GetObject("sIP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sIP.Size = New System.Drawing.Size(96, 22)
        Me.sIP.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(160, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 22)
        Me.Label17.TabIndex = 259
        Me.Label17.Text = "Porta"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPorta
        '
        Me.sPorta.Location = New System.Drawing.Point(328, 128)
        Me.sPorta.Name = "sPorta"
        Me.sPorta.OcxState = CType(resources.GetObject("sPorta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPorta.Size = New System.Drawing.Size(32, 22)
        Me.sPorta.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(160, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 22)
        Me.Label6.TabIndex = 253
        Me.Label6.Text = "Palavra Passe"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIPSel
        '
        Me.sIPSel.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sIPSel.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem1.DataValue = "N"
        ValueListItem1.DisplayText = "Servidor 192.168.1.107"
        ValueListItem2.DataValue = "S"
        ValueListItem2.DisplayText = "Servidor 192.168.8.128"
        ValueListItem3.DataValue = "ValueListItem5"
        ValueListItem3.DisplayText = "Servidor 192.168.0.5"
        ValueListItem4.DataValue = "ValueListItem2"
        ValueListItem4.DisplayText = "Peltanix"
        ValueListItem5.DataValue = "ValueListItem3"
        ValueListItem5.DisplayText = "Talberel"
        ValueListItem6.DataValue = "ValueListItem4"
        ValueListItem6.DisplayText = "Beldavel"
        ValueListItem7.DataValue = "ValueListItem6"
        ValueListItem7.DisplayText = "Bravenia"
        Me.sIPSel.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7})
        Me.sIPSel.ItemSpacingHorizontal = 30
        Me.sIPSel.ItemSpacingVertical = 6
        Me.sIPSel.Location = New System.Drawing.Point(504, 72)
        Me.sIPSel.Name = "sIPSel"
        Me.sIPSel.Size = New System.Drawing.Size(160, 160)
        Me.sIPSel.TabIndex = 4
        '
        'sPass
        '
        Me.sPass.Location = New System.Drawing.Point(328, 176)
        Me.sPass.Name = "sPass"
        Me.sPass.OcxState = CType(resources.GetObject("sPass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPass.Size = New System.Drawing.Size(96, 22)
        Me.sPass.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(160, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 22)
        Me.Label5.TabIndex = 251
        Me.Label5.Text = "Utilizador"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSend
        '
        Appearance9.Image = resources.GetObject("Appearance9.Image")
        Me.btnSend.Appearance = Appearance9
        Me.btnSend.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSend.Location = New System.Drawing.Point(136, 504)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(96, 44)
        Me.btnSend.TabIndex = 3
        Me.btnSend.Text = "Envia"
        '
        'btnNext
        '
        Appearance10.Image = resources.GetObject("Appearance10.Image")
        Appearance10.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance10
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(80, 504)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 2
        '
        'btnPrev
        '
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance11
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(24, 504)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 1
        '
        'btnSave
        '
        Appearance12.Image = resources.GetObject("Appearance12.Image")
        Me.btnSave.Appearance = Appearance12
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(344, 504)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Salva"
        '
        'View1
        '
        Me.View1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        Me.View1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.View1.Location = New System.Drawing.Point(464, 496)
        Me.View1.Name = "View1"
        Me.View1.Size = New System.Drawing.Size(128, 48)
        Me.View1.TabIndex = 265
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(536, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 264
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage3
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label28)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.View1)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnSend)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.UltraTab1)
        HeaderImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage5
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage6
        Me.NicePanel1.HeaderText = "Consulta de Stocks / Bobines"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(848, 568)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(179, Byte), CType(231, Byte))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(1, Byte), CType(45, Byte), CType(150, Byte))
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(217, Byte), CType(232, Byte), CType(252, Byte))
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(169, Byte), CType(198, Byte), CType(237, Byte))
        PanelHeaderStyle5.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(102, Byte), CType(145, Byte), CType(215, Byte))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(172, Byte), CType(191, Byte), CType(227, Byte))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(9, Byte), CType(42, Byte), CType(127, Byte))
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(243, Byte), CType(122, Byte), CType(1, Byte))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(215, Byte), CType(159, Byte))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(215, Byte), CType(230, Byte), CType(251, Byte))
        PanelHeaderStyle6.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(656, 536)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(157, 13)
        Me.Label28.TabIndex = 266
        Me.Label28.Text = "PCFPRO_Consulta_Stocks_Ftp"
        '
        'btnReturn
        '
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        Me.btnReturn.Appearance = Appearance13
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(240, 504)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "Retorna"
        '
        'UltraTab1
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.UltraTab1.Appearance = Appearance5
        Me.UltraTab1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTab1.Location = New System.Drawing.Point(8, 48)
        Me.UltraTab1.Name = "UltraTab1"
        Me.UltraTab1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTab1.Size = New System.Drawing.Size(824, 440)
        Me.UltraTab1.TabIndex = 1
        Appearance6.BackColor = System.Drawing.Color.BlanchedAlmond
        UltraTab2.Appearance = Appearance6
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "Consulta de Stocks"
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        UltraTab3.Appearance = Appearance7
        UltraTab3.TabPage = Me.UltraTabPageControl5
        UltraTab3.Text = "Consulta de Bobines"
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(192, Byte))
        UltraTab4.Appearance = Appearance8
        UltraTab4.TabPage = Me.UltraTabPageControl6
        UltraTab4.Text = "Configuração"
        Me.UltraTab1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab4})
        Me.UltraTab1.ViewStyle = CType(2, Infragistics.Win.UltraWinTabControl.ViewStyle)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(820, 417)
        '
        'PCFPRO_Consulta_Stocks_Ftp
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(844, 574)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFPRO_Consulta_Stocks_Ftp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta de Stocks"
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sVen1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProdNm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRefGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRefForn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen3E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotBob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen2E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen1E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen6E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkAct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen5E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotRol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen4E2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotPec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProdNm2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPorta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIPSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTab1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
