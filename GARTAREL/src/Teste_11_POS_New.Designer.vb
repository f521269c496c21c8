<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teste_11_POS_New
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
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teste_11_POS_New))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AxPowerEdit11 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AxPowerEdit10 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AxPowerEdit9 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AxPowerEdit8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AxPowerEdit7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AxPowerEdit5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AxPowerEdit6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.AxPowerEdit4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AxPowerEdit3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AxPowerEdit2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AxPowerEdit1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sTotal = New AxPOWEREDITLib.AxPowerEdit()
        Me.Grid5 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnFind = New Infragistics.Win.Misc.UltraButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblEncDt = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDown = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit()
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton8 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton11 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton12 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton13 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton14 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton15 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton16 = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel2.SuspendLayout()
        CType(Me.AxPowerEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.NicePanel2.Controls.Add(Me.Label11)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit11)
        Me.NicePanel2.Controls.Add(Me.Label10)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit10)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit9)
        Me.NicePanel2.Controls.Add(Me.Label8)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit8)
        Me.NicePanel2.Controls.Add(Me.Label7)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit7)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit5)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit6)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit4)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit3)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit2)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit1)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.sTotal)
        Me.NicePanel2.Controls.Add(Me.Grid5)
        Me.NicePanel2.Controls.Add(Me.UltraButton4)
        Me.NicePanel2.Controls.Add(Me.UltraButton3)
        Me.NicePanel2.Controls.Add(Me.UltraButton1)
        Me.NicePanel2.Controls.Add(Me.UltraButton2)
        Me.NicePanel2.Controls.Add(Me.btnCancel)
        Me.NicePanel2.Controls.Add(Me.btnFind)
        Me.NicePanel2.Controls.Add(Me.Label27)
        Me.NicePanel2.Controls.Add(Me.sNumber)
        Me.NicePanel2.Controls.Add(Me.Label20)
        Me.NicePanel2.Controls.Add(Me.Label28)
        Me.NicePanel2.Controls.Add(Me.sContact)
        Me.NicePanel2.Controls.Add(Me.lblEncDt)
        Me.NicePanel2.Controls.Add(Me.sDate)
        Me.NicePanel2.Controls.Add(Me.sDown)
        Me.NicePanel2.Controls.Add(Me.sRef)
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage2
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Cubes
        HeaderImage1.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage1
        Me.NicePanel2.HeaderText = "Novo Documento de Cliente"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(680, 682)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Default
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.BackwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundCorners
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
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(215, 315)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 24)
        Me.Label11.TabIndex = 272
        Me.Label11.Text = "Preço c/Desc"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit11
        '
        Me.AxPowerEdit11.Location = New System.Drawing.Point(347, 315)
        Me.AxPowerEdit11.Name = "AxPowerEdit11"
        Me.AxPowerEdit11.OcxState = CType(resources.GetObject("AxPowerEdit11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit11.Size = New System.Drawing.Size(93, 24)
        Me.AxPowerEdit11.TabIndex = 271
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 315)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 22)
        Me.Label10.TabIndex = 270
        Me.Label10.Text = "Desconto Global"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit10
        '
        Me.AxPowerEdit10.Location = New System.Drawing.Point(133, 315)
        Me.AxPowerEdit10.Name = "AxPowerEdit10"
        Me.AxPowerEdit10.OcxState = CType(resources.GetObject("AxPowerEdit10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit10.Size = New System.Drawing.Size(59, 24)
        Me.AxPowerEdit10.TabIndex = 269
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(491, 316)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 24)
        Me.Label9.TabIndex = 268
        Me.Label9.Text = "Valor"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit9
        '
        Me.AxPowerEdit9.Location = New System.Drawing.Point(571, 316)
        Me.AxPowerEdit9.Name = "AxPowerEdit9"
        Me.AxPowerEdit9.OcxState = CType(resources.GetObject("AxPowerEdit9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit9.Size = New System.Drawing.Size(93, 24)
        Me.AxPowerEdit9.TabIndex = 267
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(222, 287)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 266
        Me.Label8.Text = "Preço s/Desc"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit8
        '
        Me.AxPowerEdit8.Location = New System.Drawing.Point(347, 287)
        Me.AxPowerEdit8.Name = "AxPowerEdit8"
        Me.AxPowerEdit8.OcxState = CType(resources.GetObject("AxPowerEdit8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit8.Size = New System.Drawing.Size(93, 24)
        Me.AxPowerEdit8.TabIndex = 265
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 24)
        Me.Label7.TabIndex = 264
        Me.Label7.Text = "Quantidade"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit7
        '
        Me.AxPowerEdit7.Location = New System.Drawing.Point(133, 287)
        Me.AxPowerEdit7.Name = "AxPowerEdit7"
        Me.AxPowerEdit7.OcxState = CType(resources.GetObject("AxPowerEdit7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit7.Size = New System.Drawing.Size(80, 24)
        Me.AxPowerEdit7.TabIndex = 263
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 262)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 24)
        Me.Label4.TabIndex = 262
        Me.Label4.Text = "Nome"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit5
        '
        Me.AxPowerEdit5.Location = New System.Drawing.Point(132, 259)
        Me.AxPowerEdit5.Name = "AxPowerEdit5"
        Me.AxPowerEdit5.OcxState = CType(resources.GetObject("AxPowerEdit5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit5.Size = New System.Drawing.Size(307, 24)
        Me.AxPowerEdit5.TabIndex = 261
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 236)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 24)
        Me.Label6.TabIndex = 260
        Me.Label6.Text = "Produto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit6
        '
        Me.AxPowerEdit6.Location = New System.Drawing.Point(132, 233)
        Me.AxPowerEdit6.Name = "AxPowerEdit6"
        Me.AxPowerEdit6.OcxState = CType(resources.GetObject("AxPowerEdit6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit6.Size = New System.Drawing.Size(307, 24)
        Me.AxPowerEdit6.TabIndex = 259
        '
        'AxPowerEdit4
        '
        Me.AxPowerEdit4.Location = New System.Drawing.Point(246, 154)
        Me.AxPowerEdit4.Name = "AxPowerEdit4"
        Me.AxPowerEdit4.OcxState = CType(resources.GetObject("AxPowerEdit4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit4.Size = New System.Drawing.Size(195, 24)
        Me.AxPowerEdit4.TabIndex = 258
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 22)
        Me.Label3.TabIndex = 257
        Me.Label3.Text = "Codº Postal"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit3
        '
        Me.AxPowerEdit3.Location = New System.Drawing.Point(134, 154)
        Me.AxPowerEdit3.Name = "AxPowerEdit3"
        Me.AxPowerEdit3.OcxState = CType(resources.GetObject("AxPowerEdit3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit3.Size = New System.Drawing.Size(103, 24)
        Me.AxPowerEdit3.TabIndex = 256
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 22)
        Me.Label2.TabIndex = 255
        Me.Label2.Text = "Cidade"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit2
        '
        Me.AxPowerEdit2.Location = New System.Drawing.Point(134, 128)
        Me.AxPowerEdit2.Name = "AxPowerEdit2"
        Me.AxPowerEdit2.OcxState = CType(resources.GetObject("AxPowerEdit2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit2.Size = New System.Drawing.Size(307, 24)
        Me.AxPowerEdit2.TabIndex = 254
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 22)
        Me.Label1.TabIndex = 253
        Me.Label1.Text = "Morada"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AxPowerEdit1
        '
        Me.AxPowerEdit1.Location = New System.Drawing.Point(134, 75)
        Me.AxPowerEdit1.Name = "AxPowerEdit1"
        Me.AxPowerEdit1.OcxState = CType(resources.GetObject("AxPowerEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit1.Size = New System.Drawing.Size(307, 24)
        Me.AxPowerEdit1.TabIndex = 252
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(499, 648)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 24)
        Me.Label5.TabIndex = 251
        Me.Label5.Text = "Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTotal
        '
        Me.sTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sTotal.Location = New System.Drawing.Point(556, 645)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.OcxState = CType(resources.GetObject("sTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotal.Size = New System.Drawing.Size(90, 30)
        Me.sTotal.TabIndex = 250
        '
        'Grid5
        '
        Me.Grid5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid5.BackColor = System.Drawing.Color.White
        Me.Grid5.ColumnInfo = resources.GetString("Grid5.ColumnInfo")
        Me.Grid5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid5.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Manual
        Me.Grid5.ExtendLastCol = True
        Me.Grid5.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid5.Location = New System.Drawing.Point(5, 356)
        Me.Grid5.Name = "Grid5"
        Me.Grid5.Rows.Count = 200
        Me.Grid5.Rows.DefaultSize = 26
        Me.Grid5.Rows.MaxSize = 36
        Me.Grid5.Rows.MinSize = 20
        Me.Grid5.Size = New System.Drawing.Size(664, 284)
        Me.Grid5.StyleInfo = resources.GetString("Grid5.StyleInfo")
        Me.Grid5.TabIndex = 245
        Me.Grid5.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Silver
        '
        'UltraButton4
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.UltraButton4.Appearance = Appearance2
        Me.UltraButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton4.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton4.Location = New System.Drawing.Point(455, 197)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(102, 68)
        Me.UltraButton4.TabIndex = 244
        Me.UltraButton4.Text = "Imprime"
        '
        'UltraButton3
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.UltraButton3.Appearance = Appearance9
        Me.UltraButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton3.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton3.Location = New System.Drawing.Point(564, 123)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(102, 68)
        Me.UltraButton3.TabIndex = 243
        Me.UltraButton3.Text = "Fecha"
        '
        'UltraButton1
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.UltraButton1.Appearance = Appearance5
        Me.UltraButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Location = New System.Drawing.Point(564, 197)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(102, 68)
        Me.UltraButton1.TabIndex = 242
        Me.UltraButton1.Text = "Retorna"
        '
        'UltraButton2
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.UltraButton2.Appearance = Appearance3
        Me.UltraButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton2.Location = New System.Drawing.Point(455, 123)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(102, 68)
        Me.UltraButton2.TabIndex = 241
        Me.UltraButton2.Text = "Devº"
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(455, 52)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(102, 68)
        Me.btnCancel.TabIndex = 240
        Me.btnCancel.Text = "F.R."
        '
        'btnFind
        '
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Me.btnFind.Appearance = Appearance15
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFind.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFind.Location = New System.Drawing.Point(564, 52)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(102, 68)
        Me.btnFind.TabIndex = 239
        Me.btnFind.Text = "Cliente"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 22)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "Nome"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(352, 10)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(105, 24)
        Me.sNumber.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(15, 187)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 22)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Desconto Global"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(251, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 22)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Número"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(134, 49)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(307, 24)
        Me.sContact.TabIndex = 2
        '
        'lblEncDt
        '
        Me.lblEncDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncDt.ForeColor = System.Drawing.Color.White
        Me.lblEncDt.Location = New System.Drawing.Point(486, 10)
        Me.lblEncDt.Name = "lblEncDt"
        Me.lblEncDt.Size = New System.Drawing.Size(64, 22)
        Me.lblEncDt.TabIndex = 18
        Me.lblEncDt.Text = "Data"
        Me.lblEncDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(556, 10)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(107, 24)
        Me.sDate.TabIndex = 3
        '
        'sDown
        '
        Me.sDown.Location = New System.Drawing.Point(134, 181)
        Me.sDown.Name = "sDown"
        Me.sDown.OcxState = CType(resources.GetObject("sDown.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDown.Size = New System.Drawing.Size(59, 24)
        Me.sDown.TabIndex = 11
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(134, 102)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(307, 24)
        Me.sRef.TabIndex = 4
        '
        'Grid2
        '
        Me.Grid2.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid2.AllowEditing = False
        Me.Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid2.BackColor = System.Drawing.Color.White
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ExtendLastCol = True
        Me.Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Inset
        Me.Grid2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.Location = New System.Drawing.Point(693, 155)
        Me.Grid2.Margin = New System.Windows.Forms.Padding(4)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 35
        Me.Grid2.Rows.DefaultSize = 26
        Me.Grid2.Rows.MaxSize = 64
        Me.Grid2.Rows.MinSize = 16
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(559, 521)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 4
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Silver
        '
        'UltraButton5
        '
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Me.UltraButton5.Appearance = Appearance16
        Me.UltraButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton5.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton5.Location = New System.Drawing.Point(692, 8)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton5.TabIndex = 240
        Me.UltraButton5.Text = "Fam 1"
        '
        'UltraButton6
        '
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.UltraButton6.Appearance = Appearance17
        Me.UltraButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton6.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton6.Location = New System.Drawing.Point(785, 8)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton6.TabIndex = 241
        Me.UltraButton6.Text = "Fam 2"
        '
        'UltraButton7
        '
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Me.UltraButton7.Appearance = Appearance18
        Me.UltraButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton7.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton7.Location = New System.Drawing.Point(974, 8)
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton7.TabIndex = 243
        Me.UltraButton7.Text = "Fam 4"
        '
        'UltraButton8
        '
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        Me.UltraButton8.Appearance = Appearance19
        Me.UltraButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton8.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton8.Location = New System.Drawing.Point(881, 8)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton8.TabIndex = 242
        Me.UltraButton8.Text = "Fam 3"
        '
        'UltraButton9
        '
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        Me.UltraButton9.Appearance = Appearance20
        Me.UltraButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton9.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton9.Location = New System.Drawing.Point(1163, 7)
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton9.TabIndex = 245
        Me.UltraButton9.Text = "Fam 6"
        '
        'UltraButton10
        '
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        Me.UltraButton10.Appearance = Appearance21
        Me.UltraButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton10.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton10.Location = New System.Drawing.Point(1070, 7)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton10.TabIndex = 244
        Me.UltraButton10.Text = "Fam 5"
        '
        'UltraButton11
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.UltraButton11.Appearance = Appearance4
        Me.UltraButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton11.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton11.Location = New System.Drawing.Point(1164, 80)
        Me.UltraButton11.Name = "UltraButton11"
        Me.UltraButton11.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton11.TabIndex = 251
        Me.UltraButton11.Text = "Fam 12"
        '
        'UltraButton12
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.UltraButton12.Appearance = Appearance10
        Me.UltraButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton12.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton12.Location = New System.Drawing.Point(1071, 80)
        Me.UltraButton12.Name = "UltraButton12"
        Me.UltraButton12.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton12.TabIndex = 250
        Me.UltraButton12.Text = "Fam 11"
        '
        'UltraButton13
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.UltraButton13.Appearance = Appearance13
        Me.UltraButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton13.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton13.Location = New System.Drawing.Point(975, 81)
        Me.UltraButton13.Name = "UltraButton13"
        Me.UltraButton13.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton13.TabIndex = 249
        Me.UltraButton13.Text = "Fam 10"
        '
        'UltraButton14
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.UltraButton14.Appearance = Appearance11
        Me.UltraButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton14.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton14.Location = New System.Drawing.Point(882, 81)
        Me.UltraButton14.Name = "UltraButton14"
        Me.UltraButton14.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton14.TabIndex = 248
        Me.UltraButton14.Text = "Fam 9"
        '
        'UltraButton15
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.UltraButton15.Appearance = Appearance14
        Me.UltraButton15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton15.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton15.Location = New System.Drawing.Point(786, 81)
        Me.UltraButton15.Name = "UltraButton15"
        Me.UltraButton15.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton15.TabIndex = 247
        Me.UltraButton15.Text = "Fam 8"
        '
        'UltraButton16
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.UltraButton16.Appearance = Appearance12
        Me.UltraButton16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton16.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton16.Location = New System.Drawing.Point(693, 81)
        Me.UltraButton16.Name = "UltraButton16"
        Me.UltraButton16.Size = New System.Drawing.Size(88, 68)
        Me.UltraButton16.TabIndex = 246
        Me.UltraButton16.Text = "Fam 7"
        '
        'Teste_11_POS_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 682)
        Me.Controls.Add(Me.UltraButton11)
        Me.Controls.Add(Me.UltraButton12)
        Me.Controls.Add(Me.UltraButton13)
        Me.Controls.Add(Me.UltraButton14)
        Me.Controls.Add(Me.UltraButton15)
        Me.Controls.Add(Me.UltraButton16)
        Me.Controls.Add(Me.UltraButton9)
        Me.Controls.Add(Me.UltraButton10)
        Me.Controls.Add(Me.UltraButton7)
        Me.Controls.Add(Me.UltraButton8)
        Me.Controls.Add(Me.UltraButton6)
        Me.Controls.Add(Me.UltraButton5)
        Me.Controls.Add(Me.Grid2)
        Me.Controls.Add(Me.NicePanel2)
        Me.Name = "Teste_11_POS_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento"
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.AxPowerEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDown As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Private WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFind As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton11 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton12 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton13 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton14 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton15 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton16 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid5 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sTotal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit11 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit10 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit8 As AxPOWEREDITLib.AxPowerEdit
End Class
