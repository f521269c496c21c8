<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFR55_Actividade_Rapida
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

    Friend WithEvents btnCancelModPrc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents sGrupo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sProd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sC1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sN1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sN2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sN3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sN5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sN4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQ1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQ2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQ3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQ5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQ4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sU4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sU1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sU5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sU2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sU3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCustoTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVendaTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnSaveActivity As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb5 As System.Windows.Forms.CheckBox
    Friend WithEvents sDescr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Infragistics.Win.Misc.UltraButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFR55_Actividade_Rapida))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Produto", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nome", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço1", 3)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço2", 4)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço3", 5)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço4", 6)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço5", 7)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Preço6", 8)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.btnCancelModPrc = New Infragistics.Win.Misc.UltraButton()
        Me.btnSaveActivity = New Infragistics.Win.Misc.UltraButton()
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.sGrupo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sProd = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sN1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQ1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQ2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sN2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQ3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sN3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQ5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sN5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sN4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQ4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCustoTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVendaTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.btnNom = New Infragistics.Win.Misc.UltraButton()
        Me.btnGen = New Infragistics.Win.Misc.UltraButton()
        Me.btnFam = New Infragistics.Win.Misc.UltraButton()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.btnDelete = New Infragistics.Win.Misc.UltraButton()
        Me.cb5 = New System.Windows.Forms.CheckBox()
        Me.cb4 = New System.Windows.Forms.CheckBox()
        Me.cb3 = New System.Windows.Forms.CheckBox()
        Me.cb2 = New System.Windows.Forms.CheckBox()
        Me.cb1 = New System.Windows.Forms.CheckBox()
        Me.sP2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sU4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sU1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sU2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sU3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sU5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sDescr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sN1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sN5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sN4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCustoTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendaTot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sU4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sU1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sU2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sU3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sU5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelModPrc
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancelModPrc.Appearance = Appearance1
        Me.btnCancelModPrc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancelModPrc.Location = New System.Drawing.Point(392, 224)
        Me.btnCancelModPrc.Name = "btnCancelModPrc"
        Me.btnCancelModPrc.Size = New System.Drawing.Size(96, 44)
        Me.btnCancelModPrc.TabIndex = 5
        Me.btnCancelModPrc.Text = "Retorna"
        '
        'btnSaveActivity
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSaveActivity.Appearance = Appearance2
        Me.btnSaveActivity.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSaveActivity.Location = New System.Drawing.Point(272, 224)
        Me.btnSaveActivity.Name = "btnSaveActivity"
        Me.btnSaveActivity.Size = New System.Drawing.Size(96, 44)
        Me.btnSaveActivity.TabIndex = 4
        Me.btnSaveActivity.Text = "Salva"
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(160, 128)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(64, 21)
        Me.sUn.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(56, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 22)
        Me.Label3.TabIndex = 300
        Me.Label3.Text = "Unidades"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTipo
        '
        Me.lblTipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.Location = New System.Drawing.Point(56, 104)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(96, 21)
        Me.lblTipo.TabIndex = 298
        Me.lblTipo.Text = "Tipo Actividade"
        Me.lblTipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sGrupo
        '
        Me.sGrupo.CausesValidation = False
        Me.sGrupo.DataSource = Nothing
        Me.sGrupo.Location = New System.Drawing.Point(160, 104)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(64, 21)
        Me.sGrupo.TabIndex = 2
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(160, 80)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(408, 22)
        Me.sName.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(56, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 22)
        Me.Label5.TabIndex = 282
        Me.Label5.Text = "Produto"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sProd
        '
        Me.sProd.Location = New System.Drawing.Point(160, 56)
        Me.sProd.Name = "sProd"
        Me.sProd.OcxState = CType(resources.GetObject("sProd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProd.Size = New System.Drawing.Size(96, 22)
        Me.sProd.TabIndex = 0
        '
        'sC1
        '
        Me.sC1.Location = New System.Drawing.Point(32, 72)
        Me.sC1.Name = "sC1"
        Me.sC1.OcxState = CType(resources.GetObject("sC1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC1.Size = New System.Drawing.Size(96, 22)
        Me.sC1.TabIndex = 0
        '
        'sN1
        '
        Me.sN1.Location = New System.Drawing.Point(208, 72)
        Me.sN1.Name = "sN1"
        Me.sN1.OcxState = CType(resources.GetObject("sN1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sN1.Size = New System.Drawing.Size(264, 22)
        Me.sN1.TabIndex = 2
        '
        'sQ1
        '
        Me.sQ1.ForeColor = System.Drawing.Color.Black
        Me.sQ1.Location = New System.Drawing.Point(136, 72)
        Me.sQ1.Name = "sQ1"
        Me.sQ1.OcxState = CType(resources.GetObject("sQ1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQ1.Size = New System.Drawing.Size(64, 22)
        Me.sQ1.TabIndex = 1
        '
        'sQ2
        '
        Me.sQ2.ForeColor = System.Drawing.Color.Black
        Me.sQ2.Location = New System.Drawing.Point(136, 96)
        Me.sQ2.Name = "sQ2"
        Me.sQ2.OcxState = CType(resources.GetObject("sQ2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQ2.Size = New System.Drawing.Size(64, 22)
        Me.sQ2.TabIndex = 6
        '
        'sN2
        '
        Me.sN2.Location = New System.Drawing.Point(208, 96)
        Me.sN2.Name = "sN2"
        Me.sN2.OcxState = CType(resources.GetObject("sN2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sN2.Size = New System.Drawing.Size(264, 22)
        Me.sN2.TabIndex = 7
        '
        'sC2
        '
        Me.sC2.Location = New System.Drawing.Point(32, 96)
        Me.sC2.Name = "sC2"
        Me.sC2.OcxState = CType(resources.GetObject("sC2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC2.Size = New System.Drawing.Size(96, 22)
        Me.sC2.TabIndex = 5
        '
        'sQ3
        '
        Me.sQ3.ForeColor = System.Drawing.Color.Black
        Me.sQ3.Location = New System.Drawing.Point(136, 120)
        Me.sQ3.Name = "sQ3"
        Me.sQ3.OcxState = CType(resources.GetObject("sQ3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQ3.Size = New System.Drawing.Size(64, 22)
        Me.sQ3.TabIndex = 11
        '
        'sN3
        '
        Me.sN3.Location = New System.Drawing.Point(208, 120)
        Me.sN3.Name = "sN3"
        Me.sN3.OcxState = CType(resources.GetObject("sN3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sN3.Size = New System.Drawing.Size(264, 22)
        Me.sN3.TabIndex = 12
        '
        'sC3
        '
        Me.sC3.Location = New System.Drawing.Point(32, 120)
        Me.sC3.Name = "sC3"
        Me.sC3.OcxState = CType(resources.GetObject("sC3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC3.Size = New System.Drawing.Size(96, 22)
        Me.sC3.TabIndex = 10
        '
        'sQ5
        '
        Me.sQ5.ForeColor = System.Drawing.Color.Black
        Me.sQ5.Location = New System.Drawing.Point(136, 168)
        Me.sQ5.Name = "sQ5"
        Me.sQ5.OcxState = CType(resources.GetObject("sQ5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQ5.Size = New System.Drawing.Size(64, 22)
        Me.sQ5.TabIndex = 21
        '
        'sN5
        '
        Me.sN5.Location = New System.Drawing.Point(208, 168)
        Me.sN5.Name = "sN5"
        Me.sN5.OcxState = CType(resources.GetObject("sN5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sN5.Size = New System.Drawing.Size(264, 22)
        Me.sN5.TabIndex = 22
        '
        'sN4
        '
        Me.sN4.Location = New System.Drawing.Point(208, 144)
        Me.sN4.Name = "sN4"
        Me.sN4.OcxState = CType(resources.GetObject("sN4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sN4.Size = New System.Drawing.Size(264, 22)
        Me.sN4.TabIndex = 17
        '
        'sC5
        '
        Me.sC5.Location = New System.Drawing.Point(32, 168)
        Me.sC5.Name = "sC5"
        Me.sC5.OcxState = CType(resources.GetObject("sC5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC5.Size = New System.Drawing.Size(96, 22)
        Me.sC5.TabIndex = 20
        '
        'sQ4
        '
        Me.sQ4.ForeColor = System.Drawing.Color.Black
        Me.sQ4.Location = New System.Drawing.Point(136, 144)
        Me.sQ4.Name = "sQ4"
        Me.sQ4.OcxState = CType(resources.GetObject("sQ4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQ4.Size = New System.Drawing.Size(64, 22)
        Me.sQ4.TabIndex = 16
        '
        'sC4
        '
        Me.sC4.Location = New System.Drawing.Point(32, 144)
        Me.sC4.Name = "sC4"
        Me.sC4.OcxState = CType(resources.GetObject("sC4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC4.Size = New System.Drawing.Size(96, 22)
        Me.sC4.TabIndex = 15
        '
        'sCustoTot
        '
        Me.sCustoTot.ForeColor = System.Drawing.Color.Black
        Me.sCustoTot.Location = New System.Drawing.Point(160, 176)
        Me.sCustoTot.Name = "sCustoTot"
        Me.sCustoTot.OcxState = CType(resources.GetObject("sCustoTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCustoTot.Size = New System.Drawing.Size(96, 22)
        Me.sCustoTot.TabIndex = 5
        '
        'sVendaTot
        '
        Me.sVendaTot.ForeColor = System.Drawing.Color.Black
        Me.sVendaTot.Location = New System.Drawing.Point(160, 152)
        Me.sVendaTot.Name = "sVendaTot"
        Me.sVendaTot.OcxState = CType(resources.GetObject("sVendaTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVendaTot.Size = New System.Drawing.Size(96, 22)
        Me.sVendaTot.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(56, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 22)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "Custo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(56, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 22)
        Me.Label1.TabIndex = 301
        Me.Label1.Text = "Preço de Venda"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage1
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.btnNom)
        Me.NicePanel3.Controls.Add(Me.btnGen)
        Me.NicePanel3.Controls.Add(Me.btnFam)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        Me.NicePanel3.Controls.Add(Me.Label4)
        Me.NicePanel3.Controls.Add(Me.sProduct)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage1
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Folder
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage2
        Me.NicePanel3.HeaderText = "Produtos"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(664, 8)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(424, 608)
        ContainerStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.Gray
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.Silver
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(51, 51, 51)
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel3.Style = PanelStyle1
        Me.NicePanel3.TabIndex = 2
        '
        'btnNom
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnNom.Appearance = Appearance3
        Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNom.Location = New System.Drawing.Point(280, 552)
        Me.btnNom.Name = "btnNom"
        Me.btnNom.Size = New System.Drawing.Size(40, 40)
        Me.btnNom.TabIndex = 4
        Me.btnNom.TabStop = False
        Me.btnNom.Text = "Nom"
        '
        'btnGen
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnGen.Appearance = Appearance4
        Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGen.Location = New System.Drawing.Point(328, 552)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(40, 40)
        Me.btnGen.TabIndex = 5
        Me.btnGen.TabStop = False
        Me.btnGen.Text = "Gen"
        '
        'btnFam
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Appearance5.BackColor2 = System.Drawing.Color.White
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnFam.Appearance = Appearance5
        Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFam.Location = New System.Drawing.Point(232, 552)
        Me.btnFam.Name = "btnFam"
        Me.btnFam.Size = New System.Drawing.Size(40, 40)
        Me.btnFam.TabIndex = 3
        Me.btnFam.TabStop = False
        Me.btnFam.Text = "Fam"
        '
        'Grid2
        '
        Me.Grid2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance6.BackColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Appearance = Appearance6
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 74
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 236
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance7
        UltraGridColumn3.DataType = GetType(Decimal)
        UltraGridColumn3.Format = "n"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.PromptChar = " "c
        UltraGridColumn3.Width = 64
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance8
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "##,###,##0.00"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.PromptChar = " "c
        UltraGridColumn4.Width = 70
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance9
        UltraGridColumn5.Format = "###,###.00000"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.Grid2.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance12.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance13.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid2.Location = New System.Drawing.Point(8, 48)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(408, 480)
        Me.Grid2.TabIndex = 0
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 560)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 22)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Família"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(88, 560)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(136, 22)
        Me.sProduct.TabIndex = 2
        '
        'NicePanel2
        '
        Me.NicePanel2.AllowDrop = True
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.btnDelete)
        Me.NicePanel2.Controls.Add(Me.cb5)
        Me.NicePanel2.Controls.Add(Me.cb4)
        Me.NicePanel2.Controls.Add(Me.cb3)
        Me.NicePanel2.Controls.Add(Me.cb2)
        Me.NicePanel2.Controls.Add(Me.cb1)
        Me.NicePanel2.Controls.Add(Me.sQ4)
        Me.NicePanel2.Controls.Add(Me.sQ1)
        Me.NicePanel2.Controls.Add(Me.sC3)
        Me.NicePanel2.Controls.Add(Me.sC1)
        Me.NicePanel2.Controls.Add(Me.sC4)
        Me.NicePanel2.Controls.Add(Me.sQ5)
        Me.NicePanel2.Controls.Add(Me.sQ2)
        Me.NicePanel2.Controls.Add(Me.sN5)
        Me.NicePanel2.Controls.Add(Me.sN2)
        Me.NicePanel2.Controls.Add(Me.sN4)
        Me.NicePanel2.Controls.Add(Me.sC2)
        Me.NicePanel2.Controls.Add(Me.sQ3)
        Me.NicePanel2.Controls.Add(Me.sC5)
        Me.NicePanel2.Controls.Add(Me.sN1)
        Me.NicePanel2.Controls.Add(Me.sN3)
        Me.NicePanel2.Controls.Add(Me.sP2)
        Me.NicePanel2.Controls.Add(Me.sP3)
        Me.NicePanel2.Controls.Add(Me.sP4)
        Me.NicePanel2.Controls.Add(Me.sP1)
        Me.NicePanel2.Controls.Add(Me.sP5)
        Me.NicePanel2.Controls.Add(Me.sU4)
        Me.NicePanel2.Controls.Add(Me.sU1)
        Me.NicePanel2.Controls.Add(Me.sU2)
        Me.NicePanel2.Controls.Add(Me.sU3)
        Me.NicePanel2.Controls.Add(Me.sU5)
        Me.NicePanel2.Controls.Add(Me.btnSaveActivity)
        Me.NicePanel2.Controls.Add(Me.btnCancelModPrc)
        Me.NicePanel2.Controls.Add(Me.Label6)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Folder
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Componentes"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 320)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(648, 296)
        ContainerStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.Gray
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.Silver
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(51, 51, 51)
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 3
        '
        'btnDelete
        '
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Me.btnDelete.Appearance = Appearance15
        Me.btnDelete.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDelete.Location = New System.Drawing.Point(152, 224)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 44)
        Me.btnDelete.TabIndex = 30
        Me.btnDelete.Text = "Elimina"
        '
        'cb5
        '
        Me.cb5.Location = New System.Drawing.Point(8, 168)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(16, 22)
        Me.cb5.TabIndex = 29
        '
        'cb4
        '
        Me.cb4.Location = New System.Drawing.Point(8, 144)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(16, 22)
        Me.cb4.TabIndex = 28
        '
        'cb3
        '
        Me.cb3.Location = New System.Drawing.Point(8, 120)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(16, 22)
        Me.cb3.TabIndex = 27
        '
        'cb2
        '
        Me.cb2.Location = New System.Drawing.Point(8, 96)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(16, 22)
        Me.cb2.TabIndex = 26
        '
        'cb1
        '
        Me.cb1.Location = New System.Drawing.Point(8, 72)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(16, 22)
        Me.cb1.TabIndex = 25
        '
        'sP2
        '
        Me.sP2.ForeColor = System.Drawing.Color.Black
        Me.sP2.Location = New System.Drawing.Point(480, 96)
        Me.sP2.Name = "sP2"
        Me.sP2.OcxState = CType(resources.GetObject("sP2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP2.Size = New System.Drawing.Size(72, 22)
        Me.sP2.TabIndex = 8
        '
        'sP3
        '
        Me.sP3.ForeColor = System.Drawing.Color.Black
        Me.sP3.Location = New System.Drawing.Point(480, 120)
        Me.sP3.Name = "sP3"
        Me.sP3.OcxState = CType(resources.GetObject("sP3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP3.Size = New System.Drawing.Size(72, 22)
        Me.sP3.TabIndex = 13
        '
        'sP4
        '
        Me.sP4.ForeColor = System.Drawing.Color.Black
        Me.sP4.Location = New System.Drawing.Point(480, 144)
        Me.sP4.Name = "sP4"
        Me.sP4.OcxState = CType(resources.GetObject("sP4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP4.Size = New System.Drawing.Size(72, 22)
        Me.sP4.TabIndex = 18
        '
        'sP1
        '
        Me.sP1.ForeColor = System.Drawing.Color.Black
        Me.sP1.Location = New System.Drawing.Point(480, 72)
        Me.sP1.Name = "sP1"
        Me.sP1.OcxState = CType(resources.GetObject("sP1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP1.Size = New System.Drawing.Size(72, 22)
        Me.sP1.TabIndex = 3
        '
        'sP5
        '
        Me.sP5.ForeColor = System.Drawing.Color.Black
        Me.sP5.Location = New System.Drawing.Point(480, 168)
        Me.sP5.Name = "sP5"
        Me.sP5.OcxState = CType(resources.GetObject("sP5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP5.Size = New System.Drawing.Size(72, 22)
        Me.sP5.TabIndex = 23
        '
        'sU4
        '
        Me.sU4.ForeColor = System.Drawing.Color.Black
        Me.sU4.Location = New System.Drawing.Point(560, 144)
        Me.sU4.Name = "sU4"
        Me.sU4.OcxState = CType(resources.GetObject("sU4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sU4.Size = New System.Drawing.Size(72, 22)
        Me.sU4.TabIndex = 19
        '
        'sU1
        '
        Me.sU1.ForeColor = System.Drawing.Color.Black
        Me.sU1.Location = New System.Drawing.Point(560, 72)
        Me.sU1.Name = "sU1"
        Me.sU1.OcxState = CType(resources.GetObject("sU1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sU1.Size = New System.Drawing.Size(72, 22)
        Me.sU1.TabIndex = 4
        '
        'sU2
        '
        Me.sU2.ForeColor = System.Drawing.Color.Black
        Me.sU2.Location = New System.Drawing.Point(560, 96)
        Me.sU2.Name = "sU2"
        Me.sU2.OcxState = CType(resources.GetObject("sU2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sU2.Size = New System.Drawing.Size(72, 22)
        Me.sU2.TabIndex = 9
        '
        'sU3
        '
        Me.sU3.ForeColor = System.Drawing.Color.Black
        Me.sU3.Location = New System.Drawing.Point(560, 120)
        Me.sU3.Name = "sU3"
        Me.sU3.OcxState = CType(resources.GetObject("sU3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sU3.Size = New System.Drawing.Size(72, 22)
        Me.sU3.TabIndex = 14
        '
        'sU5
        '
        Me.sU5.ForeColor = System.Drawing.Color.Black
        Me.sU5.Location = New System.Drawing.Point(560, 168)
        Me.sU5.Name = "sU5"
        Me.sU5.OcxState = CType(resources.GetObject("sU5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sU5.Size = New System.Drawing.Size(72, 22)
        Me.sU5.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 22)
        Me.Label6.TabIndex = 316
        Me.Label6.Text = "PCFR55"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage3
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sDescr)
        Me.NicePanel1.Controls.Add(Me.sGrupo)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sCustoTot)
        Me.NicePanel1.Controls.Add(Me.sName)
        Me.NicePanel1.Controls.Add(Me.sProd)
        Me.NicePanel1.Controls.Add(Me.sVendaTot)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.lblTipo)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage5
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Application
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage6
        Me.NicePanel1.HeaderText = "Actividade Rápida"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(648, 304)
        ContainerStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.Gray
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.Gainsboro
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.Gray
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.LightGray
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.Silver
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.Gainsboro
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(51, 51, 51)
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.WhiteSmoke
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(56, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 22)
        Me.Label7.TabIndex = 304
        Me.Label7.Text = "Descrição"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDescr
        '
        Me.sDescr.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.sDescr.Location = New System.Drawing.Point(160, 200)
        Me.sDescr.MaxLength = 4096
        Me.sDescr.Multiline = True
        Me.sDescr.Name = "sDescr"
        Me.sDescr.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sDescr.Size = New System.Drawing.Size(408, 80)
        Me.sDescr.TabIndex = 303
        '
        'PCFR55_Actividade_Rapida
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1090, 618)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFR55_Actividade_Rapida"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actividade Rápida"
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sN5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCustoTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendaTot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sU4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sU2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sU3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sU5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
