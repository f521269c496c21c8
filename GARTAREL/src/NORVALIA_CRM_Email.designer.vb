<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_Email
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_Email))
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.sFollowUpInd = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sFollowUpDate = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.sCliNm = New System.Windows.Forms.Label
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sNotes = New AxPOWEREDITLib.AxPowerEdit
        Me.lNumber = New System.Windows.Forms.Label
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.lName = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.btnTextos = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTo = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lText = New System.Windows.Forms.Label
        Me.lDest = New System.Windows.Forms.Label
        Me.txtFromName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtAttachments = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lFiles = New System.Windows.Forms.Label
        Me.lSubject = New System.Windows.Forms.Label
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtSubject = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtFromAddr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.lSender = New System.Windows.Forms.Label
        Me.UltraComboEditor1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnMail = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1.SuspendLayout()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpInd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.[Nothing]
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnMail)
        Me.NicePanel1.Controls.Add(Me.btnTextos)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.txtTo)
        Me.NicePanel1.Controls.Add(Me.lText)
        Me.NicePanel1.Controls.Add(Me.lDest)
        Me.NicePanel1.Controls.Add(Me.txtFromName)
        Me.NicePanel1.Controls.Add(Me.txtAttachments)
        Me.NicePanel1.Controls.Add(Me.lFiles)
        Me.NicePanel1.Controls.Add(Me.lSubject)
        Me.NicePanel1.Controls.Add(Me.UltraTextEditor1)
        Me.NicePanel1.Controls.Add(Me.txtSubject)
        Me.NicePanel1.Controls.Add(Me.txtFromAddr)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.lSender)
        Me.NicePanel1.Controls.Add(Me.UltraComboEditor1)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sContact)
        Me.NicePanel1.Controls.Add(Me.sFollowUpInd)
        Me.NicePanel1.Controls.Add(Me.sFollowUpDate)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sCliNm)
        Me.NicePanel1.Controls.Add(Me.btnFicha)
        Me.NicePanel1.Controls.Add(Me.PictureBox1)
        Me.NicePanel1.Controls.Add(Me.CliControl)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.sCliCode)
        Me.NicePanel1.Controls.Add(Me.sNotes)
        Me.NicePanel1.Controls.Add(Me.lNumber)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.lName)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sDescr)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.[Nothing]
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.[Energy_Star]
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Email"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1140, 439)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.[Default]
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal_with_up_gradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical_with_down_gradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(187, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 22)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Contacto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(295, 160)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(283, 22)
        Me.sContact.TabIndex = 5
        '
        'sFollowUpInd
        '
        Me.sFollowUpInd.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.sFollowUpInd.Location = New System.Drawing.Point(505, 197)
        Me.sFollowUpInd.Name = "sFollowUpInd"
        Me.sFollowUpInd.Size = New System.Drawing.Size(126, 24)
        Me.sFollowUpInd.TabIndex = 7
        Me.sFollowUpInd.Text = "Fazer Follow Up"
        '
        'sFollowUpDate
        '
        Me.sFollowUpDate.Location = New System.Drawing.Point(295, 197)
        Me.sFollowUpDate.Name = "sFollowUpDate"
        Me.sFollowUpDate.OcxState = CType(resources.GetObject("sFollowUpDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFollowUpDate.Size = New System.Drawing.Size(96, 22)
        Me.sFollowUpDate.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(187, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 21)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Follow up em"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCliNm
        '
        Me.sCliNm.BackColor = System.Drawing.Color.Transparent
        Me.sCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sCliNm.Location = New System.Drawing.Point(295, 84)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.Size = New System.Drawing.Size(340, 22)
        Me.sCliNm.TabIndex = 2
        Me.sCliNm.Text = "Nome do Cliente"
        Me.sCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFicha
        '
        Appearance60.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        Me.btnFicha.Appearance = Appearance60
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(329, 362)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(100, 44)
        Me.btnFicha.TabIndex = 9
        Me.btnFicha.TabStop = False
        Me.btnFicha.Text = "Ficha"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(17, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 144)
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(418, 57)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(26, 23)
        Me.CliControl.TabIndex = 1
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'btnSave
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnSave.Appearance = Appearance11
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(435, 361)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 46)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Salva"
        '
        'sCliCode
        '
        Me.sCliCode.AllowDrop = True
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sCliCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.sCliCode.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sCliCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sCliCode.Location = New System.Drawing.Point(295, 58)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(115, 21)
        Me.sCliCode.TabIndex = 0
        '
        'sNotes
        '
        Me.sNotes.Location = New System.Drawing.Point(186, 233)
        Me.sNotes.Name = "sNotes"
        Me.sNotes.OcxState = CType(resources.GetObject("sNotes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNotes.Size = New System.Drawing.Size(448, 120)
        Me.sNotes.TabIndex = 8
        '
        'lNumber
        '
        Me.lNumber.AutoEllipsis = True
        Me.lNumber.BackColor = System.Drawing.Color.Transparent
        Me.lNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNumber.ForeColor = System.Drawing.Color.White
        Me.lNumber.Location = New System.Drawing.Point(381, 10)
        Me.lNumber.Name = "lNumber"
        Me.lNumber.Size = New System.Drawing.Size(98, 22)
        Me.lNumber.TabIndex = 17
        Me.lNumber.Text = "Número"
        Me.lNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(539, 361)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 46)
        Me.btnReturn.TabIndex = 11
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(187, 133)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(98, 22)
        Me.lName.TabIndex = 14
        Me.lName.Text = "Descrição"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(187, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 22)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(295, 135)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(283, 22)
        Me.sDescr.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(187, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 22)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Data"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(295, 110)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(95, 22)
        Me.sDate.TabIndex = 3
        '
        'btnTextos
        '
        Me.btnTextos.Location = New System.Drawing.Point(993, 272)
        Me.btnTextos.Name = "btnTextos"
        Me.btnTextos.Size = New System.Drawing.Size(60, 23)
        Me.btnTextos.TabIndex = 94
        Me.btnTextos.Text = "Textos"
        Me.btnTextos.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(655, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Origem"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTo
        '
        Me.txtTo.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.txtTo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtTo.Location = New System.Drawing.Point(751, 55)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(368, 21)
        Me.txtTo.SortStyle = Infragistics.Win.ValueListSortStyle.Ascending
        Me.txtTo.TabIndex = 92
        '
        'lText
        '
        Me.lText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lText.Location = New System.Drawing.Point(655, 271)
        Me.lText.Name = "lText"
        Me.lText.Size = New System.Drawing.Size(88, 24)
        Me.lText.TabIndex = 91
        Me.lText.Text = "Texto Standard"
        Me.lText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDest
        '
        Me.lDest.BackColor = System.Drawing.Color.Transparent
        Me.lDest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDest.ForeColor = System.Drawing.Color.Black
        Me.lDest.Location = New System.Drawing.Point(655, 55)
        Me.lDest.Name = "lDest"
        Me.lDest.Size = New System.Drawing.Size(88, 23)
        Me.lDest.TabIndex = 85
        Me.lDest.Text = "Destinatário"
        Me.lDest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFromName
        '
        Me.txtFromName.Location = New System.Drawing.Point(751, 119)
        Me.txtFromName.Name = "txtFromName"
        Me.txtFromName.Size = New System.Drawing.Size(216, 21)
        Me.txtFromName.TabIndex = 82
        '
        'txtAttachments
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        EditorButton1.Appearance = Appearance2
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        EditorButton1.Text = ""
        Me.txtAttachments.ButtonsRight.Add(EditorButton1)
        Me.txtAttachments.Location = New System.Drawing.Point(751, 215)
        Me.txtAttachments.Multiline = True
        Me.txtAttachments.Name = "txtAttachments"
        Me.txtAttachments.Size = New System.Drawing.Size(368, 48)
        Me.txtAttachments.TabIndex = 80
        '
        'lFiles
        '
        Me.lFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFiles.Location = New System.Drawing.Point(655, 215)
        Me.lFiles.Name = "lFiles"
        Me.lFiles.Size = New System.Drawing.Size(88, 24)
        Me.lFiles.TabIndex = 89
        Me.lFiles.Text = "Ficheiros"
        Me.lFiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lSubject
        '
        Me.lSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSubject.Location = New System.Drawing.Point(655, 183)
        Me.lSubject.Name = "lSubject"
        Me.lSubject.Size = New System.Drawing.Size(88, 23)
        Me.lSubject.TabIndex = 88
        Me.lSubject.Text = "Assunto"
        Me.lSubject.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.Location = New System.Drawing.Point(751, 151)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(368, 21)
        Me.UltraTextEditor1.TabIndex = 83
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(751, 183)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(368, 21)
        Me.txtSubject.TabIndex = 84
        '
        'txtFromAddr
        '
        Me.txtFromAddr.Location = New System.Drawing.Point(751, 87)
        Me.txtFromAddr.Name = "txtFromAddr"
        Me.txtFromAddr.Size = New System.Drawing.Size(368, 21)
        Me.txtFromAddr.TabIndex = 81
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(655, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 23)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "CC"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lSender
        '
        Me.lSender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSender.Location = New System.Drawing.Point(655, 119)
        Me.lSender.Name = "lSender"
        Me.lSender.Size = New System.Drawing.Size(88, 23)
        Me.lSender.TabIndex = 86
        Me.lSender.Text = "Nome"
        Me.lSender.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraComboEditor1
        '
        ValueListItem3.DataValue = "PP1"
        ValueListItem3.DisplayText = "Pedido de Pagamento Tipo 1"
        ValueListItem4.DataValue = "PP2"
        ValueListItem4.DisplayText = "Pedido de Pagamento Tipo 2"
        ValueListItem5.DataValue = "PP3"
        ValueListItem5.DisplayText = "Pedido de Pagamento Tipo 3"
        ValueListItem6.DataValue = "PF1"
        ValueListItem6.DisplayText = "Pagamento a Fornecedor"
        ValueListItem7.DataValue = "EF1"
        ValueListItem7.DisplayText = "Encomenda a Fornecedor (Port)"
        ValueListItem8.DataValue = "EF2"
        ValueListItem8.DisplayText = "Encomenda a Fornecedor (Ing)"
        ValueListItem9.DataValue = "OR1"
        ValueListItem9.DisplayText = "Proposta Tipo 1"
        ValueListItem10.DataValue = "OR2"
        ValueListItem10.DisplayText = "Proposta Tipo 2"
        ValueListItem11.DataValue = "OR3"
        ValueListItem11.DisplayText = "Proposta Tipo 3"
        Me.UltraComboEditor1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11})
        Me.UltraComboEditor1.Location = New System.Drawing.Point(751, 271)
        Me.UltraComboEditor1.Name = "UltraComboEditor1"
        Me.UltraComboEditor1.Size = New System.Drawing.Size(224, 21)
        Me.UltraComboEditor1.TabIndex = 90
        '
        'btnMail
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnMail.Appearance = Appearance6
        Me.btnMail.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnMail.Location = New System.Drawing.Point(868, 331)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Size = New System.Drawing.Size(96, 46)
        Me.btnMail.TabIndex = 95
        Me.btnMail.Text = "Envia"
        Me.btnMail.UseMnemonic = False
        '
        'NORVALIA_CRM_Email
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1140, 439)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NORVALIA_CRM_Email"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpInd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFollowUpInd As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sFollowUpDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sCliNm As System.Windows.Forms.Label
    Friend WithEvents btnFicha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sNotes As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lNumber As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnTextos As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lText As System.Windows.Forms.Label
    Friend WithEvents lDest As System.Windows.Forms.Label
    Friend WithEvents txtFromName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtAttachments As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lFiles As System.Windows.Forms.Label
    Friend WithEvents lSubject As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSubject As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtFromAddr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lSender As System.Windows.Forms.Label
    Friend WithEvents UltraComboEditor1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btnMail As Infragistics.Win.Misc.UltraButton
End Class
