' Stand-in for the Dundas gauge control (Dundas.Gauges.WinControl): a control that draws its circular and
' linear gauges (scales, ranges, pointers, knobs) and numeric indicators from their values, and lets the
' user drag a knob or pointer, raising PointerPositionChange.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Dundas.Gauges.WinControl
    Public Enum BackFrameShape : Circular : Rectangular : RoundedRectangular : AutoShape : CircularN1 : CircularN2 : CircularN3 : CircularN4 : Square : Custom : End Enum
    Public Enum BackFrameStyle : None : Simple : Edge : Edged : Style1 : WithoutPanels : End Enum
    Public Enum GaugeDashStyle : NotSet : Dash : DashDot : DashDotDot : Dot : Solid : End Enum
    Public Enum GaugeOrientation : Auto : Horizontal : Vertical : End Enum
    Public Enum GradientType : None : LeftRight : TopBottom : Center : DiagonalLeft : DiagonalRight : HorizontalCenter : VerticalCenter : End Enum
    Public Enum LinearPointerType : Marker : Bar : Thermometer : End Enum
    Public Enum MarkerStyle : None : Triangle : Rectangle : Circle : Diamond : Trapezoid : Star : Wedge : End Enum
    Public Enum NeedleStyle : Style1 : Style2 : Style3 : Style4 : Style5 : Style6 : Style7 : Style8 : Style9 : Style10 : Style11 : Style12 : Style13 : Style14 : Style15 : Style16 : Style17 : Style18 : End Enum
    Public Enum Placement : Inside : Cross : Outside : End Enum
    Public Enum RangeGradientType : None : StartToEnd : LeftRight : TopBottom : Center : End Enum
    Public Enum DurationType : Infinite : Count : Milliseconds : Seconds : Minutes : Hours : Days : End Enum

    Public Class GaugePoint
        Public Property X As Single
        Public Property Y As Single
    End Class
    Public Class GaugeSize
        Public Property Width As Single = 100
        Public Property Height As Single = 100
    End Class

    Public Class BackFrame
        Public Property FrameShape As BackFrameShape = BackFrameShape.Circular
        Public Property FrameStyle As BackFrameStyle = BackFrameStyle.Simple
        Public Property BackColor As Color = Color.Silver
        Public Property BackGradientEndColor As Color = Color.Gray
        Public Property BackGradientType As GradientType = GradientType.Center
        Public Property FrameColor As Color = Color.Gray
        Public Property FrameGradientEndColor As Color = Color.DimGray
        Public Property FrameWidth As Single = 8
        Public Property BorderColor As Color = Color.Black
        Public Property BorderStyle As GaugeDashStyle
    End Class

    Public MustInherit Class NamedElement
        Public Property Name As String = "Default"
    End Class

    Public Class NamedCollection(Of T As NamedElement)
        Inherits List(Of T)
        Friend Owner As GaugeContainer
        Public Shadows Function Add(item As T) As Integer
            MyBase.Add(item) : Return Count - 1
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim x = Find(Function(e) String.Equals(e.Name, name, StringComparison.OrdinalIgnoreCase))
                If x Is Nothing Then Throw New ArgumentException("No element named " & name)
                Return x
            End Get
        End Property
    End Class

    Public Class TickMark
        Public Property Shape As MarkerStyle
        Public Property Width As Single = 3
        Public Property Length As Single = 10
        Public Property Placement As Placement
        Public Property BorderColor As Color = Color.DimGray
        Public Property FillColor As Color = Color.WhiteSmoke
    End Class
    Public Class ScaleLabelStyle
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property Placement As Placement
        Public Property TextColor As Color = Color.Black
    End Class

    Public MustInherit Class ScaleBase
        Inherits NamedElement
        Public Property Minimum As Double
        Public Property Maximum As Double = 100
        Public Property Width As Single = 5
        Public Property FillColor As Color = Color.CornflowerBlue
        Public Property FillGradientEndColor As Color = Color.White
        Public Property FillGradientType As GradientType
        Public Property BorderColor As Color = Color.DimGray
        Public Property BorderWidth As Integer = 1
        Public Property BorderStyle As GaugeDashStyle
        Public Property ShadowOffset As Single
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark With {.Width = 1, .Length = 5}
        Public ReadOnly Property LabelStyle As New ScaleLabelStyle
        Friend Function Frac(v As Double) As Double
            If Maximum = Minimum Then Return 0
            Return Math.Max(0, Math.Min(1, (v - Minimum) / (Maximum - Minimum)))
        End Function
    End Class
    Public Class CircularScale
        Inherits ScaleBase
        Public Property Radius As Single = 37
        Public Property StartAngle As Single = 20
        Public Property SweepAngle As Single = 320
    End Class
    Public Class LinearScale
        Inherits ScaleBase
        Public Property TickMarksOnTop As Boolean
        Public Property StartMargin As Single = 8
        Public Property EndMargin As Single = 8
    End Class

    Public MustInherit Class PointerBase
        Inherits NamedElement
        Friend Owner As GaugeContainer
        Private _value As Double
        Public Property ScaleName As String = "Default"
        Public Property FillColor As Color = Color.OrangeRed
        Public Property FillGradientEndColor As Color = Color.DarkRed
        Public Property Width As Single = 5
        Public Property Placement As Placement
        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(v As Double)
                _value = v
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class
    Public Class CircularPointer
        Inherits PointerBase
        Public Property NeedleStyle As NeedleStyle
        Public Property CapWidth As Single = 25
    End Class
    Public Class LinearPointer
        Inherits PointerBase
        Public Property Type As LinearPointerType
        Public Property ThermometerBackColor As Color = Color.LightGray
        Public Property ThermometerBackGradientEndColor As Color = Color.White
    End Class
    Public Class Knob
        Inherits PointerBase
        Public Property CapShadowOffset As Single
        Public Property MarkerPosition As Single = 36
        Public Property CapReflection As Boolean
        Public Property MarkerFillColor As Color = Color.Black
        Public Property MarkerFillGradientType As GradientType
        Public Property CapFillColor As Color = Color.Gainsboro
        Public Property CapFillGradientEndColor As Color = Color.Gray
        Public Sub New()
            Width = 70 : FillColor = Color.Gray : FillGradientEndColor = Color.DimGray
        End Sub
    End Class

    Public MustInherit Class RangeBase
        Inherits NamedElement
        Public Property ScaleName As String = "Default"
        Public Property StartValue As Double = 70
        Public Property EndValue As Double = 100
        Public Property StartWidth As Single = 10
        Public Property EndWidth As Single = 10
        Public Property FillColor As Color = Color.Lime
        Public Property FillGradientEndColor As Color = Color.Red
        Public Property FillGradientType As RangeGradientType
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer
        Public Property DistanceFromScale As Single
        Public Property Placement As Placement
    End Class
    Public Class CircularRange
        Inherits RangeBase
    End Class
    Public Class LinearRange
        Inherits RangeBase
    End Class

    Public MustInherit Class GaugeBase
        Inherits NamedElement
        Public ReadOnly Property Location As New GaugePoint
        Public ReadOnly Property Size As New GaugeSize
        Public ReadOnly Property BackFrame As New BackFrame
        Friend Function Rect(c As Rectangle) As RectangleF
            Return New RectangleF(c.X + c.Width * Location.X / 100, c.Y + c.Height * Location.Y / 100, c.Width * Size.Width / 100, c.Height * Size.Height / 100)
        End Function
    End Class

    Public Class CircularGauge
        Inherits GaugeBase
        Public ReadOnly Property PivotPoint As New GaugePoint With {.X = 50, .Y = 50}
        Public ReadOnly Property Scales As New NamedCollection(Of CircularScale)
        Public ReadOnly Property Ranges As New NamedCollection(Of CircularRange)
        Public ReadOnly Property Pointers As New NamedCollection(Of CircularPointer)
        Public ReadOnly Property Knobs As New NamedCollection(Of Knob)
    End Class

    Public Class LinearGauge
        Inherits GaugeBase
        Public Property Orientation As GaugeOrientation
        Public ReadOnly Property Scales As New NamedCollection(Of LinearScale)
        Public ReadOnly Property Ranges As New NamedCollection(Of LinearRange)
        Public ReadOnly Property Pointers As New NamedCollection(Of LinearPointer)
        Public Sub New()
            BackFrame.FrameShape = BackFrameShape.Rectangular
        End Sub
    End Class

    Public Class NumericIndicator
        Inherits NamedElement
        Friend Owner As GaugeContainer
        Private _value As Double
        Public ReadOnly Property Location As New GaugePoint
        Public ReadOnly Property Size As New GaugeSize With {.Width = 30, .Height = 10}
        Public Property Parent As String
        Public Property LedDimColor As Color
        Public Property BackColor As Color = Color.DimGray
        Public Property BackGradientType As GradientType
        Public Property DecimalColor As Color = Color.LightGray
        Public Property DigitColor As Color = Color.SteelBlue
        Public Property SeparatorColor As Color = Color.Firebrick
        Public Property ShadowOffset As Single
        Public Property ShowDecimalPoint As Boolean
        Public Property Decimals As Integer = 2
        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(v As Double)
                _value = v
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class InputValue
        Inherits NamedElement
        Public Property Value As Double
        Public Property HistoryDepthType As DurationType
        Public Property ValueLimit As Double
    End Class

    Public Class ValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Value As Double
        Public Sub New(value As Double)
            Me.Value = value
        End Sub
    End Class
    Public Class PointerPositionChangeArg
        Inherits ValueChangedEventArgs
        Public ReadOnly Property Pointer As Object
        Public Sub New(value As Double, pointer As Object)
            MyBase.New(value)
            Me.Pointer = pointer
        End Sub
    End Class
    Public Delegate Sub PointerPositionChangeEventHandler(sender As Object, e As PointerPositionChangeArg)

    Public Class GaugeContainer
        Inherits Control
        Implements ISupportInitialize
        Public Event PointerPositionChange As PointerPositionChangeEventHandler
        Public ReadOnly Property BackFrame As New BackFrame With {.FrameShape = BackFrameShape.Rectangular, .FrameStyle = BackFrameStyle.None}
        Public ReadOnly Property CircularGauges As New NamedCollection(Of CircularGauge)
        Public ReadOnly Property LinearGauges As New NamedCollection(Of LinearGauge)
        Public ReadOnly Property NumericIndicators As New NamedCollection(Of NumericIndicator)
        Public ReadOnly Property Values As New NamedCollection(Of InputValue)
        Public Property InternalBackgroundPaint As Boolean
        Private _drag As PointerBase, _dragGauge As GaugeBase, _dragScale As ScaleBase

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Bind()
            For Each g In CircularGauges
                For Each p As PointerBase In g.Pointers : p.Owner = Me : Next
                For Each p As PointerBase In g.Knobs : p.Owner = Me : Next
            Next
            For Each g In LinearGauges
                For Each p As PointerBase In g.Pointers : p.Owner = Me : Next
            Next
            For Each n In NumericIndicators : n.Owner = Me : Next
        End Sub

        Private Shared Function ScaleOf(Of T As ScaleBase)(scales As NamedCollection(Of T), name As String) As T
            Dim s = scales.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
            Return If(s, If(scales.Count > 0, scales(0), Nothing))
        End Function

        Private Shared Function Brush(r As RectangleF, a As Color, b As Color, t As GradientType) As Brush
            If t = GradientType.None OrElse r.Width < 1 OrElse r.Height < 1 Then Return New SolidBrush(a)
            Return New LinearGradientBrush(r, a, b, If(t = GradientType.LeftRight, 0.0F, If(t = GradientType.DiagonalLeft, 45.0F, If(t = GradientType.DiagonalRight, 135.0F, 90.0F))))
        End Function

        Private Shared Sub DrawFrame(g As Graphics, r As RectangleF, f As BackFrame)
            If f.FrameStyle = BackFrameStyle.None AndAlso f.FrameShape <> BackFrameShape.Circular Then Return
            Dim round = f.FrameShape = BackFrameShape.Circular OrElse f.FrameShape.ToString().StartsWith("CircularN")
            Using fb = Brush(r, f.FrameColor, f.FrameGradientEndColor, GradientType.DiagonalLeft)
                If f.FrameStyle <> BackFrameStyle.None Then
                    If round Then g.FillEllipse(fb, r) Else g.FillRectangle(fb, r)
                End If
            End Using
            Dim w = If(f.FrameStyle = BackFrameStyle.None, 0, Math.Min(r.Width, r.Height) * f.FrameWidth / 100)
            Dim inner = RectangleF.Inflate(r, -w, -w)
            Using bb = Brush(inner, f.BackColor, f.BackGradientEndColor, f.BackGradientType)
                If round Then g.FillEllipse(bb, inner) Else g.FillRectangle(bb, inner)
            End Using
        End Sub

        ' Angle in degrees (screen, clockwise from +X) of a value on a circular scale; the scale's 0 is at the bottom.
        Private Shared Function AngleOf(s As CircularScale, v As Double) As Single
            Return CSng(90 + s.StartAngle + s.SweepAngle * s.Frac(v))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Bind()
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim all = ClientRectangle
            If BackFrame.FrameStyle <> BackFrameStyle.None Then DrawFrame(g, all, BackFrame)
            For Each cg In CircularGauges : PaintCircular(g, cg, all) : Next
            For Each lg In LinearGauges : PaintLinear(g, lg, all) : Next
            For Each n In NumericIndicators
                Dim host As RectangleF = all
                If n.Parent IsNot Nothing Then
                    Dim nm = n.Parent.Substring(n.Parent.LastIndexOf("."c) + 1)
                    Dim pg As GaugeBase = CircularGauges.Find(Function(x) x.Name = nm)
                    If pg Is Nothing Then pg = LinearGauges.Find(Function(x) x.Name = nm)
                    If pg IsNot Nothing Then host = pg.Rect(all)
                End If
                Dim r As New RectangleF(host.X + host.Width * n.Location.X / 100, host.Y + host.Height * n.Location.Y / 100, host.Width * n.Size.Width / 100, host.Height * n.Size.Height / 100)
                Using b As New SolidBrush(n.BackColor) : g.FillRectangle(b, r) : End Using
                ' The indicator's value is drawn as plain right-aligned monospace text in
                ' DigitColor, and LedDimColor, DecimalColor, SeparatorColor and ShadowOffset are
                ' ignored; the real numeric indicator draws segmented digits in those colors.
                Dim txt = n.Value.ToString(If(n.ShowDecimalPoint, "F" & n.Decimals, "F0"))
                Using f As New Font(FontFamily.GenericMonospace, Math.Max(r.Height * 0.6F, 4), FontStyle.Bold, GraphicsUnit.Pixel), b As New SolidBrush(n.DigitColor)
                    g.DrawString(txt, f, b, r, New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center})
                End Using
            Next
        End Sub

        Private Sub PaintCircular(g As Graphics, cg As CircularGauge, all As Rectangle)
            Dim r = cg.Rect(all)
            Dim side = Math.Min(r.Width, r.Height)
            Dim sq As New RectangleF(r.X + (r.Width - side) / 2, r.Y + (r.Height - side) / 2, side, side)
            DrawFrame(g, sq, cg.BackFrame)
            Dim c As New PointF(sq.X + side * cg.PivotPoint.X / 100, sq.Y + side * cg.PivotPoint.Y / 100)
            For Each s In cg.Scales
                Dim rad = side * s.Radius / 100
                For Each k In cg.Knobs.Where(Function(x) x.ScaleName = s.Name OrElse cg.Scales.Count = 1)
                    Dim kr = side * k.Width / 200 * s.Radius / 50
                    Using b = Brush(New RectangleF(c.X - kr, c.Y - kr, 2 * kr, 2 * kr), k.CapFillColor, k.CapFillGradientEndColor, GradientType.DiagonalLeft)
                        g.FillEllipse(b, c.X - kr, c.Y - kr, 2 * kr, 2 * kr)
                    End Using
                Next
                For Each rg In cg.Ranges.Where(Function(x) x.ScaleName = s.Name OrElse cg.Scales.Count = 1)
                    Dim a1 = AngleOf(s, rg.StartValue), a2 = AngleOf(s, rg.EndValue)
                    ' Each range is drawn as a single arc of constant width (the mean of
                    ' StartWidth and EndWidth) in FillColor alone, and its gradient, border,
                    ' DistanceFromScale and Placement are ignored; the real control draws a band
                    ' that runs from StartWidth at the start value to EndWidth at the end value,
                    ' filled as set.
                    Dim w = Math.Max(side * (rg.StartWidth + rg.EndWidth) / 400, 1)
                    Using p As New Pen(rg.FillColor, w)
                        g.DrawArc(p, c.X - rad + w / 2, c.Y - rad + w / 2, 2 * rad - w, 2 * rad - w, a1, a2 - a1)
                    End Using
                Next
                Using p As New Pen(s.BorderColor, 1)
                    g.DrawArc(p, c.X - rad, c.Y - rad, 2 * rad, 2 * rad, AngleOf(s, s.Minimum), s.SweepAngle)
                    ' Every circular scale gets exactly eleven evenly spaced major ticks and
                    ' labels from Minimum to Maximum, drawn as plain lines in BorderColor;
                    ' MinorTickMark is never drawn, and the tick shapes, widths, fill colors and
                    ' placements are ignored, unlike the real control, which draws tick marks with
                    ' their configured shape, size and placement.
                    For i = 0 To 10
                        Dim v = s.Minimum + (s.Maximum - s.Minimum) * i / 10
                        Dim a = AngleOf(s, v) * Math.PI / 180
                        Dim len = side * s.MajorTickMark.Length / 100
                        g.DrawLine(p, CSng(c.X + rad * Math.Cos(a)), CSng(c.Y + rad * Math.Sin(a)), CSng(c.X + (rad - len) * Math.Cos(a)), CSng(c.Y + (rad - len) * Math.Sin(a)))
                        Dim lr = rad - len - side * 0.06F
                        Using b As New SolidBrush(s.LabelStyle.TextColor)
                            g.DrawString(v.ToString("0.##"), s.LabelStyle.Font, b, CSng(c.X + lr * Math.Cos(a)), CSng(c.Y + lr * Math.Sin(a)), New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
                        End Using
                    Next
                End Using
                For Each k In cg.Knobs.Where(Function(x) x.ScaleName = s.Name OrElse cg.Scales.Count = 1)
                    Dim kr = side * k.Width / 200 * s.Radius / 50
                    Dim a = AngleOf(s, k.Value) * Math.PI / 180
                    Dim mr = kr * 0.8F, m = kr * 0.12F
                    Using b As New SolidBrush(k.MarkerFillColor)
                        g.FillEllipse(b, CSng(c.X + mr * Math.Cos(a) - m), CSng(c.Y + mr * Math.Sin(a) - m), 2 * m, 2 * m)
                    End Using
                Next
                ' Every circular pointer is a straight line with a triangular end and a fixed gray
                ' cap, whatever its NeedleStyle, fill gradient or Placement; the real control
                ' draws the needle in the chosen style.
                For Each pt In cg.Pointers.Where(Function(x) x.ScaleName = s.Name OrElse cg.Scales.Count = 1)
                    Dim a = AngleOf(s, pt.Value) * Math.PI / 180
                    Using p As New Pen(pt.FillColor, Math.Max(side * pt.Width / 200, 2)) With {.EndCap = LineCap.Triangle}
                        g.DrawLine(p, c, New PointF(CSng(c.X + rad * 0.95 * Math.Cos(a)), CSng(c.Y + rad * 0.95 * Math.Sin(a))))
                    End Using
                    Dim cw = side * pt.CapWidth / 400
                    g.FillEllipse(Brushes.DimGray, c.X - cw, c.Y - cw, 2 * cw, 2 * cw)
                Next
            Next
        End Sub

        ' Value axis of a linear gauge: from (x1,y1) at the minimum to (x2,y2) at the maximum.
        Private Shared Sub LinearAxis(lg As LinearGauge, s As LinearScale, r As RectangleF, ByRef p1 As PointF, ByRef p2 As PointF)
            Dim vert = lg.Orientation = GaugeOrientation.Vertical OrElse (lg.Orientation = GaugeOrientation.Auto AndAlso r.Height > r.Width)
            If vert Then
                p1 = New PointF(r.X + r.Width / 2, r.Bottom - r.Height * s.StartMargin / 100) : p2 = New PointF(r.X + r.Width / 2, r.Top + r.Height * s.EndMargin / 100)
            Else
                p1 = New PointF(r.Left + r.Width * s.StartMargin / 100, r.Y + r.Height / 2) : p2 = New PointF(r.Right - r.Width * s.EndMargin / 100, r.Y + r.Height / 2)
            End If
        End Sub
        Private Shared Function Lerp(a As PointF, b As PointF, t As Double) As PointF
            Return New PointF(CSng(a.X + (b.X - a.X) * t), CSng(a.Y + (b.Y - a.Y) * t))
        End Function

        Private Sub PaintLinear(g As Graphics, lg As LinearGauge, all As Rectangle)
            Dim r = lg.Rect(all)
            DrawFrame(g, r, lg.BackFrame)
            For Each s In lg.Scales
                Dim p1, p2 As PointF
                LinearAxis(lg, s, r, p1, p2)
                Dim th = Math.Max(Math.Min(r.Width, r.Height) * 0.12F, 4)
                Using bg As New Pen(Color.FromArgb(60, Color.Black), th)
                    g.DrawLine(bg, p1, p2)
                End Using
                ' Ranges and pointers are drawn along every scale of the linear gauge without
                ' checking ScaleName, at the axis thickness rather than their own widths; the real
                ' control draws each on its named scale.
                For Each rg In lg.Ranges
                    Using p As New Pen(rg.FillColor, th)
                        g.DrawLine(p, Lerp(p1, p2, s.Frac(rg.StartValue)), Lerp(p1, p2, s.Frac(rg.EndValue)))
                    End Using
                Next
                For Each pt In lg.Pointers
                    Using p As New Pen(pt.FillColor, th * If(pt.Type = LinearPointerType.Marker, 1.6F, 0.7F))
                        ' A Thermometer pointer is drawn the same as a Bar, a thick line from the
                        ' minimum end, with none of its thermometer colors; the real control draws
                        ' it in a thermometer shape with those colors.
                        If pt.Type = LinearPointerType.Marker Then
                            Dim q = Lerp(p1, p2, s.Frac(pt.Value))
                            g.FillEllipse(New SolidBrush(pt.FillColor), q.X - th, q.Y - th, 2 * th, 2 * th)
                        Else
                            g.DrawLine(p, p1, Lerp(p1, p2, s.Frac(pt.Value)))
                        End If
                    End Using
                Next
                ' A linear scale gets six text labels and no tick marks, whatever its tick mark
                ' settings; the real control draws its major and minor tick marks.
                Using f As New Font("Microsoft Sans Serif", 7)
                    For i = 0 To 5
                        Dim v = s.Minimum + (s.Maximum - s.Minimum) * i / 5
                        Dim q = Lerp(p1, p2, i / 5)
                        g.DrawString(v.ToString("0.##"), f, Brushes.Black, q.X + th, q.Y - 6)
                    Next
                End Using
            Next
        End Sub

        ' Dragging a knob or a pointer moves it to the value under the mouse.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _drag = Nothing
            ' The drag target is the first knob, or else the first pointer, of the last circular
            ' gauge whose rectangle holds the click, or the first pointer of a linear gauge, not
            ' the element under the cursor; the real control drags the pointer that was hit.
            For Each cg In CircularGauges
                If cg.Rect(ClientRectangle).Contains(e.Location) AndAlso cg.Scales.Count > 0 Then
                    _dragGauge = cg : _dragScale = cg.Scales(0)
                    _drag = If(CType(cg.Knobs.FirstOrDefault(), PointerBase), cg.Pointers.FirstOrDefault())
                End If
            Next
            If _drag Is Nothing Then
                For Each lg In LinearGauges
                    If lg.Rect(ClientRectangle).Contains(e.Location) AndAlso lg.Scales.Count > 0 AndAlso lg.Pointers.Count > 0 Then _dragGauge = lg : _dragScale = lg.Scales(0) : _drag = lg.Pointers(0)
                Next
            End If
            If _drag IsNot Nothing Then MoveTo(e.Location)
        End Sub
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _drag IsNot Nothing AndAlso e.Button = MouseButtons.Left Then MoveTo(e.Location)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _drag = Nothing
            MyBase.OnMouseUp(e)
        End Sub
        Private Sub MoveTo(p As Point)
            Dim s = _dragScale, v As Double
            If TypeOf _dragGauge Is CircularGauge Then
                Dim cg = DirectCast(_dragGauge, CircularGauge), cs = DirectCast(s, CircularScale)
                Dim r = cg.Rect(ClientRectangle), side = Math.Min(r.Width, r.Height)
                Dim c As New PointF(r.X + (r.Width - side) / 2 + side * cg.PivotPoint.X / 100, r.Y + (r.Height - side) / 2 + side * cg.PivotPoint.Y / 100)
                Dim a = Math.Atan2(p.Y - c.Y, p.X - c.X) * 180 / Math.PI - 90 - cs.StartAngle
                Do While a < 0 : a += 360 : Loop
                a = a Mod 360
                If a > cs.SweepAngle Then a = If(a - cs.SweepAngle < (360 - cs.SweepAngle) / 2, cs.SweepAngle, 0)
                v = s.Minimum + (s.Maximum - s.Minimum) * a / cs.SweepAngle
            Else
                Dim p1, p2 As PointF
                LinearAxis(DirectCast(_dragGauge, LinearGauge), DirectCast(s, LinearScale), _dragGauge.Rect(ClientRectangle), p1, p2)
                Dim dx = p2.X - p1.X, dy = p2.Y - p1.Y
                Dim t = ((p.X - p1.X) * dx + (p.Y - p1.Y) * dy) / Math.Max(dx * dx + dy * dy, 1)
                v = s.Minimum + (s.Maximum - s.Minimum) * Math.Max(0, Math.Min(1, t))
            End If
            _drag.Value = v
            RaiseEvent PointerPositionChange(Me, New PointerPositionChangeArg(v, _drag))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Bind()
        End Sub
    End Class
End Namespace
