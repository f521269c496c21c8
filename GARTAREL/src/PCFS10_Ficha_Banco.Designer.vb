<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFS10_Ficha_Banco
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents pNotes As PureComponents.NicePanel.NicePanel
    Friend WithEvents pAddress As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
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
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel8 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sDept4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDept4 As System.Windows.Forms.Label
    Friend WithEvents lNome4 As System.Windows.Forms.Label
    Friend WithEvents lEmail4 As System.Windows.Forms.Label
    Friend WithEvents lTel4 As System.Windows.Forms.Label
    Friend WithEvents NicePanel7 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sDept3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDept3 As System.Windows.Forms.Label
    Friend WithEvents lNome3 As System.Windows.Forms.Label
    Friend WithEvents lEmail3 As System.Windows.Forms.Label
    Friend WithEvents lTel3 As System.Windows.Forms.Label
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sDept2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDept2 As System.Windows.Forms.Label
    Friend WithEvents lNome2 As System.Windows.Forms.Label
    Friend WithEvents lEmail2 As System.Windows.Forms.Label
    Friend WithEvents lTel2 As System.Windows.Forms.Label
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sDept1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDept1 As System.Windows.Forms.Label
    Friend WithEvents lNome1 As System.Windows.Forms.Label
    Friend WithEvents lemail1 As System.Windows.Forms.Label
    Friend WithEvents lTel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sNIB As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sManager As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAcctNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAccount As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTel As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOpenDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBalDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRemarks As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAcctTp As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sContact4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContact3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContact2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContact1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTel4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTel3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTel2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTel1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBalMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBalInit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sLimCred As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox3 As PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFS10_Ficha_Banco))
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
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.sManager = New AxPOWEREDITLib.AxPowerEdit()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.lCont = New System.Windows.Forms.Label()
        Me.lName = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sAcctNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sLimCred = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sBalInit = New AxPOWEREDITLib.AxPowerEdit()
        Me.sBalMin = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAcctTp = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lTip = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sOpenDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDate = New System.Windows.Forms.Label()
        Me.lVAT = New System.Windows.Forms.Label()
        Me.sAccount = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sNIB = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sBalDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pNotes = New PureComponents.NicePanel.NicePanel()
        Me.sRemarks = New AxPOWEREDITLib.AxPowerEdit()
        Me.pAddress = New PureComponents.NicePanel.NicePanel()
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTel = New AxPOWEREDITLib.AxPowerEdit()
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
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel()
        Me.sDept4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTel4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDept4 = New System.Windows.Forms.Label()
        Me.lNome4 = New System.Windows.Forms.Label()
        Me.lEmail4 = New System.Windows.Forms.Label()
        Me.lTel4 = New System.Windows.Forms.Label()
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel()
        Me.sDept3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTel3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDept3 = New System.Windows.Forms.Label()
        Me.lNome3 = New System.Windows.Forms.Label()
        Me.lEmail3 = New System.Windows.Forms.Label()
        Me.lTel3 = New System.Windows.Forms.Label()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.sDept2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTel2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDept2 = New System.Windows.Forms.Label()
        Me.lNome2 = New System.Windows.Forms.Label()
        Me.lEmail2 = New System.Windows.Forms.Label()
        Me.lTel2 = New System.Windows.Forms.Label()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.sDept1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTel1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sContact1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDept1 = New System.Windows.Forms.Label()
        Me.lNome1 = New System.Windows.Forms.Label()
        Me.lemail1 = New System.Windows.Forms.Label()
        Me.lTel1 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAcctNm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sLimCred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBalInit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBalMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAcctTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOpenDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBalDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pNotes.SuspendLayout()
        CType(Me.sRemarks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pAddress.SuspendLayout()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel8.SuspendLayout()
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel6.SuspendLayout()
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel4)
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel1)
        Me.UltraTabPageControl1.Controls.Add(Me.pNotes)
        Me.UltraTabPageControl1.Controls.Add(Me.pAddress)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(828, 422)
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage1
        Me.NicePanel4.Controls.Add(Me.sManager)
        Me.NicePanel4.Controls.Add(Me.sName)
        Me.NicePanel4.Controls.Add(Me.sCode)
        Me.NicePanel4.Controls.Add(Me.lCont)
        Me.NicePanel4.Controls.Add(Me.lName)
        Me.NicePanel4.Controls.Add(Me.lCli)
        Me.NicePanel4.Controls.Add(Me.Label2)
        Me.NicePanel4.Controls.Add(Me.sAcctNm)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage1
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage2
        Me.NicePanel4.HeaderText = "NicePanel4"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(16, 8)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(464, 136)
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
        PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel4.Style = PanelStyle1
        Me.NicePanel4.TabIndex = 0
        '
        'sManager
        '
        Me.sManager.Location = New System.Drawing.Point(124, 96)
        Me.sManager.Name = "sManager"
        Me.sManager.OcxState = CType(resources.GetObject("sManager.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sManager.Size = New System.Drawing.Size(328, 22)
        Me.sManager.TabIndex = 3
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(124, 48)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(328, 22)
        Me.sName.TabIndex = 1
        '
        'sCode
        '
        Me.sCode.Location = New System.Drawing.Point(124, 24)
        Me.sCode.Name = "sCode"
        Me.sCode.OcxState = CType(resources.GetObject("sCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCode.Size = New System.Drawing.Size(96, 22)
        Me.sCode.TabIndex = 0
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(8, 96)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(112, 21)
        Me.lCont.TabIndex = 24
        Me.lCont.Text = "Gerente"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(8, 48)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(112, 21)
        Me.lName.TabIndex = 23
        Me.lName.Text = "Nome do Banco"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(8, 24)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(112, 21)
        Me.lCli.TabIndex = 22
        Me.lCli.Text = "Código do Banco"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Nome da Conta"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAcctNm
        '
        Me.sAcctNm.Location = New System.Drawing.Point(124, 72)
        Me.sAcctNm.Name = "sAcctNm"
        Me.sAcctNm.OcxState = CType(resources.GetObject("sAcctNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAcctNm.Size = New System.Drawing.Size(328, 22)
        Me.sAcctNm.TabIndex = 2
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sLimCred)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sBalInit)
        Me.NicePanel1.Controls.Add(Me.sBalMin)
        Me.NicePanel1.Controls.Add(Me.sAcctTp)
        Me.NicePanel1.Controls.Add(Me.lTip)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sOpenDt)
        Me.NicePanel1.Controls.Add(Me.lDate)
        Me.NicePanel1.Controls.Add(Me.lVAT)
        Me.NicePanel1.Controls.Add(Me.sAccount)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sNIB)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sBalDt)
        Me.NicePanel1.Controls.Add(Me.Label4)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Diversos"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(488, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(328, 240)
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
        PanelHeaderStyle4.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 1
        '
        'sLimCred
        '
        Me.sLimCred.Location = New System.Drawing.Point(136, 200)
        Me.sLimCred.Name = "sLimCred"
        Me.sLimCred.OcxState = CType(resources.GetObject("sLimCred.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLimCred.Size = New System.Drawing.Size(88, 22)
        Me.sLimCred.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(24, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 21)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Limite de Crédito"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sBalInit
        '
        Me.sBalInit.Location = New System.Drawing.Point(136, 104)
        Me.sBalInit.Name = "sBalInit"
        Me.sBalInit.OcxState = CType(resources.GetObject("sBalInit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBalInit.Size = New System.Drawing.Size(88, 22)
        Me.sBalInit.TabIndex = 3
        '
        'sBalMin
        '
        Me.sBalMin.Location = New System.Drawing.Point(136, 152)
        Me.sBalMin.Name = "sBalMin"
        Me.sBalMin.OcxState = CType(resources.GetObject("sBalMin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBalMin.Size = New System.Drawing.Size(88, 22)
        Me.sBalMin.TabIndex = 5
        '
        'sAcctTp
        '
        Me.sAcctTp.CausesValidation = False
        Me.sAcctTp.DataSource = Nothing
        Me.sAcctTp.Location = New System.Drawing.Point(136, 176)
        Me.sAcctTp.Name = "sAcctTp"
        Me.sAcctTp.OcxState = CType(resources.GetObject("sAcctTp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAcctTp.Size = New System.Drawing.Size(56, 21)
        Me.sAcctTp.TabIndex = 6
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(24, 176)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(112, 21)
        Me.lTip.TabIndex = 40
        Me.lTip.Text = "Tipo de Conta"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(24, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 21)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Data do Balanço"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOpenDt
        '
        Me.sOpenDt.Location = New System.Drawing.Point(136, 32)
        Me.sOpenDt.Name = "sOpenDt"
        Me.sOpenDt.OcxState = CType(resources.GetObject("sOpenDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOpenDt.Size = New System.Drawing.Size(88, 22)
        Me.sOpenDt.TabIndex = 0
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(24, 32)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(112, 24)
        Me.lDate.TabIndex = 1
        Me.lDate.Text = "Data de Abertura"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(24, 56)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(112, 21)
        Me.lVAT.TabIndex = 25
        Me.lVAT.Text = "Nº de Conta"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAccount
        '
        Me.sAccount.Location = New System.Drawing.Point(136, 56)
        Me.sAccount.Name = "sAccount"
        Me.sAccount.OcxState = CType(resources.GetObject("sAccount.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAccount.Size = New System.Drawing.Size(88, 22)
        Me.sAccount.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 21)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "NIB"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNIB
        '
        Me.sNIB.Location = New System.Drawing.Point(136, 80)
        Me.sNIB.Name = "sNIB"
        Me.sNIB.OcxState = CType(resources.GetObject("sNIB.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNIB.Size = New System.Drawing.Size(152, 22)
        Me.sNIB.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(24, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 21)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Balanço Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sBalDt
        '
        Me.sBalDt.Location = New System.Drawing.Point(136, 128)
        Me.sBalDt.Name = "sBalDt"
        Me.sBalDt.OcxState = CType(resources.GetObject("sBalDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBalDt.Size = New System.Drawing.Size(88, 22)
        Me.sBalDt.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(24, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Balanço Minímo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pNotes
        '
        Me.pNotes.BackColor = System.Drawing.Color.Transparent
        Me.pNotes.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.pNotes.ContainerImage = ContainerImage3
        Me.pNotes.ContextMenuButton = False
        Me.pNotes.Controls.Add(Me.sRemarks)
        HeaderImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.pNotes.FooterImage = HeaderImage5
        Me.pNotes.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pNotes.FooterVisible = False
        Me.pNotes.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(26, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.pNotes.HeaderImage = HeaderImage6
        Me.pNotes.HeaderText = "Notas Diversas / Observações"
        Me.pNotes.IsExpanded = True
        Me.pNotes.Location = New System.Drawing.Point(488, 256)
        Me.pNotes.Name = "pNotes"
        Me.pNotes.OriginalFooterVisible = False
        Me.pNotes.OriginalHeight = 0
        Me.pNotes.Resizable = False
        Me.pNotes.Size = New System.Drawing.Size(328, 160)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle5.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle6.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.pNotes.Style = PanelStyle3
        Me.pNotes.TabIndex = 2
        '
        'sRemarks
        '
        Me.sRemarks.Location = New System.Drawing.Point(8, 32)
        Me.sRemarks.Name = "sRemarks"
        Me.sRemarks.OcxState = CType(resources.GetObject("sRemarks.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRemarks.Size = New System.Drawing.Size(312, 120)
        Me.sRemarks.TabIndex = 0
        '
        'pAddress
        '
        Me.pAddress.BackColor = System.Drawing.Color.Transparent
        Me.pAddress.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage4.Transparency = 50
        Me.pAddress.ContainerImage = ContainerImage4
        Me.pAddress.ContextMenuButton = False
        Me.pAddress.Controls.Add(Me.sEmail)
        Me.pAddress.Controls.Add(Me.sFax)
        Me.pAddress.Controls.Add(Me.sTel)
        Me.pAddress.Controls.Add(Me.lEmail)
        Me.pAddress.Controls.Add(Me.lFax)
        Me.pAddress.Controls.Add(Me.lPhone)
        Me.pAddress.Controls.Add(Me.sCountry)
        Me.pAddress.Controls.Add(Me.sPtlNm)
        Me.pAddress.Controls.Add(Me.sPostal)
        Me.pAddress.Controls.Add(Me.sCity)
        Me.pAddress.Controls.Add(Me.sAddr2)
        Me.pAddress.Controls.Add(Me.sAddr1)
        Me.pAddress.Controls.Add(Me.lCountry)
        Me.pAddress.Controls.Add(Me.lPost)
        Me.pAddress.Controls.Add(Me.lLoc)
        Me.pAddress.Controls.Add(Me.lEnd)
        HeaderImage7.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage7.Image = Nothing
        Me.pAddress.FooterImage = HeaderImage7
        Me.pAddress.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pAddress.FooterVisible = False
        Me.pAddress.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.pAddress.HeaderImage = HeaderImage8
        Me.pAddress.HeaderText = "Endereço"
        Me.pAddress.IsExpanded = True
        Me.pAddress.Location = New System.Drawing.Point(16, 152)
        Me.pAddress.Name = "pAddress"
        Me.pAddress.OriginalFooterVisible = False
        Me.pAddress.OriginalHeight = 0
        Me.pAddress.Resizable = False
        Me.pAddress.Size = New System.Drawing.Size(464, 264)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle4.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle4.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle4.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle7.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle7.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle8.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle8.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.pAddress.Style = PanelStyle4
        Me.pAddress.TabIndex = 0
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(112, 216)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(328, 22)
        Me.sEmail.TabIndex = 8
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(112, 192)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(208, 22)
        Me.sFax.TabIndex = 7
        '
        'sTel
        '
        Me.sTel.Location = New System.Drawing.Point(112, 168)
        Me.sTel.Name = "sTel"
        Me.sTel.OcxState = CType(resources.GetObject("sTel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTel.Size = New System.Drawing.Size(208, 22)
        Me.sTel.TabIndex = 6
        '
        'lEmail
        '
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Location = New System.Drawing.Point(16, 216)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(88, 21)
        Me.lEmail.TabIndex = 34
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFax
        '
        Me.lFax.BackColor = System.Drawing.Color.Transparent
        Me.lFax.Location = New System.Drawing.Point(16, 192)
        Me.lFax.Name = "lFax"
        Me.lFax.Size = New System.Drawing.Size(88, 21)
        Me.lFax.TabIndex = 33
        Me.lFax.Text = "Fax"
        Me.lFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPhone
        '
        Me.lPhone.BackColor = System.Drawing.Color.Transparent
        Me.lPhone.Location = New System.Drawing.Point(16, 168)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(88, 22)
        Me.lPhone.TabIndex = 32
        Me.lPhone.Text = "Telefone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(112, 144)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(280, 22)
        Me.sCountry.TabIndex = 5
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(232, 120)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(208, 22)
        Me.sPtlNm.TabIndex = 4
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(112, 120)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(104, 22)
        Me.sPostal.TabIndex = 3
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(112, 96)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(328, 22)
        Me.sCity.TabIndex = 2
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(112, 72)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(328, 22)
        Me.sAddr2.TabIndex = 1
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(112, 48)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(328, 22)
        Me.sAddr1.TabIndex = 0
        '
        'lCountry
        '
        Me.lCountry.BackColor = System.Drawing.Color.Transparent
        Me.lCountry.Location = New System.Drawing.Point(16, 144)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(88, 21)
        Me.lCountry.TabIndex = 28
        Me.lCountry.Text = "País"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPost
        '
        Me.lPost.BackColor = System.Drawing.Color.Transparent
        Me.lPost.Location = New System.Drawing.Point(16, 120)
        Me.lPost.Name = "lPost"
        Me.lPost.Size = New System.Drawing.Size(88, 21)
        Me.lPost.TabIndex = 27
        Me.lPost.Text = "Código Postal"
        Me.lPost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLoc
        '
        Me.lLoc.BackColor = System.Drawing.Color.Transparent
        Me.lLoc.Location = New System.Drawing.Point(16, 96)
        Me.lLoc.Name = "lLoc"
        Me.lLoc.Size = New System.Drawing.Size(88, 21)
        Me.lLoc.TabIndex = 26
        Me.lLoc.Text = "Localidade"
        Me.lLoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(16, 48)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(88, 21)
        Me.lEnd.TabIndex = 25
        Me.lEnd.Text = "Endereço"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.PictureBox3)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel8)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel7)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel6)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel5)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(828, 422)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(16, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(88, 88)
        Me.PictureBox3.TabIndex = 27
        Me.PictureBox3.TabStop = False
        '
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage5.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage5
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.sDept4)
        Me.NicePanel8.Controls.Add(Me.sTel4)
        Me.NicePanel8.Controls.Add(Me.sEmail4)
        Me.NicePanel8.Controls.Add(Me.sContact4)
        Me.NicePanel8.Controls.Add(Me.lDept4)
        Me.NicePanel8.Controls.Add(Me.lNome4)
        Me.NicePanel8.Controls.Add(Me.lEmail4)
        Me.NicePanel8.Controls.Add(Me.lTel4)
        HeaderImage9.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage9.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage9
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage10.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage10
        Me.NicePanel8.HeaderText = "Contacto 4"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(128, 304)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(688, 96)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(223, 240, 221)
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.DarkGreen
        ContainerStyle5.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle5.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(155, 207, 152)
        ContainerStyle5.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.ForestGreen
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.LightGreen
        PanelHeaderStyle9.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(184, 233, 184)
        PanelHeaderStyle9.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.DarkSeaGreen
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(184, 233, 184)
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.DarkGreen
        PanelHeaderStyle10.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(192, 255, 192)
        PanelHeaderStyle10.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel8.Style = PanelStyle5
        Me.NicePanel8.TabIndex = 7
        '
        'sDept4
        '
        Me.sDept4.Location = New System.Drawing.Point(496, 32)
        Me.sDept4.Name = "sDept4"
        Me.sDept4.OcxState = CType(resources.GetObject("sDept4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept4.Size = New System.Drawing.Size(184, 22)
        Me.sDept4.TabIndex = 26
        '
        'sTel4
        '
        Me.sTel4.Location = New System.Drawing.Point(496, 56)
        Me.sTel4.Name = "sTel4"
        Me.sTel4.OcxState = CType(resources.GetObject("sTel4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTel4.Size = New System.Drawing.Size(184, 22)
        Me.sTel4.TabIndex = 27
        '
        'sEmail4
        '
        Me.sEmail4.Location = New System.Drawing.Point(88, 56)
        Me.sEmail4.Name = "sEmail4"
        Me.sEmail4.OcxState = CType(resources.GetObject("sEmail4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail4.Size = New System.Drawing.Size(304, 22)
        Me.sEmail4.TabIndex = 25
        '
        'sContact4
        '
        Me.sContact4.Location = New System.Drawing.Point(88, 32)
        Me.sContact4.Name = "sContact4"
        Me.sContact4.OcxState = CType(resources.GetObject("sContact4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact4.Size = New System.Drawing.Size(304, 22)
        Me.sContact4.TabIndex = 24
        '
        'lDept4
        '
        Me.lDept4.BackColor = System.Drawing.Color.Transparent
        Me.lDept4.Location = New System.Drawing.Point(416, 32)
        Me.lDept4.Name = "lDept4"
        Me.lDept4.Size = New System.Drawing.Size(88, 21)
        Me.lDept4.TabIndex = 32
        Me.lDept4.Text = "Cargo"
        Me.lDept4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome4
        '
        Me.lNome4.BackColor = System.Drawing.Color.Transparent
        Me.lNome4.Location = New System.Drawing.Point(16, 32)
        Me.lNome4.Name = "lNome4"
        Me.lNome4.Size = New System.Drawing.Size(72, 21)
        Me.lNome4.TabIndex = 31
        Me.lNome4.Text = "Nome"
        Me.lNome4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail4
        '
        Me.lEmail4.BackColor = System.Drawing.Color.Transparent
        Me.lEmail4.Location = New System.Drawing.Point(16, 56)
        Me.lEmail4.Name = "lEmail4"
        Me.lEmail4.Size = New System.Drawing.Size(72, 21)
        Me.lEmail4.TabIndex = 30
        Me.lEmail4.Text = "Email"
        Me.lEmail4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel4
        '
        Me.lTel4.BackColor = System.Drawing.Color.Transparent
        Me.lTel4.Location = New System.Drawing.Point(416, 56)
        Me.lTel4.Name = "lTel4"
        Me.lTel4.Size = New System.Drawing.Size(88, 21)
        Me.lTel4.TabIndex = 29
        Me.lTel4.Text = "Telefone"
        Me.lTel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel7
        '
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage6.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage6
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.sDept3)
        Me.NicePanel7.Controls.Add(Me.sTel3)
        Me.NicePanel7.Controls.Add(Me.sEmail3)
        Me.NicePanel7.Controls.Add(Me.sContact3)
        Me.NicePanel7.Controls.Add(Me.lDept3)
        Me.NicePanel7.Controls.Add(Me.lNome3)
        Me.NicePanel7.Controls.Add(Me.lEmail3)
        Me.NicePanel7.Controls.Add(Me.lTel3)
        HeaderImage11.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage11.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage11
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage12.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage12
        Me.NicePanel7.HeaderText = "Contacto 3"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(128, 208)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(688, 88)
        ContainerStyle6.BackColor = System.Drawing.Color.LightCyan
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(65, 131, 111)
        ContainerStyle6.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle6.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(137, 197, 179)
        ContainerStyle6.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle6.ContainerStyle = ContainerStyle6
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(53, 120, 128)
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(152, 211, 224)
        PanelHeaderStyle11.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle11.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle11.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle11.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle11.ForeColor = System.Drawing.Color.FromArgb(193, 240, 234)
        PanelHeaderStyle11.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle6.FooterStyle = PanelHeaderStyle11
        PanelHeaderStyle12.BackColor = System.Drawing.Color.MediumTurquoise
        PanelHeaderStyle12.ButtonColor = System.Drawing.Color.FromArgb(193, 240, 234)
        PanelHeaderStyle12.FadeColor = System.Drawing.Color.FromArgb(43, 103, 109)
        PanelHeaderStyle12.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(233, 250, 248)
        PanelHeaderStyle12.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.NicePanel7.Style = PanelStyle6
        Me.NicePanel7.TabIndex = 6
        '
        'sDept3
        '
        Me.sDept3.Location = New System.Drawing.Point(488, 32)
        Me.sDept3.Name = "sDept3"
        Me.sDept3.OcxState = CType(resources.GetObject("sDept3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept3.Size = New System.Drawing.Size(184, 22)
        Me.sDept3.TabIndex = 26
        '
        'sTel3
        '
        Me.sTel3.Location = New System.Drawing.Point(488, 56)
        Me.sTel3.Name = "sTel3"
        Me.sTel3.OcxState = CType(resources.GetObject("sTel3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTel3.Size = New System.Drawing.Size(184, 22)
        Me.sTel3.TabIndex = 27
        '
        'sEmail3
        '
        Me.sEmail3.Location = New System.Drawing.Point(96, 56)
        Me.sEmail3.Name = "sEmail3"
        Me.sEmail3.OcxState = CType(resources.GetObject("sEmail3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail3.Size = New System.Drawing.Size(304, 22)
        Me.sEmail3.TabIndex = 25
        '
        'sContact3
        '
        Me.sContact3.Location = New System.Drawing.Point(96, 32)
        Me.sContact3.Name = "sContact3"
        Me.sContact3.OcxState = CType(resources.GetObject("sContact3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact3.Size = New System.Drawing.Size(304, 22)
        Me.sContact3.TabIndex = 24
        '
        'lDept3
        '
        Me.lDept3.BackColor = System.Drawing.Color.Transparent
        Me.lDept3.Location = New System.Drawing.Point(416, 32)
        Me.lDept3.Name = "lDept3"
        Me.lDept3.Size = New System.Drawing.Size(72, 16)
        Me.lDept3.TabIndex = 32
        Me.lDept3.Text = "Cargo"
        Me.lDept3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome3
        '
        Me.lNome3.BackColor = System.Drawing.Color.Transparent
        Me.lNome3.Location = New System.Drawing.Point(24, 32)
        Me.lNome3.Name = "lNome3"
        Me.lNome3.Size = New System.Drawing.Size(72, 21)
        Me.lNome3.TabIndex = 31
        Me.lNome3.Text = "Nome"
        Me.lNome3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail3
        '
        Me.lEmail3.BackColor = System.Drawing.Color.Transparent
        Me.lEmail3.Location = New System.Drawing.Point(24, 56)
        Me.lEmail3.Name = "lEmail3"
        Me.lEmail3.Size = New System.Drawing.Size(72, 21)
        Me.lEmail3.TabIndex = 30
        Me.lEmail3.Text = "Email"
        Me.lEmail3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel3
        '
        Me.lTel3.BackColor = System.Drawing.Color.Transparent
        Me.lTel3.Location = New System.Drawing.Point(416, 56)
        Me.lTel3.Name = "lTel3"
        Me.lTel3.Size = New System.Drawing.Size(72, 16)
        Me.lTel3.TabIndex = 29
        Me.lTel3.Text = "Telefone"
        Me.lTel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage7.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage7
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.sDept2)
        Me.NicePanel6.Controls.Add(Me.sTel2)
        Me.NicePanel6.Controls.Add(Me.sEmail2)
        Me.NicePanel6.Controls.Add(Me.sContact2)
        Me.NicePanel6.Controls.Add(Me.lDept2)
        Me.NicePanel6.Controls.Add(Me.lNome2)
        Me.NicePanel6.Controls.Add(Me.lEmail2)
        Me.NicePanel6.Controls.Add(Me.lTel2)
        HeaderImage13.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage13.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage13
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage14.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage14.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage14
        Me.NicePanel6.HeaderText = "Contacto 2"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(128, 112)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(688, 88)
        ContainerStyle7.BackColor = System.Drawing.Color.NavajoWhite
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.DarkRed
        ContainerStyle7.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle7.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(224, 180, 97)
        ContainerStyle7.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(180, 99, 1)
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(255, 192, 128)
        PanelHeaderStyle13.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(73, 0, 0)
        PanelHeaderStyle13.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(255, 122, 0)
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(246, 172, 84)
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(130, 0, 0)
        PanelHeaderStyle14.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.NavajoWhite
        PanelHeaderStyle14.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel6.Style = PanelStyle7
        Me.NicePanel6.TabIndex = 5
        '
        'sDept2
        '
        Me.sDept2.Location = New System.Drawing.Point(488, 32)
        Me.sDept2.Name = "sDept2"
        Me.sDept2.OcxState = CType(resources.GetObject("sDept2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept2.Size = New System.Drawing.Size(184, 22)
        Me.sDept2.TabIndex = 26
        '
        'sTel2
        '
        Me.sTel2.Location = New System.Drawing.Point(488, 56)
        Me.sTel2.Name = "sTel2"
        Me.sTel2.OcxState = CType(resources.GetObject("sTel2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTel2.Size = New System.Drawing.Size(184, 22)
        Me.sTel2.TabIndex = 27
        '
        'sEmail2
        '
        Me.sEmail2.Location = New System.Drawing.Point(96, 56)
        Me.sEmail2.Name = "sEmail2"
        Me.sEmail2.OcxState = CType(resources.GetObject("sEmail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail2.Size = New System.Drawing.Size(304, 22)
        Me.sEmail2.TabIndex = 25
        '
        'sContact2
        '
        Me.sContact2.Location = New System.Drawing.Point(96, 32)
        Me.sContact2.Name = "sContact2"
        Me.sContact2.OcxState = CType(resources.GetObject("sContact2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact2.Size = New System.Drawing.Size(304, 22)
        Me.sContact2.TabIndex = 24
        '
        'lDept2
        '
        Me.lDept2.BackColor = System.Drawing.Color.Transparent
        Me.lDept2.Location = New System.Drawing.Point(416, 32)
        Me.lDept2.Name = "lDept2"
        Me.lDept2.Size = New System.Drawing.Size(72, 21)
        Me.lDept2.TabIndex = 32
        Me.lDept2.Text = "Cargo"
        Me.lDept2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome2
        '
        Me.lNome2.BackColor = System.Drawing.Color.Transparent
        Me.lNome2.Location = New System.Drawing.Point(24, 32)
        Me.lNome2.Name = "lNome2"
        Me.lNome2.Size = New System.Drawing.Size(72, 21)
        Me.lNome2.TabIndex = 31
        Me.lNome2.Text = "Nome"
        Me.lNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail2
        '
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Location = New System.Drawing.Point(24, 56)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(72, 21)
        Me.lEmail2.TabIndex = 30
        Me.lEmail2.Text = "Email"
        Me.lEmail2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel2
        '
        Me.lTel2.BackColor = System.Drawing.Color.Transparent
        Me.lTel2.Location = New System.Drawing.Point(416, 56)
        Me.lTel2.Name = "lTel2"
        Me.lTel2.Size = New System.Drawing.Size(72, 21)
        Me.lTel2.TabIndex = 29
        Me.lTel2.Text = "Telefone"
        Me.lTel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage8.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage8
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sDept1)
        Me.NicePanel5.Controls.Add(Me.sTel1)
        Me.NicePanel5.Controls.Add(Me.sEmail1)
        Me.NicePanel5.Controls.Add(Me.sContact1)
        Me.NicePanel5.Controls.Add(Me.lDept1)
        Me.NicePanel5.Controls.Add(Me.lNome1)
        Me.NicePanel5.Controls.Add(Me.lemail1)
        Me.NicePanel5.Controls.Add(Me.lTel1)
        HeaderImage15.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage15.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage15
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage16.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage16.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage16
        Me.NicePanel5.HeaderText = "Contact 1"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(128, 16)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(688, 88)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(234, 225, 225)
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(119, 85, 85)
        ContainerStyle8.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle8.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(190, 163, 163)
        ContainerStyle8.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(144, 104, 104)
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(221, 207, 207)
        PanelHeaderStyle15.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(211, 191, 191)
        PanelHeaderStyle15.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(185, 157, 157)
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(211, 191, 191)
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(109, 79, 79)
        PanelHeaderStyle16.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(235, 226, 226)
        PanelHeaderStyle16.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel5.Style = PanelStyle8
        Me.NicePanel5.TabIndex = 4
        '
        'sDept1
        '
        Me.sDept1.Location = New System.Drawing.Point(488, 32)
        Me.sDept1.Name = "sDept1"
        Me.sDept1.OcxState = CType(resources.GetObject("sDept1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept1.Size = New System.Drawing.Size(184, 22)
        Me.sDept1.TabIndex = 26
        '
        'sTel1
        '
        Me.sTel1.Location = New System.Drawing.Point(488, 56)
        Me.sTel1.Name = "sTel1"
        Me.sTel1.OcxState = CType(resources.GetObject("sTel1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTel1.Size = New System.Drawing.Size(184, 22)
        Me.sTel1.TabIndex = 27
        '
        'sEmail1
        '
        Me.sEmail1.Location = New System.Drawing.Point(92, 53)
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.OcxState = CType(resources.GetObject("sEmail1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail1.Size = New System.Drawing.Size(304, 22)
        Me.sEmail1.TabIndex = 25
        '
        'sContact1
        '
        Me.sContact1.Location = New System.Drawing.Point(92, 29)
        Me.sContact1.Name = "sContact1"
        Me.sContact1.OcxState = CType(resources.GetObject("sContact1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact1.Size = New System.Drawing.Size(304, 22)
        Me.sContact1.TabIndex = 24
        '
        'lDept1
        '
        Me.lDept1.BackColor = System.Drawing.Color.Transparent
        Me.lDept1.Location = New System.Drawing.Point(416, 32)
        Me.lDept1.Name = "lDept1"
        Me.lDept1.Size = New System.Drawing.Size(72, 21)
        Me.lDept1.TabIndex = 32
        Me.lDept1.Text = "Cargo"
        Me.lDept1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome1
        '
        Me.lNome1.BackColor = System.Drawing.Color.Transparent
        Me.lNome1.Location = New System.Drawing.Point(20, 29)
        Me.lNome1.Name = "lNome1"
        Me.lNome1.Size = New System.Drawing.Size(72, 21)
        Me.lNome1.TabIndex = 31
        Me.lNome1.Text = "Nome"
        Me.lNome1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lemail1
        '
        Me.lemail1.BackColor = System.Drawing.Color.Transparent
        Me.lemail1.Location = New System.Drawing.Point(20, 53)
        Me.lemail1.Name = "lemail1"
        Me.lemail1.Size = New System.Drawing.Size(72, 21)
        Me.lemail1.TabIndex = 30
        Me.lemail1.Text = "Email"
        Me.lemail1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel1
        '
        Me.lTel1.BackColor = System.Drawing.Color.Transparent
        Me.lTel1.Location = New System.Drawing.Point(416, 56)
        Me.lTel1.Name = "lTel1"
        Me.lTel1.Size = New System.Drawing.Size(72, 21)
        Me.lTel1.TabIndex = 29
        Me.lTel1.Text = "Telefone"
        Me.lTel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Appearance1.BackColor = System.Drawing.Color.RoyalBlue
        Appearance1.BackColor2 = System.Drawing.Color.Lavender
        Appearance1.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance1
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.lblFormTitle.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.lblFormTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Padding = New System.Drawing.Size(10, 0)
        Me.lblFormTitle.Size = New System.Drawing.Size(848, 48)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "Ficha de Banco"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 56)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(832, 448)
        Me.UltraTabControl1.TabIndex = 1
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Ficha do Banco"
        UltraTab2.TabPage = Me.UltraTabPageControl6
        UltraTab2.Text = "Contactos"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(828, 422)
        '
        'btnReturn
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(128, 512)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Retorna"
        Me.btnReturn.UseMnemonic = False
        '
        'btnSave
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(24, 512)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Salva"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(768, 520)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 21)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "PCFS10"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCFS10_Ficha_Banco
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 566)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFS10_Ficha_Banco"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ficha de Banco"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.sManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAcctNm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sLimCred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBalInit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBalMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAcctTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOpenDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBalDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pNotes.ResumeLayout(False)
        CType(Me.sRemarks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pAddress.ResumeLayout(False)
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel8.ResumeLayout(False)
        CType(Me.sDept4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sDept3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.sDept2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.sDept1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
