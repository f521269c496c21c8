<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFEML
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents btnTextos As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnThunder As Infragistics.Win.Misc.UltraButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFEML))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.attachmentDlg = New System.Windows.Forms.OpenFileDialog
        Me.txtBody = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lMessage = New System.Windows.Forms.Label
        Me.btnOutlook = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.btnThunder = New Infragistics.Win.Misc.UltraButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnLogout = New Infragistics.Win.Misc.UltraButton
        Me.btnLoadAddresses = New Infragistics.Win.Misc.UltraButton
        Me.btnTextos = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTo = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lText = New System.Windows.Forms.Label
        Me.lDest = New System.Windows.Forms.Label
        Me.txtFromName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtAttachments = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lFiles = New System.Windows.Forms.Label
        Me.lSubject = New System.Windows.Forms.Label
        Me.txtCC = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtSubject = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtFromAddr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.lSender = New System.Windows.Forms.Label
        Me.UltraComboEditor1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.txtBody, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBody
        '
        Me.txtBody.AcceptsReturn = True
        Me.txtBody.AcceptsTab = True
        Me.txtBody.Location = New System.Drawing.Point(317, 313)
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody.Size = New System.Drawing.Size(412, 207)
        Me.txtBody.TabIndex = 2
        '
        'lMessage
        '
        Me.lMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMessage.Location = New System.Drawing.Point(219, 314)
        Me.lMessage.Name = "lMessage"
        Me.lMessage.Size = New System.Drawing.Size(88, 24)
        Me.lMessage.TabIndex = 3
        Me.lMessage.Text = "Mensagem"
        Me.lMessage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOutlook
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnOutlook.Appearance = Appearance4
        Me.btnOutlook.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnOutlook.Location = New System.Drawing.Point(28, 313)
        Me.btnOutlook.Name = "btnOutlook"
        Me.btnOutlook.Size = New System.Drawing.Size(147, 55)
        Me.btnOutlook.TabIndex = 3
        Me.btnOutlook.Text = "Envia Outlook"
        Me.C1SuperTooltip1.SetToolTip(Me.btnOutlook, resources.GetString("btnOutlook.ToolTip"))
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Vertical
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnThunder)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.PictureBox1)
        Me.NicePanel1.Controls.Add(Me.btnLogout)
        Me.NicePanel1.Controls.Add(Me.txtBody)
        Me.NicePanel1.Controls.Add(Me.lMessage)
        Me.NicePanel1.Controls.Add(Me.btnLoadAddresses)
        Me.NicePanel1.Controls.Add(Me.btnTextos)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.btnOutlook)
        Me.NicePanel1.Controls.Add(Me.txtTo)
        Me.NicePanel1.Controls.Add(Me.lText)
        Me.NicePanel1.Controls.Add(Me.lDest)
        Me.NicePanel1.Controls.Add(Me.txtFromName)
        Me.NicePanel1.Controls.Add(Me.txtAttachments)
        Me.NicePanel1.Controls.Add(Me.lFiles)
        Me.NicePanel1.Controls.Add(Me.lSubject)
        Me.NicePanel1.Controls.Add(Me.txtCC)
        Me.NicePanel1.Controls.Add(Me.txtSubject)
        Me.NicePanel1.Controls.Add(Me.txtFromAddr)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.lSender)
        Me.NicePanel1.Controls.Add(Me.UltraComboEditor1)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "Lasernet 2000 - Sub-sistema de envio de corrêio electrónico"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.City_Light
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Envio de Email"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(771, 551)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(221, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FrameThin1
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Right
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(152, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.PointLeft
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.PointRight
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 62
        '
        'btnThunder
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Appearance6.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnThunder.Appearance = Appearance6
        Me.btnThunder.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnThunder.Location = New System.Drawing.Point(28, 374)
        Me.btnThunder.Name = "btnThunder"
        Me.btnThunder.Size = New System.Drawing.Size(147, 55)
        Me.btnThunder.TabIndex = 280
        Me.btnThunder.Text = "Envia Thumderbird"
        Me.C1SuperTooltip1.SetToolTip(Me.btnThunder, resources.GetString("btnThunder.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 517)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 12)
        Me.Label2.TabIndex = 279
        Me.Label2.Text = "PCFSYS_Email"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 52)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'btnLogout
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnLogout.Appearance = Appearance1
        Me.btnLogout.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnLogout.Location = New System.Drawing.Point(28, 435)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(147, 55)
        Me.btnLogout.TabIndex = 65
        Me.btnLogout.Text = "Retorna"
        Me.C1SuperTooltip1.SetToolTip(Me.btnLogout, resources.GetString("btnLogout.ToolTip"))
        '
        'btnLoadAddresses
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnLoadAddresses.Appearance = Appearance3
        Me.btnLoadAddresses.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnLoadAddresses.Location = New System.Drawing.Point(28, 252)
        Me.btnLoadAddresses.Name = "btnLoadAddresses"
        Me.btnLoadAddresses.Size = New System.Drawing.Size(147, 55)
        Me.btnLoadAddresses.TabIndex = 64
        Me.btnLoadAddresses.Text = "Carrega Endereços"
        Me.C1SuperTooltip1.SetToolTip(Me.btnLoadAddresses, resources.GetString("btnLoadAddresses.ToolTip"))
        '
        'btnTextos
        '
        Me.btnTextos.Location = New System.Drawing.Point(559, 282)
        Me.btnTextos.Name = "btnTextos"
        Me.btnTextos.Size = New System.Drawing.Size(60, 23)
        Me.btnTextos.TabIndex = 79
        Me.btnTextos.Text = "Textos"
        Me.btnTextos.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(219, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 23)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Origem"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTo
        '
        Me.txtTo.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.txtTo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtTo.Location = New System.Drawing.Point(317, 65)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(368, 24)
        Me.txtTo.SortStyle = Infragistics.Win.ValueListSortStyle.Ascending
        Me.txtTo.TabIndex = 77
        '
        'lText
        '
        Me.lText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lText.Location = New System.Drawing.Point(219, 281)
        Me.lText.Name = "lText"
        Me.lText.Size = New System.Drawing.Size(88, 24)
        Me.lText.TabIndex = 76
        Me.lText.Text = "Texto Standard"
        Me.lText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDest
        '
        Me.lDest.BackColor = System.Drawing.Color.Transparent
        Me.lDest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDest.ForeColor = System.Drawing.Color.Black
        Me.lDest.Location = New System.Drawing.Point(219, 65)
        Me.lDest.Name = "lDest"
        Me.lDest.Size = New System.Drawing.Size(88, 23)
        Me.lDest.TabIndex = 70
        Me.lDest.Text = "Destinatário"
        Me.lDest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFromName
        '
        Me.txtFromName.Location = New System.Drawing.Point(317, 129)
        Me.txtFromName.Name = "txtFromName"
        Me.txtFromName.Size = New System.Drawing.Size(216, 24)
        Me.txtFromName.TabIndex = 67
        '
        'txtAttachments
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        EditorButton1.Appearance = Appearance2
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        EditorButton1.Text = ""
        Me.txtAttachments.ButtonsRight.Add(EditorButton1)
        Me.txtAttachments.Location = New System.Drawing.Point(317, 225)
        Me.txtAttachments.Multiline = True
        Me.txtAttachments.Name = "txtAttachments"
        Me.txtAttachments.Size = New System.Drawing.Size(368, 48)
        Me.txtAttachments.TabIndex = 65
        '
        'lFiles
        '
        Me.lFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFiles.Location = New System.Drawing.Point(219, 225)
        Me.lFiles.Name = "lFiles"
        Me.lFiles.Size = New System.Drawing.Size(88, 24)
        Me.lFiles.TabIndex = 74
        Me.lFiles.Text = "Ficheiros"
        Me.lFiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lSubject
        '
        Me.lSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSubject.Location = New System.Drawing.Point(219, 193)
        Me.lSubject.Name = "lSubject"
        Me.lSubject.Size = New System.Drawing.Size(88, 23)
        Me.lSubject.TabIndex = 73
        Me.lSubject.Text = "Assunto"
        Me.lSubject.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCC
        '
        Me.txtCC.Location = New System.Drawing.Point(317, 161)
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New System.Drawing.Size(368, 24)
        Me.txtCC.TabIndex = 68
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(317, 193)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(368, 24)
        Me.txtSubject.TabIndex = 69
        '
        'txtFromAddr
        '
        Me.txtFromAddr.Location = New System.Drawing.Point(317, 97)
        Me.txtFromAddr.Name = "txtFromAddr"
        Me.txtFromAddr.Size = New System.Drawing.Size(368, 24)
        Me.txtFromAddr.TabIndex = 66
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(219, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 23)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "CC"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lSender
        '
        Me.lSender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSender.Location = New System.Drawing.Point(219, 129)
        Me.lSender.Name = "lSender"
        Me.lSender.Size = New System.Drawing.Size(88, 23)
        Me.lSender.TabIndex = 71
        Me.lSender.Text = "Nome"
        Me.lSender.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraComboEditor1
        '
        ValueListItem1.DataValue = "PP1"
        ValueListItem1.DisplayText = "Pedido de Pagamento Tipo 1"
        ValueListItem2.DataValue = "PP2"
        ValueListItem2.DisplayText = "Pedido de Pagamento Tipo 2"
        ValueListItem3.DataValue = "PP3"
        ValueListItem3.DisplayText = "Pedido de Pagamento Tipo 3"
        ValueListItem4.DataValue = "PF1"
        ValueListItem4.DisplayText = "Pagamento a Fornecedor"
        ValueListItem5.DataValue = "EF1"
        ValueListItem5.DisplayText = "Encomenda a Fornecedor (Port)"
        ValueListItem6.DataValue = "EF2"
        ValueListItem6.DisplayText = "Encomenda a Fornecedor (Ing)"
        ValueListItem7.DataValue = "OR1"
        ValueListItem7.DisplayText = "Proposta Tipo 1"
        ValueListItem8.DataValue = "OR2"
        ValueListItem8.DisplayText = "Proposta Tipo 2"
        ValueListItem9.DataValue = "OR3"
        ValueListItem9.DisplayText = "Proposta Tipo 3"
        Me.UltraComboEditor1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9})
        Me.UltraComboEditor1.Location = New System.Drawing.Point(317, 281)
        Me.UltraComboEditor1.Name = "UltraComboEditor1"
        Me.UltraComboEditor1.Size = New System.Drawing.Size(224, 24)
        Me.UltraComboEditor1.TabIndex = 75
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFEML
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(771, 551)
        Me.Controls.Add(Me.NicePanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFEML"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000 - Envio de Email"
        CType(Me.txtBody, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents attachmentDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtBody As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnOutlook As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lMessage As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents txtTo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lText As System.Windows.Forms.Label
    Friend WithEvents txtFromName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtAttachments As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lFiles As System.Windows.Forms.Label
    Friend WithEvents lSubject As System.Windows.Forms.Label
    Friend WithEvents txtCC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSubject As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtFromAddr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lSender As System.Windows.Forms.Label
    Friend WithEvents UltraComboEditor1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lDest As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnLogout As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLoadAddresses As Infragistics.Win.Misc.UltraButton
End Class
