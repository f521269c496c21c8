<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK70_Totais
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK70_Totais))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim CircularGauge1 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer1 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange1 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale1 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim ChartArea2 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim ChartArea3 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series2 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series3 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CircularGauge2 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer2 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange2 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale2 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim InputValue2 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim CircularGauge3 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer3 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange3 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale3 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim InputValue3 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim ChartArea4 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend2 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series4 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title2 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnOK = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.sCriterio = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Gauge1 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.Chart1 = New Dundas.Charting.WinControl.Chart()
        Me.VendControl = New Infragistics.Win.Misc.UltraButton()
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lVend = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.sPeriod = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.P3 = New System.Windows.Forms.Label()
        Me.P2 = New System.Windows.Forms.Label()
        Me.P1 = New System.Windows.Forms.Label()
        Me.Gauge3 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.T1 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.Label()
        Me.T3 = New System.Windows.Forms.Label()
        Me.Chart2 = New Dundas.Charting.WinControl.Chart()
        CType(Me.sCriterio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Gauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(184, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 21)
        Me.Label4.TabIndex = 242
        Me.Label4.Text = "PCFK70"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnOK.Appearance = Appearance1
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.Location = New System.Drawing.Point(888, 528)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 44)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "Calcula"
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(888, 576)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Retorna"
        '
        'sCriterio
        '
        Me.sCriterio.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Número de Itens"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Valor de Orçamentos"
        Me.sCriterio.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sCriterio.ItemSpacingHorizontal = 5
        Me.sCriterio.ItemSpacingVertical = 5
        Me.sCriterio.Location = New System.Drawing.Point(16, 24)
        Me.sCriterio.Name = "sCriterio"
        Me.sCriterio.Size = New System.Drawing.Size(144, 42)
        Me.sCriterio.TabIndex = 0
        '
        'Gauge1
        '
        Me.Gauge1.BackColor = System.Drawing.Color.AliceBlue
        Me.Gauge1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.Gauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge1.BackFrame.FrameShape = CType(2001, Dundas.Gauges.WinControl.BackFrameShape)
        CircularGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        CircularGauge1.Location.X = 0.0!
        CircularGauge1.Location.Y = 0.0!
        CircularGauge1.Name = "Default"
        CircularGauge1.PivotPoint.X = 50.0!
        CircularGauge1.PivotPoint.Y = 78.0!
        CircularPointer1.Name = "Default"
        CircularPointer1.NeedleStyle = CType(3, Dundas.Gauges.WinControl.NeedleStyle)
        CircularPointer1.Width = 5.0!
        CircularGauge1.Pointers.Add(CircularPointer1)
        CircularRange1.Name = "MaxLimit"
        CircularRange1.StartValue = 0.0R
        CircularGauge1.Ranges.Add(CircularRange1)
        CircularScale1.MajorTickMark.Shape = CType(1, Dundas.Gauges.WinControl.MarkerStyle)
        CircularScale1.Name = "Default"
        CircularScale1.Radius = 60.0!
        CircularScale1.StartAngle = 90.0!
        CircularScale1.SweepAngle = 180.0!
        CircularGauge1.Scales.Add(CircularScale1)
        CircularGauge1.Size.Height = 100.0!
        CircularGauge1.Size.Width = 100.0!
        Me.Gauge1.CircularGauges.Add(CircularGauge1)
        Me.Gauge1.InternalBackgroundPaint = False
        Me.Gauge1.Location = New System.Drawing.Point(32, 24)
        Me.Gauge1.Name = "Gauge1"
        Me.Gauge1.Size = New System.Drawing.Size(304, 152)
        Me.Gauge1.TabIndex = 244
        InputValue1.HistoryDepthType = CType(1, Dundas.Gauges.WinControl.DurationType)
        InputValue1.Name = "Default"
        InputValue1.Value = 44.0R
        InputValue1.ValueLimit = 100.0R
        Me.Gauge1.Values.Add(InputValue1)
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightSlateGray
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.SteelBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.LightBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Raised
        ChartArea1.AlignOrientation = Dundas.Charting.WinControl.AreaAlignOrientation.Horizontal
        ChartArea1.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea1.AxisX.LabelStyle.Interval = 0.0R
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.Interval = 0.0R
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisX.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisX2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Area1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 60.0!
        ChartArea1.Position.Width = 30.0!
        ChartArea1.Position.X = 3.861079!
        ChartArea1.Position.Y = 25.0!
        ChartArea2.AlignOrientation = Dundas.Charting.WinControl.AreaAlignOrientation.Horizontal
        ChartArea2.AlignWithChartArea = "Area1"
        ChartArea2.AxisX.LabelStyle.Interval = 0.0R
        ChartArea2.AxisX.LabelStyle.IntervalOffset = 0.0R
        ChartArea2.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX.MajorGrid.Interval = 0.0R
        ChartArea2.AxisX.MajorGrid.IntervalOffset = 0.0R
        ChartArea2.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea2.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea2.AxisX.MajorTickMark.Interval = 0.0R
        ChartArea2.AxisX.MajorTickMark.IntervalOffset = 0.0R
        ChartArea2.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX2.LabelStyle.Interval = 0.0R
        ChartArea2.AxisX2.LabelStyle.IntervalOffset = 0.0R
        ChartArea2.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX2.MajorGrid.Interval = 0.0R
        ChartArea2.AxisX2.MajorGrid.IntervalOffset = 0.0R
        ChartArea2.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX2.MajorTickMark.Interval = 0.0R
        ChartArea2.AxisX2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea2.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY.LabelStyle.Interval = 0.0R
        ChartArea2.AxisY.LabelStyle.IntervalOffset = 0.0R
        ChartArea2.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.Interval = 0.0R
        ChartArea2.AxisY.MajorGrid.IntervalOffset = 0.0R
        ChartArea2.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea2.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea2.AxisY.MajorTickMark.IntervalOffset = 0.0R
        ChartArea2.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea2.AxisY2.LabelStyle.IntervalOffset = 0.0R
        ChartArea2.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea2.AxisY2.MajorGrid.IntervalOffset = 0.0R
        ChartArea2.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea2.AxisY2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea2.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.BorderColor = System.Drawing.Color.Transparent
        ChartArea2.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea2.Name = "Area2"
        ChartArea2.Position.Auto = False
        ChartArea2.Position.Height = 60.0!
        ChartArea2.Position.Width = 30.0!
        ChartArea2.Position.X = 32.0!
        ChartArea2.Position.Y = 15.0!
        ChartArea3.AlignOrientation = Dundas.Charting.WinControl.AreaAlignOrientation.Horizontal
        ChartArea3.AlignWithChartArea = "Area1"
        ChartArea3.AxisX.LabelStyle.Interval = 0.0R
        ChartArea3.AxisX.LabelStyle.IntervalOffset = 0.0R
        ChartArea3.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorGrid.Interval = 0.0R
        ChartArea3.AxisX.MajorGrid.IntervalOffset = 0.0R
        ChartArea3.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea3.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea3.AxisX.MajorTickMark.Interval = 0.0R
        ChartArea3.AxisX.MajorTickMark.IntervalOffset = 0.0R
        ChartArea3.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.LabelStyle.Interval = 0.0R
        ChartArea3.AxisX2.LabelStyle.IntervalOffset = 0.0R
        ChartArea3.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorGrid.Interval = 0.0R
        ChartArea3.AxisX2.MajorGrid.IntervalOffset = 0.0R
        ChartArea3.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorTickMark.Interval = 0.0R
        ChartArea3.AxisX2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea3.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.LabelStyle.Interval = 0.0R
        ChartArea3.AxisY.LabelStyle.IntervalOffset = 0.0R
        ChartArea3.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorGrid.Interval = 0.0R
        ChartArea3.AxisY.MajorGrid.IntervalOffset = 0.0R
        ChartArea3.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea3.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea3.AxisY.MajorTickMark.IntervalOffset = 0.0R
        ChartArea3.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea3.AxisY2.LabelStyle.IntervalOffset = 0.0R
        ChartArea3.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea3.AxisY2.MajorGrid.IntervalOffset = 0.0R
        ChartArea3.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea3.AxisY2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea3.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea3.BackColor = System.Drawing.Color.Transparent
        ChartArea3.BorderColor = System.Drawing.Color.Transparent
        ChartArea3.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea3.Name = "Area3"
        ChartArea3.Position.Auto = False
        ChartArea3.Position.Height = 60.0!
        ChartArea3.Position.Width = 30.0!
        ChartArea3.Position.X = 60.0!
        ChartArea3.Position.Y = 15.0!
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Me.Chart1.ChartAreas.Add(ChartArea3)
        Legend1.BackColor = System.Drawing.Color.Lavender
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.Enabled = False
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(8, 56)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(12, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series1.ChartArea = "Area1"
        Series1.CustomAttributes = "PieLabelStyle=Inside"
        Series1.EmptyPointStyle.AxisLabel = "xxx"
        Series1.Name = "Default1"
        Series1.ShadowOffset = 1
        Series1.ShowLabelAsValue = True
        Series2.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series2.ChartArea = "Area2"
        Series2.Name = "Default2"
        Series2.ShadowOffset = 1
        Series3.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series3.ChartArea = "Area3"
        Series3.Name = "Default3"
        Series3.ShadowOffset = 1
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(728, 272)
        Me.Chart1.TabIndex = 1
        Title1.Color = System.Drawing.Color.Teal
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Style = Dundas.Charting.WinControl.TextStyle.Emboss
        Title1.Text = "Orçamentos 2005, 2006 e 2007"
        Me.Chart1.Titles.Add(Title1)
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(168, 72)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 10
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sVendCode.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sVendCode.Location = New System.Drawing.Point(408, 592)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(88, 21)
        Me.sVendCode.TabIndex = 9
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(168, 40)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 8
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sCliCode.Location = New System.Drawing.Point(408, 560)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(88, 21)
        Me.sCliCode.TabIndex = 7
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(344, 592)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(56, 21)
        Me.lVend.TabIndex = 265
        Me.lVend.Text = "Vendedor"
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(344, 560)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(64, 21)
        Me.lCli.TabIndex = 264
        Me.lCli.Text = "Cliente"
        '
        'sPeriod
        '
        Me.sPeriod.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem3.DataValue = "Default Item"
        ValueListItem3.DisplayText = "Totais Anuais"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "Year to Date"
        Me.sPeriod.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.sPeriod.ItemSpacingHorizontal = 5
        Me.sPeriod.ItemSpacingVertical = 5
        Me.sPeriod.Location = New System.Drawing.Point(24, 24)
        Me.sPeriod.Name = "sPeriod"
        Me.sPeriod.Size = New System.Drawing.Size(96, 42)
        Me.sPeriod.TabIndex = 0
        '
        'UltraLabel1
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance5
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(984, 48)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Estatísticas de Orçamentos"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CliControl)
        Me.GroupBox1.Controls.Add(Me.VendControl)
        Me.GroupBox1.Location = New System.Drawing.Point(336, 520)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(536, 152)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtro"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 21)
        Me.Label2.TabIndex = 243
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sPeriod)
        Me.GroupBox2.Location = New System.Drawing.Point(184, 520)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 152)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Período"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sCriterio)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 520)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(168, 152)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Critério"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.P3)
        Me.GroupBox4.Controls.Add(Me.P2)
        Me.GroupBox4.Controls.Add(Me.P1)
        Me.GroupBox4.Controls.Add(Me.Gauge3)
        Me.GroupBox4.Controls.Add(Me.Gauge2)
        Me.GroupBox4.Controls.Add(Me.Gauge1)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 328)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(984, 184)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Performance (Orçamentos Ganhos vs Total de Orçamentos)"
        '
        'P3
        '
        Me.P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3.Location = New System.Drawing.Point(656, 152)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(40, 22)
        Me.P3.TabIndex = 249
        Me.P3.Text = "0.0"
        Me.P3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2
        '
        Me.P2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2.Location = New System.Drawing.Point(344, 152)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(40, 22)
        Me.P2.TabIndex = 248
        Me.P2.Text = "0.0"
        Me.P2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P1
        '
        Me.P1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1.Location = New System.Drawing.Point(24, 152)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(40, 22)
        Me.P1.TabIndex = 247
        Me.P1.Text = "0.0"
        Me.P1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Gauge3
        '
        Me.Gauge3.BackColor = System.Drawing.Color.AliceBlue
        Me.Gauge3.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.Gauge3.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge2.BackFrame.FrameShape = CType(2001, Dundas.Gauges.WinControl.BackFrameShape)
        CircularGauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        CircularGauge2.Location.X = 0.0!
        CircularGauge2.Location.Y = 0.0!
        CircularGauge2.Name = "Default"
        CircularGauge2.PivotPoint.X = 50.0!
        CircularGauge2.PivotPoint.Y = 78.0!
        CircularPointer2.Name = "Default"
        CircularPointer2.NeedleStyle = CType(3, Dundas.Gauges.WinControl.NeedleStyle)
        CircularPointer2.Width = 5.0!
        CircularGauge2.Pointers.Add(CircularPointer2)
        CircularRange2.Name = "MaxLimit"
        CircularRange2.StartValue = 0.0R
        CircularGauge2.Ranges.Add(CircularRange2)
        CircularScale2.MajorTickMark.Shape = CType(1, Dundas.Gauges.WinControl.MarkerStyle)
        CircularScale2.Name = "Default"
        CircularScale2.Radius = 60.0!
        CircularScale2.StartAngle = 90.0!
        CircularScale2.SweepAngle = 180.0!
        CircularGauge2.Scales.Add(CircularScale2)
        CircularGauge2.Size.Height = 100.0!
        CircularGauge2.Size.Width = 100.0!
        Me.Gauge3.CircularGauges.Add(CircularGauge2)
        Me.Gauge3.InternalBackgroundPaint = False
        Me.Gauge3.Location = New System.Drawing.Point(656, 24)
        Me.Gauge3.Name = "Gauge3"
        Me.Gauge3.Size = New System.Drawing.Size(304, 152)
        Me.Gauge3.TabIndex = 246
        InputValue2.HistoryDepthType = CType(1, Dundas.Gauges.WinControl.DurationType)
        InputValue2.Name = "Default"
        InputValue2.Value = 44.0R
        InputValue2.ValueLimit = 100.0R
        Me.Gauge3.Values.Add(InputValue2)
        '
        'Gauge2
        '
        Me.Gauge2.BackColor = System.Drawing.Color.AliceBlue
        Me.Gauge2.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.Gauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge3.BackFrame.FrameShape = CType(2001, Dundas.Gauges.WinControl.BackFrameShape)
        CircularGauge3.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        CircularGauge3.Location.X = 0.0!
        CircularGauge3.Location.Y = 0.0!
        CircularGauge3.Name = "Default"
        CircularGauge3.PivotPoint.X = 50.0!
        CircularGauge3.PivotPoint.Y = 78.0!
        CircularPointer3.Name = "Default"
        CircularPointer3.NeedleStyle = CType(3, Dundas.Gauges.WinControl.NeedleStyle)
        CircularPointer3.Width = 5.0!
        CircularGauge3.Pointers.Add(CircularPointer3)
        CircularRange3.Name = "MaxLimit"
        CircularRange3.StartValue = 0.0R
        CircularGauge3.Ranges.Add(CircularRange3)
        CircularScale3.MajorTickMark.Shape = CType(1, Dundas.Gauges.WinControl.MarkerStyle)
        CircularScale3.Name = "Default"
        CircularScale3.Radius = 60.0!
        CircularScale3.StartAngle = 90.0!
        CircularScale3.SweepAngle = 180.0!
        CircularGauge3.Scales.Add(CircularScale3)
        CircularGauge3.Size.Height = 100.0!
        CircularGauge3.Size.Width = 100.0!
        Me.Gauge2.CircularGauges.Add(CircularGauge3)
        Me.Gauge2.InternalBackgroundPaint = False
        Me.Gauge2.Location = New System.Drawing.Point(344, 24)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(304, 152)
        Me.Gauge2.TabIndex = 245
        InputValue3.HistoryDepthType = CType(1, Dundas.Gauges.WinControl.DurationType)
        InputValue3.Name = "Default"
        InputValue3.Value = 44.0R
        InputValue3.ValueLimit = 100.0R
        Me.Gauge2.Values.Add(InputValue3)
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.T1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.Location = New System.Drawing.Point(128, 288)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(96, 22)
        Me.T1.TabIndex = 266
        Me.T1.Text = "0"
        Me.T1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.Location = New System.Drawing.Point(328, 288)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(96, 22)
        Me.T2.TabIndex = 267
        Me.T2.Text = "0"
        Me.T2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.T3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.Location = New System.Drawing.Point(544, 288)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(96, 22)
        Me.T3.TabIndex = 268
        Me.T3.Text = "0"
        Me.T3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.Color.Goldenrod
        Me.Chart2.BackGradientEndColor = System.Drawing.Color.PaleGoldenrod
        Me.Chart2.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.Chart2.BorderLineColor = System.Drawing.Color.Gray
        Me.Chart2.BorderSkin.FrameBackColor = System.Drawing.Color.Khaki
        Me.Chart2.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.Olive
        Me.Chart2.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart2.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.Raised
        ChartArea4.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea4.Area3DStyle.RightAngleAxes = False
        ChartArea4.Area3DStyle.WallWidth = 5
        ChartArea4.AxisX.LabelStyle.Interval = 0.0R
        ChartArea4.AxisX.LabelStyle.IntervalOffset = 0.0R
        ChartArea4.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.LineColor = System.Drawing.Color.FromArgb(64, 64, 64)
        ChartArea4.AxisX.MajorGrid.Interval = 0.0R
        ChartArea4.AxisX.MajorGrid.IntervalOffset = 0.0R
        ChartArea4.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea4.AxisX.MajorTickMark.Interval = 0.0R
        ChartArea4.AxisX.MajorTickMark.IntervalOffset = 0.0R
        ChartArea4.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.LabelStyle.Interval = 0.0R
        ChartArea4.AxisX2.LabelStyle.IntervalOffset = 0.0R
        ChartArea4.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.LineColor = System.Drawing.Color.FromArgb(64, 64, 64)
        ChartArea4.AxisX2.MajorGrid.Interval = 0.0R
        ChartArea4.AxisX2.MajorGrid.IntervalOffset = 0.0R
        ChartArea4.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorTickMark.Interval = 0.0R
        ChartArea4.AxisX2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea4.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.LabelStyle.Interval = 0.0R
        ChartArea4.AxisY.LabelStyle.IntervalOffset = 0.0R
        ChartArea4.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.LineColor = System.Drawing.Color.FromArgb(64, 64, 64)
        ChartArea4.AxisY.MajorGrid.Interval = 0.0R
        ChartArea4.AxisY.MajorGrid.IntervalOffset = 0.0R
        ChartArea4.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea4.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea4.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea4.AxisY.MajorTickMark.IntervalOffset = 0.0R
        ChartArea4.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea4.AxisY2.LabelStyle.IntervalOffset = 0.0R
        ChartArea4.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.FromArgb(64, 64, 64)
        ChartArea4.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea4.AxisY2.MajorGrid.IntervalOffset = 0.0R
        ChartArea4.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea4.AxisY2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea4.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea4.BackColor = System.Drawing.Color.Transparent
        ChartArea4.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        ChartArea4.Name = "Default"
        Me.Chart2.ChartAreas.Add(ChartArea4)
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.BorderColor = System.Drawing.Color.Transparent
        Legend2.Enabled = False
        Legend2.Name = "Default"
        Me.Chart2.Legends.Add(Legend2)
        Me.Chart2.Location = New System.Drawing.Point(736, 56)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Palette = CType(6, Dundas.Charting.WinControl.ChartColorPalette)
        Series4.BackGradientEndColor = System.Drawing.Color.Khaki
        Series4.BackGradientType = Dundas.Charting.WinControl.GradientType.VerticalCenter
        Series4.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series4.Name = "Series1"
        Series4.ShadowOffset = 2
        Me.Chart2.Series.Add(Series4)
        Me.Chart2.Size = New System.Drawing.Size(264, 272)
        Me.Chart2.TabIndex = 269
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title1"
        Title2.Style = Dundas.Charting.WinControl.TextStyle.Emboss
        Title2.Text = "Total de Itens de Orçamentos"
        Me.Chart2.Titles.Add(Title2)
        '
        'PCFK70_Totais
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1007, 676)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFK70_Totais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000"
        CType(Me.sCriterio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Gauge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sPeriod As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCriterio As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Gauge1 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Gauge2 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Gauge3 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents P1 As System.Windows.Forms.Label
    Friend WithEvents P2 As System.Windows.Forms.Label
    Friend WithEvents P3 As System.Windows.Forms.Label
    Friend WithEvents T1 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.Label
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents Chart2 As Dundas.Charting.WinControl.Chart
End Class
