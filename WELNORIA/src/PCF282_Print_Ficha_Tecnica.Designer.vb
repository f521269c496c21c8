<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF282_Print_Ficha_Tecnica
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
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF282_Print_Ficha_Tecnica))
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.sDirect = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sVend = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sInstr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sAssunto = New AxPOWEREDITLib.AxPowerEdit()
        Me.lName = New System.Windows.Forms.Label()
        Me.sAniv = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sSystem = New AxPOWEREDITLib.AxPowerEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sVer1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVer5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVer2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVer3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVer4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sCom8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip8 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEquip5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCom5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sDirect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInstr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAniv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sVer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVer5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sCom8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEquip5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCom5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Customized
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.sAniv)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sSystem)
        Me.NicePanel1.Controls.Add(Me.sAssunto)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.lName)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sInstr)
        Me.NicePanel1.Controls.Add(Me.sVend)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.UltraButton1)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sDirect)
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage2
        Me.NicePanel1.FooterText = "PCFMAP_CLI_Lista_Clientes"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.Arrows2
        HeaderImage3.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage3
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(2, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1127, 554)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.EtchedShade
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Vista
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.BiSolid
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle4
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.TriSolid
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 526)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 12)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "PCF282_Print_Ficha_Tecnica"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(518, 496)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 46)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Salva"
        '
        'btnPrint
        '
        Appearance9.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance9
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(405, 496)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Imprime"
        '
        'UltraButton1
        '
        Appearance3.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.UltraButton1.Appearance = Appearance3
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Location = New System.Drawing.Point(638, 496)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(96, 44)
        Me.UltraButton1.TabIndex = 3
        Me.UltraButton1.Text = "Retorna"
        '
        'sDirect
        '
        Me.sDirect.AlwaysInEditMode = True
        Me.sDirect.AutoSize = False
        Me.sDirect.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sDirect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sDirect.Location = New System.Drawing.Point(163, 154)
        Me.sDirect.MaxLength = 254
        Me.sDirect.Multiline = True
        Me.sDirect.Name = "sDirect"
        Me.sDirect.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sDirect.Size = New System.Drawing.Size(500, 90)
        Me.sDirect.TabIndex = 7
        '
        'sVend
        '
        Me.sVend.AllowDrop = True
        Me.sVend.AlwaysInEditMode = True
        Me.sVend.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.sVend.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.sVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sVend.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sVend.Location = New System.Drawing.Point(163, 102)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(373, 23)
        Me.sVend.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 21)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Técnico"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 249)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Instruções Especiais"
        '
        'sInstr
        '
        Me.sInstr.AcceptsReturn = True
        Me.sInstr.AlwaysInEditMode = True
        Me.sInstr.AutoSize = False
        Me.sInstr.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sInstr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sInstr.Location = New System.Drawing.Point(163, 249)
        Me.sInstr.MaxLength = 960
        Me.sInstr.Multiline = True
        Me.sInstr.Name = "sInstr"
        Me.sInstr.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sInstr.ShowOverflowIndicator = True
        Me.sInstr.Size = New System.Drawing.Size(500, 227)
        Me.sInstr.TabIndex = 9
        '
        'sAssunto
        '
        Me.sAssunto.Location = New System.Drawing.Point(163, 128)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.OcxState = CType(resources.GetObject("sAssunto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAssunto.Size = New System.Drawing.Size(371, 22)
        Me.sAssunto.TabIndex = 5
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(14, 129)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(133, 21)
        Me.lName.TabIndex = 4
        Me.lName.Text = "Descrição"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAniv
        '
        Me.sAniv.Location = New System.Drawing.Point(163, 76)
        Me.sAniv.Name = "sAniv"
        Me.sAniv.OcxState = CType(resources.GetObject("sAniv.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAniv.Size = New System.Drawing.Size(259, 22)
        Me.sAniv.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 21)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Sistema"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 21)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Aniversário"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSystem
        '
        Me.sSystem.Location = New System.Drawing.Point(163, 50)
        Me.sSystem.Name = "sSystem"
        Me.sSystem.OcxState = CType(resources.GetObject("sSystem.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSystem.Size = New System.Drawing.Size(357, 22)
        Me.sSystem.TabIndex = 38
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sVer1)
        Me.GroupBox1.Controls.Add(Me.sVer5)
        Me.GroupBox1.Controls.Add(Me.sVer2)
        Me.GroupBox1.Controls.Add(Me.sVer3)
        Me.GroupBox1.Controls.Add(Me.sVer4)
        Me.GroupBox1.Location = New System.Drawing.Point(692, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(421, 173)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Verificações Necessárias"
        '
        'sVer1
        '
        Me.sVer1.Location = New System.Drawing.Point(19, 22)
        Me.sVer1.Name = "sVer1"
        Me.sVer1.OcxState = CType(resources.GetObject("sVer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVer1.Size = New System.Drawing.Size(291, 22)
        Me.sVer1.TabIndex = 3
        '
        'sVer5
        '
        Me.sVer5.Location = New System.Drawing.Point(18, 131)
        Me.sVer5.Name = "sVer5"
        Me.sVer5.OcxState = CType(resources.GetObject("sVer5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVer5.Size = New System.Drawing.Size(291, 22)
        Me.sVer5.TabIndex = 38
        '
        'sVer2
        '
        Me.sVer2.Location = New System.Drawing.Point(19, 50)
        Me.sVer2.Name = "sVer2"
        Me.sVer2.OcxState = CType(resources.GetObject("sVer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVer2.Size = New System.Drawing.Size(291, 22)
        Me.sVer2.TabIndex = 4
        '
        'sVer3
        '
        Me.sVer3.Location = New System.Drawing.Point(19, 78)
        Me.sVer3.Name = "sVer3"
        Me.sVer3.OcxState = CType(resources.GetObject("sVer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVer3.Size = New System.Drawing.Size(291, 22)
        Me.sVer3.TabIndex = 5
        '
        'sVer4
        '
        Me.sVer4.Location = New System.Drawing.Point(19, 104)
        Me.sVer4.Name = "sVer4"
        Me.sVer4.OcxState = CType(resources.GetObject("sVer4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVer4.Size = New System.Drawing.Size(291, 22)
        Me.sVer4.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sCom8)
        Me.GroupBox2.Controls.Add(Me.sEquip1)
        Me.GroupBox2.Controls.Add(Me.sCom1)
        Me.GroupBox2.Controls.Add(Me.sEquip2)
        Me.GroupBox2.Controls.Add(Me.sCom2)
        Me.GroupBox2.Controls.Add(Me.sEquip8)
        Me.GroupBox2.Controls.Add(Me.sEquip3)
        Me.GroupBox2.Controls.Add(Me.sCom7)
        Me.GroupBox2.Controls.Add(Me.sCom3)
        Me.GroupBox2.Controls.Add(Me.sEquip7)
        Me.GroupBox2.Controls.Add(Me.sEquip4)
        Me.GroupBox2.Controls.Add(Me.sCom6)
        Me.GroupBox2.Controls.Add(Me.sCom4)
        Me.GroupBox2.Controls.Add(Me.sEquip6)
        Me.GroupBox2.Controls.Add(Me.sEquip5)
        Me.GroupBox2.Controls.Add(Me.sCom5)
        Me.GroupBox2.Location = New System.Drawing.Point(692, 236)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(421, 241)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Equipamentos / Serviços"
        '
        'sCom8
        '
        Me.sCom8.Location = New System.Drawing.Point(320, 203)
        Me.sCom8.Name = "sCom8"
        Me.sCom8.OcxState = CType(resources.GetObject("sCom8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom8.Size = New System.Drawing.Size(86, 22)
        Me.sCom8.TabIndex = 22
        '
        'sEquip1
        '
        Me.sEquip1.Location = New System.Drawing.Point(19, 23)
        Me.sEquip1.Name = "sEquip1"
        Me.sEquip1.OcxState = CType(resources.GetObject("sEquip1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip1.Size = New System.Drawing.Size(291, 22)
        Me.sEquip1.TabIndex = 7
        '
        'sCom1
        '
        Me.sCom1.Location = New System.Drawing.Point(320, 23)
        Me.sCom1.Name = "sCom1"
        Me.sCom1.OcxState = CType(resources.GetObject("sCom1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom1.Size = New System.Drawing.Size(86, 22)
        Me.sCom1.TabIndex = 8
        '
        'sEquip2
        '
        Me.sEquip2.Location = New System.Drawing.Point(19, 49)
        Me.sEquip2.Name = "sEquip2"
        Me.sEquip2.OcxState = CType(resources.GetObject("sEquip2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip2.Size = New System.Drawing.Size(291, 22)
        Me.sEquip2.TabIndex = 9
        '
        'sCom2
        '
        Me.sCom2.Location = New System.Drawing.Point(320, 49)
        Me.sCom2.Name = "sCom2"
        Me.sCom2.OcxState = CType(resources.GetObject("sCom2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom2.Size = New System.Drawing.Size(86, 22)
        Me.sCom2.TabIndex = 10
        '
        'sEquip8
        '
        Me.sEquip8.Location = New System.Drawing.Point(19, 203)
        Me.sEquip8.Name = "sEquip8"
        Me.sEquip8.OcxState = CType(resources.GetObject("sEquip8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip8.Size = New System.Drawing.Size(291, 22)
        Me.sEquip8.TabIndex = 21
        '
        'sEquip3
        '
        Me.sEquip3.Location = New System.Drawing.Point(19, 75)
        Me.sEquip3.Name = "sEquip3"
        Me.sEquip3.OcxState = CType(resources.GetObject("sEquip3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip3.Size = New System.Drawing.Size(291, 22)
        Me.sEquip3.TabIndex = 11
        '
        'sCom7
        '
        Me.sCom7.Location = New System.Drawing.Point(320, 178)
        Me.sCom7.Name = "sCom7"
        Me.sCom7.OcxState = CType(resources.GetObject("sCom7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom7.Size = New System.Drawing.Size(86, 22)
        Me.sCom7.TabIndex = 20
        '
        'sCom3
        '
        Me.sCom3.Location = New System.Drawing.Point(320, 75)
        Me.sCom3.Name = "sCom3"
        Me.sCom3.OcxState = CType(resources.GetObject("sCom3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom3.Size = New System.Drawing.Size(86, 22)
        Me.sCom3.TabIndex = 12
        '
        'sEquip7
        '
        Me.sEquip7.Location = New System.Drawing.Point(19, 178)
        Me.sEquip7.Name = "sEquip7"
        Me.sEquip7.OcxState = CType(resources.GetObject("sEquip7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip7.Size = New System.Drawing.Size(291, 22)
        Me.sEquip7.TabIndex = 19
        '
        'sEquip4
        '
        Me.sEquip4.Location = New System.Drawing.Point(19, 100)
        Me.sEquip4.Name = "sEquip4"
        Me.sEquip4.OcxState = CType(resources.GetObject("sEquip4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip4.Size = New System.Drawing.Size(291, 22)
        Me.sEquip4.TabIndex = 13
        '
        'sCom6
        '
        Me.sCom6.Location = New System.Drawing.Point(320, 152)
        Me.sCom6.Name = "sCom6"
        Me.sCom6.OcxState = CType(resources.GetObject("sCom6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom6.Size = New System.Drawing.Size(86, 22)
        Me.sCom6.TabIndex = 18
        '
        'sCom4
        '
        Me.sCom4.Location = New System.Drawing.Point(320, 100)
        Me.sCom4.Name = "sCom4"
        Me.sCom4.OcxState = CType(resources.GetObject("sCom4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom4.Size = New System.Drawing.Size(86, 22)
        Me.sCom4.TabIndex = 14
        '
        'sEquip6
        '
        Me.sEquip6.Location = New System.Drawing.Point(19, 152)
        Me.sEquip6.Name = "sEquip6"
        Me.sEquip6.OcxState = CType(resources.GetObject("sEquip6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip6.Size = New System.Drawing.Size(291, 22)
        Me.sEquip6.TabIndex = 17
        '
        'sEquip5
        '
        Me.sEquip5.Location = New System.Drawing.Point(19, 126)
        Me.sEquip5.Name = "sEquip5"
        Me.sEquip5.OcxState = CType(resources.GetObject("sEquip5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEquip5.Size = New System.Drawing.Size(291, 22)
        Me.sEquip5.TabIndex = 15
        '
        'sCom5
        '
        Me.sCom5.Location = New System.Drawing.Point(320, 126)
        Me.sCom5.Name = "sCom5"
        Me.sCom5.OcxState = CType(resources.GetObject("sCom5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCom5.Size = New System.Drawing.Size(86, 22)
        Me.sCom5.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(14, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Direcções"
        '
        'PCF282_Print_Ficha_Tecnica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1134, 562)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF282_Print_Ficha_Tecnica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Ficha Técnica"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sDirect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInstr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAssunto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAniv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSystem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sVer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVer5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sCom8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEquip5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCom5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDirect As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sVend As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sInstr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sAssunto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sAniv As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sSystem As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sVer1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVer5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVer2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVer3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVer4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sCom8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEquip5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCom5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
