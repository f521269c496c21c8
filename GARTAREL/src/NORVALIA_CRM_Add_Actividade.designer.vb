<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_Add_Actividade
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
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_Add_Actividade))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle19 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle20 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle21 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle22 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle23 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle24 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage10 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle25 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle26 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.sDt6 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTx6 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.sDt5 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTx5 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDt4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTx4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDt3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTx3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDt2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTx2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDt1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTx1 = New AxPOWEREDITLib.AxPowerEdit
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sNotes = New AxPOWEREDITLib.AxPowerEdit
        Me.lName = New System.Windows.Forms.Label
        Me.btnTabTipos = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.sTypeAct = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label6 = New System.Windows.Forms.Label
        Me.sStat = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.sFollowUpInd = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.sFollowUpDate = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.sCampName = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit
        Me.sCampanha = New AxPOWEREDITLib.AxPowerEdit
        Me.sName = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel
        Me.sMobile4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome4 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel4 = New System.Windows.Forms.Label
        Me.lDept4 = New System.Windows.Forms.Label
        Me.lNome4 = New System.Windows.Forms.Label
        Me.lEmail4 = New System.Windows.Forms.Label
        Me.lTel4 = New System.Windows.Forms.Label
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.sMobile2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome2 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel2 = New System.Windows.Forms.Label
        Me.lDept2 = New System.Windows.Forms.Label
        Me.lNome2 = New System.Windows.Forms.Label
        Me.lEmail2 = New System.Windows.Forms.Label
        Me.lTel2 = New System.Windows.Forms.Label
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel
        Me.sMobile3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome3 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel3 = New System.Windows.Forms.Label
        Me.lDept3 = New System.Windows.Forms.Label
        Me.lNome3 = New System.Windows.Forms.Label
        Me.lEmail3 = New System.Windows.Forms.Label
        Me.lTel3 = New System.Windows.Forms.Label
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.sMobile1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDept1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome1 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel1 = New System.Windows.Forms.Label
        Me.lDept1 = New System.Windows.Forms.Label
        Me.lNome1 = New System.Windows.Forms.Label
        Me.lemail1 = New System.Windows.Forms.Label
        Me.lTel1 = New System.Windows.Forms.Label
        Me.NicePanel1.SuspendLayout()
        CType(Me.sDt6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpInd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sCampName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampanha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel8.SuspendLayout()
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel6.SuspendLayout()
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.original
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.sDt6)
        Me.NicePanel1.Controls.Add(Me.sTx6)
        Me.NicePanel1.Controls.Add(Me.Label14)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sDt5)
        Me.NicePanel1.Controls.Add(Me.sTx5)
        Me.NicePanel1.Controls.Add(Me.sDt4)
        Me.NicePanel1.Controls.Add(Me.sTx4)
        Me.NicePanel1.Controls.Add(Me.sDt3)
        Me.NicePanel1.Controls.Add(Me.sTx3)
        Me.NicePanel1.Controls.Add(Me.sDt2)
        Me.NicePanel1.Controls.Add(Me.sTx2)
        Me.NicePanel1.Controls.Add(Me.sDt1)
        Me.NicePanel1.Controls.Add(Me.sTx1)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.box32
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage8
        Me.NicePanel1.HeaderText = "Nova Actividade"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(1, 5)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.movepanel
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(837, 692)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.full
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.solidouter
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.solidinner
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.horizontal
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 639)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(164, 21)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "NORVALIA_CRM_Add_Actividade"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(796, 565)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 21)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "6"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDt6
        '
        Me.sDt6.Location = New System.Drawing.Point(487, 567)
        Me.sDt6.Name = "sDt6"
        Me.sDt6.OcxState = CType(resources.GetObject("sDt6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt6.Size = New System.Drawing.Size(96, 22)
        Me.sDt6.TabIndex = 27
        '
        'sTx6
        '
        Me.sTx6.Location = New System.Drawing.Point(487, 591)
        Me.sTx6.Name = "sTx6"
        Me.sTx6.OcxState = CType(resources.GetObject("sTx6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx6.Size = New System.Drawing.Size(330, 68)
        Me.sTx6.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(796, 461)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 21)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "5"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(796, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 21)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(796, 254)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 21)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(796, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 21)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(796, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 21)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDt5
        '
        Me.sDt5.Location = New System.Drawing.Point(487, 463)
        Me.sDt5.Name = "sDt5"
        Me.sDt5.OcxState = CType(resources.GetObject("sDt5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt5.Size = New System.Drawing.Size(96, 22)
        Me.sDt5.TabIndex = 20
        '
        'sTx5
        '
        Me.sTx5.Location = New System.Drawing.Point(487, 487)
        Me.sTx5.Name = "sTx5"
        Me.sTx5.OcxState = CType(resources.GetObject("sTx5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx5.Size = New System.Drawing.Size(330, 68)
        Me.sTx5.TabIndex = 19
        '
        'sDt4
        '
        Me.sDt4.Location = New System.Drawing.Point(487, 358)
        Me.sDt4.Name = "sDt4"
        Me.sDt4.OcxState = CType(resources.GetObject("sDt4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt4.Size = New System.Drawing.Size(96, 22)
        Me.sDt4.TabIndex = 18
        '
        'sTx4
        '
        Me.sTx4.Location = New System.Drawing.Point(487, 382)
        Me.sTx4.Name = "sTx4"
        Me.sTx4.OcxState = CType(resources.GetObject("sTx4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx4.Size = New System.Drawing.Size(330, 68)
        Me.sTx4.TabIndex = 17
        '
        'sDt3
        '
        Me.sDt3.Location = New System.Drawing.Point(487, 255)
        Me.sDt3.Name = "sDt3"
        Me.sDt3.OcxState = CType(resources.GetObject("sDt3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt3.Size = New System.Drawing.Size(96, 22)
        Me.sDt3.TabIndex = 16
        '
        'sTx3
        '
        Me.sTx3.Location = New System.Drawing.Point(487, 279)
        Me.sTx3.Name = "sTx3"
        Me.sTx3.OcxState = CType(resources.GetObject("sTx3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx3.Size = New System.Drawing.Size(330, 68)
        Me.sTx3.TabIndex = 15
        '
        'sDt2
        '
        Me.sDt2.Location = New System.Drawing.Point(487, 152)
        Me.sDt2.Name = "sDt2"
        Me.sDt2.OcxState = CType(resources.GetObject("sDt2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt2.Size = New System.Drawing.Size(96, 22)
        Me.sDt2.TabIndex = 14
        '
        'sTx2
        '
        Me.sTx2.Location = New System.Drawing.Point(487, 176)
        Me.sTx2.Name = "sTx2"
        Me.sTx2.OcxState = CType(resources.GetObject("sTx2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx2.Size = New System.Drawing.Size(330, 68)
        Me.sTx2.TabIndex = 13
        '
        'sDt1
        '
        Me.sDt1.Location = New System.Drawing.Point(487, 51)
        Me.sDt1.Name = "sDt1"
        Me.sDt1.OcxState = CType(resources.GetObject("sDt1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt1.Size = New System.Drawing.Size(96, 22)
        Me.sDt1.TabIndex = 12
        '
        'sTx1
        '
        Me.sTx1.Location = New System.Drawing.Point(487, 75)
        Me.sTx1.Name = "sTx1"
        Me.sTx1.OcxState = CType(resources.GetObject("sTx1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx1.Size = New System.Drawing.Size(330, 68)
        Me.sTx1.TabIndex = 11
        '
        'btnSave
        '
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnSave.Appearance = Appearance8
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(154, 574)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Salva"
        '
        'btnCancel
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnCancel.Appearance = Appearance12
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(324, 574)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancela"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.sEmail)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.sPhone)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.sCliCode)
        Me.GroupBox2.Controls.Add(Me.sNotes)
        Me.GroupBox2.Controls.Add(Me.lName)
        Me.GroupBox2.Controls.Add(Me.btnTabTipos)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.sDescr)
        Me.GroupBox2.Controls.Add(Me.sTypeAct)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.sVend)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.sStat)
        Me.GroupBox2.Controls.Add(Me.sDate)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.sContact)
        Me.GroupBox2.Controls.Add(Me.sFollowUpInd)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.sFollowUpDate)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 185)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 371)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(20, 162)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 21)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Email"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(129, 164)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(284, 22)
        Me.sEmail.TabIndex = 23
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(20, 137)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(99, 21)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Telefone"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(129, 139)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(125, 22)
        Me.sPhone.TabIndex = 21
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(20, -39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(103, 22)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Nome da Campanha"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(20, 287)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 21)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Descrição"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, -110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 21)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Nome"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 21)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(20, -86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 21)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Número"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.sCliCode.BorderStyle = Infragistics.Win.UIElementBorderStyle.RoundedFlat
        Me.sCliCode.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.sCliCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Cli"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Nome"
        Me.sCliCode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sCliCode.Location = New System.Drawing.Point(129, 19)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(96, 21)
        Me.sCliCode.TabIndex = 0
        '
        'sNotes
        '
        Me.sNotes.Location = New System.Drawing.Point(129, 287)
        Me.sNotes.Name = "sNotes"
        Me.sNotes.OcxState = CType(resources.GetObject("sNotes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNotes.Size = New System.Drawing.Size(330, 68)
        Me.sNotes.TabIndex = 10
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(20, 89)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(99, 21)
        Me.lName.TabIndex = 14
        Me.lName.Text = "Descrição"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTabTipos
        '
        Me.btnTabTipos.Location = New System.Drawing.Point(231, 43)
        Me.btnTabTipos.Name = "btnTabTipos"
        Me.btnTabTipos.Size = New System.Drawing.Size(21, 21)
        Me.btnTabTipos.TabIndex = 2
        Me.btnTabTipos.Text = "..."
        Me.btnTabTipos.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(20, -62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 21)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Campanha"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(129, 91)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(284, 22)
        Me.sDescr.TabIndex = 4
        '
        'sTypeAct
        '
        Me.sTypeAct.CausesValidation = False
        Me.sTypeAct.DataSource = Nothing
        Me.sTypeAct.Location = New System.Drawing.Point(129, 43)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.OcxState = CType(resources.GetObject("sTypeAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeAct.Size = New System.Drawing.Size(96, 21)
        Me.sTypeAct.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(20, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 21)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Tipo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(129, 250)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(96, 21)
        Me.sVend.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(20, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 21)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Data"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStat
        '
        Me.sStat.CausesValidation = False
        Me.sStat.DataSource = Nothing
        Me.sStat.Location = New System.Drawing.Point(129, 202)
        Me.sStat.Name = "sStat"
        Me.sStat.OcxState = CType(resources.GetObject("sStat.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStat.Size = New System.Drawing.Size(96, 21)
        Me.sStat.TabIndex = 6
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(129, 67)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(96, 22)
        Me.sDate.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 21)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Contacto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(20, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 21)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Vendedor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(129, 115)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(284, 22)
        Me.sContact.TabIndex = 5
        '
        'sFollowUpInd
        '
        Me.sFollowUpInd.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.sFollowUpInd.Location = New System.Drawing.Point(247, 225)
        Me.sFollowUpInd.Name = "sFollowUpInd"
        Me.sFollowUpInd.Size = New System.Drawing.Size(126, 24)
        Me.sFollowUpInd.TabIndex = 8
        Me.sFollowUpInd.Text = "Fazer Follow Up"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(20, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 21)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Situação"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFollowUpDate
        '
        Me.sFollowUpDate.Location = New System.Drawing.Point(129, 225)
        Me.sFollowUpDate.Name = "sFollowUpDate"
        Me.sFollowUpDate.OcxState = CType(resources.GetObject("sFollowUpDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFollowUpDate.Size = New System.Drawing.Size(96, 22)
        Me.sFollowUpDate.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(20, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 21)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Follow up em"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.sCampName)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lCli)
        Me.GroupBox1.Controls.Add(Me.sNumber)
        Me.GroupBox1.Controls.Add(Me.sCampanha)
        Me.GroupBox1.Controls.Add(Me.sName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 133)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(12, 94)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(107, 22)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Nome da Campanha"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCampName
        '
        Me.sCampName.Location = New System.Drawing.Point(129, 94)
        Me.sCampName.Name = "sCampName"
        Me.sCampName.OcxState = CType(resources.GetObject("sCampName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampName.Size = New System.Drawing.Size(283, 22)
        Me.sCampName.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 21)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Nome"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(12, 47)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(107, 21)
        Me.lCli.TabIndex = 4
        Me.lCli.Text = "Número"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(129, 47)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(95, 22)
        Me.sNumber.TabIndex = 1
        '
        'sCampanha
        '
        Me.sCampanha.Location = New System.Drawing.Point(129, 71)
        Me.sCampanha.Name = "sCampanha"
        Me.sCampanha.OcxState = CType(resources.GetObject("sCampanha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampanha.Size = New System.Drawing.Size(95, 21)
        Me.sCampanha.TabIndex = 2
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(129, 22)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(283, 22)
        Me.sName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 21)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Campanha"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.original
        ContainerImage7.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage7
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.sMobile4)
        Me.NicePanel8.Controls.Add(Me.sDept4)
        Me.NicePanel8.Controls.Add(Me.sPhone4)
        Me.NicePanel8.Controls.Add(Me.sEmail4)
        Me.NicePanel8.Controls.Add(Me.sNome4)
        Me.NicePanel8.Controls.Add(Me.lMovel4)
        Me.NicePanel8.Controls.Add(Me.lDept4)
        Me.NicePanel8.Controls.Add(Me.lNome4)
        Me.NicePanel8.Controls.Add(Me.lEmail4)
        Me.NicePanel8.Controls.Add(Me.lTel4)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage9.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage9
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.man64
        HeaderImage10.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage10
        Me.NicePanel8.HeaderText = "Contacto 4"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(843, 537)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(410, 160)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(221, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.full
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(152, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.solidouter
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.rounded
        PanelStyle6.ContainerStyle = ContainerStyle5
        PanelHeaderStyle19.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle19.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle19.FillStyle = PureComponents.NicePanel.FillStyle.solidinner
        PanelHeaderStyle19.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle19.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle19.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle19.Size = PureComponents.NicePanel.PanelHeaderSize.small
        PanelStyle6.FooterStyle = PanelHeaderStyle19
        PanelHeaderStyle20.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(184, Byte), Integer))
        PanelHeaderStyle20.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle20.FillStyle = PureComponents.NicePanel.FillStyle.horizontal
        PanelHeaderStyle20.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle20.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle20.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        PanelHeaderStyle20.Size = PureComponents.NicePanel.PanelHeaderSize.medium
        PanelStyle6.HeaderStyle = PanelHeaderStyle20
        Me.NicePanel8.Style = PanelStyle6
        Me.NicePanel8.TabIndex = 33
        '
        'sMobile4
        '
        Me.sMobile4.Location = New System.Drawing.Point(99, 128)
        Me.sMobile4.Name = "sMobile4"
        Me.sMobile4.OcxState = CType(resources.GetObject("sMobile4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile4.Size = New System.Drawing.Size(184, 22)
        Me.sMobile4.TabIndex = 28
        '
        'sDept4
        '
        Me.sDept4.Location = New System.Drawing.Point(99, 80)
        Me.sDept4.Name = "sDept4"
        Me.sDept4.OcxState = CType(resources.GetObject("sDept4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept4.Size = New System.Drawing.Size(184, 22)
        Me.sDept4.TabIndex = 26
        '
        'sPhone4
        '
        Me.sPhone4.Location = New System.Drawing.Point(99, 104)
        Me.sPhone4.Name = "sPhone4"
        Me.sPhone4.OcxState = CType(resources.GetObject("sPhone4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone4.Size = New System.Drawing.Size(184, 22)
        Me.sPhone4.TabIndex = 27
        '
        'sEmail4
        '
        Me.sEmail4.Location = New System.Drawing.Point(99, 56)
        Me.sEmail4.Name = "sEmail4"
        Me.sEmail4.OcxState = CType(resources.GetObject("sEmail4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail4.Size = New System.Drawing.Size(304, 22)
        Me.sEmail4.TabIndex = 25
        '
        'sNome4
        '
        Me.sNome4.Location = New System.Drawing.Point(99, 32)
        Me.sNome4.Name = "sNome4"
        Me.sNome4.OcxState = CType(resources.GetObject("sNome4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome4.Size = New System.Drawing.Size(304, 22)
        Me.sNome4.TabIndex = 24
        '
        'lMovel4
        '
        Me.lMovel4.BackColor = System.Drawing.Color.Transparent
        Me.lMovel4.Location = New System.Drawing.Point(10, 128)
        Me.lMovel4.Name = "lMovel4"
        Me.lMovel4.Size = New System.Drawing.Size(88, 21)
        Me.lMovel4.TabIndex = 33
        Me.lMovel4.Text = "Telemóvel"
        Me.lMovel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept4
        '
        Me.lDept4.BackColor = System.Drawing.Color.Transparent
        Me.lDept4.Location = New System.Drawing.Point(10, 80)
        Me.lDept4.Name = "lDept4"
        Me.lDept4.Size = New System.Drawing.Size(88, 21)
        Me.lDept4.TabIndex = 32
        Me.lDept4.Text = "Departamento"
        Me.lDept4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome4
        '
        Me.lNome4.BackColor = System.Drawing.Color.Transparent
        Me.lNome4.Location = New System.Drawing.Point(10, 32)
        Me.lNome4.Name = "lNome4"
        Me.lNome4.Size = New System.Drawing.Size(88, 21)
        Me.lNome4.TabIndex = 31
        Me.lNome4.Text = "Nome"
        Me.lNome4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail4
        '
        Me.lEmail4.BackColor = System.Drawing.Color.Transparent
        Me.lEmail4.Location = New System.Drawing.Point(10, 56)
        Me.lEmail4.Name = "lEmail4"
        Me.lEmail4.Size = New System.Drawing.Size(88, 21)
        Me.lEmail4.TabIndex = 30
        Me.lEmail4.Text = "Email"
        Me.lEmail4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel4
        '
        Me.lTel4.BackColor = System.Drawing.Color.Transparent
        Me.lTel4.Location = New System.Drawing.Point(10, 104)
        Me.lTel4.Name = "lTel4"
        Me.lTel4.Size = New System.Drawing.Size(88, 21)
        Me.lTel4.TabIndex = 29
        Me.lTel4.Text = "Telefone"
        Me.lTel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.original
        ContainerImage8.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage8
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.sMobile2)
        Me.NicePanel6.Controls.Add(Me.sDept2)
        Me.NicePanel6.Controls.Add(Me.sPhone2)
        Me.NicePanel6.Controls.Add(Me.sEmail2)
        Me.NicePanel6.Controls.Add(Me.sNome2)
        Me.NicePanel6.Controls.Add(Me.lMovel2)
        Me.NicePanel6.Controls.Add(Me.lDept2)
        Me.NicePanel6.Controls.Add(Me.lNome2)
        Me.NicePanel6.Controls.Add(Me.lEmail2)
        Me.NicePanel6.Controls.Add(Me.lTel2)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage11.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage11
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.man64
        HeaderImage12.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage12
        Me.NicePanel6.HeaderText = "Contacto 2"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(846, 180)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(410, 162)
        ContainerStyle6.BackColor = System.Drawing.Color.NavajoWhite
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.full
        ContainerStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.left
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        ContainerStyle6.FillStyle = PureComponents.NicePanel.FillStyle.solidouter
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = PureComponents.NicePanel.Shape.rounded
        PanelStyle7.ContainerStyle = ContainerStyle6
        PanelHeaderStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle21.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle21.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle21.FillStyle = PureComponents.NicePanel.FillStyle.solidinner
        PanelHeaderStyle21.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle21.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle21.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle21.Size = PureComponents.NicePanel.PanelHeaderSize.small
        PanelStyle7.FooterStyle = PanelHeaderStyle21
        PanelHeaderStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle22.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(84, Byte), Integer))
        PanelHeaderStyle22.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PanelHeaderStyle22.FillStyle = PureComponents.NicePanel.FillStyle.horizontal
        PanelHeaderStyle22.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle22.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle22.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle22.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle22.Size = PureComponents.NicePanel.PanelHeaderSize.medium
        PanelStyle7.HeaderStyle = PanelHeaderStyle22
        Me.NicePanel6.Style = PanelStyle7
        Me.NicePanel6.TabIndex = 31
        '
        'sMobile2
        '
        Me.sMobile2.Location = New System.Drawing.Point(98, 128)
        Me.sMobile2.Name = "sMobile2"
        Me.sMobile2.OcxState = CType(resources.GetObject("sMobile2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile2.Size = New System.Drawing.Size(184, 22)
        Me.sMobile2.TabIndex = 28
        '
        'sDept2
        '
        Me.sDept2.Location = New System.Drawing.Point(98, 80)
        Me.sDept2.Name = "sDept2"
        Me.sDept2.OcxState = CType(resources.GetObject("sDept2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept2.Size = New System.Drawing.Size(184, 22)
        Me.sDept2.TabIndex = 26
        '
        'sPhone2
        '
        Me.sPhone2.Location = New System.Drawing.Point(98, 104)
        Me.sPhone2.Name = "sPhone2"
        Me.sPhone2.OcxState = CType(resources.GetObject("sPhone2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone2.Size = New System.Drawing.Size(184, 22)
        Me.sPhone2.TabIndex = 27
        '
        'sEmail2
        '
        Me.sEmail2.Location = New System.Drawing.Point(98, 56)
        Me.sEmail2.Name = "sEmail2"
        Me.sEmail2.OcxState = CType(resources.GetObject("sEmail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail2.Size = New System.Drawing.Size(304, 22)
        Me.sEmail2.TabIndex = 25
        '
        'sNome2
        '
        Me.sNome2.Location = New System.Drawing.Point(98, 32)
        Me.sNome2.Name = "sNome2"
        Me.sNome2.OcxState = CType(resources.GetObject("sNome2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome2.Size = New System.Drawing.Size(304, 22)
        Me.sNome2.TabIndex = 24
        '
        'lMovel2
        '
        Me.lMovel2.BackColor = System.Drawing.Color.Transparent
        Me.lMovel2.Location = New System.Drawing.Point(10, 128)
        Me.lMovel2.Name = "lMovel2"
        Me.lMovel2.Size = New System.Drawing.Size(80, 21)
        Me.lMovel2.TabIndex = 33
        Me.lMovel2.Text = "Telemóvel"
        Me.lMovel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept2
        '
        Me.lDept2.BackColor = System.Drawing.Color.Transparent
        Me.lDept2.Location = New System.Drawing.Point(10, 80)
        Me.lDept2.Name = "lDept2"
        Me.lDept2.Size = New System.Drawing.Size(80, 21)
        Me.lDept2.TabIndex = 32
        Me.lDept2.Text = "Departamento"
        Me.lDept2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome2
        '
        Me.lNome2.BackColor = System.Drawing.Color.Transparent
        Me.lNome2.Location = New System.Drawing.Point(10, 32)
        Me.lNome2.Name = "lNome2"
        Me.lNome2.Size = New System.Drawing.Size(80, 21)
        Me.lNome2.TabIndex = 31
        Me.lNome2.Text = "Nome"
        Me.lNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail2
        '
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Location = New System.Drawing.Point(10, 56)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(80, 21)
        Me.lEmail2.TabIndex = 30
        Me.lEmail2.Text = "Email"
        Me.lEmail2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel2
        '
        Me.lTel2.BackColor = System.Drawing.Color.Transparent
        Me.lTel2.Location = New System.Drawing.Point(10, 104)
        Me.lTel2.Name = "lTel2"
        Me.lTel2.Size = New System.Drawing.Size(80, 21)
        Me.lTel2.TabIndex = 29
        Me.lTel2.Text = "Telefone"
        Me.lTel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel7
        '
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage9.Image = Nothing
        ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.original
        ContainerImage9.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage9
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.sMobile3)
        Me.NicePanel7.Controls.Add(Me.sDept3)
        Me.NicePanel7.Controls.Add(Me.sPhone3)
        Me.NicePanel7.Controls.Add(Me.sEmail3)
        Me.NicePanel7.Controls.Add(Me.sNome3)
        Me.NicePanel7.Controls.Add(Me.lMovel3)
        Me.NicePanel7.Controls.Add(Me.lDept3)
        Me.NicePanel7.Controls.Add(Me.lNome3)
        Me.NicePanel7.Controls.Add(Me.lEmail3)
        Me.NicePanel7.Controls.Add(Me.lTel3)
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage13.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage13
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.man64
        HeaderImage14.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage14
        Me.NicePanel7.HeaderText = "Contacto 3"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(845, 356)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(410, 164)
        ContainerStyle7.BackColor = System.Drawing.Color.LightCyan
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.full
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.left
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.solidouter
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.rounded
        PanelStyle8.ContainerStyle = ContainerStyle7
        PanelHeaderStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(128, Byte), Integer))
        PanelHeaderStyle23.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle23.FadeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(224, Byte), Integer))
        PanelHeaderStyle23.FillStyle = PureComponents.NicePanel.FillStyle.solidinner
        PanelHeaderStyle23.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle23.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle23.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle23.Size = PureComponents.NicePanel.PanelHeaderSize.small
        PanelStyle8.FooterStyle = PanelHeaderStyle23
        PanelHeaderStyle24.BackColor = System.Drawing.Color.MediumTurquoise
        PanelHeaderStyle24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer))
        PanelHeaderStyle24.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        PanelHeaderStyle24.FillStyle = PureComponents.NicePanel.FillStyle.horizontal
        PanelHeaderStyle24.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle24.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle24.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer))
        PanelHeaderStyle24.Size = PureComponents.NicePanel.PanelHeaderSize.medium
        PanelStyle8.HeaderStyle = PanelHeaderStyle24
        Me.NicePanel7.Style = PanelStyle8
        Me.NicePanel7.TabIndex = 32
        '
        'sMobile3
        '
        Me.sMobile3.Location = New System.Drawing.Point(99, 131)
        Me.sMobile3.Name = "sMobile3"
        Me.sMobile3.OcxState = CType(resources.GetObject("sMobile3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile3.Size = New System.Drawing.Size(184, 22)
        Me.sMobile3.TabIndex = 28
        '
        'sDept3
        '
        Me.sDept3.Location = New System.Drawing.Point(99, 83)
        Me.sDept3.Name = "sDept3"
        Me.sDept3.OcxState = CType(resources.GetObject("sDept3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept3.Size = New System.Drawing.Size(184, 22)
        Me.sDept3.TabIndex = 26
        '
        'sPhone3
        '
        Me.sPhone3.Location = New System.Drawing.Point(99, 107)
        Me.sPhone3.Name = "sPhone3"
        Me.sPhone3.OcxState = CType(resources.GetObject("sPhone3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone3.Size = New System.Drawing.Size(184, 22)
        Me.sPhone3.TabIndex = 27
        '
        'sEmail3
        '
        Me.sEmail3.Location = New System.Drawing.Point(99, 56)
        Me.sEmail3.Name = "sEmail3"
        Me.sEmail3.OcxState = CType(resources.GetObject("sEmail3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail3.Size = New System.Drawing.Size(304, 22)
        Me.sEmail3.TabIndex = 25
        '
        'sNome3
        '
        Me.sNome3.Location = New System.Drawing.Point(99, 32)
        Me.sNome3.Name = "sNome3"
        Me.sNome3.OcxState = CType(resources.GetObject("sNome3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome3.Size = New System.Drawing.Size(304, 22)
        Me.sNome3.TabIndex = 24
        '
        'lMovel3
        '
        Me.lMovel3.BackColor = System.Drawing.Color.Transparent
        Me.lMovel3.Location = New System.Drawing.Point(10, 131)
        Me.lMovel3.Name = "lMovel3"
        Me.lMovel3.Size = New System.Drawing.Size(80, 21)
        Me.lMovel3.TabIndex = 33
        Me.lMovel3.Text = "Telemóvel"
        Me.lMovel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept3
        '
        Me.lDept3.BackColor = System.Drawing.Color.Transparent
        Me.lDept3.Location = New System.Drawing.Point(11, 83)
        Me.lDept3.Name = "lDept3"
        Me.lDept3.Size = New System.Drawing.Size(80, 21)
        Me.lDept3.TabIndex = 32
        Me.lDept3.Text = "Departamento"
        Me.lDept3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome3
        '
        Me.lNome3.BackColor = System.Drawing.Color.Transparent
        Me.lNome3.Location = New System.Drawing.Point(11, 32)
        Me.lNome3.Name = "lNome3"
        Me.lNome3.Size = New System.Drawing.Size(80, 21)
        Me.lNome3.TabIndex = 31
        Me.lNome3.Text = "Nome"
        Me.lNome3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail3
        '
        Me.lEmail3.BackColor = System.Drawing.Color.Transparent
        Me.lEmail3.Location = New System.Drawing.Point(11, 56)
        Me.lEmail3.Name = "lEmail3"
        Me.lEmail3.Size = New System.Drawing.Size(80, 21)
        Me.lEmail3.TabIndex = 30
        Me.lEmail3.Text = "Email"
        Me.lEmail3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel3
        '
        Me.lTel3.BackColor = System.Drawing.Color.Transparent
        Me.lTel3.Location = New System.Drawing.Point(11, 107)
        Me.lTel3.Name = "lTel3"
        Me.lTel3.Size = New System.Drawing.Size(80, 21)
        Me.lTel3.TabIndex = 29
        Me.lTel3.Text = "Telefone"
        Me.lTel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage10.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        ContainerImage10.Image = Nothing
        ContainerImage10.Size = PureComponents.NicePanel.ContainerImageSize.original
        ContainerImage10.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage10
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sMobile1)
        Me.NicePanel5.Controls.Add(Me.sDept1)
        Me.NicePanel5.Controls.Add(Me.sPhone1)
        Me.NicePanel5.Controls.Add(Me.sEmail1)
        Me.NicePanel5.Controls.Add(Me.sNome1)
        Me.NicePanel5.Controls.Add(Me.lMovel1)
        Me.NicePanel5.Controls.Add(Me.lDept1)
        Me.NicePanel5.Controls.Add(Me.lNome1)
        Me.NicePanel5.Controls.Add(Me.lemail1)
        Me.NicePanel5.Controls.Add(Me.lTel1)
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.none
        HeaderImage15.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage15
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.man64
        HeaderImage16.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage16
        Me.NicePanel5.HeaderText = "Contact Principal"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(847, 5)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(410, 159)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.full
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.left
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        ContainerStyle8.FillStyle = PureComponents.NicePanel.FillStyle.solidouter
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.rounded
        PanelStyle9.ContainerStyle = ContainerStyle8
        PanelHeaderStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer))
        PanelHeaderStyle25.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle25.FadeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(207, Byte), Integer))
        PanelHeaderStyle25.FillStyle = PureComponents.NicePanel.FillStyle.solidinner
        PanelHeaderStyle25.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle25.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle25.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        PanelHeaderStyle25.Size = PureComponents.NicePanel.PanelHeaderSize.small
        PanelStyle9.FooterStyle = PanelHeaderStyle25
        PanelHeaderStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        PanelHeaderStyle26.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        PanelHeaderStyle26.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        PanelHeaderStyle26.FillStyle = PureComponents.NicePanel.FillStyle.horizontal
        PanelHeaderStyle26.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle26.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle26.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        PanelHeaderStyle26.Size = PureComponents.NicePanel.PanelHeaderSize.medium
        PanelStyle9.HeaderStyle = PanelHeaderStyle26
        Me.NicePanel5.Style = PanelStyle9
        Me.NicePanel5.TabIndex = 30
        '
        'sMobile1
        '
        Me.sMobile1.Location = New System.Drawing.Point(98, 127)
        Me.sMobile1.Name = "sMobile1"
        Me.sMobile1.OcxState = CType(resources.GetObject("sMobile1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile1.Size = New System.Drawing.Size(184, 22)
        Me.sMobile1.TabIndex = 28
        '
        'sDept1
        '
        Me.sDept1.Location = New System.Drawing.Point(98, 79)
        Me.sDept1.Name = "sDept1"
        Me.sDept1.OcxState = CType(resources.GetObject("sDept1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept1.Size = New System.Drawing.Size(184, 22)
        Me.sDept1.TabIndex = 26
        '
        'sPhone1
        '
        Me.sPhone1.Location = New System.Drawing.Point(98, 103)
        Me.sPhone1.Name = "sPhone1"
        Me.sPhone1.OcxState = CType(resources.GetObject("sPhone1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone1.Size = New System.Drawing.Size(184, 22)
        Me.sPhone1.TabIndex = 27
        '
        'sEmail1
        '
        Me.sEmail1.Location = New System.Drawing.Point(98, 53)
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.OcxState = CType(resources.GetObject("sEmail1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail1.Size = New System.Drawing.Size(304, 22)
        Me.sEmail1.TabIndex = 25
        '
        'sNome1
        '
        Me.sNome1.Location = New System.Drawing.Point(98, 29)
        Me.sNome1.Name = "sNome1"
        Me.sNome1.OcxState = CType(resources.GetObject("sNome1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome1.Size = New System.Drawing.Size(304, 22)
        Me.sNome1.TabIndex = 24
        '
        'lMovel1
        '
        Me.lMovel1.BackColor = System.Drawing.Color.Transparent
        Me.lMovel1.Location = New System.Drawing.Point(10, 127)
        Me.lMovel1.Name = "lMovel1"
        Me.lMovel1.Size = New System.Drawing.Size(80, 21)
        Me.lMovel1.TabIndex = 33
        Me.lMovel1.Text = "Telemóvel"
        Me.lMovel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept1
        '
        Me.lDept1.BackColor = System.Drawing.Color.Transparent
        Me.lDept1.Location = New System.Drawing.Point(10, 79)
        Me.lDept1.Name = "lDept1"
        Me.lDept1.Size = New System.Drawing.Size(80, 21)
        Me.lDept1.TabIndex = 32
        Me.lDept1.Text = "Departamento"
        Me.lDept1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome1
        '
        Me.lNome1.BackColor = System.Drawing.Color.Transparent
        Me.lNome1.Location = New System.Drawing.Point(10, 29)
        Me.lNome1.Name = "lNome1"
        Me.lNome1.Size = New System.Drawing.Size(80, 21)
        Me.lNome1.TabIndex = 31
        Me.lNome1.Text = "Nome"
        Me.lNome1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lemail1
        '
        Me.lemail1.BackColor = System.Drawing.Color.Transparent
        Me.lemail1.Location = New System.Drawing.Point(10, 53)
        Me.lemail1.Name = "lemail1"
        Me.lemail1.Size = New System.Drawing.Size(80, 21)
        Me.lemail1.TabIndex = 30
        Me.lemail1.Text = "Email"
        Me.lemail1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel1
        '
        Me.lTel1.BackColor = System.Drawing.Color.Transparent
        Me.lTel1.Location = New System.Drawing.Point(10, 103)
        Me.lTel1.Name = "lTel1"
        Me.lTel1.Size = New System.Drawing.Size(80, 21)
        Me.lTel1.TabIndex = 29
        Me.lTel1.Text = "Telefone"
        Me.lTel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NORVALIA_CRM_Add_Actividade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 704)
        Me.Controls.Add(Me.NicePanel6)
        Me.Controls.Add(Me.NicePanel8)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.NicePanel7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NORVALIA_CRM_Add_Actividade"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actividade"
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sDt6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpInd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sCampName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampanha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel8.ResumeLayout(False)
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sDt6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sDt5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDt4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDt3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDt2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDt1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sNotes As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents btnTabTipos As System.Windows.Forms.Button
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTypeAct As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sStat As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFollowUpInd As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sFollowUpDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sCampName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCampanha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents NicePanel8 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel4 As System.Windows.Forms.Label
    Friend WithEvents lDept4 As System.Windows.Forms.Label
    Friend WithEvents lNome4 As System.Windows.Forms.Label
    Friend WithEvents lEmail4 As System.Windows.Forms.Label
    Friend WithEvents lTel4 As System.Windows.Forms.Label
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel2 As System.Windows.Forms.Label
    Friend WithEvents lDept2 As System.Windows.Forms.Label
    Friend WithEvents lNome2 As System.Windows.Forms.Label
    Friend WithEvents lEmail2 As System.Windows.Forms.Label
    Friend WithEvents lTel2 As System.Windows.Forms.Label
    Friend WithEvents NicePanel7 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel3 As System.Windows.Forms.Label
    Friend WithEvents lDept3 As System.Windows.Forms.Label
    Friend WithEvents lNome3 As System.Windows.Forms.Label
    Friend WithEvents lEmail3 As System.Windows.Forms.Label
    Friend WithEvents lTel3 As System.Windows.Forms.Label
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel1 As System.Windows.Forms.Label
    Friend WithEvents lDept1 As System.Windows.Forms.Label
    Friend WithEvents lNome1 As System.Windows.Forms.Label
    Friend WithEvents lemail1 As System.Windows.Forms.Label
    Friend WithEvents lTel1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit

End Class
