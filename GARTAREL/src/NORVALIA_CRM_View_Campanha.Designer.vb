<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_View_Campanha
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_View_Campanha))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.sFamilias = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.sAfter = New AxPOWEREDITLib.AxPowerEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.sCompras = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.sFollowUp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.sTipoAct = New AxPOWEREDITLib.AxPowerEdit
        Me.sRegion = New AxPOWEREDITLib.AxPowerEdit
        Me.sTipoCli = New AxPOWEREDITLib.AxPowerEdit
        Me.sVend = New AxPOWEREDITLib.AxPowerEdit
        Me.sLimit = New AxPOWEREDITLib.AxPowerEdit
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lReg = New System.Windows.Forms.Label
        Me.lTip = New System.Windows.Forms.Label
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.Label5 = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sCampNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit
        Me.lName = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnPrintOne = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.sFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAfter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sTipoAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoCli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sFamilias)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.sAfter)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.sCompras)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 252)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 132)
        Me.GroupBox1.TabIndex = 223
        Me.GroupBox1.TabStop = False
        '
        'sFamilias
        '
        Me.sFamilias.Location = New System.Drawing.Point(183, 50)
        Me.sFamilias.Name = "sFamilias"
        Me.sFamilias.OcxState = CType(resources.GetObject("sFamilias.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamilias.Size = New System.Drawing.Size(166, 22)
        Me.sFamilias.TabIndex = 32
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(20, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 22)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Produtos das Famílias"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAfter
        '
        Me.sAfter.Location = New System.Drawing.Point(316, 22)
        Me.sAfter.Name = "sAfter"
        Me.sAfter.OcxState = CType(resources.GetObject("sAfter.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAfter.Size = New System.Drawing.Size(83, 22)
        Me.sAfter.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(260, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 22)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "após"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCompras
        '
        Me.sCompras.Location = New System.Drawing.Point(183, 22)
        Me.sCompras.Name = "sCompras"
        Me.sCompras.OcxState = CType(resources.GetObject("sCompras.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompras.Size = New System.Drawing.Size(71, 22)
        Me.sCompras.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(18, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(154, 22)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Compras superiores a"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFollowUp
        '
        Me.sFollowUp.Location = New System.Drawing.Point(170, 414)
        Me.sFollowUp.Name = "sFollowUp"
        Me.sFollowUp.Size = New System.Drawing.Size(128, 20)
        Me.sFollowUp.TabIndex = 222
        Me.sFollowUp.Text = "Fazer Follow Up"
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
        Me.NicePanel2.Controls.Add(Me.btnPrintOne)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.btnNext)
        Me.NicePanel2.Controls.Add(Me.btnPrev)
        Me.NicePanel2.Controls.Add(Me.sTipoAct)
        Me.NicePanel2.Controls.Add(Me.sRegion)
        Me.NicePanel2.Controls.Add(Me.sTipoCli)
        Me.NicePanel2.Controls.Add(Me.sVend)
        Me.NicePanel2.Controls.Add(Me.sLimit)
        Me.NicePanel2.Controls.Add(Me.sDate)
        Me.NicePanel2.Controls.Add(Me.GroupBox1)
        Me.NicePanel2.Controls.Add(Me.sFollowUp)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.lReg)
        Me.NicePanel2.Controls.Add(Me.lTip)
        Me.NicePanel2.Controls.Add(Me.Grid1)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.sDescr)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.sCampNm)
        Me.NicePanel2.Controls.Add(Me.sNumber)
        Me.NicePanel2.Controls.Add(Me.lName)
        Me.NicePanel2.Controls.Add(Me.lCli)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.KeyStateDown
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Visualiza Campanha"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Container
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(1054, 665)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Normal
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 1
        '
        'sTipoAct
        '
        Me.sTipoAct.Location = New System.Drawing.Point(197, 387)
        Me.sTipoAct.Name = "sTipoAct"
        Me.sTipoAct.OcxState = CType(resources.GetObject("sTipoAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipoAct.Size = New System.Drawing.Size(80, 23)
        Me.sTipoAct.TabIndex = 231
        '
        'sRegion
        '
        Me.sRegion.Location = New System.Drawing.Point(203, 223)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(80, 23)
        Me.sRegion.TabIndex = 228
        '
        'sTipoCli
        '
        Me.sTipoCli.Location = New System.Drawing.Point(203, 192)
        Me.sTipoCli.Name = "sTipoCli"
        Me.sTipoCli.OcxState = CType(resources.GetObject("sTipoCli.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipoCli.Size = New System.Drawing.Size(80, 23)
        Me.sTipoCli.TabIndex = 227
        '
        'sVend
        '
        Me.sVend.Location = New System.Drawing.Point(203, 163)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(80, 23)
        Me.sVend.TabIndex = 226
        '
        'sLimit
        '
        Me.sLimit.Location = New System.Drawing.Point(203, 134)
        Me.sLimit.Name = "sLimit"
        Me.sLimit.OcxState = CType(resources.GetObject("sLimit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLimit.Size = New System.Drawing.Size(80, 23)
        Me.sLimit.TabIndex = 225
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(203, 105)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(80, 23)
        Me.sDate.TabIndex = 224
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(33, 387)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 21)
        Me.Label3.TabIndex = 220
        Me.Label3.Text = "Tipo de Actividade pretendida"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(877, 634)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "NORVALIA_CRM_View_Campanha"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 23)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Data Limite"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lReg
        '
        Me.lReg.BackColor = System.Drawing.Color.Transparent
        Me.lReg.Location = New System.Drawing.Point(13, 223)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(180, 23)
        Me.lReg.TabIndex = 20
        Me.lReg.Text = "Região"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(13, 192)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(180, 23)
        Me.lTip.TabIndex = 19
        Me.lTip.Text = "Tipo de Cliente"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Grid1
        '
        Me.Grid1.AllowEditing = False
        Me.Grid1.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.ForeColor = System.Drawing.Color.Black
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(526, 53)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 40
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(509, 574)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 15
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(13, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 23)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Vendedor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(17, 445)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(472, 144)
        Me.sDescr.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(13, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Data"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCampNm
        '
        Me.sCampNm.Location = New System.Drawing.Point(203, 77)
        Me.sCampNm.Name = "sCampNm"
        Me.sCampNm.OcxState = CType(resources.GetObject("sCampNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampNm.Size = New System.Drawing.Size(242, 22)
        Me.sCampNm.TabIndex = 1
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(203, 53)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(80, 22)
        Me.sNumber.TabIndex = 0
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(13, 77)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(180, 22)
        Me.lName.TabIndex = 15
        Me.lName.Text = "Nome da Campanha"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(13, 53)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(180, 22)
        Me.lCli.TabIndex = 14
        Me.lCli.Text = "Número"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNext
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance5
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(88, 601)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 48)
        Me.btnNext.TabIndex = 233
        '
        'btnPrev
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Appearance13.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance13
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(32, 601)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 48)
        Me.btnPrev.TabIndex = 232
        '
        'btnReturn
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(373, 601)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(102, 47)
        Me.btnReturn.TabIndex = 242
        Me.btnReturn.Text = "Retorna"
        '
        'btnPrintOne
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnPrintOne.Appearance = Appearance6
        Me.btnPrintOne.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrintOne.Location = New System.Drawing.Point(254, 601)
        Me.btnPrintOne.Name = "btnPrintOne"
        Me.btnPrintOne.Size = New System.Drawing.Size(102, 47)
        Me.btnPrintOne.TabIndex = 274
        Me.btnPrintOne.Text = "Imprime"
        '
        'NORVALIA_CRM_View_Campanha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 665)
        Me.Controls.Add(Me.NicePanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NORVALIA_CRM_View_Campanha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualiza Campanha"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAfter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        CType(Me.sTipoAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoCli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sFollowUp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lReg As System.Windows.Forms.Label
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sCampNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents sRegion As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTipoCli As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVend As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sLimit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFamilias As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sAfter As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCompras As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sTipoAct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrintOne As Infragistics.Win.Misc.UltraButton
End Class
