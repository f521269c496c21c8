' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win.UltraWinTabControl,
' UltraWinTabs and UltraWinStatusBar, on the Windows Forms TabControl and StatusStrip.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabLayoutStyle
        [Default] = 0
        Scrollable = 1
    End Enum
    Public Enum TabOrientation
        [Default] = 0
        TopLeft = 1
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Enum ViewStyle
        [Default] = 0
        Office2003 = 1
        Office2007 = 2
        VisualStudio2005 = 3
    End Enum

    ''' The page of a tab: a TabPage that holds the tab's controls.
    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    ''' The page of controls every tab shares; here it stays hidden.
    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Class UltraTab
        Friend Owner As UltraTabControl
        Private mText As String, mPage As UltraTabPageControl, mVisible As Boolean = True
        Public Property Key As String
        Public Property Appearance As Appearance
        Public Sub New()
        End Sub
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public Property TabPage As UltraTabPageControl
            Get
                Return mPage
            End Get
            Set(value As UltraTabPageControl)
                mPage = value
                If mText IsNot Nothing AndAlso value IsNot Nothing Then value.Text = mText
            End Set
        End Property
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = value
                If mPage IsNot Nothing Then mPage.Text = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Tabs.IndexOf(Me))
            End Get
        End Property
        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property
    End Class

    Public Class UltraTabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraTab)
        Private ReadOnly mOwner As UltraTabControl
        Friend Sub New(owner As UltraTabControl)
            mOwner = owner
        End Sub
        Public Sub AddRange(tabs As UltraTab())
            For Each t In tabs
                t.Owner = mOwner
                Items.Add(t)
            Next
            mOwner.ShowPages()
            mOwner.SelectedTab = Me.FirstOrDefault(Function(x) x.Visible)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraTab)
            item.Owner = mOwner
            MyBase.InsertItem(index, item)
            mOwner.ShowPages()
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraTab
            Get
                For Each t In Me
                    If String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Throw New KeyNotFoundException("Tab '" & key & "'")
            End Get
        End Property
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tab As UltraTab
        Public ReadOnly Property PreviousSelectedTab As UltraTab
        Public Sub New(tab As UltraTab, previous As UltraTab)
            Me.Tab = tab : PreviousSelectedTab = previous
        End Sub
    End Class

    ''' Tabs over pages; a tab shows its UltraTabPageControl.
    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private mShowing As Boolean, mPrev As UltraTab
        Public Event SelectedTabChanged As EventHandler(Of SelectedTabChangedEventArgs)
        Public ReadOnly Property Tabs As UltraTabsCollection
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        ''' <summary>
        ''' ViewStyle, the appearances, layout style, orientation and TabSize are only stored in
        ''' this stub and change nothing on screen, whereas Infragistics draws the tabs by them.
        ''' </summary>
        Public Property ViewStyle As ViewStyle
        Public Property Appearance As Appearance
        Public Property TabHeaderAreaAppearance As Appearance
        Public Property TabLayoutStyle As UltraWinTabs.TabLayoutStyle
        Public Property TabOrientation As UltraWinTabs.TabOrientation
        Public Property TabSize As Size
        Public Property Key As String
        Public Property TabPage As UltraTabPageControl
        Public Sub New()
            Tabs = New UltraTabsCollection(Me)
        End Sub
        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New PageCollection(Me)
        End Function
        Private Class PageCollection
            Inherits TabControl.ControlCollection
            Public Sub New(owner As TabControl)
                MyBase.New(owner)
            End Sub
            Public Overrides Sub Add(value As Control)
                ' Any control that is not a TabPage, such as a shared controls page, is dropped
                ' here without an error and never shown, while Windows Forms' own TabControl
                ' throws for such a control.
                If TypeOf value Is TabPage Then MyBase.Add(value)
            End Sub
        End Class
        ''' Shows the pages of the visible tabs, in the tabs' order.
        Friend Sub ShowPages()
            mShowing = True
            Dim sel = SelectedTab
            Try
                Dim want = Tabs.Where(Function(t) t.Visible AndAlso t.TabPage IsNot Nothing).Select(Function(t) DirectCast(t.TabPage, TabPage)).ToList()
                Dim have = TabPages.Cast(Of TabPage)().ToList()
                If Not want.SequenceEqual(have) Then
                    ' Pages taken out and put in one by one: clearing them all while a control on a page has the focus
                    ' makes the tab control look for a page that is gone.
                    For Each p In have.Except(want) : TabPages.Remove(p) : Next
                    For i = 0 To want.Count - 1
                        If i < TabPages.Count AndAlso TabPages(i) Is want(i) Then Continue For
                        If TabPages.Contains(want(i)) Then TabPages.Remove(want(i))
                        TabPages.Insert(i, want(i))
                    Next
                    If sel IsNot Nothing AndAlso sel.Visible AndAlso sel.TabPage IsNot Nothing Then MyBase.SelectedTab = sel.TabPage
                End If
            Finally
                mShowing = False
            End Try
            mPrev = SelectedTab
        End Sub
        Public Shadows Property SelectedTab As UltraTab
            Get
                Dim p = MyBase.SelectedTab
                Return If(p Is Nothing, Nothing, Tabs.FirstOrDefault(Function(t) t.TabPage Is p))
            End Get
            Set(value As UltraTab)
                If value IsNot Nothing AndAlso value.TabPage IsNot Nothing Then MyBase.SelectedTab = value.TabPage
            End Set
        End Property
        Public Property ActiveTab As UltraTab
            Get
                Return SelectedTab
            End Get
            Set(value As UltraTab)
                SelectedTab = value
            End Set
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If mShowing Then Return
            Dim cur = SelectedTab
            RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(cur, mPrev))
            mPrev = cur
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinStatusBar

    Public Enum KeyState
        CapsLock = 0
        NumLock = 1
        ScrollLock = 2
        Insert = 3
    End Enum
    Public Enum KeyStateDisplayStyle
        [Default] = 0
        Icon = 1
        IconOnly = 2
        Indicator = 3
        KeyStateImage = 4
        LED = 5
        LargeGraphic = 6
        None = 7
        OnOff = 8
        OnOffText = 9
        ShowLockStatus = 10
        ShowText = 11
        Symbols = 12
        TextAlways = 13
        TextAndImage = 14
        TextOnly = 15
    End Enum
    Public Enum PanelStyle
        [Default] = 0
        Text = 1
        CryptoKey = 2
        Custom = 3
        [Date] = 4
        DateTime = 5
        Image = 6
        KeyState = 7
        OwnerDrawImage = 8
        Progress = 9
        Time = 10
    End Enum

    Public Class KeyStateInfo
        Public Property Key As KeyState
        Public Property DisplayStyle As KeyStateDisplayStyle
    End Class

    ''' A panel of the status bar: a status label whose text the code sets or the clock fills.
    Public Class UltraStatusPanel
        Inherits ToolStripStatusLabel
        Public Property Key As String
        Public Property Style As PanelStyle
        Public Property DateTimeFormat As String
        Public Property Appearance As Appearance
        Public ReadOnly Property KeyStateInfo As New KeyStateInfo
        Public Sub New()
            BorderSides = ToolStripStatusLabelBorderSides.All
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
        Public Shadows Property Width As Integer
            Get
                Return MyBase.Width
            End Get
            Set(value As Integer)
                If value > 0 Then AutoSize = False : MyBase.Width = value
            End Set
        End Property
        Friend Sub Tick()
            ' Only date, time and key-state panels fill in their own text in this stub, so a
            ' Progress panel shows no bar and the Appearance is never applied, unlike
            ' Infragistics.
            Select Case Style
                Case PanelStyle.Date
                    MyBase.Text = Now.ToString(If(DateTimeFormat, "d"))
                Case PanelStyle.Time
                    MyBase.Text = Now.ToString(If(DateTimeFormat, "t"))
                Case PanelStyle.DateTime
                    MyBase.Text = Now.ToString(If(DateTimeFormat, "g"))
                Case PanelStyle.KeyState
                    Try
                        ' This tests Caps Lock whatever key KeyStateInfo.Key names and ignores its
                        ' DisplayStyle, whereas Infragistics shows the state of the key the
                        ' panel's KeyStateInfo names, in that style.
                        MyBase.Text = If(Control.IsKeyLocked(Keys.CapsLock), "CAPS", "")
                    Catch
                    End Try
            End Select
        End Sub
    End Class

    Public Class StatusPanelsCollection
        Private ReadOnly mBar As UltraStatusBar
        Friend Sub New(bar As UltraStatusBar)
            mBar = bar
        End Sub
        Public Sub AddRange(panels As UltraStatusPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
        Public Sub Add(panel As UltraStatusPanel)
            mBar.Items.Add(panel)
            panel.Tick()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return mBar.Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As UltraStatusPanel
            Get
                Return DirectCast(mBar.Items(index), UltraStatusPanel)
            End Get
        End Property
        Default Public ReadOnly Property Item(key As String) As UltraStatusPanel
            Get
                For Each p As UltraStatusPanel In mBar.Items
                    If String.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Throw New KeyNotFoundException("Panel '" & key & "'")
            End Get
        End Property
    End Class

    Public Class UltraStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private WithEvents mClock As New Timer With {.Interval = 1000}
        Public ReadOnly Property Panels As StatusPanelsCollection
        Public Property ImageTransparentColor As Color
        Public Sub New()
            Panels = New StatusPanelsCollection(Me)
            SizingGrip = False
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            mClock.Start()
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then mClock.Dispose()
            MyBase.Dispose(disposing)
        End Sub
        Private Sub ClockTick(sender As Object, e As EventArgs) Handles mClock.Tick
            For Each p In Items.OfType(Of UltraStatusPanel)()
                p.Tick()
            Next
        End Sub
    End Class

End Namespace
