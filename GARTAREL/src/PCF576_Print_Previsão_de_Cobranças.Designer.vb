<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF576_Print_Previsão_de_Cobranças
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF576_Print_Previsão_de_Cobranças))
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.lVend = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrintSum = New Infragistics.Win.Misc.UltraButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.sR3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.sRTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.S1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.S2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.S3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.S4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.S5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.S6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.sTo6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTo5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTo4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTo3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTo2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTo1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sR99 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sR0 = New AxPOWEREDITLib.AxPowerEdit()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.sPrazo = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnPrintDet = New Infragistics.Win.Misc.UltraButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.cb2 = New System.Windows.Forms.CheckBox()
        Me.cb4 = New System.Windows.Forms.CheckBox()
        Me.cb3 = New System.Windows.Forms.CheckBox()
        Me.cb0 = New System.Windows.Forms.CheckBox()
        Me.cb7 = New System.Windows.Forms.CheckBox()
        Me.cb6 = New System.Windows.Forms.CheckBox()
        Me.cb5 = New System.Windows.Forms.CheckBox()
        Me.cb1 = New System.Windows.Forms.CheckBox()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sR0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(24, 600)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 24)
        Me.Label1.TabIndex = 310
        Me.Label1.Text = "PCF576_Print_Previsão de Cobranças"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraLabel1
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance35.BackColor2 = System.Drawing.Color.White
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.ForeColor = System.Drawing.Color.Black
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance35
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(232, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(520, 48)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Previsão de Cobranças"
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVend.Location = New System.Drawing.Point(264, 64)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(112, 21)
        Me.lVend.TabIndex = 316
        Me.lVend.Text = "Vendedor"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(416, 520)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 372
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCalc
        '
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        Me.btnCalc.Appearance = Appearance36
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(488, 576)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 6
        Me.btnCalc.Text = "Cálcula"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(288, 520)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(144, 16)
        Me.lExtract.TabIndex = 371
        Me.lExtract.Text = "Extracção em Progresso"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        Me.btnCancel.Appearance = Appearance37
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(600, 576)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrintSum
        '
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        Me.btnPrintSum.Appearance = Appearance38
        Me.btnPrintSum.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrintSum.Location = New System.Drawing.Point(264, 576)
        Me.btnPrintSum.Name = "btnPrintSum"
        Me.btnPrintSum.Size = New System.Drawing.Size(96, 44)
        Me.btnPrintSum.TabIndex = 4
        Me.btnPrintSum.Text = "Sumário"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(264, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 374
        Me.Label4.Text = "Indique a Semana"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInicio
        '
        Me.sInicio.AllowMonthPopup = False
        Me.sInicio.DateButtons.Add(DateButton1)
        Me.sInicio.Location = New System.Drawing.Point(384, 112)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.NonAutoSizeHeight = 16
        Me.sInicio.Size = New System.Drawing.Size(104, 21)
        Me.sInicio.SpinButtonIncrement = Infragistics.Win.UltraWinSchedule.SpinIncrementUnit.Week
        Me.sInicio.SpinButtonsVisible = True
        Me.sInicio.TabIndex = 3
        Me.sInicio.Value = New Date(2006, 1, 9, 0, 0, 0, 0)
        Me.sInicio.WeekNumbersVisible = True
        '
        'UltraLabel7
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance39.TextHAlignAsString = "Left"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance39
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(264, 352)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel7.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel7.TabIndex = 377
        Me.UltraLabel7.Text = "Semana 3"
        '
        'UltraLabel6
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance40.TextHAlignAsString = "Left"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance40
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(264, 320)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel6.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel6.TabIndex = 376
        Me.UltraLabel6.Text = "Semana 2"
        '
        'UltraLabel5
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance41.TextHAlignAsString = "Left"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance41
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(264, 288)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel5.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel5.TabIndex = 375
        Me.UltraLabel5.Text = "Semana 1"
        '
        'UltraLabel2
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance42
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(264, 448)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel2.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel2.TabIndex = 380
        Me.UltraLabel2.Text = "Semana 6"
        '
        'UltraLabel3
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance43.TextHAlignAsString = "Left"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance43
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(264, 416)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel3.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel3.TabIndex = 379
        Me.UltraLabel3.Text = "Semana 5"
        '
        'UltraLabel4
        '
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance44.TextHAlignAsString = "Left"
        Appearance44.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance44
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(264, 384)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel4.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel4.TabIndex = 378
        Me.UltraLabel4.Text = "Semana 4"
        '
        'sR3
        '
        Me.sR3.Location = New System.Drawing.Point(640, 352)
        Me.sR3.Name = "sR3"
        Me.sR3.OcxState = CType(resources.GetObject("sR3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR3.Size = New System.Drawing.Size(104, 22)
        Me.sR3.TabIndex = 383
        Me.sR3.TabStop = False
        '
        'sR2
        '
        Me.sR2.Location = New System.Drawing.Point(640, 320)
        Me.sR2.Name = "sR2"
        Me.sR2.OcxState = CType(resources.GetObject("sR2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR2.Size = New System.Drawing.Size(104, 22)
        Me.sR2.TabIndex = 382
        Me.sR2.TabStop = False
        '
        'sR1
        '
        Me.sR1.Location = New System.Drawing.Point(640, 288)
        Me.sR1.Name = "sR1"
        Me.sR1.OcxState = CType(resources.GetObject("sR1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR1.Size = New System.Drawing.Size(104, 22)
        Me.sR1.TabIndex = 381
        Me.sR1.TabStop = False
        '
        'sR6
        '
        Me.sR6.Location = New System.Drawing.Point(640, 448)
        Me.sR6.Name = "sR6"
        Me.sR6.OcxState = CType(resources.GetObject("sR6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR6.Size = New System.Drawing.Size(104, 22)
        Me.sR6.TabIndex = 386
        Me.sR6.TabStop = False
        '
        'sR5
        '
        Me.sR5.Location = New System.Drawing.Point(640, 416)
        Me.sR5.Name = "sR5"
        Me.sR5.OcxState = CType(resources.GetObject("sR5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR5.Size = New System.Drawing.Size(104, 22)
        Me.sR5.TabIndex = 385
        Me.sR5.TabStop = False
        '
        'sR4
        '
        Me.sR4.Location = New System.Drawing.Point(640, 384)
        Me.sR4.Name = "sR4"
        Me.sR4.OcxState = CType(resources.GetObject("sR4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR4.Size = New System.Drawing.Size(104, 22)
        Me.sR4.TabIndex = 384
        Me.sR4.TabStop = False
        '
        'UltraLabel8
        '
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance45
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(640, 224)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(104, 24)
        Me.UltraLabel8.TabIndex = 387
        Me.UltraLabel8.Text = "A Receber"
        '
        'sRTot
        '
        Me.sRTot.Location = New System.Drawing.Point(640, 512)
        Me.sRTot.Name = "sRTot"
        Me.sRTot.OcxState = CType(resources.GetObject("sRTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRTot.Size = New System.Drawing.Size(104, 22)
        Me.sRTot.TabIndex = 388
        Me.sRTot.TabStop = False
        '
        'S1
        '
        Me.S1.Location = New System.Drawing.Point(448, 288)
        Me.S1.Name = "S1"
        Me.S1.OcxState = CType(resources.GetObject("S1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S1.Size = New System.Drawing.Size(88, 22)
        Me.S1.TabIndex = 389
        Me.S1.TabStop = False
        '
        'S2
        '
        Me.S2.Location = New System.Drawing.Point(448, 320)
        Me.S2.Name = "S2"
        Me.S2.OcxState = CType(resources.GetObject("S2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S2.Size = New System.Drawing.Size(88, 22)
        Me.S2.TabIndex = 390
        Me.S2.TabStop = False
        '
        'S3
        '
        Me.S3.Location = New System.Drawing.Point(448, 352)
        Me.S3.Name = "S3"
        Me.S3.OcxState = CType(resources.GetObject("S3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S3.Size = New System.Drawing.Size(88, 22)
        Me.S3.TabIndex = 391
        Me.S3.TabStop = False
        '
        'S4
        '
        Me.S4.Location = New System.Drawing.Point(448, 384)
        Me.S4.Name = "S4"
        Me.S4.OcxState = CType(resources.GetObject("S4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S4.Size = New System.Drawing.Size(88, 22)
        Me.S4.TabIndex = 392
        Me.S4.TabStop = False
        '
        'S5
        '
        Me.S5.Location = New System.Drawing.Point(448, 416)
        Me.S5.Name = "S5"
        Me.S5.OcxState = CType(resources.GetObject("S5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S5.Size = New System.Drawing.Size(88, 22)
        Me.S5.TabIndex = 393
        Me.S5.TabStop = False
        '
        'S6
        '
        Me.S6.Location = New System.Drawing.Point(448, 448)
        Me.S6.Name = "S6"
        Me.S6.OcxState = CType(resources.GetObject("S6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.S6.Size = New System.Drawing.Size(88, 22)
        Me.S6.TabIndex = 394
        Me.S6.TabStop = False
        '
        'UltraLabel9
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance46
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(448, 224)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel9.TabIndex = 395
        Me.UltraLabel9.Text = "Início em"
        '
        'UltraLabel10
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance47
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(544, 224)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel10.TabIndex = 403
        Me.UltraLabel10.Text = "Fim em"
        '
        'sTo6
        '
        Me.sTo6.Location = New System.Drawing.Point(544, 448)
        Me.sTo6.Name = "sTo6"
        Me.sTo6.OcxState = CType(resources.GetObject("sTo6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo6.Size = New System.Drawing.Size(88, 22)
        Me.sTo6.TabIndex = 402
        Me.sTo6.TabStop = False
        '
        'sTo5
        '
        Me.sTo5.Location = New System.Drawing.Point(544, 416)
        Me.sTo5.Name = "sTo5"
        Me.sTo5.OcxState = CType(resources.GetObject("sTo5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo5.Size = New System.Drawing.Size(88, 22)
        Me.sTo5.TabIndex = 401
        Me.sTo5.TabStop = False
        '
        'sTo4
        '
        Me.sTo4.Location = New System.Drawing.Point(544, 384)
        Me.sTo4.Name = "sTo4"
        Me.sTo4.OcxState = CType(resources.GetObject("sTo4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo4.Size = New System.Drawing.Size(88, 22)
        Me.sTo4.TabIndex = 400
        Me.sTo4.TabStop = False
        '
        'sTo3
        '
        Me.sTo3.Location = New System.Drawing.Point(544, 352)
        Me.sTo3.Name = "sTo3"
        Me.sTo3.OcxState = CType(resources.GetObject("sTo3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo3.Size = New System.Drawing.Size(88, 22)
        Me.sTo3.TabIndex = 399
        Me.sTo3.TabStop = False
        '
        'sTo2
        '
        Me.sTo2.Location = New System.Drawing.Point(544, 320)
        Me.sTo2.Name = "sTo2"
        Me.sTo2.OcxState = CType(resources.GetObject("sTo2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo2.Size = New System.Drawing.Size(88, 22)
        Me.sTo2.TabIndex = 398
        Me.sTo2.TabStop = False
        '
        'sTo1
        '
        Me.sTo1.Location = New System.Drawing.Point(544, 288)
        Me.sTo1.Name = "sTo1"
        Me.sTo1.OcxState = CType(resources.GetObject("sTo1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo1.Size = New System.Drawing.Size(88, 22)
        Me.sTo1.TabIndex = 397
        Me.sTo1.TabStop = False
        '
        'sR99
        '
        Me.sR99.Location = New System.Drawing.Point(640, 480)
        Me.sR99.Name = "sR99"
        Me.sR99.OcxState = CType(resources.GetObject("sR99.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR99.Size = New System.Drawing.Size(104, 22)
        Me.sR99.TabIndex = 405
        Me.sR99.TabStop = False
        '
        'UltraLabel11
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance48.TextHAlignAsString = "Left"
        Appearance48.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance48
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(264, 480)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel11.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel11.TabIndex = 404
        Me.UltraLabel11.Text = "Semanas seguintes"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(520, 512)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 21)
        Me.Label2.TabIndex = 407
        Me.Label2.Text = "Total"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(384, 64)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(288, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 16)
        Me.Label3.TabIndex = 409
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sR0
        '
        Me.sR0.Location = New System.Drawing.Point(640, 256)
        Me.sR0.Name = "sR0"
        Me.sR0.OcxState = CType(resources.GetObject("sR0.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sR0.Size = New System.Drawing.Size(104, 22)
        Me.sR0.TabIndex = 411
        Me.sR0.TabStop = False
        '
        'UltraLabel12
        '
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance49.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance49.TextHAlignAsString = "Left"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance49
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(264, 256)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Padding = New System.Drawing.Size(9, 0)
        Me.UltraLabel12.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel12.TabIndex = 410
        Me.UltraLabel12.Text = "Vencido em 22/08/2007"
        '
        'sPrazo
        '
        Me.sPrazo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sPrazo.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem3.DataValue = "S"
        ValueListItem3.DisplayText = "Prazo acordado"
        ValueListItem4.DataValue = "ValueListItem4"
        ValueListItem4.DisplayText = "Prazo constante"
        Me.sPrazo.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sPrazo.ItemSpacingHorizontal = 30
        Me.sPrazo.ItemSpacingVertical = 6
        Me.sPrazo.Location = New System.Drawing.Point(600, 120)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.Size = New System.Drawing.Size(136, 48)
        Me.sPrazo.TabIndex = 3
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(280, 176)
        Me.TrackBar1.Maximum = 180
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(424, 45)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 4
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.Value = 60
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage4.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage4
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label6)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage7
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.Styles
        HeaderImage8.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage8
        Me.NicePanel1.HeaderText = "Sumário"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 568)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Bevel
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Round
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient_Left_Right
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.LinearGradient_Top_Bottom
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 412
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 504)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'btnPrintDet
        '
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        Me.btnPrintDet.Appearance = Appearance51
        Me.btnPrintDet.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrintDet.Location = New System.Drawing.Point(376, 576)
        Me.btnPrintDet.Name = "btnPrintDet"
        Me.btnPrintDet.Size = New System.Drawing.Size(96, 44)
        Me.btnPrintDet.TabIndex = 5
        Me.btnPrintDet.Text = "Detalhe"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(264, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 21)
        Me.Label7.TabIndex = 417
        Me.Label7.Text = "Cliente"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(496, 88)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 419
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.Location = New System.Drawing.Point(384, 88)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 2
        '
        'cb2
        '
        Me.cb2.Location = New System.Drawing.Point(232, 320)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(24, 24)
        Me.cb2.TabIndex = 421
        '
        'cb4
        '
        Me.cb4.Location = New System.Drawing.Point(232, 384)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(24, 24)
        Me.cb4.TabIndex = 423
        '
        'cb3
        '
        Me.cb3.Location = New System.Drawing.Point(232, 352)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(24, 24)
        Me.cb3.TabIndex = 422
        '
        'cb0
        '
        Me.cb0.Location = New System.Drawing.Point(232, 256)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(24, 24)
        Me.cb0.TabIndex = 427
        '
        'cb7
        '
        Me.cb7.Location = New System.Drawing.Point(232, 480)
        Me.cb7.Name = "cb7"
        Me.cb7.Size = New System.Drawing.Size(24, 24)
        Me.cb7.TabIndex = 426
        '
        'cb6
        '
        Me.cb6.Location = New System.Drawing.Point(232, 448)
        Me.cb6.Name = "cb6"
        Me.cb6.Size = New System.Drawing.Size(24, 24)
        Me.cb6.TabIndex = 425
        '
        'cb5
        '
        Me.cb5.Location = New System.Drawing.Point(232, 416)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(24, 24)
        Me.cb5.TabIndex = 424
        '
        'cb1
        '
        Me.cb1.Location = New System.Drawing.Point(232, 288)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(24, 24)
        Me.cb1.TabIndex = 420
        '
        'PCF576_Print_Previsão_de_Cobranças
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(762, 629)
        Me.Controls.Add(Me.cb0)
        Me.Controls.Add(Me.cb7)
        Me.Controls.Add(Me.cb6)
        Me.Controls.Add(Me.cb5)
        Me.Controls.Add(Me.cb4)
        Me.Controls.Add(Me.cb3)
        Me.Controls.Add(Me.cb2)
        Me.Controls.Add(Me.cb1)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnPrintDet)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.sPrazo)
        Me.Controls.Add(Me.sR0)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sR99)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.sTo6)
        Me.Controls.Add(Me.sTo5)
        Me.Controls.Add(Me.sTo4)
        Me.Controls.Add(Me.sTo3)
        Me.Controls.Add(Me.sTo2)
        Me.Controls.Add(Me.sTo1)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.S6)
        Me.Controls.Add(Me.S5)
        Me.Controls.Add(Me.S4)
        Me.Controls.Add(Me.S3)
        Me.Controls.Add(Me.S2)
        Me.Controls.Add(Me.S1)
        Me.Controls.Add(Me.sRTot)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.sR6)
        Me.Controls.Add(Me.sR5)
        Me.Controls.Add(Me.sR4)
        Me.Controls.Add(Me.sR3)
        Me.Controls.Add(Me.sR2)
        Me.Controls.Add(Me.sR1)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sInicio)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrintSum)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF576_Print_Previsão_de_Cobranças"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Previsão de Cobranças"
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sR0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sR3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sR6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sR4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents S6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sR99 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTo1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sR0 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPrazo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnPrintSum As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrintDet As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cb2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb0 As System.Windows.Forms.CheckBox
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
End Class
