<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_Locais
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lEmail As System.Windows.Forms.Label
    Friend WithEvents lFax As System.Windows.Forms.Label
    Friend WithEvents lPhone As System.Windows.Forms.Label
    Friend WithEvents sCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lCountry As System.Windows.Forms.Label
    Friend WithEvents lPost As System.Windows.Forms.Label
    Friend WithEvents lLoc As System.Windows.Forms.Label
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sLocNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnModify As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sLocCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Infragistics.Win.Misc.UltraButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NORVALIA_Locais))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id", 2)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.sLocCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnDelete = New Infragistics.Win.Misc.UltraButton()
        Me.sLocNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.lCont = New System.Windows.Forms.Label()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.lEmail = New System.Windows.Forms.Label()
        Me.lFax = New System.Windows.Forms.Label()
        Me.lPhone = New System.Windows.Forms.Label()
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lCountry = New System.Windows.Forms.Label()
        Me.lPost = New System.Windows.Forms.Label()
        Me.lLoc = New System.Windows.Forms.Label()
        Me.lEnd = New System.Windows.Forms.Label()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnAdd = New Infragistics.Win.Misc.UltraButton()
        Me.btnModify = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NicePanel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage1
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.PictureBox1)
        Me.NicePanel5.Controls.Add(Me.sLocCode)
        Me.NicePanel5.Controls.Add(Me.Label2)
        Me.NicePanel5.Controls.Add(Me.btnDelete)
        Me.NicePanel5.Controls.Add(Me.sLocNm)
        Me.NicePanel5.Controls.Add(Me.Label1)
        Me.NicePanel5.Controls.Add(Me.sContact)
        Me.NicePanel5.Controls.Add(Me.lCont)
        Me.NicePanel5.Controls.Add(Me.sEmail)
        Me.NicePanel5.Controls.Add(Me.btnSave)
        Me.NicePanel5.Controls.Add(Me.sFax)
        Me.NicePanel5.Controls.Add(Me.sPhone)
        Me.NicePanel5.Controls.Add(Me.lEmail)
        Me.NicePanel5.Controls.Add(Me.lFax)
        Me.NicePanel5.Controls.Add(Me.lPhone)
        Me.NicePanel5.Controls.Add(Me.sCountry)
        Me.NicePanel5.Controls.Add(Me.sPtlNm)
        Me.NicePanel5.Controls.Add(Me.sPostal)
        Me.NicePanel5.Controls.Add(Me.sCity)
        Me.NicePanel5.Controls.Add(Me.sAddr2)
        Me.NicePanel5.Controls.Add(Me.sAddr1)
        Me.NicePanel5.Controls.Add(Me.lCountry)
        Me.NicePanel5.Controls.Add(Me.lPost)
        Me.NicePanel5.Controls.Add(Me.lLoc)
        Me.NicePanel5.Controls.Add(Me.lEnd)
        Me.NicePanel5.Dock = System.Windows.Forms.DockStyle.Right
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage1
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel5.HeaderImage = HeaderImage2
        Me.NicePanel5.HeaderText = "Local de Entrega"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(470, 0)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(467, 568)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel5.Style = PanelStyle1
        Me.NicePanel5.TabIndex = 1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(161, 344)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 251
        Me.PictureBox1.TabStop = False
        Me.sLocCode.Location = New System.Drawing.Point(96, 59)
        Me.sLocCode.Name = "sLocCode"
        Me.sLocCode.OcxState = CType(resources.GetObject("sLocCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocCode.Size = New System.Drawing.Size(29, 22)
        Me.sLocCode.TabIndex = 0
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 21)
        Me.Label2.TabIndex = 207
        Me.Label2.Text = "Cód do Local"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnDelete.Appearance = Appearance1
        Me.btnDelete.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDelete.Location = New System.Drawing.Point(234, 494)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 44)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.TabStop = False
        Me.btnDelete.Text = "Elimina"
        Me.sLocNm.Location = New System.Drawing.Point(96, 83)
        Me.sLocNm.Name = "sLocNm"
        Me.sLocNm.OcxState = CType(resources.GetObject("sLocNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocNm.Size = New System.Drawing.Size(328, 22)
        Me.sLocNm.TabIndex = 1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Descrição"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sContact.Location = New System.Drawing.Point(96, 107)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(328, 22)
        Me.sContact.TabIndex = 2
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(8, 107)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(88, 21)
        Me.lCont.TabIndex = 52
        Me.lCont.Text = "Contacto"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sEmail.Location = New System.Drawing.Point(96, 299)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(328, 22)
        Me.sEmail.TabIndex = 11
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(122, 494)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 12
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Salva"
        Me.sFax.Location = New System.Drawing.Point(96, 275)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(208, 22)
        Me.sFax.TabIndex = 10
        Me.sPhone.Location = New System.Drawing.Point(96, 251)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(208, 22)
        Me.sPhone.TabIndex = 9
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Location = New System.Drawing.Point(8, 299)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(88, 21)
        Me.lEmail.TabIndex = 50
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFax.BackColor = System.Drawing.Color.Transparent
        Me.lFax.Location = New System.Drawing.Point(8, 275)
        Me.lFax.Name = "lFax"
        Me.lFax.Size = New System.Drawing.Size(88, 21)
        Me.lFax.TabIndex = 49
        Me.lFax.Text = "Fax"
        Me.lFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lPhone.BackColor = System.Drawing.Color.Transparent
        Me.lPhone.Location = New System.Drawing.Point(8, 251)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(88, 22)
        Me.lPhone.TabIndex = 48
        Me.lPhone.Text = "Telefone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sCountry.Location = New System.Drawing.Point(96, 227)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(280, 22)
        Me.sCountry.TabIndex = 8
        Me.sPtlNm.Location = New System.Drawing.Point(208, 203)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(216, 22)
        Me.sPtlNm.TabIndex = 7
        Me.sPostal.Location = New System.Drawing.Point(96, 203)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(104, 22)
        Me.sPostal.TabIndex = 6
        Me.sCity.Location = New System.Drawing.Point(96, 179)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(328, 22)
        Me.sCity.TabIndex = 5
        Me.sAddr2.Location = New System.Drawing.Point(96, 155)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(328, 22)
        Me.sAddr2.TabIndex = 4
        Me.sAddr1.Location = New System.Drawing.Point(96, 131)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(328, 22)
        Me.sAddr1.TabIndex = 3
        Me.lCountry.BackColor = System.Drawing.Color.Transparent
        Me.lCountry.Location = New System.Drawing.Point(8, 227)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(88, 21)
        Me.lCountry.TabIndex = 44
        Me.lCountry.Text = "País"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lPost.BackColor = System.Drawing.Color.Transparent
        Me.lPost.Location = New System.Drawing.Point(8, 203)
        Me.lPost.Name = "lPost"
        Me.lPost.Size = New System.Drawing.Size(88, 21)
        Me.lPost.TabIndex = 43
        Me.lPost.Text = "Código Postal"
        Me.lPost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lLoc.BackColor = System.Drawing.Color.Transparent
        Me.lLoc.Location = New System.Drawing.Point(8, 179)
        Me.lLoc.Name = "lLoc"
        Me.lLoc.Size = New System.Drawing.Size(88, 21)
        Me.lLoc.TabIndex = 42
        Me.lLoc.Text = "Localidade"
        Me.lLoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(8, 131)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(88, 21)
        Me.lEnd.TabIndex = 41
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(237, 485)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "Retorna"
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage2
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.Label9)
        Me.NicePanel4.Controls.Add(Me.btnNext)
        Me.NicePanel4.Controls.Add(Me.btnPrev)
        Me.NicePanel4.Controls.Add(Me.UltraGrid1)
        Me.NicePanel4.Controls.Add(Me.btnModify)
        Me.NicePanel4.Controls.Add(Me.btnReturn)
        Me.NicePanel4.Controls.Add(Me.btnAdd)
        Me.NicePanel4.Dock = System.Windows.Forms.DockStyle.Left
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage3
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage4
        Me.NicePanel4.HeaderText = "Locais de Entrega"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(467, 568)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle4.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel4.Style = PanelStyle2
        Me.NicePanel4.TabIndex = 0
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn1.CellAppearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 2
        UltraGridColumn1.Width = 70
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 404
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Width = 33
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(451, 423)
        Me.UltraGrid1.TabIndex = 0
        Appearance8.Image = resources.GetObject("Appearance8.Image")
        Me.btnAdd.Appearance = Appearance8
        Me.btnAdd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAdd.Location = New System.Drawing.Point(17, 485)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 44)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Novo"
        Appearance9.Image = resources.GetObject("Appearance9.Image")
        Me.btnModify.Appearance = Appearance9
        Me.btnModify.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnModify.Location = New System.Drawing.Point(126, 485)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(96, 44)
        Me.btnModify.TabIndex = 3
        Me.btnModify.Text = "Edita"
        Appearance10.Image = resources.GetObject("Appearance10.Image")
        Appearance10.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance10
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(404, 485)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 9
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance11
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(348, 485)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 8
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(13, 544)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 15)
        Me.Label9.TabIndex = 249
        Me.Label9.Text = "NORVALIA_Locais"
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(937, 568)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NORVALIA_Locais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dranovik 2000"
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel4.PerformLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
