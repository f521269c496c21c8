' Stand-in for the outside library PureComponents (NicePanel, EntrySet, Navigator): Windows Forms controls
' written from the project's callers. Panels hold and lay out their children and paint a header and footer;
' entry controls are the standard Windows Forms controls with the extra properties the designers set; the
' navigator shows groups and nodes and raises AfterGroupExpand and NodeMouseClick. Style objects are stored.
' The licence key that the code sets is only stored.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace PureComponents.NicePanel

    Public Class NicePanel
        Inherits Panel
        Implements ISupportInitialize
        Private m_header As String = "", m_footer As String = "", m_style As PanelStyle
        Private m_footerVisible As Boolean = True, m_headerVisible As Boolean = True
        Public Property IsExpanded As Boolean = True
        Public Property OriginalFooterVisible As Boolean
        Public Property OriginalHeight As Integer
        Public Property Resizable As Boolean
        Public Property ContainerImage As ContainerImage
        Public Property FooterImage As HeaderImage
        Public Property HeaderImage As HeaderImage
        Public Property ContextMenuButton As Boolean
        Public Property CollapseButton As Boolean
        Public Property MouseMoveTarget As MouseMoveTarget

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub
        Public Property HeaderText As String
            Get
                Return m_header
            End Get
            Set(value As String)
                m_header = If(value, "") : Invalidate()
            End Set
        End Property
        Public Property FooterText As String
            Get
                Return m_footer
            End Get
            Set(value As String)
                m_footer = If(value, "") : Invalidate()
            End Set
        End Property
        Public Property HeaderVisible As Boolean
            Get
                Return m_headerVisible
            End Get
            Set(value As Boolean)
                m_headerVisible = value : PerformLayout() : Invalidate()
            End Set
        End Property
        Public Property FooterVisible As Boolean
            Get
                Return m_footerVisible
            End Get
            Set(value As Boolean)
                m_footerVisible = value : PerformLayout() : Invalidate()
            End Set
        End Property
        Public Property Style As PanelStyle
            Get
                Return m_style
            End Get
            Set(value As PanelStyle)
                m_style = value : PerformLayout() : Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Every PanelHeaderSize value here is 1001 or more, so CInt(s.Size) never falls in 12 to
        ''' 80, and every visible header or footer bar is 24 pixels high whatever size is set (for
        ''' example, Small gives 1037, which falls back to 24). In the library, a panel's header
        ''' size setting changes the bar's height.
        ''' </summary>
        Private Function BarHeight(s As PanelHeaderStyle) As Integer
            Dim v As Integer = If(s Is Nothing, 24, CInt(s.Size))
            Return If(v >= 12 AndAlso v <= 80, v, 24)
        End Function
        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return If(m_headerVisible, BarHeight(m_style?.HeaderStyle), 0)
            End Get
        End Property
        Private ReadOnly Property FooterHeight As Integer
            Get
                Return If(m_footerVisible, BarHeight(m_style?.FooterStyle), 0)
            End Get
        End Property
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Return New Rectangle(r.X, r.Y + HeaderHeight, r.Width, Math.Max(0, r.Height - HeaderHeight - FooterHeight))
            End Get
        End Property

        Private Shared Sub Fill(g As Graphics, r As Rectangle, back As Color, fade As Color)
            If r.Width <= 0 OrElse r.Height <= 0 OrElse back.IsEmpty OrElse back.A = 0 Then Return
            If fade.IsEmpty OrElse fade.A = 0 Then fade = back
            Using b As New LinearGradientBrush(r, back, fade, LinearGradientMode.Vertical)
                g.FillRectangle(b, r)
            End Using
        End Sub
        Private Sub PaintBar(g As Graphics, r As Rectangle, s As PanelHeaderStyle, text As String)
            Dim back = If(s Is Nothing, SystemColors.ActiveCaption, s.BackColor), fore = If(s Is Nothing, SystemColors.ActiveCaptionText, s.ForeColor)
            Fill(g, r, back, If(s Is Nothing, back, s.FadeColor))
            TextRenderer.DrawText(g, text, If(s?.Font, Font), Rectangle.Inflate(r, -4, 0), If(fore.IsEmpty, ForeColor, fore),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or If(s IsNot Nothing AndAlso s.TextAlign = ContentAlignment.MiddleCenter, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left))
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim c = m_style?.ContainerStyle, body = DisplayRectangle
            If c IsNot Nothing Then
                Fill(e.Graphics, body, c.BackColor, c.FadeColor)
                If Not c.BorderColor.IsEmpty Then
                    Using p As New Pen(c.BorderColor)
                        e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                    End Using
                End If
            End If
            If m_headerVisible Then PaintBar(e.Graphics, New Rectangle(0, 0, Width, HeaderHeight), m_style?.HeaderStyle, m_header)
            If m_footerVisible Then PaintBar(e.Graphics, New Rectangle(0, Height - FooterHeight, Width, FooterHeight), m_style?.FooterStyle, m_footer)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelStyle
        Public Property ContainerStyle As ContainerStyle
        Public Property FooterStyle As PanelHeaderStyle
        Public Property HeaderStyle As PanelHeaderStyle
    End Class

    Public Class PanelHeaderStyle
        Public Property BackColor As Color
        Public Property ButtonColor As Color
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle
        Public Property FlashBackColor As Color
        Public Property FlashFadeColor As Color
        Public Property FlashForeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Size As PanelHeaderSize
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleLeft
    End Class

    Public Class ContainerStyle
        Public Property BackColor As Color
        Public Property BaseColor As Color
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property CaptionAlign As CaptionAlign
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle
        Public Property FlashItemBackColor As Color
        Public Property FocusItemBackColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Shape As Shape
    End Class

    Public Class ContainerImage
        Public Property Alignment As ContentAlignment
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
        Public Property Size As ContainerImageSize
        Public Property Transparency As Integer
    End Class

    Public Class HeaderImage
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
    End Class

End Namespace

Namespace PureComponents.EntrySet

    Public Class Licensing
        Public Shared Property RunTimeLicenseKey As String
    End Class

    Public Class Mark
        Public Property Style As MarkStyle
    End Class

    Public Class MarkStyle
    End Class

End Namespace

Namespace PureComponents.EntrySet.Controls

    Public Class ScreenTip
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class

    Public Class StickyLabel
    End Class

    Public Class ControlProgressStyle
        Public Property BackColor As Color
        Public Property FadeColor As Color
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property BorderStyle As EntrySet.BorderStyle
        Public Property Shape As EntrySet.Shape
        Public Property FadeColor As Color
        Public Property FillStyle As EntrySet.FillStyle
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class EditBoxStyle
        Public Property Font As Font
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class ButtonStyle
        Public Property Font As Font
    End Class

    Public Class ComboBoxStyleListItem
    End Class

    Public Class ComboBoxStyleList
        Public Property ItemStyle As ComboBoxStyleListItem
    End Class

    Public Class ComboBoxStyle
        Public Property ListStyle As ComboBoxStyleList
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class DatePickerCalendarStyle
        Public Property BackColor As Color
        Public Property Font As Font
    End Class

    Public Class DatePickerStyle
        Public Property CalendarStyle As DatePickerCalendarStyle
        Public Property ProgressStyle As ControlProgressStyle
    End Class

    Public Class GroupBoxHeaderStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
    End Class

    Public Class GroupBoxStyle
        Public Property Font As Font
        Public Property HeaderStyle As GroupBoxHeaderStyle
        Public Property BorderColor As Color
        Public Property BackColor As Color
        Public Property FillStyle As EntrySet.FillStyle
    End Class

    Public Class HeaderBorderStyle
        Public Property Width As Integer
        Public Property FadeColor As Color
        Public Property LineColor As Color
    End Class

    Public Class HeaderStyle
        Public Property BackColor As Color
        Public Property BorderBottom As HeaderBorderStyle
        Public Property BorderLeft As HeaderBorderStyle
        Public Property BorderRight As HeaderBorderStyle
        Public Property BorderTop As HeaderBorderStyle
        Public Property FadeColor As Color
        Public Property FillStyle As EntrySet.FillStyle
        Public Property Font As Font
        Public Property FontSubstring As Font
    End Class

    Public Class TaskPanelHeaderStyle
        Public Property Font As Font
        Public Property TextIndent As Integer
    End Class

    Public Class TaskPanelPanelStyle
        Public Property DescriptionFont As Font
        Public Property DescriptonColor As Color
        Public Property Font As Font
        Public Property TextIndent As Integer
    End Class

    Public Class TaskPanelStyle
        Public Property HeaderStyle As TaskPanelHeaderStyle
        Public Property PanelStyle As TaskPanelPanelStyle
    End Class

    Public Class ContainerPanelStyle
        Public Property BackColor As Color
    End Class

    Public Enum ContainerPanelBorder
        None
        RoundedLarge
    End Enum

    Public Class FormManagerStyle
        Inherits Component
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FadeColor As Color
        Public Property ForeColor As Color
        Public Property Name As String
        Public Property FillStyle As EntrySet.FillStyle
    End Class

    Public Class FormManager
        Inherits Component
        Public Property HostingForm As Form
        Public ReadOnly Property Styles As New List(Of FormManagerStyle)
    End Class

    Public Class Label
        Inherits System.Windows.Forms.Label
        Implements ISupportInitialize
        Private m_style As LabelStyle
        Public Property FormManagerStyle As FormManagerStyle
        Public Property Style As LabelStyle
            Get
                Return m_style
            End Get
            Set(value As LabelStyle)
                m_style = value
                If value?.Font IsNot Nothing Then Font = value.Font
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class EditBox
        Inherits TextBox
        Implements ISupportInitialize
        Private m_style As EditBoxStyle
        Public Property Description As String
        Public Property HintText As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As EditBoxStyle
            Get
                Return m_style
            End Get
            Set(value As EditBoxStyle)
                m_style = value
                If value?.Font IsNot Nothing Then Font = value.Font
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox
        Implements ISupportInitialize
        Private m_style As ComboBoxStyle
        Public Property Description As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property TextAlign As HorizontalAlignment
        Public Property Style As ComboBoxStyle
            Get
                Return m_style
            End Get
            Set(value As ComboBoxStyle)
                m_style = value
            End Set
        End Property
        Public Property DropDownVisibleItems As Integer
            Get
                Return MaxDropDownItems
            End Get
            Set(value As Integer)
                MaxDropDownItems = Math.Max(1, Math.Min(100, value))
            End Set
        End Property
        Public ReadOnly Property Value As Object
            Get
                Return If(SelectedItem, CObj(Text))
            End Get
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DatePicker
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        Public Property Description As String
        Public Property LeftMark As New Mark
        Public Property RightMark As New Mark
        Public Property ScreenTip As ScreenTip
        Public Property StickyLabel As StickyLabel
        Public Property Style As DatePickerStyle
        ' A read-only picker keeps its date: the user cannot open or change it.
        Public Property [ReadOnly] As Boolean
            Get
                Return Not Enabled
            End Get
            Set(value As Boolean)
                Enabled = Not value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Button
        Inherits System.Windows.Forms.Button
        Implements ISupportInitialize
        Private m_style As ButtonStyle
        Public Property Description As String
        Public Property Style As ButtonStyle
            Get
                Return m_style
            End Get
            Set(value As ButtonStyle)
                m_style = value
                If value?.Font IsNot Nothing Then Font = value.Font
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.GroupBox
        Implements ISupportInitialize
        Private m_style As GroupBoxStyle
        Public Property Style As GroupBoxStyle
            Get
                Return m_style
            End Get
            Set(value As GroupBoxStyle)
                m_style = value
                If value?.Font IsNot Nothing Then Font = value.Font
                If value IsNot Nothing AndAlso Not value.BackColor.IsEmpty Then BackColor = value.BackColor
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SystemProgressBar
        Inherits ProgressBar
        Implements ISupportInitialize
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Header
        Inherits System.Windows.Forms.Label
        Implements ISupportInitialize
        Private m_style As HeaderStyle
        Public Property Style As HeaderStyle
            Get
                Return m_style
            End Get
            Set(value As HeaderStyle)
                m_style = value
                If value?.Font IsNot Nothing Then Font = value.Font
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ContainerPanel
        Inherits Panel
        Implements ISupportInitialize
        Private m_style As ContainerPanelStyle
        Public Property Border As ContainerPanelBorder
        Public Property Style As ContainerPanelStyle
            Get
                Return m_style
            End Get
            Set(value As ContainerPanelStyle)
                m_style = value
                If value IsNot Nothing AndAlso Not value.BackColor.IsEmpty Then BackColor = value.BackColor
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TaskPanelItem
        Inherits Component
        Public Property Description As String
        Public Property Image As Image
        Public Property Text As String
    End Class

    Public Class TaskPanelItemSeparator
        Inherits TaskPanelItem
    End Class

    ' A task panel: its header text, then one line per item (a separator draws a line).
    Public Class TaskPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Property Collapsable As Boolean
        Public Property HeaderImage As Image
        Public Property Style As TaskPanelStyle
        Public ReadOnly Property Items As New List(Of TaskPanelItem)
        <Browsable(True)> Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value : Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y = 4
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, bold, New Point(4, y), ForeColor)
            End Using
            For Each it In Items
                y += Font.Height + 6
                If TypeOf it Is TaskPanelItemSeparator Then
                    e.Graphics.DrawLine(SystemPens.ControlDark, 4, y + Font.Height \ 2, Width - 4, y + Font.Height \ 2)
                Else
                    TextRenderer.DrawText(e.Graphics, it.Text, Font, New Point(12, y), SystemColors.HotTrack)
                End If
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace PureComponents.Navigator

    Public Class Licensing
        Public Shared Property RunTimeLicenseKey As String
    End Class

    Public Class NodeStyle
        Public Property Font As Font
        Public Property SelectedBackColor As Color
        Public Property SelectedBorderColor As Color
    End Class

    Public Class NodeBackgroundStyle
    End Class

    Public Class TreeStyle
        Public Property NodeStyle As NodeStyle
        Public Property Parent As Object
        Public Property LineColor As Color
        Public Property LineStyle As LineStyle
        Public Property ShowPlusMinus As Boolean
        Public Property AutoCollapse As Boolean
        Public Property HighlightSelectedPath As Boolean
        Public Property BackColor As Color
    End Class

    Public Class GroupStyle
        Public Property BackColor As Color
        Public Property BackFadeColor As Color
        Public Property Font As Font
        Public Property HoverBackColor As Color
        Public Property HoverBackFadeColor As Color
        Public Property IconBackColor As Color
        Public Property IconBackFadeColor As Color
        Public Property IconHoverBackColor As Color
        Public Property IconHoverBackFadeColor As Color
        Public Property IconSelectedBackColor As Color
        Public Property IconSelectedBackFadeColor As Color
        Public Property Parent As Object
        Public Property SelectedBackColor As Color
        Public Property SelectedBackFadeColor As Color
        Public Property TreeStyle As TreeStyle
    End Class

    Public Class NavigatorStyle
        Public Property BorderColor As Color
        Public Property DefaultGroupStyle As GroupStyle
        Public Property GroupSize As GroupSize
        Public Property Parent As Navigator
    End Class

    Public Class Node
        Inherits Component
        Private m_text As String = ""
        Public Property _Navigator As Navigator
        Public Property _Order As Integer
        Public Property BackgroundStyle As NodeBackgroundStyle
        Public Property Group As Group
        Private m_nav As Navigator
        Public Property Navigator As Navigator
            Get
                Return m_nav
            End Get
            Set(value As Navigator)
                m_nav = value
            End Set
        End Property
        Public Property NodeStyleSource As NodeStyleSource
        Public Property Parent As Node
        Public Property ContextMenuSource As ContextMenuSource
        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = If(value, "")
                Group?.Navigator?.RefreshNodes()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Group Is Nothing, -1, Group.Nodes.IndexOf(Me))
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return m_text
        End Function
    End Class

    Public Class NodeCollection
        Inherits Collections.ObjectModel.Collection(Of Node)
        Private ReadOnly m_group As Group
        Friend Sub New(g As Group)
            m_group = g
        End Sub
        Public Sub AddRange(nodes As Node())
            For Each n In nodes
                Add(n)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Node)
            item.Group = m_group
            MyBase.InsertItem(index, item)
            m_group.Navigator?.RefreshNodes()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            m_group.Navigator?.RefreshNodes()
        End Sub
    End Class

    Public Class Group
        Inherits Component
        Private m_text As String = ""
        Public Property Navigator As Navigator
        Public Property ContextMenuSource As ContextMenuSource
        Public Property GroupStyle As GroupStyle
        Public Property UseDefaultStyle As Boolean = True
        Public ReadOnly Property Nodes As NodeCollection
        Public Sub New()
            Nodes = New NodeCollection(Me)
        End Sub
        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = If(value, "")
                Navigator?.GroupTextChanged(Me)
            End Set
        End Property
        ' Expands this group in its navigator (raises AfterGroupExpand when it was not the open group).
        Public Sub [Select]()
            Navigator?.Expand(Me)
        End Sub
    End Class

    Public Class GroupCollection
        Inherits Collections.ObjectModel.Collection(Of Group)
        Private ReadOnly m_nav As Navigator
        Friend Sub New(nav As Navigator)
            m_nav = nav
        End Sub
        Public Sub AddRange(groups As Group())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Group)
            item.Navigator = m_nav
            MyBase.InsertItem(index, item)
            m_nav.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            m_nav.Rebuild()
        End Sub
    End Class

    ' An Outlook-style bar: one header button per group; the open group's nodes are listed below its header.
    Public Class Navigator
        Inherits Control
        Implements ISupportInitialize
        Private m_open As Group
        Private ReadOnly m_list As New ListBox With {.IntegralHeight = False, .BorderStyle = System.Windows.Forms.BorderStyle.None}
        Private ReadOnly m_buttons As New List(Of System.Windows.Forms.Button)
        Private m_style As NavigatorStyle
        Public ReadOnly Property Groups As GroupCollection
        Public Property Style As NavigatorStyle
            Get
                Return m_style
            End Get
            Set(value As NavigatorStyle)
                m_style = value : Rebuild()
            End Set
        End Property
        Public Property Theme As NavigatorTheme
        Public Event AfterGroupExpand(ByVal oGroup As Group)
        Public Event NodeMouseClick(ByVal e As EventArgs, ByVal oNode As Node)

        Public Sub New()
            Groups = New GroupCollection(Me)
            Controls.Add(m_list)
            AddHandler m_list.MouseClick, Sub(s, e)
                                              Dim i = m_list.IndexFromPoint(e.Location)
                                              If i >= 0 Then RaiseEvent NodeMouseClick(EventArgs.Empty, CType(m_list.Items(i), Node))
                                          End Sub
        End Sub
        Friend Sub Expand(g As Group)
            If g Is m_open OrElse Not Groups.Contains(g) Then Return
            m_open = g
            Rebuild()
            RaiseEvent AfterGroupExpand(g)
        End Sub
        Friend Sub Rebuild()
            If m_open Is Nothing OrElse Not Groups.Contains(m_open) Then m_open = If(Groups.Count > 0, Groups(0), Nothing)
            For Each b In m_buttons
                Controls.Remove(b) : b.Dispose()
            Next
            m_buttons.Clear()
            Dim gs = Style?.DefaultGroupStyle
            For Each g In Groups
                Dim grp = g
                Dim b As New System.Windows.Forms.Button With {.Text = g.Text, .FlatStyle = FlatStyle.Flat, .TabStop = False, .TextAlign = ContentAlignment.MiddleLeft}
                If gs?.Font IsNot Nothing Then b.Font = gs.Font
                If gs IsNot Nothing AndAlso Not gs.BackColor.IsEmpty Then b.BackColor = If(g Is m_open AndAlso Not gs.SelectedBackColor.IsEmpty, gs.SelectedBackColor, gs.BackColor)
                AddHandler b.Click, Sub() Expand(grp)
                m_buttons.Add(b)
                Controls.Add(b)
            Next
            If gs?.TreeStyle?.NodeStyle?.Font IsNot Nothing Then m_list.Font = gs.TreeStyle.NodeStyle.Font
            RefreshNodes()
            PerformLayout()
        End Sub
        Friend Sub GroupTextChanged(g As Group)
            Dim i = Groups.IndexOf(g)
            If i >= 0 AndAlso i < m_buttons.Count Then m_buttons(i).Text = g.Text
        End Sub
        Friend Sub RefreshNodes()
            m_list.BeginUpdate()
            m_list.Items.Clear()
            If m_open IsNot Nothing Then m_list.Items.AddRange(m_open.Nodes.ToArray())
            m_list.EndUpdate()
        End Sub
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If m_buttons.Count = 0 Then m_list.Bounds = ClientRectangle : Return
            Dim h = m_buttons(0).Font.Height + 12, y = 0, openAt = Groups.IndexOf(m_open)
            For i = 0 To m_buttons.Count - 1
                m_buttons(i).SetBounds(0, y, Width, h)
                y += h
                If i = openAt Then
                    Dim rest = Math.Max(0, Height - h * m_buttons.Count)
                    m_list.SetBounds(0, y, Width, rest)
                    y += rest
                End If
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

' Enum names as the designers write them.
Namespace PureComponents.NicePanel

    Public Enum BorderStyle
        [All]
        [Balloon]
        [Bevel]
        [Blunt]
        [BottomRounded]
        [Curved]
        [DashDotDot]
        [Dashed]
        [Dotted]
        [DottedThinLine]
        [Double]
        [Double2Lines]
        [Etched]
        [ExtremeSunken]
        [FineLine]
        [Fixed3D]
        [FixedBorder]
        [FixedSingle]
        [FIXED_SINGLE]
        [Flat]
        [Flat3D]
        [FlatDotted]
        [FlatPlus]
        [Focus]
        [FocusRect]
        [FrameThin1]
        [FrameThin2]
        [Full]
        [FullColor3D]
        [GradientWave]
        [Graduated]
        [InternalControls]
        [Line]
        [LineSolid]
        [None]
        [Normal]
        [OneOrMoreSides]
        [OneRaisedInnerBevel]
        [OutlineFrame]
        [Panel]
        [Raised]
        [Raised_Windows]
        [Round]
        [Rounded]
        [Rounded3D]
        [RoundedAndSquared]
        [RoundedFlat]
        [RoundedRectangle]
        [sbsSolid3D]
        [Single]
        [SingleEtched]
        [SingleLine]
        [SingleWithThin]
        [Soft3D]
        [Solid]
        [Solid1]
        [Solid2D]
        [SolidBorder]
        [SolidSingle]
        [Splash]
        [SunkenOuter]
        [ThickRoundedEdge]
        [ThreeD]
        [ThreeDBorder]
        [ThreeDimensional]
        [UltraRounded]
        [UseColor]
    End Enum

    Public Enum CaptionAlign
        [Automatic]
        [Bottom]
        [BottomRight]
        [caLeft]
        [Center]
        [Centered]
        [Default]
        [Far]
        [HeaderTextLeftJustify]
        [Inset]
        [Left]
        [LeftAligned]
        [MiddleCenter]
        [MiddleLeft]
        [Near]
        [None]
        [Right]
        [Top]
        [TopLeft]
    End Enum

    Public Enum ContainerImageSize
        [Actual]
        [ActualSize]
        [Auto]
        [Automatic]
        [AutoSize]
        [CenterPanel]
        [Cover]
        [Custom]
        [Customized]
        [Default]
        [Default_Size]
        [Fit]
        [Full]
        [FullSize]
        [Large]
        [Max]
        [Medium]
        [Natural]
        [None]
        [Normal]
        [NormalImage]
        [Original]
        [OriginalSize]
        [scsSmall]
        [SizeToFit]
        [Small]
        [Standard]
        [Stretch]
        [Tile]
        [Vertical]
        [W50]
    End Enum

    Public Enum FillStyle
        [BackSolid]
        [BackwardDiagonal]
        [BackwardDiagonalHatch]
        [BackwardsDiagonal]
        [Big]
        [BiSolid]
        [BorderColor]
        [Bubble]
        [CAP_STYLE]
        [CenterFade]
        [Diagonal]
        [DiagonalBackward]
        [DiagonalForward]
        [DiagonalRight]
        [DIAGONAL_FORWARD]
        [ElevatorLeft]
        [EtchedShade]
        [Fade]
        [FadeHorizontal]
        [FadeVertical]
        [Filled]
        [Flat]
        [ForeColor]
        [ForwardDiagonal]
        [ForwardDiagonalHatch]
        [ForwardDiagonalLine]
        [fsGradientHorizontal]
        [fsGradientTop]
        [fsGradientVertical]
        [GLASS]
        [GlassEffect]
        [Glossy]
        [GradFocus]
        [Gradient]
        [Gradient2]
        [GradientBackward]
        [GradientDown]
        [GradientForward]
        [GradientHoriz]
        [GradientHorizontal]
        [GradientVertical]
        [GradientVerticalDownTop]
        [GradientVerticalTopDown]
        [Gradient_BackwardDiagonal]
        [Gradient_Center]
        [Gradient_Horizontal]
        [Gradient_Vertical]
        [High3DGradient]
        [Horizontal]
        [HorizontalBT]
        [HorizontalCenter]
        [HorizontalFade]
        [HorizontalFadeColor]
        [HorizontalFading]
        [HorizontalGradient]
        [HorizontalGradient2]
        [HorizontalGradientMode]
        [HorizontalLine]
        [HorizontalMix]
        [HorizontalTB]
        [HorizontalTBFade]
        [HORIZONTAL_GRADIENT]
        [Horizontal_with_up_gradient]
        [InverseGradientHorizontal]
        [LeftFade]
        [LeftRight]
        [LinearDiagonal]
        [LinearGradient]
        [LinearGradientHorizontal]
        [LinearGradientMode]
        [LinearGradientVertical]
        [LinearGradient_Left_Right]
        [LinearGradient_Top_Bottom]
        [LinearHorizontal]
        [LinearVertical]
        [LINEAR_EAST]
        [None]
        [NorthSolid]
        [NorthSplit]
        [Opaque]
        [OutlookBar]
        [PaintBrush]
        [PanelVerticalLeft]
        [PartialFade]
        [Plain]
        [PointLeft]
        [PointRight]
        [PrimaryGradientMode]
        [RadialFade]
        [RadialGradientFromCenter]
        [RadialHighlight]
        [Reflection]
        [ReverseGradient]
        [ReverseVerticalGradient]
        [RoundRect]
        [Shadow]
        [Solid]
        [SolidDown]
        [SolidFade]
        [SolidFadeVertical]
        [SolidFill]
        [SolidHorizontal]
        [SolidHorz]
        [solidinner]
        [solidouter]
        [SolidRight]
        [SolidToSolidHorizontal]
        [SolidUp]
        [SolidVert]
        [SolidvGradient]
        [SouthSolid]
        [TopBottom]
        [TopDown]
        [TopDownNonLinear]
        [TopFade]
        [TopToBottom]
        [TopToTopBottomToBottomGradient]
        [TriSolid]
        [Vertical]
        [VerticalBottom]
        [VerticalCenter]
        [VerticalCenterFade]
        [VerticalFade]
        [VerticalFadeColor]
        [VerticalFadeIn]
        [VerticalFadeOut]
        [VerticalFading]
        [VerticalGradient]
        [VerticalGradient2]
        [VerticalMix]
        [VerticalTopToBottom]
        [VERTICAL_GRADIENT]
        [Vertical_with_down_gradient]
        [Vista]
    End Enum

    Public Enum ImageClipArt
        [Accessibility]
        [Address_Book]
        [Advanced_1]
        [Alert]
        [Alert_config_bug_error_exclamation_warning_sign]
        [Application]
        [Archive]
        [Arrows2]
        [Barnhill1]
        [Blank]
        [BlueWebGlobe]
        [Blue_Vault]
        [Book]
        [box32]
        [BullsEye]
        [Business]
        [Calculator]
        [Calendar3]
        [Chart24]
        [City_Light]
        [ClipArt0]
        [ClipArt128]
        [CLIPART13]
        [ClipArt26]
        [ClipArt31]
        [ClipArt40]
        [ClipArt_None]
        [Cog]
        [CommentIcon]
        [Comments3]
        [Component]
        [Computer]
        [Config]
        [Configuration]
        [Configure]
        [Config_16x16]
        [ContactsSmall]
        [Contact_person]
        [ContextMenu]
        [Control_17]
        [Control_31]
        [CriStatAchieve16]
        [CSS3_Metro]
        [Cubes]
        [Custom]
        [Customer]
        [Customer5]
        [Default]
        [Dev]
        [Devices_36]
        [Document]
        [Document_Console]
        [Document_Page_Number]
        [Document_Page_Write]
        [Dollar]
        [Edit]
        [Edit32]
        [Editing_Pin]
        [Edit_16]
        [Energy_Star]
        [Envelope]
        [Excel]
        [Exclamation]
        [ExclamationPoint]
        [FA]
        [FileDocument]
        [Filter]
        [Find]
        [Flag_with_Line]
        [FlowArrowDown]
        [Folder]
        [Folder9]
        [FormClipArt]
        [Forms]
        [ForwardButtonGray]
        [Gear]
        [GeneralInfo]
        [General_Accounting]
        [General_Tools]
        [General_User]
        [GenericAppearance]
        [Global_Lock_16x16x32]
        [Glyphs30]
        [Heading]
        [Help]
        [Home24]
        [Human_Info__3_24x24x32]
        [ICON0017]
        [ImageClipArt2]
        [ImageClipArt32]
        [ImageClipArt36]
        [Info]
        [InfoBlue]
        [InfoCategoryThumbItem]
        [InfoMessage]
        [Information]
        [InformationNotes]
        [Internetwork]
        [Invoices1]
        [Items]
        [JustPlugin]
        [Key]
        [KeyStateDown]
        [List]
        [ListView]
        [LoginArea8BLBW]
        [Mail]
        [Make_Believe]
        [man64]
        [ManyNotes]
        [MedalRedIcon]
        [Melon]
        [MetalRecycle]
        [MiniArrowDoubleRight]
        [Monetary]
        [Money]
        [MoneyBag]
        [Money_Bag]
        [Monitor]
        [Monitor_Empty]
        [NavigatorUser16]
        [NetWorkPrinter01]
        [NoArt]
        [NoClipArt]
        [NoIcon]
        [NonClipArt]
        [None]
        [None_Selected]
        [NoSelection]
        [Notepad]
        [Notes]
        [Note_pad]
        [Nothing]
        [NotSet]
        [NPSmallArrowDown]
        [ObjectArrowStart]
        [ObjectsOrClipart]
        [Objects_5_32x32x32]
        [OK]
        [OpenFolder]
        [Options]
        [Paperclips_02]
        [PartyCategoryThumbItem]
        [Pencil]
        [PManagerV2]
        [Power]
        [Print]
        [Printer]
        [Printer_32x32x32]
        [Process07]
        [ProductGroups]
        [ProductInfo]
        [ProductsV]
        [Receipt]
        [Refresh]
        [Report]
        [Report_1_24x24x32]
        [RoundedRectangle05]
        [SailBoat]
        [Search]
        [SearchMagnifyingGlass]
        [Shapes]
        [Shapes_Pencil_Red]
        [SheetPapers]
        [ShoppingBasket]
        [SoftBlueClipArt]
        [SpeechBubbles]
        [Sqoole]
        [StandardIcons]
        [Star1]
        [Stars]
        [Styles]
        [Support]
        [System]
        [SystemConfiguration]
        [Systemicons2]
        [SystemRosette]
        [Tasks]
        [Toolbar]
        [To_Do_List]
        [User]
        [User_16x16]
        [User_identity]
        [VeryBlue]
        [ViewCategoryThumbViewMultiColumn]
        [Vista_32x32_White]
        [VisualBasicImage1]
        [WarehouseSmall]
        [Whats_New]
        [Win2K]
        [Window]
        [Window_Content]
        [Write]
        [XenListViewExpandedIcon]
        [XlsFile]
        [XpWindowsCentralControls]
        [Zoom_In_32]
        [_32_ease]
    End Enum

    Public Enum MouseMoveTarget
        [Container]
        [Control]
        [Everywhere]
        [Footer]
        [Form]
        [HeaderImage]
        [HeaderText]
        [movepanel]
        [NAVIGATION]
        [NicePanel]
        [Panel]
        [Parent]
        [ParentControl]
        [Self]
        [ThisControl]
    End Enum

    Public Enum PanelHeaderSize
        [Big] = 1001
        [Compact] = 1002
        [Dialog] = 1003
        [Expanded] = 1004
        [Extra] = 1005
        [ExtraLarge] = 1006
        [ExtraSmall] = 1007
        [Extra_Large] = 1008
        [Half] = 1009
        [Huge] = 1010
        [Large] = 1011
        [Large100] = 1012
        [Large45] = 1013
        [Larger] = 1014
        [Large_Header] = 1015
        [Max] = 1016
        [Maximum] = 1017
        [Medium] = 1018
        [Medium70] = 1019
        [Mini] = 1020
        [Mini20] = 1021
        [Minimum] = 1022
        [Narrow] = 1023
        [NicePanel] = 1024
        [nicePanelLarge] = 1025
        [nicePanelSmall] = 1026
        [Normal] = 1027
        [NotDefined] = 1028
        [phsExtraLarge] = 1029
        [phsLarge] = 1030
        [phsSmall] = 1031
        [Regular] = 1032
        [Short] = 1033
        [Size16] = 1034
        [Size24] = 1035
        [Size40] = 1036
        [Small] = 1037
        [Small80] = 1038
        [SmallButton] = 1039
        [Smaller] = 1040
        [Standard] = 1041
        [Tall] = 1042
        [Thin] = 1043
        [Tiny] = 1044
        [VerySmall] = 1045
        [Wide] = 1046
        [x2Large] = 1047
        [XLarge] = 1048
    End Enum

    Public Enum Shape
        [Angled]
        [Bottom]
        [Boxed]
        [BoxRounded]
        [Curved]
        [Custom]
        [Default]
        [DoubleBorder]
        [Flat]
        [NicePanel]
        [None]
        [Office2003]
        [Oval]
        [Rect]
        [Rectangle]
        [Rectangle1]
        [Rectangled]
        [Rectangular]
        [Regular]
        [RightTriangle]
        [Round]
        [RoundCorner]
        [RoundCorners]
        [Rounded]
        [RoundedAll]
        [RoundedContainer]
        [RoundedCorner]
        [RoundedCorners]
        [RoundedCornerSquare]
        [RoundedFlat]
        [RoundedHeader]
        [RoundedRectangle]
        [RoundedSmall]
        [RoundedThick]
        [RoundedThin]
        [RoundedZoomed]
        [Rounded_Small]
        [RoundExtraSmall]
        [Roundness]
        [RoundRect]
        [RoundRectangle]
        [RoundWide]
        [ROUNEDRECTANGLE]
        [ShadowBox]
        [shpRoundedRectangle3D]
        [Simple]
        [Smooth]
        [Square]
        [Squared]
        [Top]
        [Vertical]
        [Vista]
    End Enum
End Namespace

Namespace PureComponents.EntrySet

    Public Enum BorderStyle
        [Flat]
        [None]
        [RaisedIn]
        [Single]
        [Solid]
        [System]
    End Enum

    Public Enum FillStyle
        [BackwardDiagonal]
        [Glass]
        [Gradient]
        [LinearGradient]
        [PaintBrush]
        [Solid]
        [SolidFill]
        [Vertical]
        [VerticalGradient]
    End Enum

    Public Enum Shape
        [None]
        [RectAngle]
        [Rounded]
        [RoundedRectangle]
        [Simple]
    End Enum
End Namespace

Namespace PureComponents.Navigator

    Public Enum ContextMenuSource
        [Parent]
    End Enum

    Public Enum GroupSize
        [Large]
        [Medium]
        [Small]
    End Enum

    Public Enum LineStyle
        [Dashed]
        [Dot]
        [Dotted]
        [Solid]
        [SolidLine]
    End Enum

    Public Enum NavigatorTheme
        [Office2003]
        [Office2007]
        [Outlook]
    End Enum

    Public Enum NodeStyleSource
        [FromGroup]
        [Group]
        [Local]
        [Manual]
        [Node]
        [None]
        [Tree]
    End Enum
End Namespace
