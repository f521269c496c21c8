<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_Consulta
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Consulta))
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 0)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Data", 2)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Documento", 3)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ref", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Deb", 5)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cred", 6)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Saldo", 7)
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.sContact = New Infragistics.Win.Misc.UltraLabel
        Me.lContact = New System.Windows.Forms.Label
        Me.sAddr = New Infragistics.Win.Misc.UltraLabel
        Me.lAddr = New System.Windows.Forms.Label
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.sRemarks = New Infragistics.Win.Misc.UltraLabel
        Me.lObs = New System.Windows.Forms.Label
        Me.sAverage = New Infragistics.Win.Misc.UltraLabel
        Me.lMedio = New System.Windows.Forms.Label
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
        Me.sPurchases = New Infragistics.Win.Misc.UltraLabel
        Me.lPlafond = New System.Windows.Forms.Label
        Me.lCompras = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.sProduct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sProdNm2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Label17 = New System.Windows.Forms.Label
        Me.sPorta = New AxPOWEREDITLib.AxPowerEdit
        Me.sIPSel = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.Label6 = New System.Windows.Forms.Label
        Me.sPass = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.sUser = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.sIP = New AxPOWEREDITLib.AxPowerEdit
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.View1 = New Infragistics.Win.Misc.CommonControls.AnimationControl
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnSend = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label43 = New System.Windows.Forms.Label
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sProduct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProdNm2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.sPorta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIPSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTab1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.sContact)
        Me.UltraTabPageControl2.Controls.Add(Me.lContact)
        Me.UltraTabPageControl2.Controls.Add(Me.sAddr)
        Me.UltraTabPageControl2.Controls.Add(Me.lAddr)
        Me.UltraTabPageControl2.Controls.Add(Me.NicePanel4)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.Label7)
        Me.UltraTabPageControl2.Controls.Add(Me.sProduct2)
        Me.UltraTabPageControl2.Controls.Add(Me.sProdNm2)
        Me.UltraTabPageControl2.Controls.Add(Me.Label8)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1060, 481)
        '
        'sContact
        '
        Appearance1.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.sContact.Appearance = Appearance1
        Me.sContact.BackColorInternal = System.Drawing.Color.White
        Me.sContact.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sContact.Location = New System.Drawing.Point(72, 64)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(280, 21)
        Me.sContact.TabIndex = 258
        '
        'lContact
        '
        Me.lContact.Location = New System.Drawing.Point(8, 64)
        Me.lContact.Name = "lContact"
        Me.lContact.Size = New System.Drawing.Size(56, 21)
        Me.lContact.TabIndex = 257
        Me.lContact.Text = "Contacto"
        Me.lContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr
        '
        Appearance2.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sAddr.Appearance = Appearance2
        Me.sAddr.BackColorInternal = System.Drawing.Color.White
        Me.sAddr.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sAddr.Location = New System.Drawing.Point(72, 88)
        Me.sAddr.Name = "sAddr"
        Me.sAddr.Size = New System.Drawing.Size(280, 72)
        Me.sAddr.TabIndex = 256
        '
        'lAddr
        '
        Me.lAddr.Location = New System.Drawing.Point(8, 88)
        Me.lAddr.Name = "lAddr"
        Me.lAddr.Size = New System.Drawing.Size(56, 21)
        Me.lAddr.TabIndex = 255
        Me.lAddr.Text = "Endereço"
        Me.lAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage1
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.UltraGrid1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage1
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.VeryBlue
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage2
        Me.NicePanel4.HeaderText = "Conta Corrente"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(360, 8)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(688, 312)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Blunt
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel4.Style = PanelStyle1
        Me.NicePanel4.TabIndex = 254
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn1.CellAppearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 7
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn1.Width = 70
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance5
        UltraGridColumn3.Format = ""
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 80
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 70
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 150
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance4
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 80
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance6
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 80
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance7
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 90
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(672, 248)
        Me.UltraGrid1.TabIndex = 135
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
        Me.GroupBox1.Location = New System.Drawing.Point(360, 328)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(688, 144)
        Me.GroupBox1.TabIndex = 253
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(48, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Total"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotT
        '
        Appearance8.BackColor = System.Drawing.Color.LavenderBlush
        Appearance8.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sTotT.Appearance = Appearance8
        Me.sTotT.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTotT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTotT.Location = New System.Drawing.Point(576, 112)
        Me.sTotT.Name = "sTotT"
        Me.sTotT.Size = New System.Drawing.Size(104, 21)
        Me.sTotT.TabIndex = 132
        Me.sTotT.Text = "1,234.00"
        '
        'sTot5
        '
        Appearance9.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sTot5.Appearance = Appearance9
        Me.sTot5.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTot5.Location = New System.Drawing.Point(472, 112)
        Me.sTot5.Name = "sTot5"
        Me.sTot5.Size = New System.Drawing.Size(96, 21)
        Me.sTot5.TabIndex = 131
        Me.sTot5.Text = "1,234.00"
        '
        'sTot4
        '
        Appearance10.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sTot4.Appearance = Appearance10
        Me.sTot4.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTot4.Location = New System.Drawing.Point(368, 112)
        Me.sTot4.Name = "sTot4"
        Me.sTot4.Size = New System.Drawing.Size(96, 21)
        Me.sTot4.TabIndex = 130
        Me.sTot4.Text = "1,234.00"
        '
        'sTot3
        '
        Appearance11.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sTot3.Appearance = Appearance11
        Me.sTot3.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTot3.Location = New System.Drawing.Point(264, 112)
        Me.sTot3.Name = "sTot3"
        Me.sTot3.Size = New System.Drawing.Size(96, 21)
        Me.sTot3.TabIndex = 129
        Me.sTot3.Text = "1,234.00"
        '
        'sTot2
        '
        Appearance12.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sTot2.Appearance = Appearance12
        Me.sTot2.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.sTot2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTot2.Location = New System.Drawing.Point(160, 112)
        Me.sTot2.Name = "sTot2"
        Me.sTot2.Size = New System.Drawing.Size(96, 21)
        Me.sTot2.TabIndex = 128
        Me.sTot2.Text = "1,234.00"
        '
        'sLetT
        '
        Appearance13.BackColor = System.Drawing.Color.LavenderBlush
        Appearance13.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.sLetT.Appearance = Appearance13
        Me.sLetT.BackColorInternal = System.Drawing.Color.White
        Me.sLetT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLetT.Location = New System.Drawing.Point(576, 88)
        Me.sLetT.Name = "sLetT"
        Me.sLetT.Size = New System.Drawing.Size(104, 21)
        Me.sLetT.TabIndex = 126
        Me.sLetT.Text = "1,234.00"
        '
        'sLet5
        '
        Appearance14.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.sLet5.Appearance = Appearance14
        Me.sLet5.BackColorInternal = System.Drawing.Color.White
        Me.sLet5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLet5.Location = New System.Drawing.Point(472, 88)
        Me.sLet5.Name = "sLet5"
        Me.sLet5.Size = New System.Drawing.Size(96, 21)
        Me.sLet5.TabIndex = 125
        Me.sLet5.Text = "1,234.00"
        '
        'sLet4
        '
        Appearance15.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.sLet4.Appearance = Appearance15
        Me.sLet4.BackColorInternal = System.Drawing.Color.White
        Me.sLet4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLet4.Location = New System.Drawing.Point(368, 88)
        Me.sLet4.Name = "sLet4"
        Me.sLet4.Size = New System.Drawing.Size(96, 21)
        Me.sLet4.TabIndex = 124
        Me.sLet4.Text = "1,234.00"
        '
        'sLet3
        '
        Appearance16.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.sLet3.Appearance = Appearance16
        Me.sLet3.BackColorInternal = System.Drawing.Color.White
        Me.sLet3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLet3.Location = New System.Drawing.Point(264, 88)
        Me.sLet3.Name = "sLet3"
        Me.sLet3.Size = New System.Drawing.Size(96, 21)
        Me.sLet3.TabIndex = 123
        Me.sLet3.Text = "1,234.00"
        '
        'sLet2
        '
        Appearance17.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.sLet2.Appearance = Appearance17
        Me.sLet2.BackColorInternal = System.Drawing.Color.White
        Me.sLet2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLet2.Location = New System.Drawing.Point(160, 88)
        Me.sLet2.Name = "sLet2"
        Me.sLet2.Size = New System.Drawing.Size(96, 21)
        Me.sLet2.TabIndex = 122
        Me.sLet2.Text = "1,234.00"
        '
        'sPDT
        '
        Appearance18.BackColor = System.Drawing.Color.LavenderBlush
        Appearance18.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sPDT.Appearance = Appearance18
        Me.sPDT.BackColorInternal = System.Drawing.Color.White
        Me.sPDT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPDT.Location = New System.Drawing.Point(576, 64)
        Me.sPDT.Name = "sPDT"
        Me.sPDT.Size = New System.Drawing.Size(104, 21)
        Me.sPDT.TabIndex = 120
        Me.sPDT.Text = "1,234.00"
        '
        'sPD5
        '
        Appearance19.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sPD5.Appearance = Appearance19
        Me.sPD5.BackColorInternal = System.Drawing.Color.White
        Me.sPD5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPD5.Location = New System.Drawing.Point(472, 64)
        Me.sPD5.Name = "sPD5"
        Me.sPD5.Size = New System.Drawing.Size(96, 21)
        Me.sPD5.TabIndex = 119
        Me.sPD5.Text = "1,234.00"
        '
        'sPD4
        '
        Appearance20.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.sPD4.Appearance = Appearance20
        Me.sPD4.BackColorInternal = System.Drawing.Color.White
        Me.sPD4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPD4.Location = New System.Drawing.Point(368, 64)
        Me.sPD4.Name = "sPD4"
        Me.sPD4.Size = New System.Drawing.Size(96, 21)
        Me.sPD4.TabIndex = 118
        Me.sPD4.Text = "1,234.00"
        '
        'sPD3
        '
        Appearance21.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sPD3.Appearance = Appearance21
        Me.sPD3.BackColorInternal = System.Drawing.Color.White
        Me.sPD3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPD3.Location = New System.Drawing.Point(264, 64)
        Me.sPD3.Name = "sPD3"
        Me.sPD3.Size = New System.Drawing.Size(96, 21)
        Me.sPD3.TabIndex = 117
        Me.sPD3.Text = "1,234.00"
        '
        'sPD2
        '
        Appearance22.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sPD2.Appearance = Appearance22
        Me.sPD2.BackColorInternal = System.Drawing.Color.White
        Me.sPD2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPD2.Location = New System.Drawing.Point(160, 64)
        Me.sPD2.Name = "sPD2"
        Me.sPD2.Size = New System.Drawing.Size(96, 21)
        Me.sPD2.TabIndex = 116
        Me.sPD2.Text = "1,234.00"
        '
        'lPagares
        '
        Appearance23.BackColor = System.Drawing.Color.Honeydew
        Appearance23.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance23.TextVAlignAsString = "Middle"
        Me.lPagares.Appearance = Appearance23
        Me.lPagares.BackColorInternal = System.Drawing.Color.White
        Me.lPagares.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lPagares.Location = New System.Drawing.Point(8, 88)
        Me.lPagares.Name = "lPagares"
        Me.lPagares.Size = New System.Drawing.Size(144, 21)
        Me.lPagares.TabIndex = 114
        Me.lPagares.Text = "Letras"
        '
        'lCheques
        '
        Appearance24.BackColor = System.Drawing.Color.Honeydew
        Appearance24.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance24.TextVAlignAsString = "Middle"
        Me.lCheques.Appearance = Appearance24
        Me.lCheques.BackColorInternal = System.Drawing.Color.White
        Me.lCheques.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lCheques.Location = New System.Drawing.Point(8, 64)
        Me.lCheques.Name = "lCheques"
        Me.lCheques.Size = New System.Drawing.Size(144, 21)
        Me.lCheques.TabIndex = 113
        Me.lCheques.Text = "Cheques Predatados"
        '
        'sInvT
        '
        Appearance25.BackColor = System.Drawing.Color.LavenderBlush
        Appearance25.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.sInvT.Appearance = Appearance25
        Me.sInvT.BackColorInternal = System.Drawing.Color.White
        Me.sInvT.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sInvT.Location = New System.Drawing.Point(576, 40)
        Me.sInvT.Name = "sInvT"
        Me.sInvT.Size = New System.Drawing.Size(104, 21)
        Me.sInvT.TabIndex = 112
        Me.sInvT.Text = "1,234.00"
        '
        'sInv5
        '
        Appearance26.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.sInv5.Appearance = Appearance26
        Me.sInv5.BackColorInternal = System.Drawing.Color.White
        Me.sInv5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sInv5.Location = New System.Drawing.Point(472, 40)
        Me.sInv5.Name = "sInv5"
        Me.sInv5.Size = New System.Drawing.Size(96, 21)
        Me.sInv5.TabIndex = 111
        Me.sInv5.Text = "1,234.00"
        '
        'sInv4
        '
        Appearance27.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.sInv4.Appearance = Appearance27
        Me.sInv4.BackColorInternal = System.Drawing.Color.White
        Me.sInv4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sInv4.Location = New System.Drawing.Point(368, 40)
        Me.sInv4.Name = "sInv4"
        Me.sInv4.Size = New System.Drawing.Size(96, 21)
        Me.sInv4.TabIndex = 110
        Me.sInv4.Text = "1,234.00"
        '
        'sInv3
        '
        Appearance28.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.sInv3.Appearance = Appearance28
        Me.sInv3.BackColorInternal = System.Drawing.Color.White
        Me.sInv3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sInv3.Location = New System.Drawing.Point(264, 40)
        Me.sInv3.Name = "sInv3"
        Me.sInv3.Size = New System.Drawing.Size(96, 21)
        Me.sInv3.TabIndex = 109
        Me.sInv3.Text = "1,234.00"
        '
        'sInv2
        '
        Appearance29.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.sInv2.Appearance = Appearance29
        Me.sInv2.BackColorInternal = System.Drawing.Color.White
        Me.sInv2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sInv2.Location = New System.Drawing.Point(160, 40)
        Me.sInv2.Name = "sInv2"
        Me.sInv2.Size = New System.Drawing.Size(96, 21)
        Me.sInv2.TabIndex = 108
        Me.sInv2.Text = "1,234.00"
        '
        'lTot
        '
        Appearance30.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lTot.Appearance = Appearance30
        Me.lTot.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTot.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lTot.Location = New System.Drawing.Point(576, 16)
        Me.lTot.Name = "lTot"
        Me.lTot.Size = New System.Drawing.Size(104, 21)
        Me.lTot.TabIndex = 106
        Me.lTot.Text = "Total"
        '
        'lOver
        '
        Appearance31.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lOver.Appearance = Appearance31
        Me.lOver.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lOver.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lOver.Location = New System.Drawing.Point(472, 16)
        Me.lOver.Name = "lOver"
        Me.lOver.Size = New System.Drawing.Size(96, 21)
        Me.lOver.TabIndex = 105
        Me.lOver.Text = "Mais de 90 dias"
        '
        'l90
        '
        Appearance32.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.l90.Appearance = Appearance32
        Me.l90.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l90.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.l90.Location = New System.Drawing.Point(368, 16)
        Me.l90.Name = "l90"
        Me.l90.Size = New System.Drawing.Size(96, 21)
        Me.l90.TabIndex = 104
        Me.l90.Text = "61 a 90 dias"
        '
        'l60
        '
        Appearance33.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.l60.Appearance = Appearance33
        Me.l60.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l60.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.l60.Location = New System.Drawing.Point(264, 16)
        Me.l60.Name = "l60"
        Me.l60.Size = New System.Drawing.Size(96, 21)
        Me.l60.TabIndex = 103
        Me.l60.Text = "31 a 60 dias"
        '
        'l30
        '
        Appearance34.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.l30.Appearance = Appearance34
        Me.l30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.l30.Location = New System.Drawing.Point(160, 16)
        Me.l30.Name = "l30"
        Me.l30.Size = New System.Drawing.Size(96, 21)
        Me.l30.TabIndex = 102
        Me.l30.Text = "0 a 30 dias"
        '
        'lDescr
        '
        Appearance35.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lDescr.Appearance = Appearance35
        Me.lDescr.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lDescr.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lDescr.Location = New System.Drawing.Point(8, 16)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(144, 21)
        Me.lDescr.TabIndex = 100
        Me.lDescr.Text = "Descrição"
        '
        'lInv
        '
        Appearance36.BackColor = System.Drawing.Color.Honeydew
        Appearance36.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance36.TextVAlignAsString = "Middle"
        Me.lInv.Appearance = Appearance36
        Me.lInv.BackColorInternal = System.Drawing.Color.White
        Me.lInv.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lInv.Location = New System.Drawing.Point(8, 40)
        Me.lInv.Name = "lInv"
        Me.lInv.Size = New System.Drawing.Size(144, 21)
        Me.lInv.TabIndex = 97
        Me.lInv.Text = "Faturas"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sRemarks)
        Me.GroupBox2.Controls.Add(Me.lObs)
        Me.GroupBox2.Controls.Add(Me.sAverage)
        Me.GroupBox2.Controls.Add(Me.lMedio)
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
        Me.GroupBox2.Controls.Add(Me.sPurchases)
        Me.GroupBox2.Controls.Add(Me.lPlafond)
        Me.GroupBox2.Controls.Add(Me.lCompras)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 312)
        Me.GroupBox2.TabIndex = 252
        Me.GroupBox2.TabStop = False
        '
        'sRemarks
        '
        Appearance37.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.sRemarks.Appearance = Appearance37
        Me.sRemarks.BackColorInternal = System.Drawing.Color.White
        Me.sRemarks.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sRemarks.Location = New System.Drawing.Point(24, 280)
        Me.sRemarks.Name = "sRemarks"
        Me.sRemarks.Size = New System.Drawing.Size(296, 21)
        Me.sRemarks.TabIndex = 155
        '
        'lObs
        '
        Me.lObs.Location = New System.Drawing.Point(24, 256)
        Me.lObs.Name = "lObs"
        Me.lObs.Size = New System.Drawing.Size(176, 21)
        Me.lObs.TabIndex = 154
        Me.lObs.Text = "Observações"
        Me.lObs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAverage
        '
        Appearance38.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.sAverage.Appearance = Appearance38
        Me.sAverage.BackColorInternal = System.Drawing.Color.White
        Me.sAverage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sAverage.Location = New System.Drawing.Point(208, 232)
        Me.sAverage.Name = "sAverage"
        Me.sAverage.Size = New System.Drawing.Size(72, 21)
        Me.sAverage.TabIndex = 153
        Me.sAverage.Text = "0 dias"
        '
        'lMedio
        '
        Me.lMedio.Location = New System.Drawing.Point(24, 232)
        Me.lMedio.Name = "lMedio"
        Me.lMedio.Size = New System.Drawing.Size(176, 21)
        Me.lMedio.TabIndex = 152
        Me.lMedio.Text = "Prazo médio de pagamento"
        Me.lMedio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrders
        '
        Appearance39.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.sOrders.Appearance = Appearance39
        Me.sOrders.BackColorInternal = System.Drawing.Color.White
        Me.sOrders.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sOrders.Location = New System.Drawing.Point(208, 168)
        Me.sOrders.Name = "sOrders"
        Me.sOrders.Size = New System.Drawing.Size(104, 21)
        Me.sOrders.TabIndex = 151
        Me.sOrders.Text = "1,234.00"
        '
        'lPend
        '
        Me.lPend.Location = New System.Drawing.Point(24, 168)
        Me.lPend.Name = "lPend"
        Me.lPend.Size = New System.Drawing.Size(176, 21)
        Me.lPend.TabIndex = 150
        Me.lPend.Text = "Encomendas Pendentes c/IVA"
        Me.lPend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCredit
        '
        Appearance40.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.sCredit.Appearance = Appearance40
        Me.sCredit.BackColorInternal = System.Drawing.Color.White
        Me.sCredit.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sCredit.Location = New System.Drawing.Point(208, 200)
        Me.sCredit.Name = "sCredit"
        Me.sCredit.Size = New System.Drawing.Size(104, 21)
        Me.sCredit.TabIndex = 149
        Me.sCredit.Text = "1,234.00"
        '
        'sLetras
        '
        Appearance41.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.sLetras.Appearance = Appearance41
        Me.sLetras.BackColorInternal = System.Drawing.Color.White
        Me.sLetras.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLetras.Location = New System.Drawing.Point(208, 144)
        Me.sLetras.Name = "sLetras"
        Me.sLetras.Size = New System.Drawing.Size(104, 21)
        Me.sLetras.TabIndex = 148
        Me.sLetras.Text = "1,234.00"
        '
        'lDisp
        '
        Me.lDisp.Location = New System.Drawing.Point(24, 200)
        Me.lDisp.Name = "lDisp"
        Me.lDisp.Size = New System.Drawing.Size(176, 21)
        Me.lDisp.TabIndex = 147
        Me.lDisp.Text = "Crédito Disponível"
        Me.lDisp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLetras
        '
        Me.lLetras.Location = New System.Drawing.Point(24, 144)
        Me.lLetras.Name = "lLetras"
        Me.lLetras.Size = New System.Drawing.Size(176, 21)
        Me.lLetras.TabIndex = 146
        Me.lLetras.Text = "Responsabilidade em Letras"
        Me.lLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sShipped
        '
        Appearance42.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.sShipped.Appearance = Appearance42
        Me.sShipped.BackColorInternal = System.Drawing.Color.White
        Me.sShipped.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sShipped.Location = New System.Drawing.Point(208, 120)
        Me.sShipped.Name = "sShipped"
        Me.sShipped.Size = New System.Drawing.Size(104, 21)
        Me.sShipped.TabIndex = 144
        Me.sShipped.Text = "1,234.00"
        '
        'lGRs
        '
        Me.lGRs.Location = New System.Drawing.Point(24, 120)
        Me.lGRs.Name = "lGRs"
        Me.lGRs.Size = New System.Drawing.Size(176, 21)
        Me.lGRs.TabIndex = 142
        Me.lGRs.Text = "Guias Remessa por Faturar"
        Me.lGRs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLate
        '
        Appearance43.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.sLate.Appearance = Appearance43
        Me.sLate.BackColorInternal = System.Drawing.Color.White
        Me.sLate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sLate.Location = New System.Drawing.Point(208, 96)
        Me.sLate.Name = "sLate"
        Me.sLate.Size = New System.Drawing.Size(104, 21)
        Me.sLate.TabIndex = 141
        Me.sLate.Text = "1,234.00"
        '
        'sCurrent
        '
        Appearance44.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.sCurrent.Appearance = Appearance44
        Me.sCurrent.BackColorInternal = System.Drawing.Color.White
        Me.sCurrent.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sCurrent.Location = New System.Drawing.Point(208, 72)
        Me.sCurrent.Name = "sCurrent"
        Me.sCurrent.Size = New System.Drawing.Size(104, 21)
        Me.sCurrent.TabIndex = 140
        Me.sCurrent.Text = "1,234.00"
        '
        'lLate
        '
        Me.lLate.Location = New System.Drawing.Point(24, 96)
        Me.lLate.Name = "lLate"
        Me.lLate.Size = New System.Drawing.Size(176, 21)
        Me.lLate.TabIndex = 139
        Me.lLate.Text = "Saldo Atrazado"
        Me.lLate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCorr
        '
        Me.lCorr.Location = New System.Drawing.Point(24, 72)
        Me.lCorr.Name = "lCorr"
        Me.lCorr.Size = New System.Drawing.Size(176, 21)
        Me.lCorr.TabIndex = 138
        Me.lCorr.Text = "Saldo Corrente"
        Me.lCorr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafond
        '
        Appearance45.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.sPlafond.Appearance = Appearance45
        Me.sPlafond.BackColorInternal = System.Drawing.Color.White
        Me.sPlafond.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPlafond.Location = New System.Drawing.Point(208, 48)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.Size = New System.Drawing.Size(104, 21)
        Me.sPlafond.TabIndex = 137
        Me.sPlafond.Text = "1,234.00"
        '
        'sPurchases
        '
        Appearance46.BorderColor = System.Drawing.Color.CornflowerBlue
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.sPurchases.Appearance = Appearance46
        Me.sPurchases.BackColorInternal = System.Drawing.Color.White
        Me.sPurchases.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPurchases.Location = New System.Drawing.Point(208, 24)
        Me.sPurchases.Name = "sPurchases"
        Me.sPurchases.Size = New System.Drawing.Size(104, 21)
        Me.sPurchases.TabIndex = 136
        Me.sPurchases.Text = "1,234.00"
        '
        'lPlafond
        '
        Me.lPlafond.Location = New System.Drawing.Point(24, 48)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(176, 21)
        Me.lPlafond.TabIndex = 135
        Me.lPlafond.Text = "Plafond de Crédito"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCompras
        '
        Me.lCompras.Location = New System.Drawing.Point(24, 24)
        Me.lCompras.Name = "lCompras"
        Me.lCompras.Size = New System.Drawing.Size(176, 21)
        Me.lCompras.TabIndex = 134
        Me.lCompras.Text = "Compras nos Ultimos 12 Mêses"
        Me.lCompras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 22)
        Me.Label7.TabIndex = 251
        Me.Label7.Text = "Cliente"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sProduct2
        '
        Me.sProduct2.Location = New System.Drawing.Point(72, 16)
        Me.sProduct2.Name = "sProduct2"
        Me.sProduct2.OcxState = CType(resources.GetObject("sProduct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct2.Size = New System.Drawing.Size(80, 22)
        Me.sProduct2.TabIndex = 0
        '
        'sProdNm2
        '
        Me.sProdNm2.Location = New System.Drawing.Point(72, 40)
        Me.sProdNm2.Name = "sProdNm2"
        Me.sProdNm2.OcxState = CType(resources.GetObject("sProdNm2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProdNm2.Size = New System.Drawing.Size(280, 22)
        Me.sProdNm2.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 22)
        Me.Label8.TabIndex = 249
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Label17)
        Me.UltraTabPageControl3.Controls.Add(Me.sPorta)
        Me.UltraTabPageControl3.Controls.Add(Me.sIPSel)
        Me.UltraTabPageControl3.Controls.Add(Me.Label6)
        Me.UltraTabPageControl3.Controls.Add(Me.sPass)
        Me.UltraTabPageControl3.Controls.Add(Me.Label5)
        Me.UltraTabPageControl3.Controls.Add(Me.sUser)
        Me.UltraTabPageControl3.Controls.Add(Me.Label4)
        Me.UltraTabPageControl3.Controls.Add(Me.sIP)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(1060, 481)
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(96, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 22)
        Me.Label17.TabIndex = 259
        Me.Label17.Text = "Porta"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPorta
        '
        Me.sPorta.Location = New System.Drawing.Point(264, 136)
        Me.sPorta.Name = "sPorta"
        Me.sPorta.OcxState = CType(resources.GetObject("sPorta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPorta.Size = New System.Drawing.Size(32, 22)
        Me.sPorta.TabIndex = 1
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
        Me.sIPSel.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.sIPSel.ItemSpacingHorizontal = 30
        Me.sIPSel.ItemSpacingVertical = 6
        Me.sIPSel.Location = New System.Drawing.Point(440, 80)
        Me.sIPSel.Name = "sIPSel"
        Me.sIPSel.Size = New System.Drawing.Size(160, 136)
        Me.sIPSel.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(96, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 22)
        Me.Label6.TabIndex = 253
        Me.Label6.Text = "Palavra Passe"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPass
        '
        Me.sPass.Location = New System.Drawing.Point(264, 184)
        Me.sPass.Name = "sPass"
        Me.sPass.OcxState = CType(resources.GetObject("sPass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPass.Size = New System.Drawing.Size(96, 22)
        Me.sPass.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(96, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 22)
        Me.Label5.TabIndex = 251
        Me.Label5.Text = "Utilizador"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sUser
        '
        Me.sUser.Location = New System.Drawing.Point(264, 160)
        Me.sUser.Name = "sUser"
        Me.sUser.OcxState = CType(resources.GetObject("sUser.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUser.Size = New System.Drawing.Size(96, 22)
        Me.sUser.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(96, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 22)
        Me.Label4.TabIndex = 249
        Me.Label4.Text = "IP do Servidor de FTP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIP
        '
        Me.sIP.Location = New System.Drawing.Point(264, 112)
        Me.sIP.Name = "sIP"
        Me.sIP.OcxState = CType(resources.GetObject("sIP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sIP.Size = New System.Drawing.Size(96, 22)
        Me.sIP.TabIndex = 0
        '
        'btnReturn
        '
        Appearance47.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        Me.btnReturn.Appearance = Appearance47
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(232, 568)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 269
        Me.btnReturn.Text = "Retorna"
        '
        'View1
        '
        Me.View1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.View1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.View1.Location = New System.Drawing.Point(936, 560)
        Me.View1.Name = "View1"
        Me.View1.Size = New System.Drawing.Size(128, 48)
        Me.View1.TabIndex = 271
        '
        'btnSave
        '
        Appearance48.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        Me.btnSave.Appearance = Appearance48
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(336, 568)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 270
        Me.btnSave.Text = "Salva"
        '
        'btnSend
        '
        Appearance49.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        Me.btnSend.Appearance = Appearance49
        Me.btnSend.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSend.Location = New System.Drawing.Point(128, 568)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(96, 44)
        Me.btnSend.TabIndex = 268
        Me.btnSend.Text = "Envia"
        '
        'btnNext
        '
        Appearance50.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        Appearance50.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance50
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(72, 568)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 267
        '
        'btnPrev
        '
        Appearance51.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        Appearance51.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance51
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(16, 568)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 266
        '
        'UltraTab1
        '
        Me.UltraTab1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTab1.Location = New System.Drawing.Point(8, 48)
        Me.UltraTab1.Name = "UltraTab1"
        Me.UltraTab1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTab1.Size = New System.Drawing.Size(1064, 504)
        Me.UltraTab1.TabIndex = 272
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance52.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        UltraTab1.Appearance = Appearance52
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Saldo do Cliente"
        Appearance53.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance53.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab2.Appearance = Appearance53
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Configuração"
        Me.UltraTab1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.UltraTab1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1060, 481)
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label43)
        Me.NicePanel1.Controls.Add(Me.UltraTab1)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.View1)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnSend)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.SpeechBubbles
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Consulta de saldo do Cliente"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1095, 651)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Blunt
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 273
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(936, 608)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(128, 16)
        Me.Label43.TabIndex = 264
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 624)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 12)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "NORVALIA_Consulta"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'NORVALIA_Consulta
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1095, 651)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NORVALIA_Consulta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000"
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sProduct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProdNm2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.sPorta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIPSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTab1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents View1 As Infragistics.Win.Misc.CommonControls.AnimationControl
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSend As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sProduct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProdNm2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sPorta As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sIPSel As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sPass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sUser As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sIP As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sOrders As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lPend As System.Windows.Forms.Label
    Friend WithEvents sCredit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLetras As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lDisp As System.Windows.Forms.Label
    Friend WithEvents lLetras As System.Windows.Forms.Label
    Friend WithEvents sShipped As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lGRs As System.Windows.Forms.Label
    Friend WithEvents sLate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCurrent As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lLate As System.Windows.Forms.Label
    Friend WithEvents lCorr As System.Windows.Forms.Label
    Friend WithEvents sPlafond As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPurchases As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lPlafond As System.Windows.Forms.Label
    Friend WithEvents lCompras As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTotT As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTot5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTot4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTot3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTot2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLetT As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLet5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLet4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLet3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLet2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPDT As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lPagares As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lCheques As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInvT As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lTot As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lOver As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l90 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l60 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lDescr As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lInv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sRemarks As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lObs As System.Windows.Forms.Label
    Friend WithEvents sAverage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lMedio As System.Windows.Forms.Label
    Friend WithEvents sContact As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lContact As System.Windows.Forms.Label
    Friend WithEvents sAddr As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lAddr As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
#End Region
End Class
