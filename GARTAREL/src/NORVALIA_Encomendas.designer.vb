<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_Encomendas
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Encomendas))
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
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
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EncNum", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdName", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateEnc", 3)
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantEnc", 4)
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantEnt", 5)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Falta", 6)
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Atrazo", 7)
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 8)
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DatePrev", 9)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sit", 10)
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Liq", 11)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unit", 12)
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embala", 13)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sProduct = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sTaxaIVA = New Infragistics.Win.Misc.UltraLabel()
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lTaxaIva = New System.Windows.Forms.Label()
        Me.sRemarks = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct4 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct3 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sUn = New Infragistics.Win.Misc.UltraLabel()
        Me.sEmbala = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc4 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc3 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesc2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sQuant = New Infragistics.Win.Misc.UltraLabel()
        Me.sUnit = New Infragistics.Win.Misc.UltraLabel()
        Me.sUnit2 = New Infragistics.Win.Misc.UltraLabel()
        Me.sCusto = New Infragistics.Win.Misc.UltraLabel()
        Me.lUnit = New System.Windows.Forms.Label()
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lCusto = New System.Windows.Forms.Label()
        Me.lEmbala = New System.Windows.Forms.Label()
        Me.lLiq = New System.Windows.Forms.Label()
        Me.lNotes = New System.Windows.Forms.Label()
        Me.lDesct = New System.Windows.Forms.Label()
        Me.lPrUnit = New System.Windows.Forms.Label()
        Me.lQuant = New System.Windows.Forms.Label()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.sTotal = New Infragistics.Win.Misc.UltraLabel()
        Me.sIVAValue = New Infragistics.Win.Misc.UltraLabel()
        Me.sLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.lTot2 = New System.Windows.Forms.Label()
        Me.lTotIva = New System.Windows.Forms.Label()
        Me.lTot1 = New System.Windows.Forms.Label()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.sDocDt = New Infragistics.Win.Misc.UltraLabel()
        Me.sPrevDt = New Infragistics.Win.Misc.UltraLabel()
        Me.sDoc = New Infragistics.Win.Misc.UltraLabel()
        Me.sEntregue = New Infragistics.Win.Misc.UltraLabel()
        Me.sFalta = New Infragistics.Win.Misc.UltraLabel()
        Me.lDocDate = New System.Windows.Forms.Label()
        Me.lInv = New System.Windows.Forms.Label()
        Me.lFalta = New System.Windows.Forms.Label()
        Me.lEntregue = New System.Windows.Forms.Label()
        Me.lDataPrev = New System.Windows.Forms.Label()
        Me.lDataEnc = New System.Windows.Forms.Label()
        Me.sEncDt = New Infragistics.Win.Misc.UltraLabel()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.sTotPend = New Infragistics.Win.Misc.UltraLabel()
        Me.lTotPend = New System.Windows.Forms.Label()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.sAll = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.NicePanel6.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sTaxaIVA)
        Me.NicePanel1.Controls.Add(Me.sIvaTp)
        Me.NicePanel1.Controls.Add(Me.lTaxaIva)
        Me.NicePanel1.Controls.Add(Me.sRemarks)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sEmbala)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.sUnit2)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.lUnit)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.lCusto)
        Me.NicePanel1.Controls.Add(Me.lEmbala)
        Me.NicePanel1.Controls.Add(Me.lLiq)
        Me.NicePanel1.Controls.Add(Me.lNotes)
        Me.NicePanel1.Controls.Add(Me.lDesct)
        Me.NicePanel1.Controls.Add(Me.lPrUnit)
        Me.NicePanel1.Controls.Add(Me.lQuant)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "Sistema Lasernet para Windows"
        Me.NicePanel1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Produto 9876543 - Nome do Produto"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(1, 339)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(825, 280)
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
        ContainerStyle1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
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
        Me.NicePanel1.TabIndex = 180
        '
        'sProduct
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.sProduct.Appearance = Appearance1
        Me.sProduct.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sProduct.Location = New System.Drawing.Point(419, 59)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(104, 20)
        Me.sProduct.TabIndex = 222
        '
        'sDesc1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sDesc1.Appearance = Appearance2
        Me.sDesc1.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc1.Location = New System.Drawing.Point(527, 59)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.Size = New System.Drawing.Size(280, 20)
        Me.sDesc1.TabIndex = 221
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(405, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 20)
        Me.Label4.TabIndex = 220
        Me.Label4.Text = "="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(328, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 20)
        Me.Label3.TabIndex = 219
        Me.Label3.Text = "+"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(256, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 20)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "+"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(184, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 20)
        Me.Label1.TabIndex = 217
        Me.Label1.Text = "+"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTaxaIVA
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.sTaxaIVA.Appearance = Appearance3
        Me.sTaxaIVA.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTaxaIVA.Location = New System.Drawing.Point(630, 171)
        Me.sTaxaIVA.Name = "sTaxaIVA"
        Me.sTaxaIVA.Size = New System.Drawing.Size(56, 20)
        Me.sTaxaIVA.TabIndex = 216
        '
        'sIvaTp
        '
        Me.sIvaTp.Location = New System.Drawing.Point(707, 171)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(86, 20)
        Me.sIvaTp.TabIndex = 215
        Me.sIvaTp.Text = "Iva incluido"
        '
        'lTaxaIva
        '
        Me.lTaxaIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTaxaIva.Location = New System.Drawing.Point(551, 171)
        Me.lTaxaIva.Name = "lTaxaIva"
        Me.lTaxaIva.Size = New System.Drawing.Size(72, 20)
        Me.lTaxaIva.TabIndex = 214
        Me.lTaxaIva.Text = "Taxa de IVA"
        Me.lTaxaIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRemarks
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.sRemarks.Appearance = Appearance4
        Me.sRemarks.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sRemarks.Location = New System.Drawing.Point(128, 200)
        Me.sRemarks.Name = "sRemarks"
        Me.sRemarks.Size = New System.Drawing.Size(377, 52)
        Me.sRemarks.TabIndex = 213
        '
        'sDesct4
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sDesct4.Appearance = Appearance5
        Me.sDesct4.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct4.Location = New System.Drawing.Point(344, 142)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.Size = New System.Drawing.Size(56, 20)
        Me.sDesct4.TabIndex = 212
        '
        'sDesct3
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.sDesct3.Appearance = Appearance6
        Me.sDesct3.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct3.Location = New System.Drawing.Point(272, 142)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.Size = New System.Drawing.Size(56, 20)
        Me.sDesct3.TabIndex = 211
        '
        'sDesct2
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.sDesct2.Appearance = Appearance7
        Me.sDesct2.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct2.Location = New System.Drawing.Point(200, 142)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.Size = New System.Drawing.Size(56, 20)
        Me.sDesct2.TabIndex = 210
        '
        'sDesct1
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sDesct1.Appearance = Appearance8
        Me.sDesct1.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesct1.Location = New System.Drawing.Point(128, 142)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.Size = New System.Drawing.Size(56, 20)
        Me.sDesct1.TabIndex = 209
        '
        'sUn
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sUn.Appearance = Appearance9
        Me.sUn.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUn.Location = New System.Drawing.Point(128, 86)
        Me.sUn.Name = "sUn"
        Me.sUn.Size = New System.Drawing.Size(56, 20)
        Me.sUn.TabIndex = 208
        '
        'sEmbala
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sEmbala.Appearance = Appearance10
        Me.sEmbala.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sEmbala.Location = New System.Drawing.Point(294, 60)
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.Size = New System.Drawing.Size(46, 20)
        Me.sEmbala.TabIndex = 207
        '
        'sDesc4
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sDesc4.Appearance = Appearance11
        Me.sDesc4.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc4.Location = New System.Drawing.Point(527, 131)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.Size = New System.Drawing.Size(280, 20)
        Me.sDesc4.TabIndex = 206
        '
        'sDesc3
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sDesc3.Appearance = Appearance12
        Me.sDesc3.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc3.Location = New System.Drawing.Point(527, 107)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.Size = New System.Drawing.Size(280, 20)
        Me.sDesc3.TabIndex = 205
        '
        'sDesc2
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance13.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.sDesc2.Appearance = Appearance13
        Me.sDesc2.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesc2.Location = New System.Drawing.Point(527, 83)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.Size = New System.Drawing.Size(280, 20)
        Me.sDesc2.TabIndex = 204
        '
        'sQuant
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance14.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.sQuant.Appearance = Appearance14
        Me.sQuant.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sQuant.Location = New System.Drawing.Point(128, 60)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.Size = New System.Drawing.Size(88, 20)
        Me.sQuant.TabIndex = 201
        '
        'sUnit
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance15.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.sUnit.Appearance = Appearance15
        Me.sUnit.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUnit.Location = New System.Drawing.Point(128, 112)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.Size = New System.Drawing.Size(96, 20)
        Me.sUnit.TabIndex = 200
        '
        'sUnit2
        '
        Appearance16.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance16.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.sUnit2.Appearance = Appearance16
        Me.sUnit2.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUnit2.Location = New System.Drawing.Point(425, 142)
        Me.sUnit2.Name = "sUnit2"
        Me.sUnit2.Size = New System.Drawing.Size(80, 20)
        Me.sUnit2.TabIndex = 199
        '
        'sCusto
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance17.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.sCusto.Appearance = Appearance17
        Me.sCusto.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sCusto.Location = New System.Drawing.Point(128, 170)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.Size = New System.Drawing.Size(96, 20)
        Me.sCusto.TabIndex = 198
        '
        'lUnit
        '
        Me.lUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lUnit.Location = New System.Drawing.Point(30, 86)
        Me.lUnit.Name = "lUnit"
        Me.lUnit.Size = New System.Drawing.Size(88, 24)
        Me.lUnit.TabIndex = 197
        Me.lUnit.Text = "Unidades"
        Me.lUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sKm
        '
        Me.sKm.Enabled = False
        Me.sKm.Location = New System.Drawing.Point(229, 112)
        Me.sKm.Name = "sKm"
        Me.sKm.Size = New System.Drawing.Size(80, 20)
        Me.sKm.TabIndex = 189
        Me.sKm.Text = "por Km"
        '
        'lCusto
        '
        Me.lCusto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCusto.Location = New System.Drawing.Point(31, 170)
        Me.lCusto.Name = "lCusto"
        Me.lCusto.Size = New System.Drawing.Size(88, 24)
        Me.lCusto.TabIndex = 196
        Me.lCusto.Text = "Custo Unitário"
        Me.lCusto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lEmbala
        '
        Me.lEmbala.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEmbala.Location = New System.Drawing.Point(220, 60)
        Me.lEmbala.Name = "lEmbala"
        Me.lEmbala.Size = New System.Drawing.Size(75, 20)
        Me.lEmbala.TabIndex = 195
        Me.lEmbala.Text = "Embalagem"
        Me.lEmbala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lLiq
        '
        Me.lLiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lLiq.Location = New System.Drawing.Point(391, 123)
        Me.lLiq.Name = "lLiq"
        Me.lLiq.Size = New System.Drawing.Size(114, 20)
        Me.lLiq.TabIndex = 194
        Me.lLiq.Text = "Preço c/desconto"
        Me.lLiq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lNotes
        '
        Me.lNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNotes.Location = New System.Drawing.Point(30, 200)
        Me.lNotes.Name = "lNotes"
        Me.lNotes.Size = New System.Drawing.Size(88, 16)
        Me.lNotes.TabIndex = 193
        Me.lNotes.Text = "Notas"
        Me.lNotes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDesct
        '
        Me.lDesct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDesct.Location = New System.Drawing.Point(30, 142)
        Me.lDesct.Name = "lDesct"
        Me.lDesct.Size = New System.Drawing.Size(88, 20)
        Me.lDesct.TabIndex = 192
        Me.lDesct.Text = "Descontos"
        Me.lDesct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lPrUnit
        '
        Me.lPrUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrUnit.Location = New System.Drawing.Point(30, 112)
        Me.lPrUnit.Name = "lPrUnit"
        Me.lPrUnit.Size = New System.Drawing.Size(88, 24)
        Me.lPrUnit.TabIndex = 191
        Me.lPrUnit.Text = "Preço Unitário"
        Me.lPrUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lQuant
        '
        Me.lQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lQuant.Location = New System.Drawing.Point(30, 60)
        Me.lQuant.Name = "lQuant"
        Me.lQuant.Size = New System.Drawing.Size(88, 20)
        Me.lQuant.TabIndex = 190
        Me.lQuant.Text = "Quantidade"
        Me.lQuant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sTotal)
        Me.NicePanel2.Controls.Add(Me.sIVAValue)
        Me.NicePanel2.Controls.Add(Me.sLiq)
        Me.NicePanel2.Controls.Add(Me.lTot2)
        Me.NicePanel2.Controls.Add(Me.lTotIva)
        Me.NicePanel2.Controls.Add(Me.lTot1)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Totais"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(831, 561)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(248, 108)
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
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 181
        '
        'sTotal
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance18.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sTotal.Appearance = Appearance18
        Me.sTotal.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTotal.Location = New System.Drawing.Point(144, 80)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(88, 20)
        Me.sTotal.TabIndex = 141
        '
        'sIVAValue
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance19.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sIVAValue.Appearance = Appearance19
        Me.sIVAValue.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sIVAValue.Location = New System.Drawing.Point(144, 56)
        Me.sIVAValue.Name = "sIVAValue"
        Me.sIVAValue.Size = New System.Drawing.Size(88, 20)
        Me.sIVAValue.TabIndex = 140
        '
        'sLiq
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance20.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.sLiq.Appearance = Appearance20
        Me.sLiq.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sLiq.Location = New System.Drawing.Point(144, 32)
        Me.sLiq.Name = "sLiq"
        Me.sLiq.Size = New System.Drawing.Size(88, 20)
        Me.sLiq.TabIndex = 139
        '
        'lTot2
        '
        Me.lTot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot2.Location = New System.Drawing.Point(40, 80)
        Me.lTot2.Name = "lTot2"
        Me.lTot2.Size = New System.Drawing.Size(96, 24)
        Me.lTot2.TabIndex = 138
        Me.lTot2.Text = "Total com IVA"
        Me.lTot2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTotIva
        '
        Me.lTotIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotIva.Location = New System.Drawing.Point(40, 56)
        Me.lTotIva.Name = "lTotIva"
        Me.lTotIva.Size = New System.Drawing.Size(96, 24)
        Me.lTotIva.TabIndex = 137
        Me.lTotIva.Text = "Total de IVA"
        Me.lTotIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTot1
        '
        Me.lTot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot1.Location = New System.Drawing.Point(40, 32)
        Me.lTot1.Name = "lTot1"
        Me.lTot1.Size = New System.Drawing.Size(96, 24)
        Me.lTot1.TabIndex = 136
        Me.lTot1.Text = "Total sem IVA"
        Me.lTot1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.sDocDt)
        Me.NicePanel3.Controls.Add(Me.sPrevDt)
        Me.NicePanel3.Controls.Add(Me.sDoc)
        Me.NicePanel3.Controls.Add(Me.sEntregue)
        Me.NicePanel3.Controls.Add(Me.sFalta)
        Me.NicePanel3.Controls.Add(Me.lDocDate)
        Me.NicePanel3.Controls.Add(Me.lInv)
        Me.NicePanel3.Controls.Add(Me.lFalta)
        Me.NicePanel3.Controls.Add(Me.lEntregue)
        Me.NicePanel3.Controls.Add(Me.lDataPrev)
        Me.NicePanel3.Controls.Add(Me.lDataEnc)
        Me.NicePanel3.Controls.Add(Me.sEncDt)
        HeaderImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Diversos"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(831, 383)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(248, 176)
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
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 182
        '
        'sDocDt
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sDocDt.Appearance = Appearance21
        Me.sDocDt.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDocDt.Location = New System.Drawing.Point(144, 152)
        Me.sDocDt.Name = "sDocDt"
        Me.sDocDt.Size = New System.Drawing.Size(88, 20)
        Me.sDocDt.TabIndex = 193
        '
        'sPrevDt
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance22.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sPrevDt.Appearance = Appearance22
        Me.sPrevDt.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sPrevDt.Location = New System.Drawing.Point(144, 56)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.Size = New System.Drawing.Size(88, 20)
        Me.sPrevDt.TabIndex = 192
        '
        'sDoc
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance23.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.sDoc.Appearance = Appearance23
        Me.sDoc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDoc.Location = New System.Drawing.Point(144, 128)
        Me.sDoc.Name = "sDoc"
        Me.sDoc.Size = New System.Drawing.Size(88, 20)
        Me.sDoc.TabIndex = 190
        '
        'sEntregue
        '
        Appearance24.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance24.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.sEntregue.Appearance = Appearance24
        Me.sEntregue.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sEntregue.Location = New System.Drawing.Point(144, 80)
        Me.sEntregue.Name = "sEntregue"
        Me.sEntregue.Size = New System.Drawing.Size(88, 20)
        Me.sEntregue.TabIndex = 189
        '
        'sFalta
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance25.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.sFalta.Appearance = Appearance25
        Me.sFalta.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sFalta.Location = New System.Drawing.Point(144, 104)
        Me.sFalta.Name = "sFalta"
        Me.sFalta.Size = New System.Drawing.Size(88, 20)
        Me.sFalta.TabIndex = 188
        '
        'lDocDate
        '
        Me.lDocDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDocDate.Location = New System.Drawing.Point(16, 152)
        Me.lDocDate.Name = "lDocDate"
        Me.lDocDate.Size = New System.Drawing.Size(120, 20)
        Me.lDocDate.TabIndex = 187
        Me.lDocDate.Text = "Data da Fact/GR"
        Me.lDocDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lInv
        '
        Me.lInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lInv.Location = New System.Drawing.Point(16, 128)
        Me.lInv.Name = "lInv"
        Me.lInv.Size = New System.Drawing.Size(120, 20)
        Me.lInv.TabIndex = 186
        Me.lInv.Text = "Fatura/GR"
        Me.lInv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lFalta
        '
        Me.lFalta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFalta.Location = New System.Drawing.Point(16, 104)
        Me.lFalta.Name = "lFalta"
        Me.lFalta.Size = New System.Drawing.Size(120, 20)
        Me.lFalta.TabIndex = 185
        Me.lFalta.Text = "Falta Entregar"
        Me.lFalta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lEntregue
        '
        Me.lEntregue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEntregue.Location = New System.Drawing.Point(16, 80)
        Me.lEntregue.Name = "lEntregue"
        Me.lEntregue.Size = New System.Drawing.Size(120, 20)
        Me.lEntregue.TabIndex = 184
        Me.lEntregue.Text = "Quant Entregue"
        Me.lEntregue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDataPrev
        '
        Me.lDataPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDataPrev.Location = New System.Drawing.Point(16, 56)
        Me.lDataPrev.Name = "lDataPrev"
        Me.lDataPrev.Size = New System.Drawing.Size(120, 20)
        Me.lDataPrev.TabIndex = 183
        Me.lDataPrev.Text = "Data Prevista"
        Me.lDataPrev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDataEnc
        '
        Me.lDataEnc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDataEnc.Location = New System.Drawing.Point(16, 32)
        Me.lDataEnc.Name = "lDataEnc"
        Me.lDataEnc.Size = New System.Drawing.Size(120, 20)
        Me.lDataEnc.TabIndex = 182
        Me.lDataEnc.Text = "Data de Encomenda"
        Me.lDataEnc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEncDt
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance26.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.sEncDt.Appearance = Appearance26
        Me.sEncDt.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sEncDt.Location = New System.Drawing.Point(144, 32)
        Me.sEncDt.Name = "sEncDt"
        Me.sEncDt.Size = New System.Drawing.Size(88, 20)
        Me.sEncDt.TabIndex = 191
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage4.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage4
        Me.NicePanel4.Controls.Add(Me.sTotPend)
        Me.NicePanel4.Controls.Add(Me.lTotPend)
        HeaderImage7.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage7.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage7
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage8.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage8
        Me.NicePanel4.HeaderText = "NicePanel4"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(831, 340)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(248, 40)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle4.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle4.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle4.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle7.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle7.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle8.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle8.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel4.Style = PanelStyle4
        Me.NicePanel4.TabIndex = 183
        '
        'sTotPend
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Appearance27.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.sTotPend.Appearance = Appearance27
        Me.sTotPend.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTotPend.Location = New System.Drawing.Point(144, 8)
        Me.sTotPend.Name = "sTotPend"
        Me.sTotPend.Size = New System.Drawing.Size(88, 20)
        Me.sTotPend.TabIndex = 138
        '
        'lTotPend
        '
        Me.lTotPend.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotPend.ForeColor = System.Drawing.Color.Brown
        Me.lTotPend.Location = New System.Drawing.Point(16, 8)
        Me.lTotPend.Name = "lTotPend"
        Me.lTotPend.Size = New System.Drawing.Size(112, 24)
        Me.lTotPend.TabIndex = 137
        Me.lTotPend.Text = "Total Pendente"
        Me.lTotPend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage5.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage5
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.rb4)
        Me.NicePanel6.Controls.Add(Me.rb3)
        Me.NicePanel6.Controls.Add(Me.rb2)
        Me.NicePanel6.Controls.Add(Me.rb1)
        Me.NicePanel6.Controls.Add(Me.UltraGrid1)
        Me.NicePanel6.Dock = System.Windows.Forms.DockStyle.Top
        HeaderImage9.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage9.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage9
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.NicePanel6.HeaderImage = HeaderImage10
        Me.NicePanel6.HeaderText = "Encomendas do Cliente"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(1081, 336)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle5.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle5.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle5.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle9.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle9.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle10.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle10.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel6.Style = PanelStyle5
        Me.NicePanel6.TabIndex = 186
        '
        'rb4
        '
        Me.rb4.AutoSize = True
        Me.rb4.ForeColor = System.Drawing.Color.White
        Me.rb4.Location = New System.Drawing.Point(968, 13)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(68, 17)
        Me.rb4.TabIndex = 138
        Me.rb4.TabStop = True
        Me.rb4.Text = "Só Rolos"
        Me.rb4.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.AutoSize = True
        Me.rb3.ForeColor = System.Drawing.Color.White
        Me.rb3.Location = New System.Drawing.Point(880, 13)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(71, 17)
        Me.rb3.TabIndex = 137
        Me.rb3.TabStop = True
        Me.rb3.Text = "Só Peças"
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.AutoSize = True
        Me.rb2.ForeColor = System.Drawing.Color.White
        Me.rb2.Location = New System.Drawing.Point(780, 13)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(79, 17)
        Me.rb2.TabIndex = 136
        Me.rb2.TabStop = True
        Me.rb2.Text = "Só Bobines"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.AutoSize = True
        Me.rb1.ForeColor = System.Drawing.Color.White
        Me.rb1.Location = New System.Drawing.Point(707, 13)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(55, 17)
        Me.rb1.TabIndex = 135
        Me.rb1.TabStop = True
        Me.rb1.Text = "Todos"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn1.Header.Caption = "Encomenda"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 80
        UltraGridColumn2.Header.Caption = "Produto"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 95
        UltraGridColumn3.Header.Caption = "Nome"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Width = 243
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance28
        UltraGridColumn4.Header.Caption = "Data"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 80
        Appearance29.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance29
        UltraGridColumn5.Header.Caption = "Quant"
        UltraGridColumn5.Header.VisiblePosition = 7
        UltraGridColumn5.Width = 65
        Appearance30.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance30
        UltraGridColumn6.Header.Caption = "Entregue"
        UltraGridColumn6.Header.VisiblePosition = 8
        UltraGridColumn6.Width = 65
        Appearance31.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance31
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Width = 65
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance32
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Width = 52
        Appearance33.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance33
        UltraGridColumn9.Header.VisiblePosition = 13
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 70
        Appearance34.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = Appearance34
        UltraGridColumn10.Header.Caption = "Entrega"
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Width = 80
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn11.CellAppearance = Appearance35
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn11.Width = 35
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance36
        UltraGridColumn12.Header.Caption = "Liquido"
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn12.Width = 95
        Appearance37.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance37
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn13.Width = 80
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn14.CellAppearance = Appearance38
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn14.Width = 50
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        UltraGridBand1.Override.AllowAddNew = CType(2, Infragistics.Win.UltraWinGrid.AllowAddNew)
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.HeaderClickAction = CType(2, Infragistics.Win.UltraWinGrid.HeaderClickAction)
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = CType(2, Infragistics.Win.UltraWinGrid.AllowAddNew)
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = CType(1, Infragistics.Win.UltraWinGrid.RowSizing)
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = CType(1, Infragistics.Win.UltraWinGrid.SelectType)
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = CType(1, Infragistics.Win.UltraWinGrid.SelectType)
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = CType(1, Infragistics.Win.UltraWinGrid.SelectType)
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = CType(2, Infragistics.Win.UltraWinGrid.SelectType)
        Me.UltraGrid1.DisplayLayout.ViewStyle = CType(0, Infragistics.Win.UltraWinGrid.ViewStyle)
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(1057, 280)
        Me.UltraGrid1.TabIndex = 134
        '
        'btnFicha
        '
        Appearance39.Image = resources.GetObject("Appearance46.Image")
        Me.btnFicha.Appearance = Appearance39
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(127, 624)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(96, 44)
        Me.btnFicha.TabIndex = 201
        Me.btnFicha.Text = "Ficha"
        '
        'btnPrint
        '
        Appearance40.Image = resources.GetObject("Appearance47.Image")
        Me.btnPrint.Appearance = Appearance40
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(231, 624)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 200
        Me.btnPrint.Text = "Imprime"
        '
        'btnReturn
        '
        Appearance41.Image = resources.GetObject("Appearance48.Image")
        Me.btnReturn.Appearance = Appearance41
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(335, 624)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 199
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance42.Image = resources.GetObject("Appearance49.Image")
        Appearance42.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance42
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(71, 624)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 198
        '
        'btnPrev
        '
        Appearance43.Image = resources.GetObject("Appearance50.Image")
        Appearance43.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance43
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(15, 624)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 197
        '
        'sAll
        '
        Me.sAll.BackColor = System.Drawing.Color.Transparent
        Me.sAll.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAll.Location = New System.Drawing.Point(439, 632)
        Me.sAll.Name = "sAll"
        Me.sAll.Size = New System.Drawing.Size(144, 16)
        Me.sAll.TabIndex = 196
        Me.sAll.Text = "Todas as Encomendas"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(660, 650)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 20)
        Me.Label5.TabIndex = 215
        Me.Label5.Text = "NORVALIA Encomendas"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NORVALIA_Encomendas
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1081, 676)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnFicha)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.sAll)
        Me.Controls.Add(Me.NicePanel6)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NORVALIA_Encomendas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Encomendas de Cliente"
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel6.ResumeLayout(False)
        Me.NicePanel6.PerformLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTaxaIVA As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lTaxaIva As System.Windows.Forms.Label
    Friend WithEvents sRemarks As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesct4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesct3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesct2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sEmbala As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sQuant As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnit2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCusto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lUnit As System.Windows.Forms.Label
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lCusto As System.Windows.Forms.Label
    Friend WithEvents lEmbala As System.Windows.Forms.Label
    Friend WithEvents lLiq As System.Windows.Forms.Label
    Friend WithEvents lNotes As System.Windows.Forms.Label
    Friend WithEvents lDesct As System.Windows.Forms.Label
    Friend WithEvents lPrUnit As System.Windows.Forms.Label
    Friend WithEvents lQuant As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sTotal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIVAValue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lTot2 As System.Windows.Forms.Label
    Friend WithEvents lTotIva As System.Windows.Forms.Label
    Friend WithEvents lTot1 As System.Windows.Forms.Label
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sDocDt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPrevDt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDoc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sEntregue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sFalta As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lDocDate As System.Windows.Forms.Label
    Friend WithEvents lInv As System.Windows.Forms.Label
    Friend WithEvents lFalta As System.Windows.Forms.Label
    Friend WithEvents lEntregue As System.Windows.Forms.Label
    Friend WithEvents lDataPrev As System.Windows.Forms.Label
    Friend WithEvents lDataEnc As System.Windows.Forms.Label
    Friend WithEvents sEncDt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sTotPend As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lTotPend As System.Windows.Forms.Label
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnFicha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sAll As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sDesc1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents sProduct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
