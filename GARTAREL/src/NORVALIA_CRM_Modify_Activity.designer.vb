<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_Modify_Activity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_CRM_Modify_Activity))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sDt1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTx1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sDt6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTx6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sDt5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTx5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDt4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTx4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDt3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTx3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDt2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTx2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTypeAct = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sStat = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFollowUpInd = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sFollowUpDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sCampName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCampanha = New AxPOWEREDITLib.AxPowerEdit()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel1 = New System.Windows.Forms.Label()
        Me.lDept1 = New System.Windows.Forms.Label()
        Me.lNome1 = New System.Windows.Forms.Label()
        Me.lemail1 = New System.Windows.Forms.Label()
        Me.lTel1 = New System.Windows.Forms.Label()
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel4 = New System.Windows.Forms.Label()
        Me.lDept4 = New System.Windows.Forms.Label()
        Me.lNome4 = New System.Windows.Forms.Label()
        Me.lEmail4 = New System.Windows.Forms.Label()
        Me.lTel4 = New System.Windows.Forms.Label()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel2 = New System.Windows.Forms.Label()
        Me.lDept2 = New System.Windows.Forms.Label()
        Me.lNome2 = New System.Windows.Forms.Label()
        Me.lEmail2 = New System.Windows.Forms.Label()
        Me.lTel2 = New System.Windows.Forms.Label()
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel()
        Me.sMobile3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDept3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNome3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMovel3 = New System.Windows.Forms.Label()
        Me.lDept3 = New System.Windows.Forms.Label()
        Me.lNome3 = New System.Windows.Forms.Label()
        Me.lEmail3 = New System.Windows.Forms.Label()
        Me.lTel3 = New System.Windows.Forms.Label()
        Me.xbtn3 = New Infragistics.Win.Misc.UltraButton()
        Me.xbtn4 = New Infragistics.Win.Misc.UltraButton()
        Me.xbtn1 = New Infragistics.Win.Misc.UltraButton()
        Me.xbtn2 = New Infragistics.Win.Misc.UltraButton()
        Me.btnMail = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        CType(Me.sDt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTx1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox2.SuspendLayout()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpInd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampanha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(11, 230)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 21)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Descrição"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 21)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Cliente"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDt1
        '
        Me.sDt1.Location = New System.Drawing.Point(497, 51)
        Me.sDt1.Name = "sDt1"
        Me.sDt1.OcxState = CType(resources.GetObject("sDt1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt1.Size = New System.Drawing.Size(96, 22)
        Me.sDt1.TabIndex = 2
        '
        'sTx1
        '
        Me.sTx1.Location = New System.Drawing.Point(497, 75)
        Me.sTx1.Name = "sTx1"
        Me.sTx1.OcxState = CType(resources.GetObject("sTx1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx1.Size = New System.Drawing.Size(330, 68)
        Me.sTx1.TabIndex = 3
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.FullSize
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.btnMail)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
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
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Make_Believe
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Modifica Actividade"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(4, 4)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(837, 692)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.RadialHighlight
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(659, 663)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(164, 21)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "NORVALIA_CRM_Add_Actividade"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(802, 570)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 21)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "6"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDt6
        '
        Me.sDt6.Location = New System.Drawing.Point(497, 567)
        Me.sDt6.Name = "sDt6"
        Me.sDt6.OcxState = CType(resources.GetObject("sDt6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt6.Size = New System.Drawing.Size(96, 22)
        Me.sDt6.TabIndex = 12
        '
        'sTx6
        '
        Me.sTx6.Location = New System.Drawing.Point(497, 591)
        Me.sTx6.Name = "sTx6"
        Me.sTx6.OcxState = CType(resources.GetObject("sTx6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx6.Size = New System.Drawing.Size(330, 68)
        Me.sTx6.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(802, 466)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 21)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "5"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(802, 361)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 21)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(802, 259)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 21)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(802, 156)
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
        Me.Label10.Location = New System.Drawing.Point(802, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 21)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDt5
        '
        Me.sDt5.Location = New System.Drawing.Point(497, 463)
        Me.sDt5.Name = "sDt5"
        Me.sDt5.OcxState = CType(resources.GetObject("sDt5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt5.Size = New System.Drawing.Size(96, 22)
        Me.sDt5.TabIndex = 10
        '
        'sTx5
        '
        Me.sTx5.Location = New System.Drawing.Point(497, 487)
        Me.sTx5.Name = "sTx5"
        Me.sTx5.OcxState = CType(resources.GetObject("sTx5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx5.Size = New System.Drawing.Size(330, 68)
        Me.sTx5.TabIndex = 11
        '
        'sDt4
        '
        Me.sDt4.Location = New System.Drawing.Point(497, 358)
        Me.sDt4.Name = "sDt4"
        Me.sDt4.OcxState = CType(resources.GetObject("sDt4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt4.Size = New System.Drawing.Size(96, 22)
        Me.sDt4.TabIndex = 8
        '
        'sTx4
        '
        Me.sTx4.Location = New System.Drawing.Point(497, 382)
        Me.sTx4.Name = "sTx4"
        Me.sTx4.OcxState = CType(resources.GetObject("sTx4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx4.Size = New System.Drawing.Size(330, 68)
        Me.sTx4.TabIndex = 9
        '
        'sDt3
        '
        Me.sDt3.Location = New System.Drawing.Point(497, 255)
        Me.sDt3.Name = "sDt3"
        Me.sDt3.OcxState = CType(resources.GetObject("sDt3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt3.Size = New System.Drawing.Size(96, 22)
        Me.sDt3.TabIndex = 6
        '
        'sTx3
        '
        Me.sTx3.Location = New System.Drawing.Point(497, 279)
        Me.sTx3.Name = "sTx3"
        Me.sTx3.OcxState = CType(resources.GetObject("sTx3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx3.Size = New System.Drawing.Size(330, 68)
        Me.sTx3.TabIndex = 7
        '
        'sDt2
        '
        Me.sDt2.Location = New System.Drawing.Point(497, 152)
        Me.sDt2.Name = "sDt2"
        Me.sDt2.OcxState = CType(resources.GetObject("sDt2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDt2.Size = New System.Drawing.Size(96, 22)
        Me.sDt2.TabIndex = 4
        '
        'sTx2
        '
        Me.sTx2.Location = New System.Drawing.Point(497, 176)
        Me.sTx2.Name = "sTx2"
        Me.sTx2.OcxState = CType(resources.GetObject("sTx2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTx2.Size = New System.Drawing.Size(330, 68)
        Me.sTx2.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.sEmail)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.sPhone)
        Me.GroupBox2.Controls.Add(Me.Label18)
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
        Me.GroupBox2.Location = New System.Drawing.Point(11, 235)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(478, 360)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(12, 121)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 21)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Email"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(130, 123)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(284, 22)
        Me.sEmail.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(11, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 21)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Telefone"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(130, 98)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(125, 22)
        Me.sPhone.TabIndex = 17
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(130, 226)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(330, 68)
        Me.sDescr.TabIndex = 7
        '
        'sTypeAct
        '
        Me.sTypeAct.CausesValidation = False
        Me.sTypeAct.DataSource = Nothing
        Me.sTypeAct.Location = New System.Drawing.Point(130, 25)
        Me.sTypeAct.Name = "sTypeAct"
        Me.sTypeAct.OcxState = CType(resources.GetObject("sTypeAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypeAct.Size = New System.Drawing.Size(96, 21)
        Me.sTypeAct.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(11, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 21)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Tipo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(130, 203)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(96, 21)
        Me.sVend.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(11, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 21)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Data"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStat
        '
        Me.sStat.CausesValidation = False
        Me.sStat.DataSource = Nothing
        Me.sStat.Location = New System.Drawing.Point(130, 155)
        Me.sStat.Name = "sStat"
        Me.sStat.OcxState = CType(resources.GetObject("sStat.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStat.Size = New System.Drawing.Size(96, 21)
        Me.sStat.TabIndex = 4
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(130, 49)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(96, 22)
        Me.sDate.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(13, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 21)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Contacto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(11, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 21)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Vendedor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(130, 73)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(284, 22)
        Me.sContact.TabIndex = 3
        '
        'sFollowUpInd
        '
        Me.sFollowUpInd.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.sFollowUpInd.Location = New System.Drawing.Point(130, 177)
        Me.sFollowUpInd.Name = "sFollowUpInd"
        Me.sFollowUpInd.Size = New System.Drawing.Size(126, 24)
        Me.sFollowUpInd.TabIndex = 5
        Me.sFollowUpInd.Text = "Fazer Follow Up"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(11, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 21)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Situação"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sFollowUpDate
        '
        Me.sFollowUpDate.Location = New System.Drawing.Point(130, 178)
        Me.sFollowUpDate.Name = "sFollowUpDate"
        Me.sFollowUpDate.OcxState = CType(resources.GetObject("sFollowUpDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFollowUpDate.Size = New System.Drawing.Size(96, 22)
        Me.sFollowUpDate.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(11, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 21)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Follow up em"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sCliCode)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.sCampName)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lCli)
        Me.GroupBox1.Controls.Add(Me.sNumber)
        Me.GroupBox1.Controls.Add(Me.sCampanha)
        Me.GroupBox1.Controls.Add(Me.sName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 177)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(133, 27)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(98, 24)
        Me.sCliCode.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(13, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 22)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Nome da Campanha"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCampName
        '
        Me.sCampName.Location = New System.Drawing.Point(134, 126)
        Me.sCampName.Name = "sCampName"
        Me.sCampName.OcxState = CType(resources.GetObject("sCampName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampName.Size = New System.Drawing.Size(283, 22)
        Me.sCampName.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 21)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Nome"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(13, 79)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(115, 21)
        Me.lCli.TabIndex = 7
        Me.lCli.Text = "Número"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(134, 79)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(95, 22)
        Me.sNumber.TabIndex = 2
        '
        'sCampanha
        '
        Me.sCampanha.Location = New System.Drawing.Point(134, 103)
        Me.sCampanha.Name = "sCampanha"
        Me.sCampanha.OcxState = CType(resources.GetObject("sCampanha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampanha.Size = New System.Drawing.Size(95, 21)
        Me.sCampanha.TabIndex = 3
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(134, 54)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(283, 22)
        Me.sName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 21)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Campanha"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.FullSize
        ContainerImage2.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage2
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sMobile1)
        Me.NicePanel5.Controls.Add(Me.xbtn1)
        Me.NicePanel5.Controls.Add(Me.sDept1)
        Me.NicePanel5.Controls.Add(Me.sPhone1)
        Me.NicePanel5.Controls.Add(Me.sEmail1)
        Me.NicePanel5.Controls.Add(Me.sNome1)
        Me.NicePanel5.Controls.Add(Me.lMovel1)
        Me.NicePanel5.Controls.Add(Me.lDept1)
        Me.NicePanel5.Controls.Add(Me.lNome1)
        Me.NicePanel5.Controls.Add(Me.lemail1)
        Me.NicePanel5.Controls.Add(Me.lTel1)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage3
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.To_Do_List
        HeaderImage4.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage4
        Me.NicePanel5.HeaderText = "Contact Principal"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(848, 6)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(410, 159)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.RadialHighlight
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel5.Style = PanelStyle2
        Me.NicePanel5.TabIndex = 5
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
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.FullSize
        ContainerImage3.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage3
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.xbtn4)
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
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage5
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.To_Do_List
        HeaderImage6.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage6
        Me.NicePanel8.HeaderText = "Contacto 4"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(849, 538)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(410, 160)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.RadialHighlight
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel8.Style = PanelStyle3
        Me.NicePanel8.TabIndex = 10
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
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.FullSize
        ContainerImage4.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage4
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.sMobile2)
        Me.NicePanel6.Controls.Add(Me.sDept2)
        Me.NicePanel6.Controls.Add(Me.xbtn2)
        Me.NicePanel6.Controls.Add(Me.sPhone2)
        Me.NicePanel6.Controls.Add(Me.sEmail2)
        Me.NicePanel6.Controls.Add(Me.sNome2)
        Me.NicePanel6.Controls.Add(Me.lMovel2)
        Me.NicePanel6.Controls.Add(Me.lDept2)
        Me.NicePanel6.Controls.Add(Me.lNome2)
        Me.NicePanel6.Controls.Add(Me.lEmail2)
        Me.NicePanel6.Controls.Add(Me.lTel2)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage7
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.To_Do_List
        HeaderImage8.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage8
        Me.NicePanel6.HeaderText = "Contacto 2"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(848, 177)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(410, 162)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.RadialHighlight
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel6.Style = PanelStyle4
        Me.NicePanel6.TabIndex = 8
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
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.FullSize
        ContainerImage5.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage5
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.xbtn3)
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
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage9
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.To_Do_List
        HeaderImage10.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage10
        Me.NicePanel7.HeaderText = "Contacto 3"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(848, 355)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(410, 164)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.RadialHighlight
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel7.Style = PanelStyle5
        Me.NicePanel7.TabIndex = 9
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
        'xbtn3
        '
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Appearance15.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn3.Appearance = Appearance15
        Me.xbtn3.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn3.Location = New System.Drawing.Point(352, 108)
        Me.xbtn3.Name = "xbtn3"
        Me.xbtn3.Size = New System.Drawing.Size(48, 48)
        Me.xbtn3.TabIndex = 178
        '
        'xbtn4
        '
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Appearance17.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn4.Appearance = Appearance17
        Me.xbtn4.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn4.Location = New System.Drawing.Point(352, 101)
        Me.xbtn4.Name = "xbtn4"
        Me.xbtn4.Size = New System.Drawing.Size(48, 48)
        Me.xbtn4.TabIndex = 179
        '
        'xbtn1
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Appearance14.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn1.Appearance = Appearance14
        Me.xbtn1.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn1.Location = New System.Drawing.Point(352, 100)
        Me.xbtn1.Name = "xbtn1"
        Me.xbtn1.Size = New System.Drawing.Size(48, 48)
        Me.xbtn1.TabIndex = 176
        '
        'xbtn2
        '
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Appearance16.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.xbtn2.Appearance = Appearance16
        Me.xbtn2.ImageSize = New System.Drawing.Size(32, 32)
        Me.xbtn2.Location = New System.Drawing.Point(350, 106)
        Me.xbtn2.Name = "xbtn2"
        Me.xbtn2.Size = New System.Drawing.Size(48, 48)
        Me.xbtn2.TabIndex = 177
        '
        'btnMail
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnMail.Appearance = Appearance9
        Me.btnMail.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnMail.Location = New System.Drawing.Point(154, 612)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Size = New System.Drawing.Size(102, 47)
        Me.btnMail.TabIndex = 246
        Me.btnMail.Text = "Mail"
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(267, 612)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(102, 47)
        Me.btnSave.TabIndex = 245
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Salva"
        '
        'btnReturn
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(381, 612)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(102, 47)
        Me.btnReturn.TabIndex = 244
        Me.btnReturn.Text = "Retorna"
        '
        'btnNext
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance5
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(83, 612)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 48)
        Me.btnNext.TabIndex = 248
        '
        'btnPrev
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Appearance13.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance13
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(27, 612)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 48)
        Me.btnPrev.TabIndex = 247
        '
        'NORVALIA_CRM_Modify_Activity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 704)
        Me.Controls.Add(Me.NicePanel8)
        Me.Controls.Add(Me.NicePanel6)
        Me.Controls.Add(Me.NicePanel7)
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NORVALIA_CRM_Modify_Activity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica Actividade"
        CType(Me.sDt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTx1, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypeAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpInd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFollowUpDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampanha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDt1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTx1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label16 As System.Windows.Forms.Label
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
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
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sCampName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCampanha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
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
    Friend WithEvents xbtn1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents xbtn4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents xbtn2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents xbtn3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnMail As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
End Class
