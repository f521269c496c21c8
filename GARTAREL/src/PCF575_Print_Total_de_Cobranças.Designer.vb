<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF575_Print_Total_de_Cobranças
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

    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sR1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sC3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sP3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sTotVen As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents NicePanel05 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents sIva As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents x2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents x1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents x3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF575_Print_Total_de_Cobranças))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lVend = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sR1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sC3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sP3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sTotVen = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.NicePanel05 = New PureComponents.NicePanel.NicePanel()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.sIva = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.x2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.x1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.x3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotVen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel05.SuspendLayout()
        CType(Me.sIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(552, 408)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(144, 16)
        Me.lExtract.TabIndex = 320
        Me.lExtract.Text = "Extracção em Progresso"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateFrom
        '
        Me.sDateFrom.DateButtons.Add(DateButton1)
        Me.sDateFrom.Location = New System.Drawing.Point(400, 96)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(88, 21)
        Me.sDateFrom.TabIndex = 2
        Me.sDateFrom.Value = New Date(2006, 1, 9, 0, 0, 0, 0)
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVend.Location = New System.Drawing.Point(280, 72)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(112, 21)
        Me.lVend.TabIndex = 314
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(456, 504)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 16)
        Me.Label1.TabIndex = 310
        Me.Label1.Text = "PCF575_Print_Especial_Comissões"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(528, 448)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(288, 448)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Imprime"
        '
        'UltraLabel1
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance3
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(184, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(528, 48)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Mapa Especial de Comissões"
        '
        'sDateTo
        '
        Me.sDateTo.DateButtons.Add(DateButton2)
        Me.sDateTo.Location = New System.Drawing.Point(520, 96)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 16
        Me.sDateTo.Size = New System.Drawing.Size(88, 21)
        Me.sDateTo.TabIndex = 3
        Me.sDateTo.Value = New Date(2006, 1, 9, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(496, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 21)
        Me.Label3.TabIndex = 328
        Me.Label3.Text = "e"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalc
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCalc.Appearance = Appearance4
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(408, 448)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 6
        Me.btnCalc.Text = "Cálcula"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(280, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 21)
        Me.Label2.TabIndex = 332
        Me.Label2.Text = "Cobranças entre"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraLabel3
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance5
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(400, 192)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(104, 24)
        Me.UltraLabel3.TabIndex = 337
        Me.UltraLabel3.Text = "Recebimentos"
        '
        'UltraLabel2
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance6
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(568, 192)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(104, 24)
        Me.UltraLabel2.TabIndex = 338
        Me.UltraLabel2.Text = "Comissão"
        '
        'UltraLabel4
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance7
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(512, 192)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel4.TabIndex = 339
        Me.UltraLabel4.Text = "%"
        '
        'UltraLabel5
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance8
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(248, 224)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel5.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel5.TabIndex = 340
        Me.UltraLabel5.Text = "0 - 95 dias"
        '
        'UltraLabel6
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance9
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(248, 256)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel6.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel6.TabIndex = 341
        Me.UltraLabel6.Text = "96 - 110 dias"
        '
        'UltraLabel7
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance10
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(248, 288)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel7.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel7.TabIndex = 342
        Me.UltraLabel7.Text = "Mais de 110 dias"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(280, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 355
        Me.Label4.Text = "Faturas a partir de"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInicio
        '
        Me.sInicio.DateButtons.Add(DateButton3)
        Me.sInicio.Location = New System.Drawing.Point(400, 120)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.NonAutoSizeHeight = 16
        Me.sInicio.Size = New System.Drawing.Size(88, 21)
        Me.sInicio.TabIndex = 354
        Me.sInicio.Value = New Date(2006, 1, 9, 0, 0, 0, 0)
        '
        'sR1
        '
        Me.sR1.Location = New System.Drawing.Point(400, 224)
        Me.sR1.Name = "sR1"
        Me.sR1.OcxState = CType(resources.GetObject("sR1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR1.Size = New System.Drawing.Size(104, 22)
        Me.sR1.TabIndex = 356
        '
        'sR2
        '
        Me.sR2.Location = New System.Drawing.Point(400, 256)
        Me.sR2.Name = "sR2"
        Me.sR2.OcxState = CType(resources.GetObject("sR2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR2.Size = New System.Drawing.Size(104, 22)
        Me.sR2.TabIndex = 357
        '
        'sR3
        '
        Me.sR3.Location = New System.Drawing.Point(400, 288)
        Me.sR3.Name = "sR3"
        Me.sR3.OcxState = CType(resources.GetObject("sR3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR3.Size = New System.Drawing.Size(104, 22)
        Me.sR3.TabIndex = 358
        '
        'sC1
        '
        Me.sC1.Location = New System.Drawing.Point(568, 224)
        Me.sC1.Name = "sC1"
        Me.sC1.OcxState = CType(resources.GetObject("sC1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC1.Size = New System.Drawing.Size(104, 22)
        Me.sC1.TabIndex = 359
        '
        'sC2
        '
        Me.sC2.Location = New System.Drawing.Point(568, 256)
        Me.sC2.Name = "sC2"
        Me.sC2.OcxState = CType(resources.GetObject("sC2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC2.Size = New System.Drawing.Size(104, 22)
        Me.sC2.TabIndex = 360
        '
        'sC3
        '
        Me.sC3.Location = New System.Drawing.Point(568, 288)
        Me.sC3.Name = "sC3"
        Me.sC3.OcxState = CType(resources.GetObject("sC3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sC3.Size = New System.Drawing.Size(104, 22)
        Me.sC3.TabIndex = 361
        '
        'sCTot
        '
        Me.sCTot.Location = New System.Drawing.Point(568, 320)
        Me.sCTot.Name = "sCTot"
        Me.sCTot.OcxState = CType(resources.GetObject("sCTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCTot.Size = New System.Drawing.Size(104, 22)
        Me.sCTot.TabIndex = 362
        '
        'sRTot
        '
        Me.sRTot.Location = New System.Drawing.Point(400, 408)
        Me.sRTot.Name = "sRTot"
        Me.sRTot.OcxState = CType(resources.GetObject("sRTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRTot.Size = New System.Drawing.Size(104, 22)
        Me.sRTot.TabIndex = 363
        '
        'sP1
        '
        Me.sP1.Location = New System.Drawing.Point(512, 224)
        Me.sP1.Name = "sP1"
        Me.sP1.OcxState = CType(resources.GetObject("sP1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP1.Size = New System.Drawing.Size(48, 22)
        Me.sP1.TabIndex = 364
        '
        'sP2
        '
        Me.sP2.Location = New System.Drawing.Point(512, 256)
        Me.sP2.Name = "sP2"
        Me.sP2.OcxState = CType(resources.GetObject("sP2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP2.Size = New System.Drawing.Size(48, 22)
        Me.sP2.TabIndex = 365
        '
        'sP3
        '
        Me.sP3.Location = New System.Drawing.Point(512, 288)
        Me.sP3.Name = "sP3"
        Me.sP3.OcxState = CType(resources.GetObject("sP3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sP3.Size = New System.Drawing.Size(48, 22)
        Me.sP3.TabIndex = 366
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(592, 432)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 367
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTotVen
        '
        Me.sTotVen.Location = New System.Drawing.Point(568, 368)
        Me.sTotVen.Name = "sTotVen"
        Me.sTotVen.OcxState = CType(resources.GetObject("sTotVen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotVen.Size = New System.Drawing.Size(104, 22)
        Me.sTotVen.TabIndex = 368
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(568, 352)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 369
        Me.Label6.Text = "Vendas no período"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(184, 504)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(272, 16)
        Me.Label7.TabIndex = 370
        Me.Label7.Text = "Atenção: valores das Vendas sem IVA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(400, 72)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 371
        '
        'NicePanel05
        '
        Me.NicePanel05.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel05.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel05.ContainerImage = ContainerImage1
        Me.NicePanel05.ContextMenuButton = False
        Me.NicePanel05.Controls.Add(Me.Label05)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel05.FooterImage = HeaderImage1
        Me.NicePanel05.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel05.FooterVisible = False
        Me.NicePanel05.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel05.HeaderImage = HeaderImage2
        Me.NicePanel05.HeaderText = "NicePanel05"
        Me.NicePanel05.IsExpanded = True
        Me.NicePanel05.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel05.Name = "NicePanel05"
        Me.NicePanel05.OriginalFooterVisible = False
        Me.NicePanel05.OriginalHeight = 0
        Me.NicePanel05.Resizable = False
        Me.NicePanel05.Size = New System.Drawing.Size(168, 504)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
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
        Me.NicePanel05.Style = PanelStyle1
        Me.NicePanel05.TabIndex = 372
        '
        'Label05
        '
        Me.Label05.Location = New System.Drawing.Point(16, 56)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(144, 440)
        Me.Label05.TabIndex = 0
        Me.Label05.Text = "Label05"
        '
        'sIva
        '
        Me.sIva.Location = New System.Drawing.Point(392, 152)
        Me.sIva.Name = "sIva"
        Me.sIva.Size = New System.Drawing.Size(104, 24)
        Me.sIva.TabIndex = 373
        Me.sIva.Text = "Mapa com IVA"
        '
        'x2
        '
        Me.x2.Location = New System.Drawing.Point(400, 352)
        Me.x2.Name = "x2"
        Me.x2.OcxState = CType(resources.GetObject("x2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.x2.Size = New System.Drawing.Size(104, 22)
        Me.x2.TabIndex = 374
        '
        'x1
        '
        Me.x1.Location = New System.Drawing.Point(400, 328)
        Me.x1.Name = "x1"
        Me.x1.OcxState = CType(resources.GetObject("x1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.x1.Size = New System.Drawing.Size(104, 22)
        Me.x1.TabIndex = 375
        '
        'x3
        '
        Me.x3.Location = New System.Drawing.Point(400, 376)
        Me.x3.Name = "x3"
        Me.x3.OcxState = CType(resources.GetObject("x3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.x3.Size = New System.Drawing.Size(104, 22)
        Me.x3.TabIndex = 376
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(288, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 22)
        Me.Label8.TabIndex = 377
        Me.Label8.Text = "Faturas"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(288, 352)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 22)
        Me.Label9.TabIndex = 378
        Me.Label9.Text = "Faturas/Recibo"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(288, 376)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 22)
        Me.Label10.TabIndex = 379
        Me.Label10.Text = "Notas de Crédito"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(288, 408)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 22)
        Me.Label11.TabIndex = 380
        Me.Label11.Text = "Total"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCF575_Print_Total_de_Cobranças
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(720, 526)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.x3)
        Me.Controls.Add(Me.x1)
        Me.Controls.Add(Me.x2)
        Me.Controls.Add(Me.sIva)
        Me.Controls.Add(Me.NicePanel05)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sTotVen)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sP3)
        Me.Controls.Add(Me.sP2)
        Me.Controls.Add(Me.sP1)
        Me.Controls.Add(Me.sRTot)
        Me.Controls.Add(Me.sCTot)
        Me.Controls.Add(Me.sC3)
        Me.Controls.Add(Me.sC2)
        Me.Controls.Add(Me.sC1)
        Me.Controls.Add(Me.sR3)
        Me.Controls.Add(Me.sR2)
        Me.Controls.Add(Me.sR1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sInicio)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF575_Print_Total_de_Cobranças"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Total de Cobranças"
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotVen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel05.ResumeLayout(False)
        CType(Me.sIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
