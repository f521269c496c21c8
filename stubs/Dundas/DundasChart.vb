' Stand-in for the Dundas chart control (Dundas.Charting.WinControl): a System.Windows.Forms.DataVisualization
' chart whose series, areas, axes, titles and legends are reached through the names and types the callers use.
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports DV = System.Windows.Forms.DataVisualization.Charting

Namespace Dundas.Charting.WinControl
    Public Enum AntiAliasing : None : Text : Graphics : All : End Enum
    Public Enum AreaAlignOrientation : None : Vertical : Horizontal : All : End Enum
    Public Enum AxisEnabled : Auto : [True] : [False] : End Enum
    Public Enum BorderSkinStyle : None : Emboss : Raised : Sunken : FrameThin1 : FrameThin2 : FrameThin3 : FrameThin4 : FrameThin5 : FrameThin6 : FrameTitle1 : FrameTitle2 : FrameTitle3 : FrameTitle4 : FrameTitle5 : FrameTitle6 : FrameTitle7 : FrameTitle8 : End Enum
    Public Enum ChartColorPalette : None : Bright : Grayscale : Excel : Light : Pastel : EarthTones : SemiTransparent : Berry : Chocolate : Fire : SeaGreen : BrightPastel : End Enum
    Public Enum ChartDashStyle : NotSet : Dash : DashDot : DashDotDot : Dot : Solid : End Enum
    Public Enum ChartElementType : [Nothing] : PlottingArea : Axis : TickMarks : Gridlines : StripLines : AxisLabelImage : AxisLabels : AxisTitle : Title : ScrollBarSmallDecrement : ScrollBarSmallIncrement : ScrollBarLargeDecrement : ScrollBarLargeIncrement : ScrollBarThumbTracker : DataPoint : DataPointLabel : LegendArea : LegendTitle : LegendHeader : LegendItem : Annotation : End Enum
    Public Enum ChartHatchStyle : None : BackwardDiagonal : Cross : End Enum
    Public Enum ChartValueTypes : Auto : [Double] : [Single] : Int32 : Int64 : UInt32 : UInt64 : [String] : DateTime : [Date] : Time : End Enum
    Public Enum DateTimeIntervalType : Auto : Number : Years : Months : Weeks : Days : Hours : Minutes : Seconds : Milliseconds : NotSet : End Enum
    Public Enum Docking : Top : Right : Bottom : Left : End Enum
    Public Enum GradientType : None : LeftRight : TopBottom : Center : DiagonalLeft : DiagonalRight : HorizontalCenter : VerticalCenter : End Enum
    Public Enum LabelsAutoFitStyle : None : IncreaseFont : DecreaseFont : OffsetLabels : LabelsAngleStep30 : LabelsAngleStep45 : LabelsAngleStep90 : WordWrap : End Enum
    Public Enum LegendDocking : Top : Right : Bottom : Left : End Enum
    Public Enum LegendStyle : Column : Row : Table : End Enum
    Public Enum LightStyle : None : Simplistic : Realistic : End Enum
    Public Enum SeriesChartType : Point : FastPoint : Bubble : Line : Spline : StepLine : FastLine : Bar : StackedBar : StackedBar100 : Column : StackedColumn : StackedColumn100 : Area : SplineArea : StackedArea : StackedArea100 : Pie : Doughnut : Stock : Candlestick : Range : SplineRange : RangeBar : RangeColumn : Radar : Polar : ErrorBar : BoxPlot : Renko : ThreeLineBreak : Kagi : PointAndFigure : Funnel : Pyramid : End Enum
    Public Enum TextAntiAliasingQuality : Normal : High : SystemDefault : End Enum
    Public Enum TextStyle : [Default] : Shadow : Emboss : Embed : Frame : End Enum
    Public Enum TickMarkStyle : None : OutsideArea : InsideArea : AcrossAxis : End Enum

    Friend Module Map
        ' Maps an enum value to the DataVisualization enum value of the same name.
        Friend Function E(Of T)(v As [Enum]) As T
            Return CType([Enum].Parse(GetType(T), v.ToString()), T)
        End Function
        Friend Function B(Of T)(v As [Enum], fallback As T) As T
            Try
                Return E(Of T)(v)
            Catch
                Return fallback
            End Try
        End Function
    End Module

    Public Class DataPoint
        Friend M As DV.DataPoint
        Public Property Color As Color
            Get
                Return M.Color
            End Get
            Set(value As Color)
                M.Color = value
            End Set
        End Property
        Public Property AxisLabel As String
            Get
                Return M.AxisLabel
            End Get
            Set(value As String)
                M.AxisLabel = value
            End Set
        End Property
        Public Property Label As String
            Get
                Return M.Label
            End Get
            Set(value As String)
                M.Label = value
            End Set
        End Property
        Public ReadOnly Property YValues As Double()
            Get
                Return M.YValues
            End Get
        End Property
        Public Property XValue As Double
            Get
                Return M.XValue
            End Get
            Set(value As Double)
                M.XValue = value
            End Set
        End Property
    End Class

    Public Class DataPointCollection
        Implements IEnumerable
        Friend M As DV.DataPointCollection
        Default Public ReadOnly Property Item(i As Integer) As DataPoint
            Get
                Return New DataPoint With {.M = M(i)}
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return M.Count
            End Get
        End Property
        Public Sub DataBindXY(xValues As IEnumerable, ParamArray yValues As IEnumerable())
            M.DataBindXY(xValues, yValues)
        End Sub
        Public Sub DataBindY(ParamArray yValues As IEnumerable())
            M.DataBindY(yValues)
        End Sub
        Public Function AddXY(x As Object, ParamArray y As Object()) As Integer
            Return M.AddXY(x, y)
        End Function
        Public Function AddY(ParamArray y As Object()) As Integer
            Return M.AddY(y)
        End Function
        Public Sub Clear()
            M.Clear()
        End Sub
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return M.Select(Function(p) New DataPoint With {.M = p}).GetEnumerator()
        End Function
    End Class

    Public Class DataPointAttributes
        Friend M As DV.DataPointCustomProperties
        Public Property AxisLabel As String
            Get
                Return M.AxisLabel
            End Get
            Set(value As String)
                M.AxisLabel = value
            End Set
        End Property
        Public Property Color As Color
            Get
                Return M.Color
            End Get
            Set(value As Color)
                M.Color = value
            End Set
        End Property
    End Class

    Public Class Series
        Private Shared _n As Integer
        Friend ReadOnly M As DV.Series
        Public ReadOnly Property Points As DataPointCollection
        Public ReadOnly Property EmptyPointStyle As DataPointAttributes
        Public Sub New()
            Me.New("Series" & Threading.Interlocked.Increment(_n))
        End Sub
        Public Sub New(name As String)
            M = New DV.Series(name) With {.Tag = Me}
            Points = New DataPointCollection With {.M = M.Points}
            EmptyPointStyle = New DataPointAttributes With {.M = M.EmptyPointStyle}
        End Sub
        Public Property Name As String
            Get
                Return M.Name
            End Get
            Set(value As String)
                M.Name = value
            End Set
        End Property
        Public Property Type As SeriesChartType
            Get
                Return E(Of SeriesChartType)(M.ChartType)
            End Get
            Set(value As SeriesChartType)
                M.ChartType = E(Of DV.SeriesChartType)(value)
            End Set
        End Property
        Public Property ChartType As String
            Get
                Return M.ChartType.ToString()
            End Get
            Set(value As String)
                M.ChartType = CType([Enum].Parse(GetType(DV.SeriesChartType), value, True), DV.SeriesChartType)
            End Set
        End Property
        Public Property ChartArea As String
            Get
                Return M.ChartArea
            End Get
            Set(value As String)
                M.ChartArea = value
            End Set
        End Property
        Public Property Color As Color
            Get
                Return M.Color
            End Get
            Set(value As Color)
                M.Color = value
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return M.BorderColor
            End Get
            Set(value As Color)
                M.BorderColor = value
            End Set
        End Property
        Public Property BorderStyle As ChartDashStyle
            Get
                Return E(Of ChartDashStyle)(M.BorderDashStyle)
            End Get
            Set(value As ChartDashStyle)
                M.BorderDashStyle = E(Of DV.ChartDashStyle)(value)
            End Set
        End Property
        Public Property BorderWidth As Integer
            Get
                Return M.BorderWidth
            End Get
            Set(value As Integer)
                M.BorderWidth = value
            End Set
        End Property
        Public Property ShadowOffset As Integer
            Get
                Return M.ShadowOffset
            End Get
            Set(value As Integer)
                M.ShadowOffset = value
            End Set
        End Property
        Public Property XValueType As ChartValueTypes
            Get
                Return B(M.XValueType, ChartValueTypes.Auto)
            End Get
            Set(value As ChartValueTypes)
                M.XValueType = B(value, DV.ChartValueType.Auto)
            End Set
        End Property
        Public Property YValueType As ChartValueTypes
            Get
                Return B(M.YValueType, ChartValueTypes.Auto)
            End Get
            Set(value As ChartValueTypes)
                M.YValueType = B(value, DV.ChartValueType.Auto)
            End Set
        End Property
        Public Property ShowLabelAsValue As Boolean
            Get
                Return M.IsValueShownAsLabel
            End Get
            Set(value As Boolean)
                M.IsValueShownAsLabel = value
            End Set
        End Property
        Public Property LabelFormat As String
            Get
                Return M.LabelFormat
            End Get
            Set(value As String)
                M.LabelFormat = value
            End Set
        End Property
        Public Property FontAngle As Integer
            Get
                Return M.LabelAngle
            End Get
            Set(value As Integer)
                M.LabelAngle = Math.Max(-90, Math.Min(90, value))
            End Set
        End Property
        Public Property FontColor As Color
            Get
                Return M.LabelForeColor
            End Get
            Set(value As Color)
                M.LabelForeColor = value
            End Set
        End Property
        Public Property Font As Font
            Get
                Return M.Font
            End Get
            Set(value As Font)
                M.Font = value
            End Set
        End Property
        Public Property BackGradientEndColor As Color
            Get
                Return M.BackSecondaryColor
            End Get
            Set(value As Color)
                M.BackSecondaryColor = value
            End Set
        End Property
        Public Property BackGradientType As GradientType
            Get
                Return E(Of GradientType)(M.BackGradientStyle)
            End Get
            Set(value As GradientType)
                M.BackGradientStyle = E(Of DV.GradientStyle)(value)
            End Set
        End Property
        Public Property CustomAttributes As String
            Get
                Return M.CustomProperties
            End Get
            Set(value As String)
                Try
                    M.CustomProperties = value
                Catch
                End Try
            End Set
        End Property
        Default Public Property Item(attr As String) As String
            Get
                Return M(attr)
            End Get
            Set(value As String)
                Try
                    M(attr) = value
                Catch
                End Try
            End Set
        End Property
    End Class

    Public Class LabelStyle
        Friend M As DV.LabelStyle
        Public Property Interval As Double
            Get
                Return M.Interval
            End Get
            Set(value As Double)
                M.Interval = value
            End Set
        End Property
        Public Property IntervalOffset As Double
            Get
                Return M.IntervalOffset
            End Get
            Set(value As Double)
                M.IntervalOffset = value
            End Set
        End Property
        Public Property IntervalType As DateTimeIntervalType
            Get
                Return E(Of DateTimeIntervalType)(M.IntervalType)
            End Get
            Set(value As DateTimeIntervalType)
                M.IntervalType = E(Of DV.DateTimeIntervalType)(value)
            End Set
        End Property
        Public Property IntervalOffsetType As DateTimeIntervalType
            Get
                Return E(Of DateTimeIntervalType)(M.IntervalOffsetType)
            End Get
            Set(value As DateTimeIntervalType)
                M.IntervalOffsetType = E(Of DV.DateTimeIntervalType)(value)
            End Set
        End Property
        Public Property Format As String
            Get
                Return M.Format
            End Get
            Set(value As String)
                M.Format = value
            End Set
        End Property
        Public Property Font As Font
            Get
                Return M.Font
            End Get
            Set(value As Font)
                M.Font = value
            End Set
        End Property
        Public Property FontColor As Color
            Get
                Return M.ForeColor
            End Get
            Set(value As Color)
                M.ForeColor = value
            End Set
        End Property
        Public Property FontAngle As Integer
            Get
                Return M.Angle
            End Get
            Set(value As Integer)
                M.Angle = Math.Max(-90, Math.Min(90, value))
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return M.Enabled
            End Get
            Set(value As Boolean)
                M.Enabled = value
            End Set
        End Property
        Public Property ShowEndLabels As Boolean
            Get
                Return M.IsEndLabelVisible
            End Get
            Set(value As Boolean)
                M.IsEndLabelVisible = value
            End Set
        End Property
    End Class

    Public Class Grid
        Friend G As DV.Grid
        Public Property Enabled As Boolean
            Get
                Return G.Enabled
            End Get
            Set(value As Boolean)
                G.Enabled = value
            End Set
        End Property
        Public Property Interval As Double
            Get
                Return G.Interval
            End Get
            Set(value As Double)
                G.Interval = value
            End Set
        End Property
        Public Property IntervalOffset As Double
            Get
                Return G.IntervalOffset
            End Get
            Set(value As Double)
                G.IntervalOffset = value
            End Set
        End Property
        Public Property IntervalType As DateTimeIntervalType
            Get
                Return E(Of DateTimeIntervalType)(G.IntervalType)
            End Get
            Set(value As DateTimeIntervalType)
                G.IntervalType = E(Of DV.DateTimeIntervalType)(value)
            End Set
        End Property
        Public Property IntervalOffsetType As DateTimeIntervalType
            Get
                Return E(Of DateTimeIntervalType)(G.IntervalOffsetType)
            End Get
            Set(value As DateTimeIntervalType)
                G.IntervalOffsetType = E(Of DV.DateTimeIntervalType)(value)
            End Set
        End Property
        Public Property LineColor As Color
            Get
                Return G.LineColor
            End Get
            Set(value As Color)
                G.LineColor = value
            End Set
        End Property
        Public Property LineStyle As ChartDashStyle
            Get
                Return E(Of ChartDashStyle)(G.LineDashStyle)
            End Get
            Set(value As ChartDashStyle)
                G.LineDashStyle = E(Of DV.ChartDashStyle)(value)
            End Set
        End Property
        Public Property LineWidth As Integer
            Get
                Return G.LineWidth
            End Get
            Set(value As Integer)
                G.LineWidth = value
            End Set
        End Property
    End Class

    Public Class TickMark
        Inherits Grid
        Public Property Style As TickMarkStyle
            Get
                Return E(Of TickMarkStyle)(DirectCast(G, DV.TickMark).TickMarkStyle)
            End Get
            Set(value As TickMarkStyle)
                DirectCast(G, DV.TickMark).TickMarkStyle = E(Of DV.TickMarkStyle)(value)
            End Set
        End Property
    End Class

    ' The scale part of an axis (minimum, maximum).
    Public Class AxisScale
        Friend A As DV.Axis
        Public Property Minimum As Double
            Get
                Return A.Minimum
            End Get
            Set(value As Double)
                A.Minimum = value
            End Set
        End Property
        Public Property Maximum As Double
            Get
                Return A.Maximum
            End Get
            Set(value As Double)
                A.Maximum = value
            End Set
        End Property
        Public Property Interval As Double
            Get
                Return A.Interval
            End Get
            Set(value As Double)
                A.Interval = value
            End Set
        End Property
    End Class

    Public Class Axis
        Inherits AxisScale
        Public ReadOnly Property LabelStyle As LabelStyle
        Public ReadOnly Property MajorGrid As Grid
        Public ReadOnly Property MinorGrid As Grid
        Public ReadOnly Property MajorTickMark As TickMark
        Friend Sub New(a As DV.Axis)
            Me.A = a
            LabelStyle = New LabelStyle With {.M = a.LabelStyle}
            MajorGrid = New Grid With {.G = a.MajorGrid}
            MinorGrid = New Grid With {.G = a.MinorGrid}
            MajorTickMark = New TickMark With {.G = a.MajorTickMark}
        End Sub
        Public Property Enabled As AxisEnabled
            Get
                Return E(Of AxisEnabled)(A.Enabled)
            End Get
            Set(value As AxisEnabled)
                A.Enabled = E(Of DV.AxisEnabled)(value)
            End Set
        End Property
        Public Property LineColor As Color
            Get
                Return A.LineColor
            End Get
            Set(value As Color)
                A.LineColor = value
            End Set
        End Property
        Public Property LineStyle As ChartDashStyle
            Get
                Return E(Of ChartDashStyle)(A.LineDashStyle)
            End Get
            Set(value As ChartDashStyle)
                A.LineDashStyle = E(Of DV.ChartDashStyle)(value)
            End Set
        End Property
        Public Property Margin As Boolean
            Get
                Return A.IsMarginVisible
            End Get
            Set(value As Boolean)
                A.IsMarginVisible = value
            End Set
        End Property
        Public Property Title As String
            Get
                Return A.Title
            End Get
            Set(value As String)
                A.Title = value
            End Set
        End Property
        Public Property TitleFont As Font
            Get
                Return A.TitleFont
            End Get
            Set(value As Font)
                A.TitleFont = value
            End Set
        End Property
        Public Property TitleColor As Color
            Get
                Return A.TitleForeColor
            End Get
            Set(value As Color)
                A.TitleForeColor = value
            End Set
        End Property
        Public Property LabelsAutoFit As Boolean
            Get
                Return A.IsLabelAutoFit
            End Get
            Set(value As Boolean)
                A.IsLabelAutoFit = value
            End Set
        End Property
        Public Property LabelsAutoFitStyle As LabelsAutoFitStyle
            Get
                Return B(A.LabelAutoFitStyle, LabelsAutoFitStyle.None)
            End Get
            Set(value As LabelsAutoFitStyle)
                A.LabelAutoFitStyle = E(Of DV.LabelAutoFitStyles)(value)
            End Set
        End Property
    End Class

    Public Class Area3DStyle
        Friend M As DV.ChartArea3DStyle
        Public Property Enable3D As Boolean
            Get
                Return M.Enable3D
            End Get
            Set(value As Boolean)
                M.Enable3D = value
            End Set
        End Property
        Public Property Light As LightStyle
            Get
                Return E(Of LightStyle)(M.LightStyle)
            End Get
            Set(value As LightStyle)
                M.LightStyle = E(Of DV.LightStyle)(value)
            End Set
        End Property
        Public Property RightAngleAxes As Boolean
            Get
                Return M.IsRightAngleAxes
            End Get
            Set(value As Boolean)
                M.IsRightAngleAxes = value
            End Set
        End Property
        Public Property WallWidth As Integer
            Get
                Return M.WallWidth
            End Get
            Set(value As Integer)
                M.WallWidth = Math.Max(0, Math.Min(30, value))
            End Set
        End Property
        Public Property XAngle As Integer
            Get
                Return M.Inclination
            End Get
            Set(value As Integer)
                M.Inclination = Math.Max(-90, Math.Min(90, value))
            End Set
        End Property
        Public Property YAngle As Integer
            Get
                Return M.Rotation
            End Get
            Set(value As Integer)
                M.Rotation = Math.Max(-180, Math.Min(180, value))
            End Set
        End Property
    End Class

    Public Class ChartArea3D
        Friend ReadOnly M As New DV.ChartArea
        Public ReadOnly Property Area3DStyle As New Area3DStyle With {.M = M.Area3DStyle}
    End Class

    Public Class ChartArea
        Inherits ChartArea3D
        Private Shared _n As Integer
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property AxisX2 As Axis
        Public ReadOnly Property AxisY2 As Axis
        Public Sub New()
            M.Name = "ChartArea" & Threading.Interlocked.Increment(_n)
            AxisX = New Axis(M.AxisX) : AxisY = New Axis(M.AxisY) : AxisX2 = New Axis(M.AxisX2) : AxisY2 = New Axis(M.AxisY2)
        End Sub
        Public Sub New(name As String)
            Me.New() : M.Name = name
        End Sub
        Public Property Name As String
            Get
                Return M.Name
            End Get
            Set(value As String)
                M.Name = value
            End Set
        End Property
        Public ReadOnly Property Position As DV.ElementPosition
            Get
                Return M.Position
            End Get
        End Property
        Public ReadOnly Property InnerPlotPosition As DV.ElementPosition
            Get
                Return M.InnerPlotPosition
            End Get
        End Property
        Public Property BackColor As Color
            Get
                Return M.BackColor
            End Get
            Set(value As Color)
                M.BackColor = value
            End Set
        End Property
        Public Property BackGradientEndColor As Color
            Get
                Return M.BackSecondaryColor
            End Get
            Set(value As Color)
                M.BackSecondaryColor = value
            End Set
        End Property
        Public Property BackGradientType As GradientType
            Get
                Return E(Of GradientType)(M.BackGradientStyle)
            End Get
            Set(value As GradientType)
                M.BackGradientStyle = E(Of DV.GradientStyle)(value)
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return M.BorderColor
            End Get
            Set(value As Color)
                M.BorderColor = value
            End Set
        End Property
        Public Property BorderStyle As ChartDashStyle
            Get
                Return E(Of ChartDashStyle)(M.BorderDashStyle)
            End Get
            Set(value As ChartDashStyle)
                M.BorderDashStyle = E(Of DV.ChartDashStyle)(value)
            End Set
        End Property
        Public Property ShadowOffset As Integer
            Get
                Return M.ShadowOffset
            End Get
            Set(value As Integer)
                M.ShadowOffset = value
            End Set
        End Property
        Public Property AlignOrientation As AreaAlignOrientation
            Get
                Return E(Of AreaAlignOrientation)(M.AlignmentOrientation)
            End Get
            Set(value As AreaAlignOrientation)
                M.AlignmentOrientation = E(Of DV.AreaAlignmentOrientations)(value)
            End Set
        End Property
        Public Property AlignWithChartArea As String
            Get
                Return M.AlignWithChartArea
            End Get
            Set(value As String)
                M.AlignWithChartArea = value
            End Set
        End Property
    End Class

    Public Class Title
        Friend ReadOnly M As New DV.Title
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            M.Text = text
        End Sub
        Public Property Name As String
            Get
                Return M.Name
            End Get
            Set(value As String)
                M.Name = value
            End Set
        End Property
        Public Property Text As String
            Get
                Return M.Text
            End Get
            Set(value As String)
                M.Text = value
            End Set
        End Property
        Public Property Font As Font
            Get
                Return M.Font
            End Get
            Set(value As Font)
                M.Font = value
            End Set
        End Property
        Public Property Color As Color
            Get
                Return M.ForeColor
            End Get
            Set(value As Color)
                M.ForeColor = value
            End Set
        End Property
        Public Property Style As TextStyle
            Get
                Return E(Of TextStyle)(M.TextStyle)
            End Get
            Set(value As TextStyle)
                M.TextStyle = E(Of DV.TextStyle)(value)
            End Set
        End Property
        Public Property Docking As Docking
            Get
                Return E(Of Docking)(M.Docking)
            End Get
            Set(value As Docking)
                M.Docking = E(Of DV.Docking)(value)
            End Set
        End Property
        Public Property Alignment As ContentAlignment
            Get
                Return M.Alignment
            End Get
            Set(value As ContentAlignment)
                M.Alignment = value
            End Set
        End Property
    End Class

    Public Class Legend
        Friend ReadOnly M As New DV.Legend
        Public Property Name As String
            Get
                Return M.Name
            End Get
            Set(value As String)
                M.Name = value
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return M.Enabled
            End Get
            Set(value As Boolean)
                M.Enabled = value
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return M.BackColor
            End Get
            Set(value As Color)
                M.BackColor = value
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return M.BorderColor
            End Get
            Set(value As Color)
                M.BorderColor = value
            End Set
        End Property
        Public Property ShadowOffset As Integer
            Get
                Return M.ShadowOffset
            End Get
            Set(value As Integer)
                M.ShadowOffset = value
            End Set
        End Property
        Public Property DockToChartArea As String
            Get
                Return M.DockedToChartArea
            End Get
            Set(value As String)
                _dock = value
            End Set
        End Property
        Friend _dock As String
        Public Property InsideChartArea As String
            Get
                Return M.DockedToChartArea
            End Get
            Set(value As String)
                _dock = value
            End Set
        End Property
        Public Property Alignment As StringAlignment
            Get
                Return M.Alignment
            End Get
            Set(value As StringAlignment)
                M.Alignment = value
            End Set
        End Property
        Public Property LegendStyle As LegendStyle
            Get
                Return E(Of LegendStyle)(M.LegendStyle)
            End Get
            Set(value As LegendStyle)
                M.LegendStyle = E(Of DV.LegendStyle)(value)
            End Set
        End Property
        Public Property Docking As LegendDocking
            Get
                Return E(Of LegendDocking)(M.Docking)
            End Get
            Set(value As LegendDocking)
                M.Docking = E(Of DV.Docking)(value)
            End Set
        End Property
    End Class

    ' A named list of the callers' objects kept beside the chart's own list of the wrapped objects.
    Public Class ElementCollection(Of T As Class, TM As DV.ChartNamedElement)
        Implements IEnumerable(Of T)
        Private ReadOnly _own As New List(Of T)
        Private ReadOnly _inner As DV.ChartNamedElementCollection(Of TM)
        Private ReadOnly _wrap As Func(Of T, TM), _make As Func(Of String, T)
        Friend Sub New(inner As DV.ChartNamedElementCollection(Of TM), wrap As Func(Of T, TM), make As Func(Of String, T))
            _inner = inner : _wrap = wrap : _make = make
        End Sub
        Public Function Add(item As T) As Integer
            Dim m = _wrap(item)
            If _inner.IndexOf(m.Name) >= 0 Then m.Name = m.Name & "_" & _own.Count
            _own.Add(item) : _inner.Add(m)
            Return _own.Count - 1
        End Function
        Public Function Add(name As String) As T
            Dim x = _make(name) : Add(x) : Return x
        End Function
        Default Public ReadOnly Property Item(i As Integer) As T
            Get
                Return _own(i)
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As T
            Get
                Dim i = _own.FindIndex(Function(x) String.Equals(_wrap(x).Name, name, StringComparison.OrdinalIgnoreCase))
                If i < 0 Then Throw New ArgumentException("No element named " & name)
                Return _own(i)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _own.Count
            End Get
        End Property
        Public Function FindByName(name As String) As T
            Return _own.Find(Function(x) String.Equals(_wrap(x).Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function IndexOf(name As String) As Integer
            Return _own.FindIndex(Function(x) String.Equals(_wrap(x).Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Sub Remove(item As T)
            _own.Remove(item) : _inner.Remove(_wrap(item))
        End Sub
        Public Sub Clear()
            _own.Clear() : _inner.Clear()
        End Sub
        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _own.GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _own.GetEnumerator()
        End Function
    End Class

    Public Class BorderSkin
        Friend M As DV.BorderSkin
        Public Property SkinStyle As BorderSkinStyle
            Get
                Return E(Of BorderSkinStyle)(M.SkinStyle)
            End Get
            Set(value As BorderSkinStyle)
                M.SkinStyle = E(Of DV.BorderSkinStyle)(value)
            End Set
        End Property
        Public Property FrameBackColor As Color
            Get
                Return M.BackColor
            End Get
            Set(value As Color)
                M.BackColor = value
            End Set
        End Property
        Public Property FrameBackGradientEndColor As Color
            Get
                Return M.BackSecondaryColor
            End Get
            Set(value As Color)
                M.BackSecondaryColor = value
            End Set
        End Property
        Public Property FrameBackGradientType As GradientType
            Get
                Return E(Of GradientType)(M.BackGradientStyle)
            End Get
            Set(value As GradientType)
                M.BackGradientStyle = E(Of DV.GradientStyle)(value)
            End Set
        End Property
        Public Property PageColor As Color
            Get
                Return M.PageColor
            End Get
            Set(value As Color)
                M.PageColor = value
            End Set
        End Property
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property PointIndex As Integer
        Public Property Series As Series
    End Class

    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public ReadOnly Property HitTestResult As HitTestResult
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public Property Text As String
        Public Sub New(x As Integer, y As Integer, h As HitTestResult)
            Me.X = x : Me.Y = y : HitTestResult = h
        End Sub
    End Class
    Public Delegate Sub ToolTipEventHandler(sender As Object, e As ToolTipEventArgs)

    Public Class Chart
        Inherits DV.Chart
        Public Shadows Event GetToolTipText As ToolTipEventHandler
        Public Shadows ReadOnly Property Series As ElementCollection(Of Series, DV.Series)
        Public Shadows ReadOnly Property ChartAreas As ElementCollection(Of ChartArea, DV.ChartArea)
        Public Shadows ReadOnly Property Titles As ElementCollection(Of Title, DV.Title)
        Public Shadows ReadOnly Property Legends As ElementCollection(Of Legend, DV.Legend)
        Public Shadows ReadOnly Property BorderSkin As BorderSkin
        Public Property BorderLineStyle As ChartDashStyle
        Public Property BackImageTranspColor As Color
        Public Sub New()
            Series = New ElementCollection(Of Series, DV.Series)(MyBase.Series, Function(s) s.M, Function(n) New Series(n))
            ChartAreas = New ElementCollection(Of ChartArea, DV.ChartArea)(MyBase.ChartAreas, Function(a) a.M, Function(n) New ChartArea(n))
            Titles = New ElementCollection(Of Title, DV.Title)(MyBase.Titles, Function(t) t.M, Function(n) New Title() With {.Name = n})
            Legends = New ElementCollection(Of Legend, DV.Legend)(MyBase.Legends, Function(l) l.M, Function(n) New Legend() With {.Name = n})
            BorderSkin = New BorderSkin With {.M = MyBase.BorderSkin}
            AddHandler MyBase.GetToolTipText, AddressOf OnToolTip
        End Sub
        Public Shadows Property BackGradientType As GradientType
            Get
                Return E(Of GradientType)(MyBase.BackGradientStyle)
            End Get
            Set(value As GradientType)
                MyBase.BackGradientStyle = E(Of DV.GradientStyle)(value)
            End Set
        End Property
        Public Property BackGradientEndColor As Color
            Get
                Return BackSecondaryColor
            End Get
            Set(value As Color)
                BackSecondaryColor = value
            End Set
        End Property
        Public Shadows Property Palette As ChartColorPalette
            Get
                Return E(Of ChartColorPalette)(MyBase.Palette)
            End Get
            Set(value As ChartColorPalette)
                MyBase.Palette = B(value, DV.ChartColorPalette.BrightPastel)
            End Set
        End Property
        Public Shadows Property AntiAliasing As AntiAliasing
            Get
                Return E(Of AntiAliasing)(MyBase.AntiAliasing)
            End Get
            Set(value As AntiAliasing)
                MyBase.AntiAliasing = E(Of DV.AntiAliasingStyles)(value)
            End Set
        End Property
        Public Shadows Property TextAntiAliasingQuality As TextAntiAliasingQuality
            Get
                Return E(Of TextAntiAliasingQuality)(MyBase.TextAntiAliasingQuality)
            End Get
            Set(value As TextAntiAliasingQuality)
                MyBase.TextAntiAliasingQuality = E(Of DV.TextAntiAliasingQuality)(value)
            End Set
        End Property
        Public Shadows Property BackHatchStyle As ChartHatchStyle
            Get
                Return B(MyBase.BackHatchStyle, ChartHatchStyle.None)
            End Get
            Set(value As ChartHatchStyle)
                MyBase.BackHatchStyle = E(Of DV.ChartHatchStyle)(value)
            End Set
        End Property

        ' Appearance templates of the original library are not read; the chart keeps its designer look.
        Public Sub LoadTemplate(fileName As String)
        End Sub
        Public Sub SaveAsImage(fileName As String)
            SaveImage(fileName, DV.ChartImageFormat.Png)
        End Sub
        Public Sub SaveAsImage(stream As Stream, format As Imaging.ImageFormat)
            Using bmp As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                bmp.Save(stream, format)
            End Using
        End Sub
        Public Sub SaveAsImage(fileName As String, format As Imaging.ImageFormat)
            Using fs As New FileStream(fileName, FileMode.Create) : SaveAsImage(fs, format) : End Using
        End Sub

        ' Series and legends that name no existing chart area go to the first area before drawing.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Fixup()
            MyBase.OnPaint(e)
        End Sub
        Friend Sub Fixup()
            If MyBase.ChartAreas.Count = 0 Then Return
            Dim first = MyBase.ChartAreas(0).Name
            For Each s In MyBase.Series
                If MyBase.ChartAreas.IndexOf(s.ChartArea) < 0 Then s.ChartArea = first
                If MyBase.Legends.Count > 0 AndAlso MyBase.Legends.IndexOf(s.Legend) < 0 Then s.Legend = MyBase.Legends(0).Name
            Next
            For Each l In Legends
                If l._dock IsNot Nothing Then l.M.DockedToChartArea = If(MyBase.ChartAreas.IndexOf(l._dock) >= 0, l._dock, Nothing) : l._dock = Nothing
            Next
        End Sub

        Private Sub OnToolTip(sender As Object, e As DV.ToolTipEventArgs)
            Dim h As New HitTestResult With {.ChartElementType = B(e.HitTestResult.ChartElementType, ChartElementType.Nothing), .PointIndex = e.HitTestResult.PointIndex}
            If e.HitTestResult.Series IsNot Nothing Then h.Series = TryCast(e.HitTestResult.Series.Tag, Series)
            Dim a As New ToolTipEventArgs(e.X, e.Y, h) With {.Text = e.Text}
            RaiseEvent GetToolTipText(Me, a)
            e.Text = a.Text
        End Sub
    End Class
End Namespace
