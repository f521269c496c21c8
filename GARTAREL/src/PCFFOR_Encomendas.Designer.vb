<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFFOR_Encomendas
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFFOR_Encomendas))
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EncNum", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdName", 2, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateEnc", 3)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantEnc", 4)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantEnt", 5)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Falta", 6)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Atrazo", 7)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 8)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DatePrev", 9)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sit", 10)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Liq", 11)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unit", 12)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embala", 13)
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
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.sDocDt = New Infragistics.Win.Misc.UltraLabel()
        Me.sPrevDt = New Infragistics.Win.Misc.UltraLabel()
        Me.sDoc = New Infragistics.Win.Misc.UltraLabel()
        Me.sEntregue = New Infragistics.Win.Misc.UltraLabel()
        Me.lDocDate = New System.Windows.Forms.Label()
        Me.sTotal = New Infragistics.Win.Misc.UltraLabel()
        Me.sFalta = New Infragistics.Win.Misc.UltraLabel()
        Me.lInv = New System.Windows.Forms.Label()
        Me.lFalta = New System.Windows.Forms.Label()
        Me.lEntregue = New System.Windows.Forms.Label()
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.lDataPrev = New System.Windows.Forms.Label()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.sAll = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lDataEnc = New System.Windows.Forms.Label()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.sEncDt = New Infragistics.Win.Misc.UltraLabel()
        Me.lQuant = New System.Windows.Forms.Label()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.sIVAValue = New Infragistics.Win.Misc.UltraLabel()
        Me.sLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.lTot2 = New System.Windows.Forms.Label()
        Me.lTotIva = New System.Windows.Forms.Label()
        Me.lTot1 = New System.Windows.Forms.Label()
        Me.lTotPend = New System.Windows.Forms.Label()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.sTotPend = New Infragistics.Win.Misc.UltraLabel()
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
        Me.lUnit = New System.Windows.Forms.Label()
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lEmbala = New System.Windows.Forms.Label()
        Me.lLiq = New System.Windows.Forms.Label()
        Me.lNotes = New System.Windows.Forms.Label()
        Me.lDesct = New System.Windows.Forms.Label()
        Me.lPrUnit = New System.Windows.Forms.Label()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NicePanel6.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NicePanel6.Controls.Add(Me.rb4)
        Me.NicePanel6.Controls.Add(Me.rb3)
        Me.NicePanel6.Controls.Add(Me.rb2)
        Me.NicePanel6.Controls.Add(Me.rb1)
        Me.NicePanel6.Controls.Add(Me.UltraGrid1)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage1
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel6.HeaderImage = HeaderImage2
        Me.NicePanel6.HeaderText = "Encomendas do Fornecedor - "
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(2, 2)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(1071, 336)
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
        Me.NicePanel6.TabIndex = 206
        '
        'rb4
        '
        Me.rb4.AutoSize = True
        Me.rb4.ForeColor = System.Drawing.Color.White
        Me.rb4.Location = New System.Drawing.Point(996, 12)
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
        Me.rb3.Location = New System.Drawing.Point(920, 12)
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
        Me.rb2.Location = New System.Drawing.Point(836, 12)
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
        Me.rb1.Location = New System.Drawing.Point(776, 12)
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
        Appearance2.BackColor = System.Drawing.Color.White
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.Caption = "Encomenda"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 80
        UltraGridColumn2.Header.Caption = "Produto"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 95
        UltraGridColumn3.Header.Caption = "Nome"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Width = 243
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance3
        UltraGridColumn4.Header.Caption = "Data"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 80
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance4
        UltraGridColumn5.Header.Caption = "Quant"
        UltraGridColumn5.Header.VisiblePosition = 7
        UltraGridColumn5.Width = 65
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance5
        UltraGridColumn6.Header.Caption = "Entregue"
        UltraGridColumn6.Header.VisiblePosition = 8
        UltraGridColumn6.Width = 65
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance6
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Width = 65
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance7
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Width = 52
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance8
        UltraGridColumn9.Header.VisiblePosition = 13
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 70
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = Appearance9
        UltraGridColumn10.Header.Caption = "Entrega"
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Width = 80
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn11.CellAppearance = Appearance10
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn11.Width = 35
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn12.CellAppearance = Appearance11
        UltraGridColumn12.Header.Caption = "Liquido"
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn12.Width = 95
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance12
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn13.Width = 80
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn14.CellAppearance = Appearance13
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn14.Width = 50
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 10.0!
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Appearance16.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGrid1.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance17.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraGrid1.DisplayLayout.Override.SelectedRowAppearance = Appearance17
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(1057, 280)
        Me.UltraGrid1.TabIndex = 134
        '
        'sDocDt
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance18.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sDocDt.Appearance = Appearance18
        Me.sDocDt.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDocDt.Location = New System.Drawing.Point(144, 152)
        Me.sDocDt.Name = "sDocDt"
        Me.sDocDt.Size = New System.Drawing.Size(88, 20)
        Me.sDocDt.TabIndex = 193
        '
        'sPrevDt
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance19.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sPrevDt.Appearance = Appearance19
        Me.sPrevDt.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sPrevDt.Location = New System.Drawing.Point(144, 56)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.Size = New System.Drawing.Size(88, 20)
        Me.sPrevDt.TabIndex = 192
        '
        'sDoc
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance20.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.sDoc.Appearance = Appearance20
        Me.sDoc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDoc.Location = New System.Drawing.Point(144, 128)
        Me.sDoc.Name = "sDoc"
        Me.sDoc.Size = New System.Drawing.Size(88, 20)
        Me.sDoc.TabIndex = 190
        '
        'sEntregue
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sEntregue.Appearance = Appearance21
        Me.sEntregue.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sEntregue.Location = New System.Drawing.Point(144, 80)
        Me.sEntregue.Name = "sEntregue"
        Me.sEntregue.Size = New System.Drawing.Size(88, 20)
        Me.sEntregue.TabIndex = 189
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
        'sTotal
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance22.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sTotal.Appearance = Appearance22
        Me.sTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotal.Location = New System.Drawing.Point(320, 52)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(88, 20)
        Me.sTotal.TabIndex = 141
        '
        'sFalta
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance23.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.sFalta.Appearance = Appearance23
        Me.sFalta.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sFalta.Location = New System.Drawing.Point(144, 104)
        Me.sFalta.Name = "sFalta"
        Me.sFalta.Size = New System.Drawing.Size(88, 20)
        Me.sFalta.TabIndex = 188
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
        'btnFicha
        '
        Appearance24.Image = resources.GetObject("Appearance24.Image")
        Me.btnFicha.Appearance = Appearance24
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(140, 600)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(96, 44)
        Me.btnFicha.TabIndex = 212
        Me.btnFicha.Text = "Ficha"
        '
        'btnPrint
        '
        Appearance25.Image = resources.GetObject("Appearance25.Image")
        Me.btnPrint.Appearance = Appearance25
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(244, 600)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 211
        Me.btnPrint.Text = "Imprime"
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
        'btnReturn
        '
        Appearance26.Image = resources.GetObject("Appearance26.Image")
        Me.btnReturn.Appearance = Appearance26
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(348, 600)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 210
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance27.Image = resources.GetObject("Appearance27.Image")
        Appearance27.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance27
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(84, 600)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 209
        '
        'btnPrev
        '
        Appearance28.Image = resources.GetObject("Appearance28.Image")
        Appearance28.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance28
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(28, 600)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 208
        '
        'sAll
        '
        Me.sAll.BackColor = System.Drawing.Color.Transparent
        Me.sAll.BackColorInternal = System.Drawing.Color.Transparent
        Me.sAll.Location = New System.Drawing.Point(452, 608)
        Me.sAll.Name = "sAll"
        Me.sAll.Size = New System.Drawing.Size(144, 16)
        Me.sAll.TabIndex = 207
        Me.sAll.Text = "Todas as Encomendas"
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
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage3
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage4
        Me.NicePanel3.HeaderText = "Diversos"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(825, 394)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(248, 190)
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
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 204
        '
        'sEncDt
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance29.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.sEncDt.Appearance = Appearance29
        Me.sEncDt.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sEncDt.Location = New System.Drawing.Point(144, 32)
        Me.sEncDt.Name = "sEncDt"
        Me.sEncDt.Size = New System.Drawing.Size(88, 20)
        Me.sEncDt.TabIndex = 191
        '
        'lQuant
        '
        Me.lQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lQuant.Location = New System.Drawing.Point(30, 48)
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
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage3
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sTotal)
        Me.NicePanel2.Controls.Add(Me.sIVAValue)
        Me.NicePanel2.Controls.Add(Me.sLiq)
        Me.NicePanel2.Controls.Add(Me.lTot2)
        Me.NicePanel2.Controls.Add(Me.lTotIva)
        Me.NicePanel2.Controls.Add(Me.lTot1)
        HeaderImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage5
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage6
        Me.NicePanel2.HeaderText = "Totais"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(652, 588)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(420, 84)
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
        Me.NicePanel2.Style = PanelStyle3
        Me.NicePanel2.TabIndex = 203
        '
        'sIVAValue
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance30.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.sIVAValue.Appearance = Appearance30
        Me.sIVAValue.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sIVAValue.Location = New System.Drawing.Point(116, 52)
        Me.sIVAValue.Name = "sIVAValue"
        Me.sIVAValue.Size = New System.Drawing.Size(88, 20)
        Me.sIVAValue.TabIndex = 140
        '
        'sLiq
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance31.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.sLiq.Appearance = Appearance31
        Me.sLiq.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiq.Location = New System.Drawing.Point(320, 28)
        Me.sLiq.Name = "sLiq"
        Me.sLiq.Size = New System.Drawing.Size(88, 20)
        Me.sLiq.TabIndex = 139
        '
        'lTot2
        '
        Me.lTot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot2.Location = New System.Drawing.Point(216, 52)
        Me.lTot2.Name = "lTot2"
        Me.lTot2.Size = New System.Drawing.Size(96, 24)
        Me.lTot2.TabIndex = 138
        Me.lTot2.Text = "Total com IVA"
        Me.lTot2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTotIva
        '
        Me.lTotIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotIva.Location = New System.Drawing.Point(12, 52)
        Me.lTotIva.Name = "lTotIva"
        Me.lTotIva.Size = New System.Drawing.Size(96, 24)
        Me.lTotIva.TabIndex = 137
        Me.lTotIva.Text = "Total de IVA"
        Me.lTotIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTot1
        '
        Me.lTot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTot1.Location = New System.Drawing.Point(216, 28)
        Me.lTot1.Name = "lTot1"
        Me.lTot1.Size = New System.Drawing.Size(96, 24)
        Me.lTot1.TabIndex = 136
        Me.lTot1.Text = "Total sem IVA"
        Me.lTot1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTotPend
        '
        Me.lTotPend.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotPend.ForeColor = System.Drawing.Color.Brown
        Me.lTotPend.Location = New System.Drawing.Point(16, 8)
        Me.lTotPend.Name = "lTotPend"
        Me.lTotPend.Size = New System.Drawing.Size(112, 24)
        Me.lTotPend.TabIndex = 137
        Me.lTotPend.Text = "Total Pendente"
        Me.lTotPend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.NicePanel4.Location = New System.Drawing.Point(825, 346)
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
        Me.NicePanel4.TabIndex = 205
        '
        'sTotPend
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Appearance32.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.sTotPend.Appearance = Appearance32
        Me.sTotPend.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotPend.Location = New System.Drawing.Point(144, 8)
        Me.sTotPend.Name = "sTotPend"
        Me.sTotPend.Size = New System.Drawing.Size(88, 20)
        Me.sTotPend.TabIndex = 138
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage5.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage5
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
        Me.NicePanel1.Controls.Add(Me.lUnit)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.lEmbala)
        Me.NicePanel1.Controls.Add(Me.lLiq)
        Me.NicePanel1.Controls.Add(Me.lNotes)
        Me.NicePanel1.Controls.Add(Me.lDesct)
        Me.NicePanel1.Controls.Add(Me.lPrUnit)
        Me.NicePanel1.Controls.Add(Me.lQuant)
        HeaderImage9.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage9.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage9
        Me.NicePanel1.FooterText = "Sistema Dranovik para Windows"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage10
        Me.NicePanel1.HeaderText = "Produto 9876543 - Nome do Produto"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(2, 346)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(815, 238)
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
        Me.NicePanel1.Style = PanelStyle5
        Me.NicePanel1.TabIndex = 202
        '
        'sProduct
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance33.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.sProduct.Appearance = Appearance33
        Me.sProduct.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sProduct.Location = New System.Drawing.Point(412, 48)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(104, 20)
        Me.sProduct.TabIndex = 222
        '
        'sDesc1
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance34.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.sDesc1.Appearance = Appearance34
        Me.sDesc1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesc1.Location = New System.Drawing.Point(524, 48)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.Size = New System.Drawing.Size(280, 20)
        Me.sDesc1.TabIndex = 221
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(405, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 20)
        Me.Label4.TabIndex = 220
        Me.Label4.Text = "="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(328, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 20)
        Me.Label3.TabIndex = 219
        Me.Label3.Text = "+"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(256, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 20)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "+"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(184, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 20)
        Me.Label1.TabIndex = 217
        Me.Label1.Text = "+"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTaxaIVA
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance35.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.sTaxaIVA.Appearance = Appearance35
        Me.sTaxaIVA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTaxaIVA.Location = New System.Drawing.Point(128, 156)
        Me.sTaxaIVA.Name = "sTaxaIVA"
        Me.sTaxaIVA.Size = New System.Drawing.Size(56, 20)
        Me.sTaxaIVA.TabIndex = 216
        '
        'sIvaTp
        '
        Me.sIvaTp.Location = New System.Drawing.Point(205, 156)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(86, 20)
        Me.sIvaTp.TabIndex = 215
        Me.sIvaTp.Text = "Iva incluido"
        '
        'lTaxaIva
        '
        Me.lTaxaIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTaxaIva.Location = New System.Drawing.Point(30, 156)
        Me.lTaxaIva.Name = "lTaxaIva"
        Me.lTaxaIva.Size = New System.Drawing.Size(88, 20)
        Me.lTaxaIva.TabIndex = 214
        Me.lTaxaIva.Text = "Taxa de IVA"
        Me.lTaxaIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRemarks
        '
        Appearance36.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance36.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance36.TextHAlignAsString = "Left"
        Appearance36.TextVAlignAsString = "Middle"
        Me.sRemarks.Appearance = Appearance36
        Me.sRemarks.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sRemarks.Location = New System.Drawing.Point(524, 160)
        Me.sRemarks.Name = "sRemarks"
        Me.sRemarks.Size = New System.Drawing.Size(280, 56)
        Me.sRemarks.TabIndex = 213
        '
        'sDesct4
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance37.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.sDesct4.Appearance = Appearance37
        Me.sDesct4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesct4.Location = New System.Drawing.Point(344, 130)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.Size = New System.Drawing.Size(56, 20)
        Me.sDesct4.TabIndex = 212
        '
        'sDesct3
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance38.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.sDesct3.Appearance = Appearance38
        Me.sDesct3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesct3.Location = New System.Drawing.Point(272, 130)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.Size = New System.Drawing.Size(56, 20)
        Me.sDesct3.TabIndex = 211
        '
        'sDesct2
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance39.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.sDesct2.Appearance = Appearance39
        Me.sDesct2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesct2.Location = New System.Drawing.Point(200, 130)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.Size = New System.Drawing.Size(56, 20)
        Me.sDesct2.TabIndex = 210
        '
        'sDesct1
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance40.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.sDesct1.Appearance = Appearance40
        Me.sDesct1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesct1.Location = New System.Drawing.Point(128, 130)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.Size = New System.Drawing.Size(56, 20)
        Me.sDesct1.TabIndex = 209
        '
        'sUn
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance41.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance41.TextHAlignAsString = "Left"
        Appearance41.TextVAlignAsString = "Middle"
        Me.sUn.Appearance = Appearance41
        Me.sUn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUn.Location = New System.Drawing.Point(128, 74)
        Me.sUn.Name = "sUn"
        Me.sUn.Size = New System.Drawing.Size(56, 20)
        Me.sUn.TabIndex = 208
        '
        'sEmbala
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance42.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.sEmbala.Appearance = Appearance42
        Me.sEmbala.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sEmbala.Location = New System.Drawing.Point(294, 48)
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.Size = New System.Drawing.Size(46, 20)
        Me.sEmbala.TabIndex = 207
        '
        'sDesc4
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance43.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance43.TextHAlignAsString = "Left"
        Appearance43.TextVAlignAsString = "Middle"
        Me.sDesc4.Appearance = Appearance43
        Me.sDesc4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesc4.Location = New System.Drawing.Point(524, 120)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.Size = New System.Drawing.Size(280, 20)
        Me.sDesc4.TabIndex = 206
        '
        'sDesc3
        '
        Appearance44.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance44.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance44.TextHAlignAsString = "Left"
        Appearance44.TextVAlignAsString = "Middle"
        Me.sDesc3.Appearance = Appearance44
        Me.sDesc3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesc3.Location = New System.Drawing.Point(524, 96)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.Size = New System.Drawing.Size(280, 20)
        Me.sDesc3.TabIndex = 205
        '
        'sDesc2
        '
        Appearance45.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance45.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance45.TextHAlignAsString = "Left"
        Appearance45.TextVAlignAsString = "Middle"
        Me.sDesc2.Appearance = Appearance45
        Me.sDesc2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesc2.Location = New System.Drawing.Point(524, 72)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.Size = New System.Drawing.Size(280, 20)
        Me.sDesc2.TabIndex = 204
        '
        'sQuant
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance46.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.sQuant.Appearance = Appearance46
        Me.sQuant.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sQuant.Location = New System.Drawing.Point(128, 48)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.Size = New System.Drawing.Size(88, 20)
        Me.sQuant.TabIndex = 201
        '
        'sUnit
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance47.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.sUnit.Appearance = Appearance47
        Me.sUnit.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnit.Location = New System.Drawing.Point(128, 100)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.Size = New System.Drawing.Size(96, 20)
        Me.sUnit.TabIndex = 200
        '
        'sUnit2
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance48.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.sUnit2.Appearance = Appearance48
        Me.sUnit2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnit2.Location = New System.Drawing.Point(425, 130)
        Me.sUnit2.Name = "sUnit2"
        Me.sUnit2.Size = New System.Drawing.Size(79, 20)
        Me.sUnit2.TabIndex = 199
        '
        'lUnit
        '
        Me.lUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lUnit.Location = New System.Drawing.Point(30, 74)
        Me.lUnit.Name = "lUnit"
        Me.lUnit.Size = New System.Drawing.Size(88, 24)
        Me.lUnit.TabIndex = 197
        Me.lUnit.Text = "Unidades"
        Me.lUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sKm
        '
        Me.sKm.Enabled = False
        Me.sKm.Location = New System.Drawing.Point(229, 100)
        Me.sKm.Name = "sKm"
        Me.sKm.Size = New System.Drawing.Size(80, 20)
        Me.sKm.TabIndex = 189
        Me.sKm.Text = "por Km"
        '
        'lEmbala
        '
        Me.lEmbala.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEmbala.Location = New System.Drawing.Point(220, 48)
        Me.lEmbala.Name = "lEmbala"
        Me.lEmbala.Size = New System.Drawing.Size(75, 20)
        Me.lEmbala.TabIndex = 195
        Me.lEmbala.Text = "Embalagem"
        Me.lEmbala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lLiq
        '
        Me.lLiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lLiq.Location = New System.Drawing.Point(392, 111)
        Me.lLiq.Name = "lLiq"
        Me.lLiq.Size = New System.Drawing.Size(116, 20)
        Me.lLiq.TabIndex = 194
        Me.lLiq.Text = "Preço c/desconto"
        Me.lLiq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lNotes
        '
        Me.lNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNotes.Location = New System.Drawing.Point(524, 144)
        Me.lNotes.Name = "lNotes"
        Me.lNotes.Size = New System.Drawing.Size(88, 16)
        Me.lNotes.TabIndex = 193
        Me.lNotes.Text = "Notas"
        Me.lNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDesct
        '
        Me.lDesct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDesct.Location = New System.Drawing.Point(30, 130)
        Me.lDesct.Name = "lDesct"
        Me.lDesct.Size = New System.Drawing.Size(88, 20)
        Me.lDesct.TabIndex = 192
        Me.lDesct.Text = "Descontos"
        Me.lDesct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lPrUnit
        '
        Me.lPrUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrUnit.Location = New System.Drawing.Point(30, 100)
        Me.lPrUnit.Name = "lPrUnit"
        Me.lPrUnit.Size = New System.Drawing.Size(88, 24)
        Me.lPrUnit.TabIndex = 191
        Me.lPrUnit.Text = "Preço Unitário"
        Me.lPrUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(8, 656)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 15)
        Me.Label9.TabIndex = 247
        Me.Label9.Text = "PCFFOR_Encomendas"
        '
        'PCFFOR_Encomendas
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.ClientSize = New System.Drawing.Size(1079, 676)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.NicePanel6)
        Me.Controls.Add(Me.btnFicha)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.sAll)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFFOR_Encomendas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Encomendas a Fornecedor"
        Me.NicePanel6.ResumeLayout(False)
        Me.NicePanel6.PerformLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sDocDt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPrevDt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDoc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sEntregue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lDocDate As System.Windows.Forms.Label
    Friend WithEvents sTotal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sFalta As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lInv As System.Windows.Forms.Label
    Friend WithEvents lFalta As System.Windows.Forms.Label
    Friend WithEvents lEntregue As System.Windows.Forms.Label
    Friend WithEvents btnFicha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lDataPrev As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sAll As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lDataEnc As System.Windows.Forms.Label
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEncDt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lQuant As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sIVAValue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lTot2 As System.Windows.Forms.Label
    Friend WithEvents lTotIva As System.Windows.Forms.Label
    Friend WithEvents lTot1 As System.Windows.Forms.Label
    Friend WithEvents lTotPend As System.Windows.Forms.Label
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sTotPend As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sProduct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc1 As Infragistics.Win.Misc.UltraLabel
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
    Friend WithEvents lUnit As System.Windows.Forms.Label
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lEmbala As System.Windows.Forms.Label
    Friend WithEvents lLiq As System.Windows.Forms.Label
    Friend WithEvents lNotes As System.Windows.Forms.Label
    Friend WithEvents lDesct As System.Windows.Forms.Label
    Friend WithEvents lPrUnit As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
