<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Indexação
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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_Indexação))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GaugeBox = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sTag = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.txPath1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lData = New System.Windows.Forms.Label()
        Me.NicePanel05 = New PureComponents.NicePanel.NicePanel()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.txPath3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lSyst = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.sTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txPath1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel05.SuspendLayout()
        CType(Me.txPath3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(552, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 159
        Me.Label3.Text = "Registos"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 265)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 20)
        Me.Button1.TabIndex = 158
        Me.Button1.Text = "0"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GaugeBox
        '
        Me.GaugeBox.Location = New System.Drawing.Point(360, 265)
        Me.GaugeBox.Name = "GaugeBox"
        Me.GaugeBox.Size = New System.Drawing.Size(328, 20)
        Me.GaugeBox.TabIndex = 157
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(624, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(312, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 24)
        Me.Label1.TabIndex = 155
        '
        'sTag
        '
        Me.sTag.Location = New System.Drawing.Point(312, 241)
        Me.sTag.Name = "sTag"
        Me.sTag.Size = New System.Drawing.Size(376, 21)
        Me.sTag.TabIndex = 154
        '
        'UltraButton1
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.UltraButton1.Appearance = Appearance3
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Location = New System.Drawing.Point(403, 317)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(96, 44)
        Me.UltraButton1.TabIndex = 161
        Me.UltraButton1.Text = "Indexa"
        '
        'btnReturn
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(515, 317)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 160
        Me.btnReturn.Text = "Retorna"
        '
        'txPath1
        '
        Me.txPath1.Location = New System.Drawing.Point(331, 109)
        Me.txPath1.MaxDropDownItems = 20
        Me.txPath1.MaxMRUItems = 15
        Me.txPath1.Name = "txPath1"
        Me.txPath1.Size = New System.Drawing.Size(336, 21)
        Me.txPath1.TabIndex = 164
        '
        'lData
        '
        Me.lData.Location = New System.Drawing.Point(331, 93)
        Me.lData.Name = "lData"
        Me.lData.Size = New System.Drawing.Size(176, 16)
        Me.lData.TabIndex = 162
        Me.lData.Text = "Base de Dados"
        '
        'NicePanel05
        '
        Me.NicePanel05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel05.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel05.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel05.ContainerImage = ContainerImage1
        Me.NicePanel05.ContextMenuButton = False
        Me.NicePanel05.Controls.Add(Me.Label05)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel05.FooterImage = HeaderImage1
        Me.NicePanel05.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel05.FooterVisible = False
        Me.NicePanel05.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.ManyNotes
        HeaderImage2.Image = Nothing
        Me.NicePanel05.HeaderImage = HeaderImage2
        Me.NicePanel05.HeaderText = "Indexação"
        Me.NicePanel05.IsExpanded = True
        Me.NicePanel05.Location = New System.Drawing.Point(7, 5)
        Me.NicePanel05.Name = "NicePanel05"
        Me.NicePanel05.OriginalFooterVisible = False
        Me.NicePanel05.OriginalHeight = 0
        Me.NicePanel05.Resizable = False
        Me.NicePanel05.Size = New System.Drawing.Size(267, 389)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Etched
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.BackwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Large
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
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Extra
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel05.Style = PanelStyle1
        Me.NicePanel05.TabIndex = 165
        '
        'Label05
        '
        Me.Label05.Location = New System.Drawing.Point(10, 51)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(244, 323)
        Me.Label05.TabIndex = 0
        Me.Label05.Text = "Label05"
        '
        'txPath3
        '
        Me.txPath3.Location = New System.Drawing.Point(331, 149)
        Me.txPath3.MaxDropDownItems = 20
        Me.txPath3.MaxMRUItems = 9
        Me.txPath3.Name = "txPath3"
        Me.txPath3.Size = New System.Drawing.Size(336, 21)
        Me.txPath3.TabIndex = 167
        '
        'lSyst
        '
        Me.lSyst.Location = New System.Drawing.Point(331, 133)
        Me.lSyst.Name = "lSyst"
        Me.lSyst.Size = New System.Drawing.Size(184, 16)
        Me.lSyst.TabIndex = 166
        Me.lSyst.Text = "Ficheiros do Sistema"
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.RoyalBlue
        Appearance1.BackColor2 = System.Drawing.Color.GhostWhite
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Etched
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(279, 6)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(429, 48)
        Me.UltraLabel1.TabIndex = 168
        Me.UltraLabel1.Text = "Indexação"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(581, 374)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 219
        Me.Label4.Text = "PCFSYS_Indexação"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCFSYS_Indexação
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 400)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.txPath3)
        Me.Controls.Add(Me.lSyst)
        Me.Controls.Add(Me.NicePanel05)
        Me.Controls.Add(Me.txPath1)
        Me.Controls.Add(Me.lData)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GaugeBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sTag)
        Me.Name = "PCFSYS_Indexação"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "L2000 Indexação da Base de Dados"
        CType(Me.sTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txPath1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel05.ResumeLayout(False)
        CType(Me.txPath3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GaugeBox As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTag As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txPath1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lData As System.Windows.Forms.Label
    Friend WithEvents NicePanel05 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents txPath3 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lSyst As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
