<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_Imprime_Actividades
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_Imprime_Actividades))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.sClient = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.sTypeAct = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sFromFollow = New AxPOWEREDITLib.AxPowerEdit
        Me.sToFollow = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.lStatus = New System.Windows.Forms.GroupBox
        Me.sX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sB = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sA = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.Label10 = New System.Windows.Forms.Label
        Me.sMapName = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.sTo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.sFrom = New AxPOWEREDITLib.AxPowerEdit
        Me.sCampanha = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label9 = New System.Windows.Forms.Label
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label11 = New System.Windows.Forms.Label
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFromFollow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sToFollow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStatus.SuspendLayout()
        CType(Me.sX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampanha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(61, 398)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(102, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnPrint.Appearance = Appearance4
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(61, 349)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(102, 44)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "Imprime"
        '
        'sClient
        '
        Me.sClient.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sClient.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sClient.Location = New System.Drawing.Point(392, 72)
        Me.sClient.Name = "sClient"
        Me.sClient.Size = New System.Drawing.Size(104, 21)
        Me.sClient.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(289, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 21)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTypeAct
        '
        Me.sTypeAct.CausesValidation = False
        Me.sTypeAct.DataSource = Nothing
        Me.sTypeAct.Location = New System.Drawing.Point(392, 142)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.OcxState = CType(resources.GetObject("sTypeAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeAct.Size = New System.Drawing.Size(104, 21)
        Me.sTypeAct.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(289, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 21)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Tipo Actividade"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(289, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 21)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Limite entre"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFromFollow
        '
        Me.sFromFollow.Location = New System.Drawing.Point(392, 119)
        Me.sFromFollow.Name = "sFromFollow"
        Me.sFromFollow.OcxState = CType(resources.GetObject("sFromFollow.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFromFollow.Size = New System.Drawing.Size(104, 21)
        Me.sFromFollow.TabIndex = 3
        '
        'sToFollow
        '
        Me.sToFollow.Location = New System.Drawing.Point(535, 119)
        Me.sToFollow.Name = "sToFollow"
        Me.sToFollow.OcxState = CType(resources.GetObject("sToFollow.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sToFollow.Size = New System.Drawing.Size(94, 21)
        Me.sToFollow.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(502, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 21)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "e"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sX)
        Me.lStatus.Controls.Add(Me.sD)
        Me.lStatus.Controls.Add(Me.sC)
        Me.lStatus.Controls.Add(Me.sB)
        Me.lStatus.Controls.Add(Me.sA)
        Me.lStatus.Location = New System.Drawing.Point(582, 164)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(132, 159)
        Me.lStatus.TabIndex = 210
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Situações"
        '
        'sX
        '
        Me.sX.Location = New System.Drawing.Point(22, 117)
        Me.sX.Name = "sX"
        Me.sX.Size = New System.Drawing.Size(104, 32)
        Me.sX.TabIndex = 4
        Me.sX.Text = "Cancelados"
        '
        'sD
        '
        Me.sD.Location = New System.Drawing.Point(23, 91)
        Me.sD.Name = "sD"
        Me.sD.Size = New System.Drawing.Size(104, 32)
        Me.sD.TabIndex = 3
        Me.sD.Text = "Adiados"
        '
        'sC
        '
        Me.sC.Location = New System.Drawing.Point(23, 66)
        Me.sC.Name = "sC"
        Me.sC.Size = New System.Drawing.Size(104, 32)
        Me.sC.TabIndex = 2
        Me.sC.Text = "Completos"
        '
        'sB
        '
        Me.sB.Location = New System.Drawing.Point(24, 40)
        Me.sB.Name = "sB"
        Me.sB.Size = New System.Drawing.Size(104, 32)
        Me.sB.TabIndex = 1
        Me.sB.Text = "Pendentes"
        '
        'sA
        '
        Me.sA.Location = New System.Drawing.Point(24, 16)
        Me.sA.Name = "sA"
        Me.sA.Size = New System.Drawing.Size(104, 32)
        Me.sA.TabIndex = 0
        Me.sA.Text = "Abertos"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(294, 501)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(392, 24)
        Me.UltraProgressBar1.TabIndex = 211
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(302, 348)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 22)
        Me.Label10.TabIndex = 280
        Me.Label10.Text = "Nome do Mapa"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(403, 348)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.OcxState = CType(resources.GetObject("sMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMapName.Size = New System.Drawing.Size(264, 22)
        Me.sMapName.TabIndex = 279
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.NoClipArt
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.NoClipArt
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "NORVALIA_CRM_Imprime_Actividades"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.SoftBlueClipArt
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(3, 60)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(231, 478)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.OneRaisedInnerBevel
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.NicePanel
        PanelStyle2.ContainerStyle = ContainerStyle1
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFadeColor
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFadeColor
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 323
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(215, 295)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Label4"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(502, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 21)
        Me.Label6.TabIndex = 327
        Me.Label6.Text = "e"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sTo
        '
        Me.sTo.Location = New System.Drawing.Point(535, 95)
        Me.sTo.Name = "sTo"
        Me.sTo.OcxState = CType(resources.GetObject("sTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo.Size = New System.Drawing.Size(94, 21)
        Me.sTo.TabIndex = 325
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(289, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 21)
        Me.Label7.TabIndex = 326
        Me.Label7.Text = "Datas entre"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFrom
        '
        Me.sFrom.Location = New System.Drawing.Point(392, 95)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.OcxState = CType(resources.GetObject("sFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFrom.Size = New System.Drawing.Size(104, 21)
        Me.sFrom.TabIndex = 324
        '
        'sCampanha
        '
        Me.sCampanha.CausesValidation = False
        Me.sCampanha.DataSource = Nothing
        Me.sCampanha.Location = New System.Drawing.Point(392, 167)
        Me.sCampanha.Name = "sCampanha"
        Me.sCampanha.OcxState = CType(resources.GetObject("sCampanha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampanha.Size = New System.Drawing.Size(104, 21)
        Me.sCampanha.TabIndex = 328
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(289, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 21)
        Me.Label9.TabIndex = 329
        Me.Label9.Text = "Campanha"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(392, 191)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(104, 21)
        Me.sVend.TabIndex = 330
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(289, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 21)
        Me.Label11.TabIndex = 331
        Me.Label11.Text = "Vendedor"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMapType
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.sMapType.Appearance = Appearance3
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Actividades Pendentes para hoje"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Actividades Pendentes para a semana corrente"
        ValueListItem3.DataValue = "ValueListItem4"
        ValueListItem3.DisplayText = "Actividades Pendentes para a próxima semana"
        ValueListItem4.DataValue = "ValueListItem2"
        ValueListItem4.DisplayText = "Actividades Efectuadas hoje"
        ValueListItem5.DataValue = "ValueListItem3"
        ValueListItem5.DisplayText = "Actividades Efectuadas esta semana"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        Me.sMapType.ItemSpacingVertical = 3
        Me.sMapType.Location = New System.Drawing.Point(349, 392)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(300, 90)
        Me.sMapType.TabIndex = 332
        Me.sMapType.TextIndentation = 4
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
        Me.UltraLabel1.Location = New System.Drawing.Point(4, 5)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(788, 48)
        Me.UltraLabel1.TabIndex = 333
        Me.UltraLabel1.Text = "Lista de Actividades"
        '
        'NORVALIA_CRM_Imprime_Actividades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 546)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.sMapType)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.sCampanha)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sTo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sFrom)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sMapName)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sToFollow)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sFromFollow)
        Me.Controls.Add(Me.sTypeAct)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sClient)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NORVALIA_CRM_Imprime_Actividades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Lista de Actividades"
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFromFollow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sToFollow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStatus.ResumeLayout(False)
        CType(Me.sX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampanha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sClient As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sTypeAct As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sFromFollow As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sToFollow As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents sB As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sA As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents sC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMapName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sTo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sFrom As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCampanha As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
End Class
