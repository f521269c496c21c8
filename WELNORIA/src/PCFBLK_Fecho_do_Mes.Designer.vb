<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFBLK_Fecho_do_Mes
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
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFBLK_Fecho_do_Mes))
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle28 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle28 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle55 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle56 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.btnFecha = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel05 = New PureComponents.NicePanel.NicePanel
        Me.Label01 = New System.Windows.Forms.Label
        Me.sFecho = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.NicePanel05.SuspendLayout()
        CType(Me.sFecho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFecha
        '
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Me.btnFecha.Appearance = Appearance31
        Me.btnFecha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFecha.Location = New System.Drawing.Point(273, 149)
        Me.btnFecha.Name = "btnFecha"
        Me.btnFecha.Size = New System.Drawing.Size(96, 44)
        Me.btnFecha.TabIndex = 298
        Me.btnFecha.Text = "Fecha"
        '
        'btnReturn
        '
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        Me.btnReturn.Appearance = Appearance32
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(388, 150)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 299
        Me.btnReturn.Text = "Retorna"
        '
        'NicePanel05
        '
        Me.NicePanel05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NicePanel05.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel05.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.W50
        ContainerImage5.Transparency = 50
        Me.NicePanel05.ContainerImage = ContainerImage5
        Me.NicePanel05.ContextMenuButton = False
        Me.NicePanel05.Controls.Add(Me.Label01)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel05.FooterImage = HeaderImage5
        Me.NicePanel05.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel05.FooterVisible = False
        Me.NicePanel05.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.BlueWebGlobe
        HeaderImage6.Image = Nothing
        Me.NicePanel05.HeaderImage = HeaderImage6
        Me.NicePanel05.HeaderText = "Fecho do Mês"
        Me.NicePanel05.IsExpanded = True
        Me.NicePanel05.Location = New System.Drawing.Point(6, 4)
        Me.NicePanel05.Name = "NicePanel05"
        Me.NicePanel05.OriginalFooterVisible = False
        Me.NicePanel05.OriginalHeight = 0
        Me.NicePanel05.Resizable = False
        Me.NicePanel05.Size = New System.Drawing.Size(220, 233)
        ContainerStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(221, Byte), Integer))
        ContainerStyle28.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle28.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle28.BorderStyle = PureComponents.NicePanel.BorderStyle.FocusRect
        ContainerStyle28.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle28.FadeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(152, Byte), Integer))
        ContainerStyle28.FillStyle = PureComponents.NicePanel.FillStyle.BackwardDiagonal
        ContainerStyle28.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle28.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle28.ForeColor = System.Drawing.Color.Black
        ContainerStyle28.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle28.ContainerStyle = ContainerStyle28
        PanelHeaderStyle55.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle55.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle55.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle55.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle55.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle55.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle55.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle55.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle28.FooterStyle = PanelHeaderStyle55
        PanelHeaderStyle56.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle56.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle56.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle56.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle56.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle56.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle56.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle56.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle28.HeaderStyle = PanelHeaderStyle56
        Me.NicePanel05.Style = PanelStyle28
        Me.NicePanel05.TabIndex = 300
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(9, 47)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(201, 174)
        Me.Label01.TabIndex = 0
        Me.Label01.Text = "Label01"
        '
        'sFecho
        '
        Me.sFecho.Location = New System.Drawing.Point(383, 67)
        Me.sFecho.Name = "sFecho"
        Me.sFecho.OcxState = CType(resources.GetObject("sFecho.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFecho.Size = New System.Drawing.Size(88, 22)
        Me.sFecho.TabIndex = 301
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(269, 67)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(103, 22)
        Me.lDate.TabIndex = 302
        Me.lDate.Text = "Data de Fecho"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(394, 216)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 24)
        Me.Label23.TabIndex = 317
        Me.Label23.Text = "PCFBLK_Fecho_do_Mes"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCFBLK_Fecho_do_Mes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 245)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.sFecho)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.NicePanel05)
        Me.Controls.Add(Me.btnFecha)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFBLK_Fecho_do_Mes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fecho do Mês"
        Me.NicePanel05.ResumeLayout(False)
        CType(Me.sFecho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFecha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel05 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents sFecho As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
