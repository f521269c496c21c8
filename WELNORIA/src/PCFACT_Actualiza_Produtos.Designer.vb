Partial Class PCFACT_Actualiza_Produtos
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFACT_Actualiza_Produtos))
        Dim UltraOptionSetItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraOptionSetItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraOptionSetItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraOptionSetItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraOptionSetItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraOptionSetItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraOptionSetItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim GroupBoxStyle8 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle8 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim ButtonStyle8 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ContainerPanelStyle4 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle()
        Dim HeaderStyle4 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle()
        Dim HeaderBorderStyle13 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle14 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle15 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle16 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim ContainerPanelStyle5 As PureComponents.EntrySet.Controls.ContainerPanelStyle = New PureComponents.EntrySet.Controls.ContainerPanelStyle()
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim GroupBoxStyle9 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle()
        Dim GroupBoxHeaderStyle9 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle()
        Dim ButtonStyle9 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim UltraOptionSetItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.sPorta = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPass = New AxPOWEREDITLib.AxPowerEdit()
        Me.sUser = New AxPOWEREDITLib.AxPowerEdit()
        Me.sIP = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sIPSel = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.View1 = New Infragistics.Win.Misc.CommonControls.AnimationControl()
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.sWaiting = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnStart2 = New PureComponents.EntrySet.Controls.Button()
        Me.FormManager1 = New PureComponents.EntrySet.Controls.FormManager()
        Me.Forest_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.containerPanel1 = New PureComponents.EntrySet.Controls.ContainerPanel()
        Me.headerBig = New PureComponents.EntrySet.Controls.Header()
        Me.containerPanel2 = New PureComponents.EntrySet.Controls.ContainerPanel()
        Me.Label1 = New PureComponents.EntrySet.Controls.Label()
        Me.GroupBox2 = New PureComponents.EntrySet.Controls.GroupBox()
        Me.sFileName = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnStart = New PureComponents.EntrySet.Controls.Button()
        Me.sTipoUpdateSel = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label2 = New PureComponents.EntrySet.Controls.Label()
        Me.btnRetorna = New Infragistics.Win.Misc.UltraButton()
        Me.btnDownload = New Infragistics.Win.Misc.UltraButton()
        Me.btnUpdate = New Infragistics.Win.Misc.UltraButton()
        Me.btnTest = New Infragistics.Win.Misc.UltraButton()
        Me.btnConfigure = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.sPorta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIPSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sWaiting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.containerPanel1.SuspendLayout()
        Me.containerPanel2.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sFileName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoUpdateSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sPorta
        '
        Me.sPorta.Location = New System.Drawing.Point(152, 56)
        Me.sPorta.Name = "sPorta"
        Me.sPorta.OcxState = CType(resources.GetObject("sPorta.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPorta.Size = New System.Drawing.Size(34, 22)
        Me.sPorta.TabIndex = 261
        '
        'sPass
        '
        Me.sPass.Location = New System.Drawing.Point(152, 104)
        Me.sPass.Name = "sPass"
        Me.sPass.OcxState = CType(resources.GetObject("sPass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPass.Size = New System.Drawing.Size(96, 22)
        Me.sPass.TabIndex = 263
        '
        'sUser
        '
        Me.sUser.Location = New System.Drawing.Point(152, 80)
        Me.sUser.Name = "sUser"
        Me.sUser.OcxState = CType(resources.GetObject("sUser.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUser.Size = New System.Drawing.Size(96, 22)
        Me.sUser.TabIndex = 262
        '
        'sIP
        '
        Me.sIP.Location = New System.Drawing.Point(152, 32)
        Me.sIP.Name = "sIP"
        Me.sIP.OcxState = CType(resources.GetObject("sIP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sIP.Size = New System.Drawing.Size(96, 22)
        Me.sIP.TabIndex = 260
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 22)
        Me.Label17.TabIndex = 268
        Me.Label17.Text = "Porta"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIPSel
        '
        Me.sIPSel.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sIPSel.ItemOrigin = New System.Drawing.Point(6, 0)
        UltraOptionSetItem1.DataValue = "N"
        UltraOptionSetItem1.DisplayText = "Servidor 192.168.1.107"
        UltraOptionSetItem2.DataValue = "S"
        UltraOptionSetItem2.DisplayText = "Servidor 192.168.8.128"
        UltraOptionSetItem3.DataValue = "ValueListItem5"
        UltraOptionSetItem3.DisplayText = "Servidor 192.168.0.5"
        UltraOptionSetItem4.DataValue = "ValueListItem2"
        UltraOptionSetItem4.DisplayText = "Peltanix"
        UltraOptionSetItem5.DataValue = "ValueListItem3"
        UltraOptionSetItem5.DisplayText = "Talberel"
        UltraOptionSetItem6.DataValue = "ValueListItem4"
        UltraOptionSetItem6.DisplayText = "Beldavel"
        UltraOptionSetItem7.DataValue = "ValueListItem6"
        UltraOptionSetItem7.DisplayText = "Bravenia"
        Me.sIPSel.Items.AddRange(New Infragistics.Win.ValueListItem() {UltraOptionSetItem1, UltraOptionSetItem2, UltraOptionSetItem3, UltraOptionSetItem4, UltraOptionSetItem5, UltraOptionSetItem6, UltraOptionSetItem7})
        Me.sIPSel.ItemSpacingHorizontal = 30
        Me.sIPSel.ItemSpacingVertical = 6
        Me.sIPSel.Location = New System.Drawing.Point(296, 24)
        Me.sIPSel.Name = "sIPSel"
        Me.sIPSel.Size = New System.Drawing.Size(152, 144)
        Me.sIPSel.TabIndex = 264
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 22)
        Me.Label6.TabIndex = 267
        Me.Label6.Text = "Palavra Passe"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 22)
        Me.Label5.TabIndex = 266
        Me.Label5.Text = "Utilizador"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 22)
        Me.Label4.TabIndex = 265
        Me.Label4.Text = "IP do Servidor de FTP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'View1
        '
        Me.View1.BackColor = System.Drawing.Color.Gainsboro
        Me.View1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.View1.Location = New System.Drawing.Point(384, 24)
        Me.View1.Name = "View1"
        Me.View1.Size = New System.Drawing.Size(128, 48)
        Me.View1.TabIndex = 279
        '
        'sFam
        '
        Me.sFam.AllowDrop = True
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(112, 48)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(80, 21)
        Me.sFam.TabIndex = 283
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(176, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(328, 16)
        Me.Label3.TabIndex = 284
        Me.Label3.Text = "Label3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sWaiting)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.sPass)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.sPorta)
        Me.GroupBox1.Controls.Add(Me.sIPSel)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.sIP)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.sUser)
        Me.GroupBox1.Controls.Add(Me.btnStart2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(576, 176)
        GroupBoxStyle8.BorderColor = System.Drawing.Color.SteelBlue
        GroupBoxStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBoxHeaderStyle8.BorderColor = System.Drawing.Color.SteelBlue
        GroupBoxHeaderStyle8.FadeColor = System.Drawing.Color.SteelBlue
        GroupBoxStyle8.HeaderStyle = GroupBoxHeaderStyle8
        Me.GroupBox1.Style = GroupBoxStyle8
        Me.GroupBox1.TabIndex = 286
        Me.GroupBox1.Text = "Configura Ligação"
        '
        'sWaiting
        '
        Me.sWaiting.Location = New System.Drawing.Point(152, 128)
        Me.sWaiting.Name = "sWaiting"
        Me.sWaiting.OcxState = CType(resources.GetObject("sWaiting.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sWaiting.Size = New System.Drawing.Size(40, 22)
        Me.sWaiting.TabIndex = 269
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 22)
        Me.Label7.TabIndex = 270
        Me.Label7.Text = "Tempo (seg)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnStart2
        '
        Me.btnStart2.Description = Nothing
        Me.btnStart2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnStart2.Location = New System.Drawing.Point(488, 24)
        Me.btnStart2.Name = "btnStart2"
        Me.btnStart2.Size = New System.Drawing.Size(72, 32)
        ButtonStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStart2.Style = ButtonStyle8
        Me.btnStart2.TabIndex = 271
        Me.btnStart2.Text = "Start"
        '
        'FormManager1
        '
        Me.FormManager1.HostingForm = Me
        Me.FormManager1.Styles.AddRange(New PureComponents.EntrySet.Controls.FormManagerStyle() {Me.Forest_Container, Me.Forest_EditBox, Me.Forest_Label, Me.Gold_Container, Me.Gold_EditBox, Me.Gold_Label, Me.Ocean_Container, Me.Ocean_EditBox, Me.Ocean_Label, Me.Rose_Container, Me.Rose_EditBox, Me.Rose_Label, Me.Silver_Container, Me.Silver_EditBox, Me.Silver_Label, Me.Sky_Container, Me.Sky_EditBox, Me.Sky_Label, Me.Sunset_Container, Me.Sunset_EditBox, Me.Sunset_Label, Me.Wood_Container, Me.Wood_EditBox, Me.Wood_Label})
        '
        'Forest_Container
        '
        Me.Forest_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Forest_Container.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container.Name = "Forest_Container"
        '
        'Forest_EditBox
        '
        Me.Forest_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox.Name = "Forest_EditBox"
        '
        'Forest_Label
        '
        Me.Forest_Label.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label.ForeColor = System.Drawing.Color.White
        Me.Forest_Label.Name = "Forest_Label"
        '
        'Gold_Container
        '
        Me.Gold_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Gold_Container.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container.Name = "Gold_Container"
        '
        'Gold_EditBox
        '
        Me.Gold_EditBox.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox.Name = "Gold_EditBox"
        '
        'Gold_Label
        '
        Me.Gold_Label.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label.ForeColor = System.Drawing.Color.White
        Me.Gold_Label.Name = "Gold_Label"
        '
        'Ocean_Container
        '
        Me.Ocean_Container.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Ocean_Container.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container.Name = "Ocean_Container"
        '
        'Ocean_EditBox
        '
        Me.Ocean_EditBox.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox.Name = "Ocean_EditBox"
        '
        'Ocean_Label
        '
        Me.Ocean_Label.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label.Name = "Ocean_Label"
        '
        'Rose_Container
        '
        Me.Rose_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Rose_Container.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container.Name = "Rose_Container"
        '
        'Rose_EditBox
        '
        Me.Rose_EditBox.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox.Name = "Rose_EditBox"
        '
        'Rose_Label
        '
        Me.Rose_Label.BackColor = System.Drawing.Color.Red
        Me.Rose_Label.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label.ForeColor = System.Drawing.Color.White
        Me.Rose_Label.Name = "Rose_Label"
        '
        'Silver_Container
        '
        Me.Silver_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Silver_Container.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container.Name = "Silver_Container"
        '
        'Silver_EditBox
        '
        Me.Silver_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox.Name = "Silver_EditBox"
        '
        'Silver_Label
        '
        Me.Silver_Label.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label.ForeColor = System.Drawing.Color.White
        Me.Silver_Label.Name = "Silver_Label"
        '
        'Sky_Container
        '
        Me.Sky_Container.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Sky_Container.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container.Name = "Sky_Container"
        '
        'Sky_EditBox
        '
        Me.Sky_EditBox.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox.Name = "Sky_EditBox"
        '
        'Sky_Label
        '
        Me.Sky_Label.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label.ForeColor = System.Drawing.Color.White
        Me.Sky_Label.Name = "Sky_Label"
        '
        'Sunset_Container
        '
        Me.Sunset_Container.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Sunset_Container.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container.Name = "Sunset_Container"
        '
        'Sunset_EditBox
        '
        Me.Sunset_EditBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox.Name = "Sunset_EditBox"
        '
        'Sunset_Label
        '
        Me.Sunset_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label.Name = "Sunset_Label"
        '
        'Wood_Container
        '
        Me.Wood_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container.FillStyle = PureComponents.EntrySet.FillStyle.BackwardDiagonal
        Me.Wood_Container.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container.Name = "Wood_Container"
        '
        'Wood_EditBox
        '
        Me.Wood_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox.Name = "Wood_EditBox"
        '
        'Wood_Label
        '
        Me.Wood_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label.ForeColor = System.Drawing.Color.White
        Me.Wood_Label.Name = "Wood_Label"
        '
        'containerPanel1
        '
        Me.containerPanel1.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.RoundedLarge
        Me.containerPanel1.Controls.Add(Me.headerBig)
        Me.containerPanel1.Controls.Add(Me.containerPanel2)
        Me.containerPanel1.Location = New System.Drawing.Point(8, 8)
        Me.containerPanel1.Name = "containerPanel1"
        Me.containerPanel1.Size = New System.Drawing.Size(576, 160)
        ContainerPanelStyle4.BackColor = System.Drawing.Color.Transparent
        Me.containerPanel1.Style = ContainerPanelStyle4
        Me.containerPanel1.TabIndex = 0
        '
        'headerBig
        '
        Me.headerBig.BackColor = System.Drawing.Color.Transparent
        Me.headerBig.Dock = System.Windows.Forms.DockStyle.Top
        Me.headerBig.Image = Nothing
        Me.headerBig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.headerBig.Location = New System.Drawing.Point(0, 0)
        Me.headerBig.Name = "headerBig"
        Me.headerBig.Size = New System.Drawing.Size(576, 28)
        HeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(255, Byte), Integer))
        HeaderBorderStyle13.Width = 0
        HeaderStyle4.BorderBottom = HeaderBorderStyle13
        HeaderBorderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle14.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle14.Width = 0
        HeaderStyle4.BorderLeft = HeaderBorderStyle14
        HeaderBorderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle15.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle15.Width = 0
        HeaderStyle4.BorderRight = HeaderBorderStyle15
        HeaderBorderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle16.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle16.Width = 0
        HeaderStyle4.BorderTop = HeaderBorderStyle16
        HeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        HeaderStyle4.FillStyle = PureComponents.EntrySet.FillStyle.Vertical
        HeaderStyle4.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HeaderStyle4.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.headerBig.Style = HeaderStyle4
        Me.headerBig.TabIndex = 2
        Me.headerBig.Text = "Actualiza Ficheiro de Produtos"
        Me.headerBig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'containerPanel2
        '
        Me.containerPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.containerPanel2.Border = PureComponents.EntrySet.Controls.ContainerPanelBorder.RoundedLarge
        Me.containerPanel2.Controls.Add(Me.Label1)
        Me.containerPanel2.Controls.Add(Me.View1)
        Me.containerPanel2.Controls.Add(Me.sFam)
        Me.containerPanel2.Controls.Add(Me.Label3)
        Me.containerPanel2.Location = New System.Drawing.Point(0, 32)
        Me.containerPanel2.Name = "containerPanel2"
        Me.containerPanel2.Size = New System.Drawing.Size(576, 128)
        ContainerPanelStyle5.BackColor = System.Drawing.Color.Gainsboro
        Me.containerPanel2.Style = ContainerPanelStyle5
        Me.containerPanel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.FormManagerStyle = Me.Silver_Container
        Me.Label1.Location = New System.Drawing.Point(40, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        LabelStyle4.BackColor = System.Drawing.Color.Silver
        LabelStyle4.BorderColor = System.Drawing.Color.DimGray
        LabelStyle4.FadeColor = System.Drawing.Color.DimGray
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle4.ForeColor = System.Drawing.Color.White
        Me.Label1.Style = LabelStyle4
        Me.Label1.TabIndex = 285
        Me.Label1.TabStop = False
        Me.Label1.Text = "Família"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sFileName)
        Me.GroupBox2.Controls.Add(Me.btnStart)
        Me.GroupBox2.Controls.Add(Me.sTipoUpdateSel)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(576, 176)
        GroupBoxStyle9.BorderColor = System.Drawing.Color.SteelBlue
        GroupBoxStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupBoxHeaderStyle9.BorderColor = System.Drawing.Color.SteelBlue
        GroupBoxHeaderStyle9.FadeColor = System.Drawing.Color.SteelBlue
        GroupBoxStyle9.HeaderStyle = GroupBoxHeaderStyle9
        Me.GroupBox2.Style = GroupBoxStyle9
        Me.GroupBox2.TabIndex = 287
        Me.GroupBox2.Text = "Actuali Ficheiro"
        '
        'sFileName
        '
        Me.sFileName.Location = New System.Drawing.Point(120, 105)
        Me.sFileName.Name = "sFileName"
        Me.sFileName.OcxState = CType(resources.GetObject("sFileName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFileName.Size = New System.Drawing.Size(312, 22)
        Me.sFileName.TabIndex = 271
        '
        'btnStart
        '
        Me.btnStart.Description = Nothing
        Me.btnStart.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnStart.Location = New System.Drawing.Point(488, 24)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(72, 32)
        ButtonStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnStart.Style = ButtonStyle9
        Me.btnStart.TabIndex = 270
        Me.btnStart.Text = "Start"
        '
        'sTipoUpdateSel
        '
        Me.sTipoUpdateSel.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sTipoUpdateSel.ItemOrigin = New System.Drawing.Point(6, 0)
        UltraOptionSetItem8.DataValue = "ValueListItem0"
        UltraOptionSetItem8.DisplayText = "A partir do ficheiro descarregado de outro Lasernet"
        Me.sTipoUpdateSel.Items.AddRange(New Infragistics.Win.ValueListItem() {UltraOptionSetItem8})
        Me.sTipoUpdateSel.ItemSpacingHorizontal = 30
        Me.sTipoUpdateSel.ItemSpacingVertical = 6
        Me.sTipoUpdateSel.Location = New System.Drawing.Point(120, 24)
        Me.sTipoUpdateSel.Name = "sTipoUpdateSel"
        Me.sTipoUpdateSel.Size = New System.Drawing.Size(320, 32)
        Me.sTipoUpdateSel.TabIndex = 264
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(456, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.Style = LabelStyle5
        Me.Label2.TabIndex = 288
        Me.Label2.TabStop = False
        Me.Label2.Text = "Label2"
        '
        'btnRetorna
        '
        appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        Me.btnRetorna.Appearance = appearance27
        Me.btnRetorna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRetorna.Location = New System.Drawing.Point(616, 288)
        Me.btnRetorna.Name = "btnRetorna"
        Me.btnRetorna.Size = New System.Drawing.Size(104, 44)
        Me.btnRetorna.TabIndex = 289
        Me.btnRetorna.Text = "Retorna"
        '
        'btnDownload
        '
        appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        Me.btnDownload.Appearance = appearance26
        Me.btnDownload.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDownload.Location = New System.Drawing.Point(616, 16)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(104, 44)
        Me.btnDownload.TabIndex = 290
        Me.btnDownload.Text = "Download"
        '
        'btnUpdate
        '
        appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnUpdate.Appearance = appearance1
        Me.btnUpdate.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnUpdate.Location = New System.Drawing.Point(616, 68)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(104, 44)
        Me.btnUpdate.TabIndex = 291
        Me.btnUpdate.Text = "Actualiza"
        '
        'btnTest
        '
        appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        Me.btnTest.Appearance = appearance29
        Me.btnTest.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTest.Location = New System.Drawing.Point(616, 120)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(104, 44)
        Me.btnTest.TabIndex = 292
        Me.btnTest.Text = "Testa FTP"
        '
        'btnConfigure
        '
        appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        Me.btnConfigure.Appearance = appearance28
        Me.btnConfigure.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConfigure.Location = New System.Drawing.Point(616, 176)
        Me.btnConfigure.Name = "btnConfigure"
        Me.btnConfigure.Size = New System.Drawing.Size(104, 44)
        Me.btnConfigure.TabIndex = 293
        Me.btnConfigure.Text = "Configura"
        '
        'btnPrint
        '
        appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(616, 232)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 44)
        Me.btnPrint.TabIndex = 294
        Me.btnPrint.Text = "Imprime"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(632, 416)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 88)
        Me.PictureBox1.TabIndex = 296
        Me.PictureBox1.TabStop = False
        '
        'PCFACT_Actualiza_Produtos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(738, 546)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnConfigure)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.btnRetorna)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.containerPanel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFACT_Actualiza_Produtos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualiza Ficheiro de Produtos"
        CType(Me.sPorta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIPSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sWaiting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.containerPanel1.ResumeLayout(False)
        Me.containerPanel2.ResumeLayout(False)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sFileName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoUpdateSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sPorta As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUser As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sIP As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sIPSel As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents View1 As Infragistics.Win.Misc.CommonControls.AnimationControl
    Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents FormManager1 As PureComponents.EntrySet.Controls.FormManager
    Friend WithEvents Forest_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents containerPanel1 As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents containerPanel2 As PureComponents.EntrySet.Controls.ContainerPanel
    Friend WithEvents headerBig As PureComponents.EntrySet.Controls.Header
    Friend WithEvents Label1 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents GroupBox2 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents sTipoUpdateSel As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnStart As PureComponents.EntrySet.Controls.Button
    Friend WithEvents Label2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents sFileName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sWaiting As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnStart2 As PureComponents.EntrySet.Controls.Button
    Friend WithEvents btnRetorna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnUpdate As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDownload As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnConfigure As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnTest As Infragistics.Win.Misc.UltraButton

End Class
