<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF229_Totais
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF229_Totais))
        Me.NicePanelx = New PureComponents.NicePanel.NicePanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sEuros = New Infragistics.Win.Misc.UltraLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sCambio = New Infragistics.Win.Misc.UltraLabel()
        Me.sMoeda = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TotComIva = New Infragistics.Win.Misc.UltraLabel()
        Me.Iva = New Infragistics.Win.Misc.UltraLabel()
        Me.TotLiq = New Infragistics.Win.Misc.UltraLabel()
        Me.TotDesct = New Infragistics.Win.Misc.UltraLabel()
        Me.TotGross = New Infragistics.Win.Misc.UltraLabel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanelx.SuspendLayout()
        Me.SuspendLayout()
        '
        'NicePanelx
        '
        Me.NicePanelx.BackColor = System.Drawing.Color.Transparent
        Me.NicePanelx.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Full
        ContainerImage1.Transparency = 50
        Me.NicePanelx.ContainerImage = ContainerImage1
        Me.NicePanelx.ContextMenuButton = False
        Me.NicePanelx.Controls.Add(Me.Label1)
        Me.NicePanelx.Controls.Add(Me.sEuros)
        Me.NicePanelx.Controls.Add(Me.Label2)
        Me.NicePanelx.Controls.Add(Me.sCambio)
        Me.NicePanelx.Controls.Add(Me.sMoeda)
        Me.NicePanelx.Controls.Add(Me.Label17)
        Me.NicePanelx.Controls.Add(Me.Label4)
        Me.NicePanelx.Controls.Add(Me.Label5)
        Me.NicePanelx.Controls.Add(Me.Label13)
        Me.NicePanelx.Controls.Add(Me.Label14)
        Me.NicePanelx.Controls.Add(Me.Label15)
        Me.NicePanelx.Controls.Add(Me.TotComIva)
        Me.NicePanelx.Controls.Add(Me.Iva)
        Me.NicePanelx.Controls.Add(Me.TotLiq)
        Me.NicePanelx.Controls.Add(Me.TotDesct)
        Me.NicePanelx.Controls.Add(Me.TotGross)
        Me.NicePanelx.Controls.Add(Me.btnReturn)
        Me.NicePanelx.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanelx.FooterImage = HeaderImage1
        Me.NicePanelx.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanelx.FooterVisible = False
        Me.NicePanelx.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.ObjectArrowStart
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanelx.HeaderImage = HeaderImage2
        Me.NicePanelx.HeaderText = "Documento DF$2311"
        Me.NicePanelx.IsExpanded = True
        Me.NicePanelx.Location = New System.Drawing.Point(0, 0)
        Me.NicePanelx.Name = "NicePanelx"
        Me.NicePanelx.OriginalFooterVisible = False
        Me.NicePanelx.OriginalHeight = 0
        Me.NicePanelx.Resizable = False
        Me.NicePanelx.Size = New System.Drawing.Size(290, 378)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Smooth
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanelx.Style = PanelStyle1
        Me.NicePanelx.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 256)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 24)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Valor em Euros"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEuros
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.sEuros.Appearance = Appearance1
        Me.sEuros.BackColorInternal = System.Drawing.Color.MistyRose
        Me.sEuros.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sEuros.Location = New System.Drawing.Point(152, 256)
        Me.sEuros.Name = "sEuros"
        Me.sEuros.Size = New System.Drawing.Size(104, 24)
        Me.sEuros.TabIndex = 146
        Me.sEuros.Text = "0.00"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 24)
        Me.Label2.TabIndex = 145
        Me.Label2.Text = "Câmbio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCambio
        '
        Appearance2.BackColor = System.Drawing.Color.Honeydew
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sCambio.Appearance = Appearance2
        Me.sCambio.BackColorInternal = System.Drawing.Color.MistyRose
        Me.sCambio.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sCambio.Location = New System.Drawing.Point(152, 228)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.Size = New System.Drawing.Size(104, 24)
        Me.sCambio.TabIndex = 144
        Me.sCambio.Text = "0.00"
        '
        'sMoeda
        '
        Me.sMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sMoeda.Location = New System.Drawing.Point(32, 53)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.Size = New System.Drawing.Size(216, 24)
        Me.sMoeda.TabIndex = 143
        Me.sMoeda.Text = "Valores en Euros"
        Me.sMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(33, 339)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 16)
        Me.Label17.TabIndex = 142
        Me.Label17.Text = "PCF229"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(25, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 24)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Valor do Desconto"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(25, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(121, 24)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Valor sem Desconto"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(25, 191)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 24)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Total com IVA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(25, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(121, 24)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "IVA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(25, 138)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 24)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Valor após Desconto"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotComIva
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.TotComIva.Appearance = Appearance3
        Me.TotComIva.BackColorInternal = System.Drawing.Color.MistyRose
        Me.TotComIva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TotComIva.Location = New System.Drawing.Point(152, 191)
        Me.TotComIva.Name = "TotComIva"
        Me.TotComIva.Size = New System.Drawing.Size(104, 24)
        Me.TotComIva.TabIndex = 28
        Me.TotComIva.Text = "0.00"
        '
        'Iva
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.Iva.Appearance = Appearance4
        Me.Iva.BackColorInternal = System.Drawing.Color.LightGray
        Me.Iva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Iva.Location = New System.Drawing.Point(152, 164)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(104, 24)
        Me.Iva.TabIndex = 27
        Me.Iva.Text = "0.00"
        '
        'TotLiq
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.TotLiq.Appearance = Appearance5
        Me.TotLiq.BackColorInternal = System.Drawing.Color.LemonChiffon
        Me.TotLiq.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TotLiq.Location = New System.Drawing.Point(152, 138)
        Me.TotLiq.Name = "TotLiq"
        Me.TotLiq.Size = New System.Drawing.Size(104, 24)
        Me.TotLiq.TabIndex = 26
        Me.TotLiq.Text = "0.00"
        '
        'TotDesct
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.TotDesct.Appearance = Appearance6
        Me.TotDesct.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.TotDesct.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TotDesct.Location = New System.Drawing.Point(152, 112)
        Me.TotDesct.Name = "TotDesct"
        Me.TotDesct.Size = New System.Drawing.Size(104, 24)
        Me.TotDesct.TabIndex = 25
        Me.TotDesct.Text = "0.00"
        '
        'TotGross
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.TotGross.Appearance = Appearance7
        Me.TotGross.BackColorInternal = System.Drawing.Color.LightCyan
        Me.TotGross.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TotGross.Location = New System.Drawing.Point(152, 85)
        Me.TotGross.Name = "TotGross"
        Me.TotGross.Size = New System.Drawing.Size(104, 24)
        Me.TotGross.TabIndex = 24
        Me.TotGross.Text = "0.00"
        '
        'btnReturn
        '
        Appearance8.Image = resources.GetObject("Appearance1.Image")
        Me.btnReturn.Appearance = Appearance8
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(118, 312)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 6
        Me.btnReturn.Text = "Retorna"
        '
        'PCF229_Totais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 378)
        Me.Controls.Add(Me.NicePanelx)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF229_Totais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Totais do Documento"
        Me.NicePanelx.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanelx As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Iva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotDesct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotGross As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sMoeda As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCambio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sEuros As Infragistics.Win.Misc.UltraLabel
End Class
