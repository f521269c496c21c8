' Stand-in for the Dundas chart control (Dundas.Charting.WinControl): a control holding chart areas, series of
' data points, titles and legends, and drawing them itself with GDI+ (columns, bars, stacked, lines, splines,
' areas, points, bubbles, pies), with value labels, axes, grid lines, tool tips, printing and image export.
' (Mono's System.Windows.Forms.DataVisualization draws nothing and lacks most members, so it is not used.)
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms

Namespace Dundas.Charting.WinControl
    Public Enum AntiAliasing : None : Text : Graphics : All : End Enum
    Public Enum AreaAlignOrientation : None : Vertical : Horizontal : All : End Enum
    Public Enum AxisEnabled : Auto : [True] : [False] : End Enum
    Public Enum BorderSkinStyle : None : Emboss : Raised : Sunken : FrameThin1 : FrameThin2 : FrameThin3 : FrameThin4 : FrameThin5 : FrameThin6 : FrameTitle1 : FrameTitle2 : FrameTitle3 : FrameTitle4 : FrameTitle5 : FrameTitle6 : FrameTitle7 : FrameTitle8 : End Enum
    Public Enum ChartColorPalette : None : Bright : Grayscale : Excel : Light : Pastel : EarthTones : SemiTransparent : Berry : Chocolate : Fire : SeaGreen : BrightPastel : End Enum
    Public Enum ChartDashStyle : NotSet : Dash : DashDot : DashDotDot : Dot : Solid : End Enum
    Public Enum ChartElementType : [Nothing] : PlottingArea : Axis : TickMarks : Gridlines : AxisLabels : AxisTitle : Title : DataPoint : DataPointLabel : LegendArea : LegendItem : End Enum
    Public Enum ChartHatchStyle : None : BackwardDiagonal : Cross : End Enum
    Public Enum ChartValueTypes : Auto : [Double] : [Single] : Int32 : Int64 : UInt32 : UInt64 : [String] : DateTime : [Date] : Time : End Enum
    Public Enum DateTimeIntervalType : Auto : Number : Years : Months : Weeks : Days : Hours : Minutes : Seconds : Milliseconds : NotSet : End Enum
    Public Enum Docking : Top : Right : Bottom : Left : End Enum
    Public Enum GradientType : None : LeftRight : TopBottom : Center : DiagonalLeft : DiagonalRight : HorizontalCenter : VerticalCenter : End Enum
    Public Enum LabelsAutoFitStyle : None : IncreaseFont : DecreaseFont : OffsetLabels : LabelsAngleStep30 : LabelsAngleStep45 : LabelsAngleStep90 : WordWrap : End Enum
    Public Enum LegendDocking : Top : Right : Bottom : Left : End Enum
    Public Enum LegendStyle : Column : Row : Table : End Enum
    Public Enum LightStyle : None : Simplistic : Realistic : End Enum
    Public Enum SeriesChartType : Point : FastPoint : Bubble : Line : Spline : StepLine : FastLine : Bar : StackedBar : StackedBar100 : Column : StackedColumn : StackedColumn100 : Area : SplineArea : StackedArea : StackedArea100 : Pie : Doughnut : End Enum
    Public Enum TextAntiAliasingQuality : Normal : High : SystemDefault : End Enum
    Public Enum TextStyle : [Default] : Shadow : Emboss : Embed : Frame : End Enum
    Public Enum TickMarkStyle : None : OutsideArea : InsideArea : AcrossAxis : End Enum

    Public MustInherit Class ChartElement
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        Public Property Label As String
        Public Property Color As Color = Color.Empty
        Public Property ToolTip As String
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)
        Private Shared Function Num(o As Object, ByRef d As Double) As Boolean
            If o Is Nothing OrElse TypeOf o Is DBNull Then d = 0 : Return True
            If TypeOf o Is String Then Return Double.TryParse(CStr(o), d)
            Try
                d = Convert.ToDouble(o) : Return True
            Catch
                Return False
            End Try
        End Function
        Public Sub DataBindXY(xValues As IEnumerable, ParamArray yValues As IEnumerable())
            Clear()
            Dim xs = xValues.Cast(Of Object)().ToList()
            Dim ys = yValues.Select(Function(y) y.Cast(Of Object)().ToList()).ToList()
            For i = 0 To xs.Count - 1
                Dim p As New DataPoint, d As Double
                If Not TypeOf xs(i) Is String AndAlso Num(xs(i), d) Then p.XValue = d Else p.XValue = i + 1 : p.AxisLabel = Convert.ToString(xs(i))
                p.YValues = ys.Select(Function(y) If(i < y.Count AndAlso Num(y(i), d), d, 0.0)).ToArray()
                If p.YValues.Length = 0 Then p.YValues = {0}
                Add(p)
            Next
        End Sub
        Public Sub DataBindY(ParamArray yValues As IEnumerable())
            DataBindXY(Enumerable.Range(1, yValues(0).Cast(Of Object)().Count()).Cast(Of Object)().ToArray(), yValues)
        End Sub
        Public Function AddXY(x As Object, ParamArray y As Object()) As Integer
            Dim p As New DataPoint, d As Double
            If Not TypeOf x Is String AndAlso Num(x, d) Then p.XValue = d Else p.XValue = Count + 1 : p.AxisLabel = Convert.ToString(x)
            p.YValues = y.Select(Function(v) If(Num(v, d), d, 0.0)).ToArray()
            Add(p) : Return Count - 1
        End Function
        Public Function AddY(ParamArray y As Object()) As Integer
            Return AddXY(Count + 1, y)
        End Function
    End Class

    Public Class DataPointAttributes
        Public Property AxisLabel As String
        Public Property Color As Color
    End Class

    Public Class Series
        Inherits ChartElement
        Private Shared _n As Integer
        Private ReadOnly _attr As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property Points As New DataPointCollection
        ''' <summary>
        ''' EmptyPointStyle is never read when drawing, while the real control applies it to empty
        ''' points.
        ''' </summary>
        Public ReadOnly Property EmptyPointStyle As New DataPointAttributes
        Public Property Type As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property BorderWidth As Integer = 1
        Public Property ShadowOffset As Integer
        Public Property XValueType As ChartValueTypes
        Public Property YValueType As ChartValueTypes
        Public Property ShowLabelAsValue As Boolean
        Public Property ShowInLegend As Boolean = True
        Public Property LabelFormat As String = ""
        Public Property FontAngle As Integer
        Public Property FontColor As Color = Color.Black
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property BackGradientEndColor As Color
        Public Property BackGradientType As GradientType
        Public Property Enabled As Boolean = True
        Public Sub New()
            Name = "Series" & Threading.Interlocked.Increment(_n)
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Property ChartType As String
            Get
                Return Type.ToString()
            End Get
            Set(value As String)
                ' Names outside this stub's shorter enum, such as Radar or Candlestick that the
                ' real control offers, are silently ignored, and the series keeps its previous
                ' type.
                [Enum].TryParse(value, True, Type)
            End Set
        End Property
        ''' <summary>
        ''' Attributes are only stored here, and drawing never reads them, so settings such as
        ''' PointWidth or DrawingStyle that change the real control's look have no effect.
        ''' </summary>
        Public Property CustomAttributes As String
            Get
                Return String.Join(", ", _attr.Select(Function(kv) kv.Key & "=" & kv.Value))
            End Get
            Set(value As String)
                _attr.Clear()
                For Each part In If(value, "").Split(","c)
                    Dim kv = part.Split("="c)
                    If kv.Length = 2 Then _attr(kv(0).Trim()) = kv(1).Trim()
                Next
            End Set
        End Property
        Default Public Property Item(attr As String) As String
            Get
                Dim v As String = Nothing : _attr.TryGetValue(attr, v) : Return v
            End Get
            Set(value As String)
                _attr(attr) = value
            End Set
        End Property
    End Class

    Public Class LabelStyle
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property Format As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property FontColor As Color = Color.Black
        Public Property FontAngle As Integer
        Public Property Enabled As Boolean = True
        Public Property ShowEndLabels As Boolean = True
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property LineColor As Color = Color.Gray
        Public Property LineStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property LineWidth As Integer = 1
    End Class

    Public Class TickMark
        Inherits Grid
        Public Property Style As TickMarkStyle = TickMarkStyle.OutsideArea
    End Class

    ' The scale part of an axis (minimum, maximum, interval); NaN / 0 mean automatic.
    Public Class AxisScale
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
    End Class

    Public Class Axis
        Inherits AxisScale
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
        ''' <summary>
        ''' Tick marks and the minor grid are never drawn here, and Title, Margin and LabelsAutoFit
        ''' are never applied, though the real control uses all of them.
        ''' </summary>
        Public ReadOnly Property MajorTickMark As New TickMark
        Public Property Enabled As AxisEnabled
        Public Property LineColor As Color = Color.Black
        Public Property LineStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property Margin As Boolean = True
        Public Property Title As String = ""
        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8)
        Public Property TitleColor As Color = Color.Black
        Public Property LabelsAutoFit As Boolean = True
        Public Property LabelsAutoFitStyle As LabelsAutoFitStyle
    End Class

    Public Class Area3DStyle
        ''' <summary>
        ''' Charts are always drawn flat, while the real control draws a 3D area when this is set.
        ''' </summary>
        Public Property Enable3D As Boolean
        Public Property Light As LightStyle
        Public Property RightAngleAxes As Boolean = True
        Public Property WallWidth As Integer = 7
        Public Property XAngle As Integer = 30
        Public Property YAngle As Integer = 30
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class ChartArea3D
        Inherits ChartElement
        Public ReadOnly Property Area3DStyle As New Area3DStyle
    End Class

    Public Class ChartArea
        Inherits ChartArea3D
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        ''' <summary>
        ''' Secondary axes are never drawn here and no series is plotted against them, unlike in the
        ''' real control.
        ''' </summary>
        Public ReadOnly Property AxisX2 As New Axis With {.Enabled = AxisEnabled.False}
        Public ReadOnly Property AxisY2 As New Axis With {.Enabled = AxisEnabled.False}
        Public ReadOnly Property Position As New ElementPosition
        Public ReadOnly Property InnerPlotPosition As New ElementPosition
        Public Property BackColor As Color = Color.Transparent
        Public Property BackGradientEndColor As Color
        Public Property BackGradientType As GradientType
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderStyle As ChartDashStyle
        Public Property ShadowOffset As Integer
        Public Property AlignOrientation As AreaAlignOrientation
        Public Property AlignWithChartArea As String
        Public Sub New()
            Name = "Default"
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Title
        Inherits ChartElement
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property Color As Color = Color.Black
        Public Property Style As TextStyle
        Public Property Docking As Docking
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class Legend
        Inherits ChartElement
        Public Property Enabled As Boolean = True
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Empty
        Public Property ShadowOffset As Integer
        Public Property DockToChartArea As String
        Public Property InsideChartArea As String
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property LegendStyle As LegendStyle
        Public Property Docking As LegendDocking = LegendDocking.Right
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
    End Class

    Public Class ElementCollection(Of T As ChartElement)
        Inherits List(Of T)
        Private ReadOnly _make As Func(Of String, T)
        Friend Sub New(make As Func(Of String, T))
            _make = make
        End Sub
        Public Shadows Function Add(item As T) As Integer
            MyBase.Add(item) : Return Count - 1
        End Function
        Public Shadows Function Add(name As String) As T
            Dim x = _make(name) : x.Name = name : MyBase.Add(x) : Return x
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim x = FindByName(name)
                If x Is Nothing Then Throw New ArgumentException("No chart element named " & name)
                Return x
            End Get
        End Property
        Public Function FindByName(name As String) As T
            Return Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Overloads Function IndexOf(name As String) As Integer
            Return FindIndex(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class BorderSkin
        Public Property SkinStyle As BorderSkinStyle
        Public Property FrameBackColor As Color = Color.Gray
        Public Property FrameBackGradientEndColor As Color = Color.Empty
        Public Property FrameBackGradientType As GradientType
        Public Property PageColor As Color = Color.White
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property PointIndex As Integer = -1
        Public Property Series As Series
    End Class

    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public ReadOnly Property HitTestResult As HitTestResult
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public Property Text As String = ""
        Public Sub New(x As Integer, y As Integer, h As HitTestResult)
            Me.X = x : Me.Y = y : HitTestResult = h
        End Sub
    End Class
    Public Delegate Sub ToolTipEventHandler(sender As Object, e As ToolTipEventArgs)

    ' Page setup, preview and printing of the chart's picture.
    Public Class PrintingManager
        Friend C As Chart
        Public Property PrintDocument As PrintDocument
        Public Sub PageSetup()
            Using d As New PageSetupDialog With {.Document = Doc()} : d.ShowDialog() : End Using
        End Sub
        Public Sub PrintPreview()
            Using d As New PrintPreviewDialog With {.Document = Doc()} : d.ShowDialog() : End Using
        End Sub
        Public Sub Print(showDialog As Boolean)
            If showDialog Then
                Using d As New PrintDialog With {.Document = Doc()}
                    If d.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            Doc().Print()
        End Sub
        Public Sub PrintPaint(g As Graphics, r As Rectangle)
            C.Render(g, r)
        End Sub
        ' A document the caller gives draws through its own PrintPage handler (calling PrintPaint); one made here draws the chart.
        Private Function Doc() As PrintDocument
            If PrintDocument Is Nothing Then
                PrintDocument = New PrintDocument
                AddHandler PrintDocument.PrintPage, Sub(s, e) C.Render(e.Graphics, e.MarginBounds)
            End If
            Return PrintDocument
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize
        Public Event GetToolTipText As ToolTipEventHandler
        Public ReadOnly Property Series As New ElementCollection(Of Series)(Function(n) New Series(n))
        Public ReadOnly Property ChartAreas As New ElementCollection(Of ChartArea)(Function(n) New ChartArea(n))
        Public ReadOnly Property Titles As New ElementCollection(Of Title)(Function(n) New Title())
        Public ReadOnly Property Legends As New ElementCollection(Of Legend)(Function(n) New Legend())
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property Printing As New PrintingManager
        Public Property BackGradientType As GradientType
        Public Property BackGradientEndColor As Color = Color.Empty
        Public Property BorderLineColor As Color = Color.Empty
        Public Property BorderLineWidth As Integer = 1
        Public Property BorderLineStyle As ChartDashStyle
        Public Property Palette As ChartColorPalette = ChartColorPalette.BrightPastel
        Public Property AntiAliasing As AntiAliasing = AntiAliasing.All
        Public Property TextAntiAliasingQuality As TextAntiAliasingQuality = TextAntiAliasingQuality.High
        Public Property BackHatchStyle As ChartHatchStyle
        Public Property BackImageTranspColor As Color
        Private ReadOnly _hits As New List(Of Tuple(Of RectangleF, Series, Integer))
        Private ReadOnly _tip As New ToolTip
        Private _lastTip As String

        Public Sub New()
            Printing.C = Me
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub DataBind()
            ' This only repaints: the stub has no data source, whereas the real DataBind reads the
            ' chart's DataSource into its series.
            Invalidate()
        End Sub
        ' Appearance templates of the original library are not read; the chart keeps its designer look.
        ' A template here is plain XML, <Chart><Series Name="..."/></Chart>: it adds the series it names that the chart lacks.
        Public Sub LoadTemplate(fileName As String)
            If Not File.Exists(fileName) Then Return
            Dim doc As New Xml.XmlDocument() : doc.Load(fileName)
            For Each el As Xml.XmlElement In doc.GetElementsByTagName("Series")
                If Series.FindByName(el.GetAttribute("Name")) Is Nothing Then Series.Add(el.GetAttribute("Name"))
            Next
        End Sub
        Public Sub SaveAsImage(stream As Stream, format As Imaging.ImageFormat)
            Using bmp As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1))
                Using g = Graphics.FromImage(bmp) : Render(g, New Rectangle(0, 0, bmp.Width, bmp.Height)) : End Using
                bmp.Save(stream, format)
            End Using
        End Sub
        Public Sub SaveAsImage(fileName As String, format As Imaging.ImageFormat)
            Using fs As New FileStream(fileName, FileMode.Create) : SaveAsImage(fs, format) : End Using
        End Sub
        Public Sub SaveAsImage(fileName As String)
            SaveAsImage(fileName, Imaging.ImageFormat.Png)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Render(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim h = HitTest(e.X, e.Y)
            If h.ChartElementType <> ChartElementType.DataPoint Then
                If _lastTip IsNot Nothing Then _tip.SetToolTip(Me, "") : _lastTip = Nothing
                Return
            End If
            ' Only the GetToolTipText handler supplies the text, and tips show only over data
            ' points; DataPoint.ToolTip is never shown, unlike in the real control.
            Dim a As New ToolTipEventArgs(e.X, e.Y, h)
            RaiseEvent GetToolTipText(Me, a)
            If a.Text <> _lastTip Then _lastTip = a.Text : _tip.SetToolTip(Me, a.Text)
        End Sub

        ''' <summary>
        ''' Finds only the data points recorded by the last Render, checking the latest drawn first.
        ''' Titles, axes and legends give ChartElementType.Nothing, while the real control reports
        ''' those elements too.
        ''' </summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            For i = _hits.Count - 1 To 0 Step -1
                If _hits(i).Item1.Contains(x, y) Then Return New HitTestResult With {.ChartElementType = ChartElementType.DataPoint, .Series = _hits(i).Item2, .PointIndex = _hits(i).Item3}
            Next
            Return New HitTestResult With {.ChartElementType = ChartElementType.Nothing}
        End Function

        Private Shared ReadOnly Pal As New Dictionary(Of ChartColorPalette, Color()) From {
            {ChartColorPalette.BrightPastel, {Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10), Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105), Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221)}},
            {ChartColorPalette.Bright, {Color.Green, Color.Blue, Color.Purple, Color.Lime, Color.Fuchsia, Color.Teal, Color.Yellow, Color.Gray}},
            {ChartColorPalette.Pastel, {Color.SkyBlue, Color.LimeGreen, Color.MediumOrchid, Color.LightCoral, Color.SteelBlue, Color.YellowGreen, Color.Turquoise, Color.HotPink}},
            {ChartColorPalette.EarthTones, {Color.FromArgb(255, 128, 0), Color.DarkGoldenrod, Color.FromArgb(192, 64, 0), Color.OliveDrab, Color.Peru, Color.FromArgb(192, 192, 0), Color.ForestGreen, Color.Chocolate}},
            {ChartColorPalette.SemiTransparent, {Color.FromArgb(150, 255, 0, 0), Color.FromArgb(150, 0, 255, 0), Color.FromArgb(150, 0, 0, 255), Color.FromArgb(150, 255, 255, 0), Color.FromArgb(150, 0, 255, 255), Color.FromArgb(150, 255, 0, 255), Color.FromArgb(150, 170, 120, 20), Color.FromArgb(80, 255, 0, 0)}},
            {ChartColorPalette.Berry, {Color.BlueViolet, Color.MediumOrchid, Color.RoyalBlue, Color.MediumVioletRed, Color.Blue, Color.BlueViolet, Color.Orchid, Color.MediumSlateBlue}}}
        Private Function PalColor(i As Integer) As Color
            Dim a As Color() = Nothing
            ' Grayscale, Excel, Light, Chocolate, Fire, SeaGreen and None have no colours here and
            ' fall back to BrightPastel, while the real control gives them their own.
            If Not Pal.TryGetValue(Palette, a) Then a = Pal(ChartColorPalette.BrightPastel)
            Return a(i Mod a.Length)
        End Function
        Private Function PointColor(s As Series, si As Integer, p As DataPoint, pi As Integer, byPoint As Boolean) As Color
            If p.Color <> Color.Empty Then Return p.Color
            If byPoint Then Return PalColor(pi)
            Return If(s.Color <> Color.Empty, s.Color, PalColor(si))
        End Function
        Private Shared Function Dash(d As ChartDashStyle) As DashStyle
            Select Case d
                Case ChartDashStyle.Dash : Return DashStyle.Dash
                Case ChartDashStyle.Dot : Return DashStyle.Dot
                Case ChartDashStyle.DashDot : Return DashStyle.DashDot
                Case ChartDashStyle.DashDotDot : Return DashStyle.DashDotDot
                Case Else : Return DashStyle.Solid
            End Select
        End Function
        Private Shared Function Fmt(v As Double, f As String) As String
            If String.IsNullOrEmpty(f) Then Return v.ToString("0.##")
            Try
                Return v.ToString(f)
            Catch
                Return v.ToString()
            End Try
        End Function
        Private Shared Function Fill(r As RectangleF, a As Color, b As Color, t As GradientType) As Brush
            If t = GradientType.None OrElse b = Color.Empty OrElse r.Width < 1 OrElse r.Height < 1 Then Return New SolidBrush(a)
            ' Any type other than LeftRight and the two diagonals becomes a top-to-bottom linear
            ' blend. Center, HorizontalCenter and VerticalCenter therefore lose the centred or
            ' mirrored shading the real control draws.
            Return New LinearGradientBrush(r, a, b, If(t = GradientType.LeftRight, 0.0F, If(t = GradientType.DiagonalLeft, 45.0F, If(t = GradientType.DiagonalRight, 135.0F, 90.0F))))
        End Function
        Private Shared Function Pct(r As RectangleF, p As ElementPosition) As RectangleF
            Return New RectangleF(r.X + r.Width * p.X / 100, r.Y + r.Height * p.Y / 100, r.Width * p.Width / 100, r.Height * p.Height / 100)
        End Function

        ' Draws the whole chart into r.
        Friend Sub Render(g As Graphics, r As Rectangle)
            _hits.Clear()
            ' Text is always smoothed, and every value but None smooths shapes, so Text and
            ' Graphics act alike here, unlike in the real control. TextAntiAliasingQuality is
            ' ignored.
            g.SmoothingMode = If(AntiAliasing = AntiAliasing.None, SmoothingMode.None, SmoothingMode.AntiAlias)
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
            Using b = Fill(r, If(BackColor = Color.Transparent, Color.White, BackColor), BackGradientEndColor, BackGradientType) : g.FillRectangle(b, r) : End Using
            Dim box As RectangleF = r
            ' Every skin style other than None draws the same plain 4-pixel frame, and the real
            ' control's embossed or framed skins and PageColor are not drawn.
            If BorderSkin.SkinStyle <> BorderSkinStyle.None Then
                Using p As New Pen(BorderSkin.FrameBackColor, 4) : g.DrawRectangle(p, r.X + 2, r.Y + 2, r.Width - 5, r.Height - 5) : End Using
                box = RectangleF.Inflate(box, -8, -8)
            End If
            If BorderLineColor <> Color.Empty AndAlso BorderLineColor <> Color.Transparent Then
                Using p As New Pen(BorderLineColor, BorderLineWidth) : g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1) : End Using
            End If
            ' titles
            For Each t In Titles
                If String.IsNullOrEmpty(t.Text) Then Continue For
                Dim sz = g.MeasureString(t.Text, t.Font, CInt(box.Width))
                ' Only Bottom docks at the bottom, and Left and Right titles are drawn at the top,
                ' whereas the real control puts them at the side.
                Dim top = t.Docking <> Docking.Bottom
                Dim tr As New RectangleF(box.X, If(top, box.Y, box.Bottom - sz.Height), box.Width, sz.Height)
                Dim sf As New StringFormat With {.Alignment = If(t.Alignment.ToString().EndsWith("Left"), StringAlignment.Near, If(t.Alignment.ToString().EndsWith("Right"), StringAlignment.Far, StringAlignment.Center))}
                If t.Style = TextStyle.Shadow OrElse t.Style = TextStyle.Emboss Then g.DrawString(t.Text, t.Font, Brushes.LightGray, New RectangleF(tr.X + 1, tr.Y + 1, tr.Width, tr.Height), sf)
                Using b As New SolidBrush(t.Color) : g.DrawString(t.Text, t.Font, b, tr, sf) : End Using
                If top Then box.Y += sz.Height : box.Height -= sz.Height Else box.Height -= sz.Height
            Next
            Dim shown = Series.Where(Function(s) s.Enabled).ToList()
            ' legend
            Dim lg = Legends.FirstOrDefault(Function(l) l.Enabled)
            If lg IsNot Nothing AndAlso shown.Count > 0 Then
                Dim isPie = shown(0).Type = SeriesChartType.Pie OrElse shown(0).Type = SeriesChartType.Doughnut
                ' ShowInLegend is not checked, so every enabled series is listed, unlike in the
                ' real control.
                Dim items = If(isPie, shown(0).Points.Select(Function(p, i) Tuple.Create(If(p.AxisLabel <> "", p.AxisLabel, Fmt(p.XValue, "")), PointColor(shown(0), 0, p, i, True))).ToList(),
                                      shown.Select(Function(s, i) Tuple.Create(s.Name, If(s.Color <> Color.Empty, s.Color, PalColor(i)))).ToList())
                Dim lh = lg.Font.GetHeight(g) + 3
                Dim w = If(items.Count = 0, 0, items.Max(Function(x) g.MeasureString(x.Item1, lg.Font).Width)) + 22
                Dim lr As New RectangleF(box.Right - w - 4, box.Y + 4, w, lh * items.Count + 4)
                If lg.Docking = LegendDocking.Bottom OrElse lg.Docking = LegendDocking.Top Then lr = New RectangleF(box.X + (box.Width - w) / 2, If(lg.Docking = LegendDocking.Top, box.Y, box.Bottom - lr.Height), w, lr.Height)
                If lg.BackColor <> Color.Transparent Then Using b As New SolidBrush(lg.BackColor) : g.FillRectangle(b, lr) : End Using
                For i = 0 To items.Count - 1
                    Using b As New SolidBrush(items(i).Item2) : g.FillRectangle(b, lr.X + 3, lr.Y + 3 + i * lh, 12, lh - 4) : End Using
                    g.DrawString(items(i).Item1, lg.Font, Brushes.Black, lr.X + 18, lr.Y + 2 + i * lh)
                Next
                Select Case lg.Docking
                    Case LegendDocking.Right : box.Width -= w + 8
                    Case LegendDocking.Left : box.X += w + 8 : box.Width -= w + 8
                    Case LegendDocking.Top : box.Y += lr.Height : box.Height -= lr.Height
                    Case LegendDocking.Bottom : box.Height -= lr.Height
                End Select
            End If
            ' chart areas
            Dim areas = If(ChartAreas.Count = 0, New List(Of ChartArea) From {New ChartArea}, ChartAreas.ToList())
            For ai = 0 To areas.Count - 1
                Dim a = areas(ai)
                Dim ar = If(a.Position.Auto, New RectangleF(box.X, box.Y + box.Height * ai / areas.Count, box.Width, box.Height / areas.Count), Pct(r, a.Position))
                Dim mine = shown.Where(Function(s) String.Equals(s.ChartArea, a.Name, StringComparison.OrdinalIgnoreCase) OrElse (ai = 0 AndAlso areas.All(Function(x) Not String.Equals(x.Name, s.ChartArea, StringComparison.OrdinalIgnoreCase)))).ToList()
                If a.BackColor <> Color.Transparent AndAlso a.BackColor <> Color.Empty Then Using b = Fill(ar, a.BackColor, a.BackGradientEndColor, a.BackGradientType) : g.FillRectangle(b, ar) : End Using
                If mine.Count = 0 Then Continue For
                ' A Doughnut series is drawn as a full pie, without the real control's hole.
                If mine(0).Type = SeriesChartType.Pie OrElse mine(0).Type = SeriesChartType.Doughnut Then PaintPie(g, ar, mine(0)) Else PaintXY(g, ar, a, mine)
            Next
        End Sub

        Private Sub PaintPie(g As Graphics, ar As RectangleF, s As Series)
            Dim side = Math.Min(ar.Width, ar.Height) * 0.8F
            Dim pr As New RectangleF(ar.X + (ar.Width - side) / 2, ar.Y + (ar.Height - side) / 2, side, side)
            Dim total = s.Points.Sum(Function(p) Math.Abs(p.YValues(0)))
            If total <= 0 Then Return
            Dim ang As Single = -90
            For i = 0 To s.Points.Count - 1
                Dim p = s.Points(i)
                Dim sw = CSng(360 * Math.Abs(p.YValues(0)) / total)
                Using b As New SolidBrush(PointColor(s, 0, p, i, True)) : g.FillPie(b, pr.X, pr.Y, pr.Width, pr.Height, ang, sw) : End Using
                g.DrawPie(Pens.White, pr.X, pr.Y, pr.Width, pr.Height, ang, sw)
                Dim mid = (ang + sw / 2) * Math.PI / 180
                Dim lp As New PointF(CSng(pr.X + side / 2 + side * 0.33 * Math.Cos(mid)), CSng(pr.Y + side / 2 + side * 0.33 * Math.Sin(mid)))
                ' Label text is drawn as written and only in pies. The real control also shows it
                ' on other chart types and replaces keywords such as #VALY or #PERCENT in it.
                Dim txt = If(s.ShowLabelAsValue, Fmt(p.YValues(0), s.LabelFormat), If(p.Label, ""))
                If txt <> "" Then Using b As New SolidBrush(s.FontColor) : g.DrawString(txt, s.Font, b, lp, New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}) : End Using
                _hits.Add(Tuple.Create(New RectangleF(lp.X - side / 8, lp.Y - side / 8, side / 4, side / 4), s, i))
                ang += sw
            Next
        End Sub

        Private Sub PaintXY(g As Graphics, ar As RectangleF, a As ChartArea, mine As List(Of Series))
            Dim horiz = mine.Any(Function(s) s.Type = SeriesChartType.Bar OrElse s.Type = SeriesChartType.StackedBar OrElse s.Type = SeriesChartType.StackedBar100)
            Dim stacked = mine.Where(Function(s) s.Type = SeriesChartType.StackedBar OrElse s.Type = SeriesChartType.StackedColumn OrElse s.Type = SeriesChartType.StackedArea).ToList()
            Dim n = mine.Max(Function(s) s.Points.Count)
            If n = 0 Then Return
            ' value range
            Dim lo = 0.0, hi = 0.0
            For i = 0 To n - 1
                Dim pos = 0.0, neg = 0.0
                For Each s In mine
                    If i >= s.Points.Count Then Continue For
                    Dim v = s.Points(i).YValues(0)
                    If stacked.Contains(s) Then
                        If v >= 0 Then pos += v Else neg += v
                    Else
                        lo = Math.Min(lo, v) : hi = Math.Max(hi, v)
                    End If
                Next
                lo = Math.Min(lo, neg) : hi = Math.Max(hi, pos)
            Next
            If hi = lo Then hi = lo + 1
            hi += (hi - lo) * 0.05
            Dim vAxis = a.AxisY, cAxis = a.AxisX
            If Not Double.IsNaN(vAxis.Minimum) Then lo = vAxis.Minimum
            If Not Double.IsNaN(vAxis.Maximum) Then hi = vAxis.Maximum
            If hi <= lo Then hi = lo + 1
            Dim step1 = If(vAxis.Interval > 0, vAxis.Interval, NiceStep((hi - lo) / 5))
            ' plot rectangle with room for labels
            Dim lf = vAxis.LabelStyle.Font, cf = cAxis.LabelStyle.Font
            Dim vw = If(vAxis.Enabled = AxisEnabled.False OrElse Not vAxis.LabelStyle.Enabled, 4, Math.Max(g.MeasureString(Fmt(hi, vAxis.LabelStyle.Format), lf).Width, g.MeasureString(Fmt(lo, vAxis.LabelStyle.Format), lf).Width) + 6)
            Dim ch = cf.GetHeight(g) + 6
            If cAxis.LabelStyle.FontAngle <> 0 Then ch = Math.Min(ar.Height / 3, Enumerable.Range(0, n).Max(Function(i) g.MeasureString(CatLabel(mine, i), cf).Width) * CSng(Math.Abs(Math.Sin(cAxis.LabelStyle.FontAngle * Math.PI / 180))) + ch)
            Dim pr As RectangleF
            If horiz Then pr = New RectangleF(ar.X + Math.Min(ar.Width / 3, Enumerable.Range(0, n).Max(Function(i) g.MeasureString(CatLabel(mine, i), cf).Width) + 6), ar.Y + 4, 0, 0) Else pr = New RectangleF(ar.X + vw, ar.Y + 6, 0, 0)
            pr.Width = ar.Right - pr.X - 8 : pr.Height = ar.Bottom - pr.Y - If(horiz, lf.GetHeight(g) + 6, ch)
            If Not a.InnerPlotPosition.Auto Then pr = Pct(ar, a.InnerPlotPosition)
            If pr.Width < 10 OrElse pr.Height < 10 Then Return
            Dim VP = Function(x As Double) As Single
                        Dim t = (x - lo) / (hi - lo)
                        Return CSng(If(horiz, pr.X + pr.Width * t, pr.Bottom - pr.Height * t))
                    End Function
            ' Categories are spaced by point index, not by XValue, and AxisX's Minimum, Maximum
            ' and Interval are ignored. The real control places each point at its XValue unless
            ' the series is indexed.
            Dim slot = If(horiz, pr.Height, pr.Width) / n
            Dim CP = Function(i As Integer) As Single
                        Return CSng(If(horiz, pr.Y + slot * (i + 0.5), pr.X + slot * (i + 0.5)))
                    End Function
            ' grid and value labels
            Using gp As New Pen(vAxis.MajorGrid.LineColor) With {.DashStyle = Dash(vAxis.MajorGrid.LineStyle)}, tb As New SolidBrush(vAxis.LabelStyle.FontColor)
                ' Grid lines and value labels share one step. MajorGrid.Interval and
                ' IntervalOffset, which the real control honours separately, are not read.
                Dim k = Math.Ceiling(lo / step1) * step1
                Do While k <= hi + step1 / 1000
                    Dim p = VP(k)
                    If vAxis.MajorGrid.Enabled Then
                        If horiz Then g.DrawLine(gp, p, pr.Y, p, pr.Bottom) Else g.DrawLine(gp, pr.X, p, pr.Right, p)
                    End If
                    If vAxis.Enabled <> AxisEnabled.False AndAlso vAxis.LabelStyle.Enabled Then
                        Dim s = Fmt(k, vAxis.LabelStyle.Format)
                        If horiz Then g.DrawString(s, lf, tb, p, pr.Bottom + 2, New StringFormat With {.Alignment = StringAlignment.Center}) Else g.DrawString(s, lf, tb, pr.X - 2, p, New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center})
                    End If
                    k += step1
                Loop
            End Using
            ' category labels
            If cAxis.Enabled <> AxisEnabled.False AndAlso cAxis.LabelStyle.Enabled Then
                Using tb As New SolidBrush(cAxis.LabelStyle.FontColor)
                    For i = 0 To n - 1
                        Dim s = CatLabel(mine, i)
                        If horiz Then
                            g.DrawString(s, cf, tb, pr.X - 3, CP(i), New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center})
                        ElseIf cAxis.LabelStyle.FontAngle <> 0 Then
                            Dim st = g.Save()
                            g.TranslateTransform(CP(i), pr.Bottom + 3) : g.RotateTransform(-Math.Abs(cAxis.LabelStyle.FontAngle))
                            g.DrawString(s, cf, tb, -g.MeasureString(s, cf).Width, 0)
                            g.Restore(st)
                        Else
                            g.DrawString(s, cf, tb, CP(i), pr.Bottom + 3, New StringFormat With {.Alignment = StringAlignment.Center})
                        End If
                    Next
                End Using
            End If
            Using ap As New Pen(cAxis.LineColor)
                If horiz Then g.DrawLine(ap, pr.X, pr.Y, pr.X, pr.Bottom) Else g.DrawLine(ap, pr.X, pr.Bottom, pr.Right, pr.Bottom)
            End Using
            Using ap As New Pen(vAxis.LineColor)
                If horiz Then g.DrawLine(ap, pr.X, pr.Bottom, pr.Right, pr.Bottom) Else g.DrawLine(ap, pr.X, pr.Y, pr.X, pr.Bottom)
            End Using
            ' series
            Dim grouped = mine.Where(Function(s) (s.Type = SeriesChartType.Column OrElse s.Type = SeriesChartType.Bar) AndAlso Not stacked.Contains(s)).ToList()
            Dim posAcc(n - 1) As Double, negAcc(n - 1) As Double
            Dim zero = VP(Math.Max(lo, Math.Min(hi, 0)))
            g.SetClip(RectangleF.Inflate(pr, 2, 2))
            For si = 0 To mine.Count - 1
                Dim s = mine(si)
                Select Case s.Type
                    Case SeriesChartType.Column, SeriesChartType.Bar, SeriesChartType.StackedColumn, SeriesChartType.StackedBar, SeriesChartType.StackedColumn100, SeriesChartType.StackedBar100
                        Dim isStack = stacked.Contains(s)
                        Dim gi = grouped.IndexOf(s), gn = Math.Max(grouped.Count, 1)
                        Dim bw = slot * 0.8F / If(isStack, 1, gn)
                        For i = 0 To s.Points.Count - 1
                            Dim p = s.Points(i), v = p.YValues(0)
                            Dim a0 = If(isStack, If(v >= 0, posAcc(i), negAcc(i)), 0.0)
                            If isStack Then
                                If v >= 0 Then posAcc(i) += v Else negAcc(i) += v
                            End If
                            Dim p0 = If(isStack, VP(a0), zero), p1 = VP(a0 + v)
                            Dim off = CP(i) - slot * 0.4F + If(isStack, 0, gi * bw)
                            Dim rc = If(horiz, New RectangleF(Math.Min(p0, p1), off, Math.Abs(p1 - p0), bw), New RectangleF(off, Math.Min(p0, p1), bw, Math.Abs(p1 - p0)))
                            Dim col = PointColor(s, si, p, i, False)
                            Using b = Fill(rc, col, s.BackGradientEndColor, s.BackGradientType) : g.FillRectangle(b, rc) : End Using
                            If s.BorderColor <> Color.Empty AndAlso s.BorderWidth > 0 Then Using bp As New Pen(s.BorderColor, s.BorderWidth) : g.DrawRectangle(bp, rc.X, rc.Y, rc.Width, rc.Height) : End Using
                            _hits.Add(Tuple.Create(rc, s, i))
                            If s.ShowLabelAsValue Then
                                Dim lp = If(horiz, New PointF(If(isStack, (p0 + p1) / 2, p1 + 2), rc.Y + rc.Height / 2), New PointF(rc.X + rc.Width / 2, If(isStack, (p0 + p1) / 2, p1 - 2)))
                                Label(g, s, v, lp, If(isStack, StringAlignment.Center, If(horiz, StringAlignment.Near, StringAlignment.Far)), horiz)
                            End If
                        Next
                    Case Else
                        Dim pts = s.Points.Select(Function(p, i) If(horiz, New PointF(VP(p.YValues(0)), CP(i)), New PointF(CP(i), VP(p.YValues(0))))).ToArray()
                        If pts.Length = 0 Then Continue For
                        Dim col = If(s.Color <> Color.Empty, s.Color, PalColor(si))
                        ' Every area is filled from the zero line with straight edges, so
                        ' StackedArea is not stacked on earlier series and SplineArea is not
                        ' curved, unlike in the real control.
                        If s.Type = SeriesChartType.Area OrElse s.Type = SeriesChartType.SplineArea OrElse s.Type = SeriesChartType.StackedArea Then
                            Dim poly = New List(Of PointF) From {New PointF(pts(0).X, zero)}
                            poly.AddRange(pts) : poly.Add(New PointF(pts(pts.Length - 1).X, zero))
                            Using b As New SolidBrush(Color.FromArgb(Math.Min(col.A, 200), col)) : g.FillPolygon(b, poly.ToArray()) : End Using
                        ElseIf s.Type = SeriesChartType.Point OrElse s.Type = SeriesChartType.Bubble OrElse s.Type = SeriesChartType.FastPoint Then
                            For i = 0 To pts.Length - 1
                                ' The second Y value is taken as a radius in pixels, kept between
                                ' 3 and half a slot, while the real control scales bubble sizes
                                ' relative to the largest bubble.
                                Dim rr = If(s.Type = SeriesChartType.Bubble AndAlso s.Points(i).YValues.Length > 1, Math.Max(3, Math.Min(slot / 2, CSng(s.Points(i).YValues(1)))), 4.0F)
                                Using b As New SolidBrush(PointColor(s, si, s.Points(i), i, False)) : g.FillEllipse(b, pts(i).X - rr, pts(i).Y - rr, 2 * rr, 2 * rr) : End Using
                            Next
                        Else
                            Using lp As New Pen(col, Math.Max(s.BorderWidth, 2)) With {.DashStyle = Dash(s.BorderStyle)}
                                If pts.Length > 1 Then
                                    ' StepLine and FastLine are drawn as straight segments, while
                                    ' the real control draws StepLine as horizontal and vertical
                                    ' steps.
                                    If s.Type = SeriesChartType.Spline Then g.DrawCurve(lp, pts) Else g.DrawLines(lp, pts)
                                End If
                            End Using
                        End If
                        For i = 0 To pts.Length - 1
                            _hits.Add(Tuple.Create(New RectangleF(pts(i).X - 5, pts(i).Y - 5, 10, 10), s, i))
                            If s.Points(i).Color <> Color.Empty Then Using b As New SolidBrush(s.Points(i).Color) : g.FillEllipse(b, pts(i).X - 3, pts(i).Y - 3, 6, 6) : End Using
                            If s.ShowLabelAsValue Then Label(g, s, s.Points(i).YValues(0), New PointF(pts(i).X, pts(i).Y - 3), StringAlignment.Far, False)
                        Next
                End Select
            Next
            g.ResetClip()
        End Sub

        Private Shared Sub Label(g As Graphics, s As Series, v As Double, p As PointF, align As StringAlignment, horiz As Boolean)
            Dim sf As New StringFormat With {.Alignment = If(horiz, align, StringAlignment.Center), .LineAlignment = If(horiz, StringAlignment.Center, align)}
            Using b As New SolidBrush(s.FontColor)
                If s.FontAngle <> 0 AndAlso Not horiz Then
                    Dim st = g.Save()
                    g.TranslateTransform(p.X, p.Y) : g.RotateTransform(s.FontAngle)
                    g.DrawString(Fmt(v, s.LabelFormat), s.Font, b, 0, 0, sf)
                    g.Restore(st)
                Else
                    g.DrawString(Fmt(v, s.LabelFormat), s.Font, b, p, sf)
                End If
            End Using
        End Sub

        Private Shared Function CatLabel(mine As List(Of Series), i As Integer) As String
            For Each s In mine
                If i < s.Points.Count AndAlso Not String.IsNullOrEmpty(s.Points(i).AxisLabel) Then Return s.Points(i).AxisLabel
            Next
            For Each s In mine
                If i < s.Points.Count Then Return Fmt(s.Points(i).XValue, "")
            Next
            Return ""
        End Function

        Private Shared Function NiceStep(raw As Double) As Double
            If raw <= 0 Then Return 1
            Dim m = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim f = raw / m
            Return m * If(f <= 1, 1, If(f <= 2, 2, If(f <= 5, 5, 10)))
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
