Partial Class Teste_06_Velocidade
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Fich As System.Windows.Forms.TextBox
    Friend WithEvents PB As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Gauge1 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Gauge2 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Gauge3 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnApollo As System.Windows.Forms.Button
    Friend WithEvents btnCodebase As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CircularGauge1 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer1 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange1 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale1 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim NumericIndicator1 As Dundas.Gauges.WinControl.NumericIndicator = New Dundas.Gauges.WinControl.NumericIndicator()
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge()
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer()
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale()
        Dim InputValue2 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim LinearGauge2 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge()
        Dim LinearPointer2 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer()
        Dim LinearRange1 As Dundas.Gauges.WinControl.LinearRange = New Dundas.Gauges.WinControl.LinearRange()
        Dim LinearRange2 As Dundas.Gauges.WinControl.LinearRange = New Dundas.Gauges.WinControl.LinearRange()
        Dim LinearRange3 As Dundas.Gauges.WinControl.LinearRange = New Dundas.Gauges.WinControl.LinearRange()
        Dim LinearScale2 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale()
        Dim InputValue3 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teste_06_Velocidade))
        Me.btnApollo = New System.Windows.Forms.Button()
        Me.btnCodebase = New System.Windows.Forms.Button()
        Me.Fich = New System.Windows.Forms.TextBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.PB = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Gauge1 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.Gauge3 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnApollo
        '
        Me.btnApollo.Location = New System.Drawing.Point(16, 400)
        Me.btnApollo.Name = "btnApollo"
        Me.btnApollo.Size = New System.Drawing.Size(80, 32)
        Me.btnApollo.TabIndex = 0
        Me.btnApollo.Text = "Apollo"
        '
        'btnCodebase
        '
        Me.btnCodebase.Location = New System.Drawing.Point(112, 400)
        Me.btnCodebase.Name = "btnCodebase"
        Me.btnCodebase.Size = New System.Drawing.Size(80, 32)
        Me.btnCodebase.TabIndex = 1
        Me.btnCodebase.Text = "Codebase"
        '
        'Fich
        '
        Me.Fich.Location = New System.Drawing.Point(48, 32)
        Me.Fich.Name = "Fich"
        Me.Fich.Size = New System.Drawing.Size(392, 20)
        Me.Fich.TabIndex = 2
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(208, 400)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 32)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Saída"
        '
        'PB
        '
        Me.PB.Location = New System.Drawing.Point(48, 88)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(392, 24)
        Me.PB.TabIndex = 4
        Me.PB.Text = "[Formatted]"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(48, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Registos:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(104, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(320, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Label3"
        '
        'Gauge1
        '
        Me.Gauge1.BackFrame.BackColor = System.Drawing.Color.Black
        Me.Gauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Gauge1.BackFrame.BackGradientType = Dundas.Gauges.WinControl.GradientType.TopBottom
        Me.Gauge1.BackFrame.FrameColor = System.Drawing.Color.Gray
        Me.Gauge1.BackFrame.FrameGradientEndColor = System.Drawing.Color.Black
        Me.Gauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.Gauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge1.BackFrame.FrameWidth = 5.0!
        CircularGauge1.BackFrame.BackColor = System.Drawing.Color.Black
        CircularGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer))
        CircularGauge1.BackFrame.BackGradientType = Dundas.Gauges.WinControl.GradientType.TopBottom
        CircularGauge1.BackFrame.FrameColor = System.Drawing.Color.Gray
        CircularGauge1.BackFrame.FrameGradientEndColor = System.Drawing.Color.Black
        CircularGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Circular
        CircularGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        CircularGauge1.BackFrame.FrameWidth = 10.0!
        CircularGauge1.Location.X = 0.0!
        CircularGauge1.Location.Y = 0.0!
        CircularGauge1.Name = "Default"
        CircularGauge1.PivotPoint.X = 50.0!
        CircularGauge1.PivotPoint.Y = 50.0!
        CircularPointer1.CapWidth = 30.0!
        CircularPointer1.FillColor = System.Drawing.Color.Red
        CircularPointer1.FillGradientEndColor = System.Drawing.Color.White
        CircularPointer1.Name = "Default"
        CircularPointer1.NeedleStyle = Dundas.Gauges.WinControl.NeedleStyle.Style11
        CircularGauge1.Pointers.Add(CircularPointer1)
        CircularRange1.EndWidth = 20.0!
        CircularRange1.FillColor = System.Drawing.Color.Red
        CircularRange1.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        CircularRange1.Name = "MaxLimit"
        CircularRange1.StartWidth = 5.0!
        CircularGauge1.Ranges.Add(CircularRange1)
        CircularScale1.BorderWidth = 1
        CircularScale1.FillColor = System.Drawing.Color.Transparent
        CircularScale1.FillGradientEndColor = System.Drawing.Color.Black
        CircularScale1.FillGradientType = Dundas.Gauges.WinControl.GradientType.TopBottom
        CircularScale1.LabelStyle.TextColor = System.Drawing.Color.White
        CircularScale1.MajorTickMark.Shape = Dundas.Gauges.WinControl.MarkerStyle.Triangle
        CircularScale1.MajorTickMark.Width = 4.0!
        CircularScale1.Name = "Default"
        CircularScale1.Radius = 36.0!
        CircularScale1.StartAngle = 60.0!
        CircularScale1.SweepAngle = 240.0!
        CircularScale1.Width = 0.0!
        CircularGauge1.Scales.Add(CircularScale1)
        CircularGauge1.Size.Height = 100.0!
        CircularGauge1.Size.Width = 100.0!
        Me.Gauge1.CircularGauges.Add(CircularGauge1)
        Me.Gauge1.InternalBackgroundPaint = False
        Me.Gauge1.Location = New System.Drawing.Point(32, 136)
        Me.Gauge1.Name = "Gauge1"
        NumericIndicator1.BackColor = System.Drawing.Color.Silver
        NumericIndicator1.BackGradientType = Dundas.Gauges.WinControl.GradientType.None
        NumericIndicator1.DecimalColor = System.Drawing.Color.Black
        NumericIndicator1.DigitColor = System.Drawing.Color.Black
        NumericIndicator1.LedDimColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        NumericIndicator1.Location.X = 30.0!
        NumericIndicator1.Location.Y = 72.0!
        NumericIndicator1.Name = "NumericIndicator1"
        NumericIndicator1.Parent = "Default"
        NumericIndicator1.SeparatorColor = System.Drawing.Color.White
        NumericIndicator1.ShadowOffset = 1.0!
        NumericIndicator1.ShowDecimalPoint = True
        NumericIndicator1.Size.Height = 10.0!
        NumericIndicator1.Size.Width = 40.0!
        NumericIndicator1.Value = 46.28R
        Me.Gauge1.NumericIndicators.Add(NumericIndicator1)
        Me.Gauge1.Size = New System.Drawing.Size(248, 192)
        Me.Gauge1.TabIndex = 8
        InputValue1.Name = "Default"
        Me.Gauge1.Values.Add(InputValue1)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 344)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(304, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Label4"
        '
        'Gauge2
        '
        Me.Gauge2.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.Gauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge2.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        LinearGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        LinearGauge1.Location.X = 0.0!
        LinearGauge1.Location.Y = 0.0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = Dundas.Gauges.WinControl.GaugeOrientation.Vertical
        LinearPointer1.Name = "Default"
        LinearPointer1.Placement = Dundas.Gauges.WinControl.Placement.Outside
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Type = Dundas.Gauges.WinControl.LinearPointerType.Thermometer
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Name = "Default"
        LinearScale1.TickMarksOnTop = True
        LinearScale1.Width = 0.0!
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge2.LinearGauges.Add(LinearGauge1)
        Me.Gauge2.Location = New System.Drawing.Point(688, 24)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(72, 376)
        Me.Gauge2.TabIndex = 10
        InputValue2.Name = "Default"
        Me.Gauge2.Values.Add(InputValue2)
        '
        'Gauge3
        '
        Me.Gauge3.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.Gauge3.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge3.InternalBackgroundPaint = False
        LinearGauge2.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        LinearGauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        LinearGauge2.Location.X = 0.0!
        LinearGauge2.Location.Y = 0.0!
        LinearGauge2.Name = "Default"
        LinearGauge2.Orientation = Dundas.Gauges.WinControl.GaugeOrientation.Horizontal
        LinearPointer2.Name = "Default"
        LinearPointer2.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer2.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearGauge2.Pointers.Add(LinearPointer2)
        LinearRange1.DistanceFromScale = 0.0!
        LinearRange1.EndValue = 60.0R
        LinearRange1.EndWidth = 16.0!
        LinearRange1.FillColor = System.Drawing.Color.Green
        LinearRange1.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        LinearRange1.Name = "Range1"
        LinearRange1.Placement = Dundas.Gauges.WinControl.Placement.Outside
        LinearRange1.StartValue = 0.0R
        LinearRange1.StartWidth = 16.0!
        LinearRange2.DistanceFromScale = 0.0!
        LinearRange2.EndValue = 80.0R
        LinearRange2.EndWidth = 16.0!
        LinearRange2.FillColor = System.Drawing.Color.Yellow
        LinearRange2.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        LinearRange2.Name = "Range2"
        LinearRange2.Placement = Dundas.Gauges.WinControl.Placement.Outside
        LinearRange2.StartWidth = 16.0!
        LinearRange3.DistanceFromScale = 0.0!
        LinearRange3.EndWidth = 16.0!
        LinearRange3.FillColor = System.Drawing.Color.Red
        LinearRange3.FillGradientType = Dundas.Gauges.WinControl.RangeGradientType.None
        LinearRange3.Name = "Range3"
        LinearRange3.Placement = Dundas.Gauges.WinControl.Placement.Outside
        LinearRange3.StartValue = 80.0R
        LinearRange3.StartWidth = 16.0!
        LinearGauge2.Ranges.Add(LinearRange1)
        LinearGauge2.Ranges.Add(LinearRange2)
        LinearGauge2.Ranges.Add(LinearRange3)
        LinearScale2.Name = "Default"
        LinearGauge2.Scales.Add(LinearScale2)
        LinearGauge2.Size.Height = 100.0!
        LinearGauge2.Size.Width = 100.0!
        Me.Gauge3.LinearGauges.Add(LinearGauge2)
        Me.Gauge3.Location = New System.Drawing.Point(296, 136)
        Me.Gauge3.Name = "Gauge3"
        Me.Gauge3.Size = New System.Drawing.Size(328, 64)
        Me.Gauge3.TabIndex = 11
        InputValue3.Name = "Default"
        Me.Gauge3.Values.Add(InputValue3)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Label5"
        '
        'btnStop
        '
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnStop.Location = New System.Drawing.Point(304, 400)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(80, 32)
        Me.btnStop.TabIndex = 13
        Me.btnStop.Text = "Stop"
        '
        'Teste6_Speed
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(764, 450)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Gauge3)
        Me.Controls.Add(Me.Gauge2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Gauge1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Fich)
        Me.Controls.Add(Me.btnCodebase)
        Me.Controls.Add(Me.btnApollo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Teste6_Speed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Speed Test"
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
