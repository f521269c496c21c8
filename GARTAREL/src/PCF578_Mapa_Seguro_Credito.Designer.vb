<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF578_Mapa_Seguro_Credito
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
    Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
    Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
    Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
    Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
    Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
    Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
    Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF578_Mapa_Seguro_Credito))
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim DateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
    Dim DateButton4 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
    Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
    Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
    Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
    Me.lExtract = New System.Windows.Forms.Label()
    Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
    Me.lFrom2 = New System.Windows.Forms.Label()
    Me.lFrom = New System.Windows.Forms.Label()
    Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
    Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
    Me.sShowAll = New System.Windows.Forms.CheckBox()
    Me.NicePanel1.SuspendLayout()
    CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'NicePanel1
    '
    Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
    Me.NicePanel1.CollapseButton = False
    ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
    ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
    ContainerImage9.Image = Nothing
    ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.Normal
    ContainerImage9.Transparency = 50
    Me.NicePanel1.ContainerImage = ContainerImage9
    Me.NicePanel1.ContextMenuButton = False
    Me.NicePanel1.Controls.Add(Me.Label8)
    Me.NicePanel1.Controls.Add(Me.btnPrint)
    Me.NicePanel1.Controls.Add(Me.btnCancel)
    HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
    HeaderImage9.Image = Nothing
    Me.NicePanel1.FooterImage = HeaderImage9
    Me.NicePanel1.FooterText = "PCFMAP_150"
    Me.NicePanel1.ForeColor = System.Drawing.Color.Black
    HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.MedalRedIcon
    HeaderImage10.Image = Nothing
    Me.NicePanel1.HeaderImage = HeaderImage10
    Me.NicePanel1.HeaderText = "Sumário"
    Me.NicePanel1.IsExpanded = True
    Me.NicePanel1.Location = New System.Drawing.Point(2, 58)
    Me.NicePanel1.Name = "NicePanel1"
    Me.NicePanel1.OriginalFooterVisible = True
    Me.NicePanel1.OriginalHeight = 0
    Me.NicePanel1.Resizable = False
    Me.NicePanel1.Size = New System.Drawing.Size(208, 320)
    ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
    ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
    ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
    ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.Full
    ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
    ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
    ContainerStyle9.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
    ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
    ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    ContainerStyle9.ForeColor = System.Drawing.Color.Black
    ContainerStyle9.Shape = PureComponents.NicePanel.Shape.Rounded
    PanelStyle9.ContainerStyle = ContainerStyle9
    PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
    PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
    PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
    PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.ReverseGradient
    PanelHeaderStyle17.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
    PanelHeaderStyle17.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
    PanelHeaderStyle17.FlashForeColor = System.Drawing.Color.White
    PanelHeaderStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    PanelHeaderStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
    PanelHeaderStyle17.Size = PureComponents.NicePanel.PanelHeaderSize.Small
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
    Me.NicePanel1.Style = PanelStyle9
    Me.NicePanel1.TabIndex = 339
    '
    'Label8
    '
    Me.Label8.Location = New System.Drawing.Point(8, 48)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(192, 140)
    Me.Label8.TabIndex = 0
    '
    'btnPrint
    '
    Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
    Me.btnPrint.Appearance = Appearance6
    Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
    Me.btnPrint.Location = New System.Drawing.Point(53, 200)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(96, 44)
    Me.btnPrint.TabIndex = 1
    Me.btnPrint.Text = "Imprime"
    '
    'btnCancel
    '
    Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
    Me.btnCancel.Appearance = Appearance5
    Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
    Me.btnCancel.Location = New System.Drawing.Point(53, 248)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(96, 44)
    Me.btnCancel.TabIndex = 2
    Me.btnCancel.Text = "Desiste"
    '
    'UltraLabel1
    '
    Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
    Appearance1.BackColor2 = System.Drawing.Color.LightCyan
    Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance1.ForeColor = System.Drawing.Color.Black
    Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
    Appearance1.TextVAlignAsString = "Middle"
    Me.UltraLabel1.Appearance = Appearance1
    Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
    Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
    Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
    Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
    Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
    Me.UltraLabel1.Location = New System.Drawing.Point(2, 2)
    Me.UltraLabel1.Name = "UltraLabel1"
    Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
    Me.UltraLabel1.TabIndex = 338
    Me.UltraLabel1.Text = "Listagem para Seguradora de Crédito"
    '
    'lExtract
    '
    Me.lExtract.BackColor = System.Drawing.Color.Transparent
    Me.lExtract.Location = New System.Drawing.Point(254, 331)
    Me.lExtract.Name = "lExtract"
    Me.lExtract.Size = New System.Drawing.Size(224, 16)
    Me.lExtract.TabIndex = 337
    Me.lExtract.Text = "Extracção em Progresso"
    Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UltraProgressBar1
    '
    Me.UltraProgressBar1.Location = New System.Drawing.Point(254, 347)
    Me.UltraProgressBar1.Name = "UltraProgressBar1"
    Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
    Me.UltraProgressBar1.TabIndex = 336
    Me.UltraProgressBar1.Text = "[Formatted]"
    '
    'lFrom2
    '
    Me.lFrom2.BackColor = System.Drawing.Color.Transparent
    Me.lFrom2.Location = New System.Drawing.Point(478, 134)
    Me.lFrom2.Name = "lFrom2"
    Me.lFrom2.Size = New System.Drawing.Size(32, 21)
    Me.lFrom2.TabIndex = 341
    Me.lFrom2.Text = "até"
    Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lFrom
    '
    Me.lFrom.BackColor = System.Drawing.Color.Transparent
    Me.lFrom.Location = New System.Drawing.Point(286, 134)
    Me.lFrom.Name = "lFrom"
    Me.lFrom.Size = New System.Drawing.Size(72, 21)
    Me.lFrom.TabIndex = 343
    Me.lFrom.Text = "Desde"
    Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'sDateTo
    '
    Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
    Me.sDateTo.DateButtons.Add(DateButton3)
    Me.sDateTo.Location = New System.Drawing.Point(510, 134)
    Me.sDateTo.Name = "sDateTo"
    Me.sDateTo.NonAutoSizeHeight = 24
    Me.sDateTo.Size = New System.Drawing.Size(104, 21)
    Me.sDateTo.TabIndex = 342
    '
    'sDateFrom
    '
    Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
    Me.sDateFrom.DateButtons.Add(DateButton4)
    Me.sDateFrom.Location = New System.Drawing.Point(366, 134)
    Me.sDateFrom.Name = "sDateFrom"
    Me.sDateFrom.NonAutoSizeHeight = 16
    Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
    Me.sDateFrom.TabIndex = 340
    '
    'sShowAll
    '
    Me.sShowAll.AutoSize = True
    Me.sShowAll.Location = New System.Drawing.Point(390, 199)
    Me.sShowAll.Name = "sShowAll"
    Me.sShowAll.Size = New System.Drawing.Size(162, 17)
    Me.sShowAll.TabIndex = 344
    Me.sShowAll.Text = "Mostra todos os documentos"
    Me.sShowAll.UseVisualStyleBackColor = True
    '
    'PCF578_Mapa_Seguro_Credito
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6, 13)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(696, 387)
    Me.Controls.Add(Me.sShowAll)
    Me.Controls.Add(Me.lFrom2)
    Me.Controls.Add(Me.lFrom)
    Me.Controls.Add(Me.sDateTo)
    Me.Controls.Add(Me.sDateFrom)
    Me.Controls.Add(Me.NicePanel1)
    Me.Controls.Add(Me.UltraLabel1)
    Me.Controls.Add(Me.lExtract)
    Me.Controls.Add(Me.UltraProgressBar1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "PCF578_Mapa_Seguro_Credito"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Lasernet"
    Me.NicePanel1.ResumeLayout(False)
    CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
  Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
  Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
  Friend WithEvents lExtract As System.Windows.Forms.Label
  Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
  Friend WithEvents lFrom2 As System.Windows.Forms.Label
  Friend WithEvents lFrom As System.Windows.Forms.Label
  Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
  Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
  Friend WithEvents sShowAll As System.Windows.Forms.CheckBox
End Class
