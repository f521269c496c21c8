<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRC_Ajusta_Preços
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRC_Ajusta_Preços))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.sO4 = New System.Windows.Forms.RadioButton()
        Me.sO3 = New System.Windows.Forms.RadioButton()
        Me.sO1 = New System.Windows.Forms.RadioButton()
        Me.sO2 = New System.Windows.Forms.RadioButton()
        Me.sPMC = New System.Windows.Forms.RadioButton()
        Me.sO5 = New System.Windows.Forms.RadioButton()
        Me.sO6 = New System.Windows.Forms.RadioButton()
        Me.sD5 = New System.Windows.Forms.RadioButton()
        Me.sD6 = New System.Windows.Forms.RadioButton()
        Me.sD4 = New System.Windows.Forms.RadioButton()
        Me.sD3 = New System.Windows.Forms.RadioButton()
        Me.sD1 = New System.Windows.Forms.RadioButton()
        Me.sD2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnAjusta = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblFam = New System.Windows.Forms.Label()
        Me.sVar = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblVar = New System.Windows.Forms.Label()
        Me.cbTodos = New System.Windows.Forms.CheckBox()
        Me.cbFam = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sO4
        '
        Me.sO4.Location = New System.Drawing.Point(11, 87)
        Me.sO4.Name = "sO4"
        Me.sO4.Size = New System.Drawing.Size(153, 24)
        Me.sO4.TabIndex = 3
        Me.sO4.TabStop = True
        Me.sO4.Text = "Preço 4"
        Me.sO4.UseVisualStyleBackColor = True
        '
        'sO3
        '
        Me.sO3.Location = New System.Drawing.Point(11, 63)
        Me.sO3.Name = "sO3"
        Me.sO3.Size = New System.Drawing.Size(153, 24)
        Me.sO3.TabIndex = 2
        Me.sO3.TabStop = True
        Me.sO3.Text = "Preço 3"
        Me.sO3.UseVisualStyleBackColor = True
        '
        'sO1
        '
        Me.sO1.Location = New System.Drawing.Point(11, 22)
        Me.sO1.Name = "sO1"
        Me.sO1.Size = New System.Drawing.Size(153, 24)
        Me.sO1.TabIndex = 0
        Me.sO1.TabStop = True
        Me.sO1.Text = "Preço 1"
        Me.sO1.UseVisualStyleBackColor = True
        '
        'sO2
        '
        Me.sO2.Location = New System.Drawing.Point(11, 42)
        Me.sO2.Name = "sO2"
        Me.sO2.Size = New System.Drawing.Size(153, 24)
        Me.sO2.TabIndex = 1
        Me.sO2.TabStop = True
        Me.sO2.Text = "Preço 2"
        Me.sO2.UseVisualStyleBackColor = True
        '
        'sPMC
        '
        Me.sPMC.Location = New System.Drawing.Point(11, 149)
        Me.sPMC.Name = "sPMC"
        Me.sPMC.Size = New System.Drawing.Size(153, 24)
        Me.sPMC.TabIndex = 6
        Me.sPMC.TabStop = True
        Me.sPMC.Text = "Preço Médio de Custo"
        Me.sPMC.UseVisualStyleBackColor = True
        '
        'sO5
        '
        Me.sO5.Location = New System.Drawing.Point(11, 108)
        Me.sO5.Name = "sO5"
        Me.sO5.Size = New System.Drawing.Size(153, 24)
        Me.sO5.TabIndex = 4
        Me.sO5.TabStop = True
        Me.sO5.Text = "Preço 5"
        Me.sO5.UseVisualStyleBackColor = True
        '
        'sO6
        '
        Me.sO6.Location = New System.Drawing.Point(11, 128)
        Me.sO6.Name = "sO6"
        Me.sO6.Size = New System.Drawing.Size(153, 24)
        Me.sO6.TabIndex = 5
        Me.sO6.TabStop = True
        Me.sO6.Text = "Preço 6"
        Me.sO6.UseVisualStyleBackColor = True
        '
        'sD5
        '
        Me.sD5.Location = New System.Drawing.Point(15, 112)
        Me.sD5.Name = "sD5"
        Me.sD5.Size = New System.Drawing.Size(153, 24)
        Me.sD5.TabIndex = 4
        Me.sD5.TabStop = True
        Me.sD5.Text = "Preço 5"
        Me.sD5.UseVisualStyleBackColor = True
        '
        'sD6
        '
        Me.sD6.Location = New System.Drawing.Point(15, 132)
        Me.sD6.Name = "sD6"
        Me.sD6.Size = New System.Drawing.Size(153, 24)
        Me.sD6.TabIndex = 5
        Me.sD6.TabStop = True
        Me.sD6.Text = "Preço 6"
        Me.sD6.UseVisualStyleBackColor = True
        '
        'sD4
        '
        Me.sD4.Location = New System.Drawing.Point(15, 91)
        Me.sD4.Name = "sD4"
        Me.sD4.Size = New System.Drawing.Size(153, 24)
        Me.sD4.TabIndex = 3
        Me.sD4.TabStop = True
        Me.sD4.Text = "Preço 4"
        Me.sD4.UseVisualStyleBackColor = True
        '
        'sD3
        '
        Me.sD3.Location = New System.Drawing.Point(15, 67)
        Me.sD3.Name = "sD3"
        Me.sD3.Size = New System.Drawing.Size(153, 24)
        Me.sD3.TabIndex = 2
        Me.sD3.TabStop = True
        Me.sD3.Text = "Preço 3"
        Me.sD3.UseVisualStyleBackColor = True
        '
        'sD1
        '
        Me.sD1.Location = New System.Drawing.Point(15, 26)
        Me.sD1.Name = "sD1"
        Me.sD1.Size = New System.Drawing.Size(153, 24)
        Me.sD1.TabIndex = 0
        Me.sD1.TabStop = True
        Me.sD1.Text = "Preço 1"
        Me.sD1.UseVisualStyleBackColor = True
        '
        'sD2
        '
        Me.sD2.Location = New System.Drawing.Point(15, 46)
        Me.sD2.Name = "sD2"
        Me.sD2.Size = New System.Drawing.Size(153, 24)
        Me.sD2.TabIndex = 1
        Me.sD2.TabStop = True
        Me.sD2.Text = "Preço 2"
        Me.sD2.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(493, 67)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 88)
        Me.PictureBox2.TabIndex = 299
        Me.PictureBox2.TabStop = False
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label23)
        Me.NicePanel2.Controls.Add(Me.Label01)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Dev
        HeaderImage2.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Informação"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(5, 5)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(284, 451)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Round
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.GradientHorizontal
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Mini
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.GradientVertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 300
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(548, 384)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 48)
        Me.btnReturn.TabIndex = 308
        Me.btnReturn.Text = "Retorna"
        '
        'btnAjusta
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnAjusta.Appearance = Appearance4
        Me.btnAjusta.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAjusta.Location = New System.Drawing.Point(422, 384)
        Me.btnAjusta.Name = "btnAjusta"
        Me.btnAjusta.Size = New System.Drawing.Size(96, 48)
        Me.btnAjusta.TabIndex = 309
        Me.btnAjusta.Text = "Ajusta"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sPMC)
        Me.GroupBox1.Controls.Add(Me.sO1)
        Me.GroupBox1.Controls.Add(Me.sO5)
        Me.GroupBox1.Controls.Add(Me.sO2)
        Me.GroupBox1.Controls.Add(Me.sO6)
        Me.GroupBox1.Controls.Add(Me.sO3)
        Me.GroupBox1.Controls.Add(Me.sO4)
        Me.GroupBox1.Location = New System.Drawing.Point(311, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(175, 187)
        Me.GroupBox1.TabIndex = 312
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Origem"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sD5)
        Me.GroupBox2.Controls.Add(Me.sD1)
        Me.GroupBox2.Controls.Add(Me.sD6)
        Me.GroupBox2.Controls.Add(Me.sD2)
        Me.GroupBox2.Controls.Add(Me.sD4)
        Me.GroupBox2.Controls.Add(Me.sD3)
        Me.GroupBox2.Location = New System.Drawing.Point(589, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(175, 187)
        Me.GroupBox2.TabIndex = 313
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destino"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(353, 332)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 315
        Me.lExtract.Text = "Ajustamento em Progresso"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(353, 348)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(357, 24)
        Me.UltraProgressBar1.TabIndex = 314
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(5, 45)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(274, 371)
        Me.Label01.TabIndex = 1
        Me.Label01.Text = "Label01"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 419)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 24)
        Me.Label23.TabIndex = 318
        Me.Label23.Text = "PCFPRC_Ajusta_Preços"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFam
        '
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(502, 267)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(88, 21)
        Me.sFam.TabIndex = 317
        '
        'lblFam
        '
        Me.lblFam.BackColor = System.Drawing.Color.Transparent
        Me.lblFam.Location = New System.Drawing.Point(407, 267)
        Me.lblFam.Name = "lblFam"
        Me.lblFam.Size = New System.Drawing.Size(91, 21)
        Me.lblFam.TabIndex = 316
        Me.lblFam.Text = "Família"
        Me.lblFam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVar
        '
        Me.sVar.Location = New System.Drawing.Point(499, 294)
        Me.sVar.Name = "sVar"
        Me.sVar.OcxState = CType(resources.GetObject("sVar.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVar.Size = New System.Drawing.Size(92, 22)
        Me.sVar.TabIndex = 318
        '
        'lblVar
        '
        Me.lblVar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVar.Location = New System.Drawing.Point(407, 292)
        Me.lblVar.Name = "lblVar"
        Me.lblVar.Size = New System.Drawing.Size(91, 22)
        Me.lblVar.TabIndex = 319
        Me.lblVar.Text = "Variação"
        Me.lblVar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTodos
        '
        Me.cbTodos.AutoSize = True
        Me.cbTodos.Location = New System.Drawing.Point(462, 217)
        Me.cbTodos.Name = "cbTodos"
        Me.cbTodos.Size = New System.Drawing.Size(134, 17)
        Me.cbTodos.TabIndex = 7
        Me.cbTodos.Text = "Ajusta todos os Preços"
        Me.cbTodos.UseVisualStyleBackColor = True
        '
        'cbFam
        '
        Me.cbFam.AutoSize = True
        Me.cbFam.Location = New System.Drawing.Point(463, 242)
        Me.cbFam.Name = "cbFam"
        Me.cbFam.Size = New System.Drawing.Size(99, 17)
        Me.cbFam.TabIndex = 320
        Me.cbFam.Text = "Só uma Família"
        Me.cbFam.UseVisualStyleBackColor = True
        '
        'PCFPRC_Ajusta_Preços
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 464)
        Me.Controls.Add(Me.cbTodos)
        Me.Controls.Add(Me.cbFam)
        Me.Controls.Add(Me.sVar)
        Me.Controls.Add(Me.lblVar)
        Me.Controls.Add(Me.sFam)
        Me.Controls.Add(Me.lblFam)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAjusta)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFPRC_Ajusta_Preços"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajusta Preços de Venda"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sPMC As System.Windows.Forms.RadioButton
    Friend WithEvents sO5 As System.Windows.Forms.RadioButton
    Friend WithEvents sO6 As System.Windows.Forms.RadioButton
    Friend WithEvents sO4 As System.Windows.Forms.RadioButton
    Friend WithEvents sO3 As System.Windows.Forms.RadioButton
    Friend WithEvents sO1 As System.Windows.Forms.RadioButton
    Friend WithEvents sO2 As System.Windows.Forms.RadioButton
    Friend WithEvents sD5 As System.Windows.Forms.RadioButton
    Friend WithEvents sD6 As System.Windows.Forms.RadioButton
    Friend WithEvents sD4 As System.Windows.Forms.RadioButton
    Friend WithEvents sD3 As System.Windows.Forms.RadioButton
    Friend WithEvents sD1 As System.Windows.Forms.RadioButton
    Friend WithEvents sD2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAjusta As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lblFam As System.Windows.Forms.Label
    Friend WithEvents sVar As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblVar As System.Windows.Forms.Label
    Friend WithEvents cbTodos As System.Windows.Forms.CheckBox
    Friend WithEvents cbFam As System.Windows.Forms.CheckBox
End Class
