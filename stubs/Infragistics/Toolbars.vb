' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win.UltraWinToolbars.
' The toolbars manager builds Windows Forms MenuStrip/ToolStrip bars from its tools inside its dock areas,
' shows popup menus as drop-downs and context menus, and raises ToolClick with the tool clicked.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinToolbars

    Public Enum DockedPosition
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
        Floating = 4
    End Enum
    Public Enum GrabHandleStyle
        [Default] = 0
        None = 1
        Flat = 2
        Hidden = 3
        Office2003 = 4
        Raised = 5
    End Enum
    Public Enum MenuAnimationStyle
        [Default] = 0
        None = 1
        Fade = 2
        Slide = 3
        Unfold = 4
        System = 5
        SystemWhenAvailable = 6
        ClickAnimateFade = 7
        ClickAnimateShadowSpread = 8
    End Enum
    Public Enum MiniToolbarAutoShow
        [Default] = 0
        Selection = 1
    End Enum
    Public Enum RibbonToolSize
        [Default] = 0
        ImageOnly = 1
        Normal = 2
        Large = 3
    End Enum
    Public Enum RuntimeCustomizationOptions
        [Default] = 0
        None = 1
    End Enum
    Public Enum ToolDisplayStyle
        [Default] = 0
        ImageAndText = 1
        ImageAndTextOnLeft = 2
        ImageAndTextOnRight = 3
        ImageAndTextVertical = 4
        ImageOnlyOnToolbars = 5
        TextOnlyAlways = 6
        TextOnlyInMenus = 7
        DefaultForToolType = 8
    End Enum
    Public Enum ToolbarStyle
        [Default] = 0
        Office2000 = 1
        OfficeXP = 2
        Office2003 = 3
        Office2007 = 4
        Office2010 = 5
        WindowsVista = 6
    End Enum

    Public Class AppearancesHolder
        Public Property Appearance As Appearance
        Public Property AppearanceOnMenu As Appearance
    End Class

    ''' What every instance of a tool shares: caption, state, images.
    Public Class SharedProps
        ''' <summary>
        ''' Only Caption, ToolTipText, Enabled and Visible raise Changed, so setting Shortcut,
        ''' DisplayStyle, Spring or an appearance after the bars are built leaves the shown items as
        ''' they were, whereas Infragistics updates every instance of the tool.
        ''' </summary>
        Friend Event Changed As EventHandler
        Private mCaption, mTip As String
        Private mEnabled As Boolean = True, mVisible As Boolean = True
        Public Property Category As String
        Public Property Shortcut As Shortcut
        Public Property AllowMultipleInstances As Boolean
        Public Property DisplayStyle As ToolDisplayStyle
        Public Property Spring As Boolean
        Public ReadOnly Property AppearancesLarge As New AppearancesHolder
        Public ReadOnly Property AppearancesSmall As New AppearancesHolder
        Private Sub Touch()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = value : Touch()
            End Set
        End Property
        Public Property ToolTipText As String
            Get
                Return mTip
            End Get
            Set(value As String)
                mTip = value : Touch()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value : Touch()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value : Touch()
            End Set
        End Property
    End Class

    Public Class InstanceProps
        Public Property IsFirstInGroup As Boolean
        Public Property MinimumSizeOnRibbon As RibbonToolSize
        Public Property PreferredSizeOnRibbon As RibbonToolSize
        Public Property RecentlyUsed As Boolean
    End Class

    ''' A tool: the manager's Tools hold the root of each key, toolbars and menus hold instances of it.
    Public Class ToolBase
        Private WithEvents mShared As New SharedProps
        Friend Manager As UltraToolbarsManager
        Friend ReadOnly Items As New List(Of ToolStripItem)
        Public ReadOnly Property Key As String
        Public ReadOnly Property InstanceProps As New InstanceProps
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property SharedPropsInternal As SharedProps
            Get
                Return mShared
            End Get
        End Property
        ''' The shared properties of this key: the root tool's when the manager holds one.
        Public ReadOnly Property SharedProps As SharedProps
            Get
                Return Root.SharedPropsInternal
            End Get
        End Property
        Friend ReadOnly Property Root As ToolBase
            Get
                If Manager IsNot Nothing Then
                    Dim r = Manager.Tools.Find(Key)
                    If r IsNot Nothing Then Return r
                End If
                Return Me
            End Get
        End Property
        Friend Overridable Sub Attach(m As UltraToolbarsManager)
            Manager = m
        End Sub
        Friend ReadOnly Property CaptionText As String
            Get
                Return If(Root.SharedPropsInternal.Caption, If(mShared.Caption, Key))
            End Get
        End Property
        Private Sub SharedChanged(sender As Object, e As EventArgs) Handles mShared.Changed
            For Each it In Items
                UltraToolbarsManager.ShowState(Me, it)
            Next
        End Sub
    End Class

    Public Class ButtonTool
        Inherits ToolBase
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class StateButtonTool
        Inherits ToolBase
        Private mChecked As Boolean
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
        ''' <summary>
        ''' The option set key is ignored here, so buttons of one set do not uncheck each other,
        ''' while in Infragistics checking one tool of an option set unchecks the others.
        ''' </summary>
        Public Sub New(key As String, optionSetKey As String)
            MyBase.New(key)
        End Sub
        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(value As Boolean)
                mChecked = value
                For Each it In Items
                    Dim mi = TryCast(it, ToolStripMenuItem)
                    If mi IsNot Nothing Then mi.Checked = value
                    Dim bi = TryCast(it, ToolStripButton)
                    If bi IsNot Nothing Then bi.Checked = value
                Next
            End Set
        End Property
    End Class

    Public Class PopupMenuSettings
        Public Property SideStripAppearance As Appearance
        Public Property SideStripText As String
        Public Property SideStripWidth As Integer
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase
        Public ReadOnly Property Tools As New ToolsCollection
        Public ReadOnly Property Settings As New PopupMenuSettings
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
        Friend Overrides Sub Attach(m As UltraToolbarsManager)
            MyBase.Attach(m)
            Tools.Attach(m)
        End Sub
    End Class

    Public Class PopupColorPickerTool
        Inherits ToolBase
        Public Property SelectedColor As Color = Color.Empty
        Public Property AllowTearaway As Boolean
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class ToolsCollection
        Implements IEnumerable(Of ToolBase)
        Private ReadOnly mList As New List(Of ToolBase)
        Private mManager As UltraToolbarsManager
        Friend Sub Attach(m As UltraToolbarsManager)
            mManager = m
            For Each t In mList
                t.Attach(m)
            Next
        End Sub
        Public Sub Add(tool As ToolBase)
            mList.Add(tool)
            If mManager IsNot Nothing Then tool.Attach(mManager)
        End Sub
        Public Sub AddRange(tools As ToolBase())
            For Each t In tools
                Add(t)
            Next
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property
        Friend Function Find(key As String) As ToolBase
            Return mList.Find(Function(t) String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function Exists(key As String) As Boolean
            Return Find(key) IsNot Nothing
        End Function
        Default Public ReadOnly Property Item(key As String) As ToolBase
            Get
                Dim t = Find(key)
                If t Is Nothing Then Throw New KeyNotFoundException("Tool '" & key & "'")
                Return t
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As ToolBase
            Get
                Return mList(index)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of ToolBase) Implements IEnumerable(Of ToolBase).GetEnumerator
            Return mList.GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    Public Class ToolbarSettings
        Public Property AllowCustomize As DefaultableBoolean
        Public Property BorderStyleDocked As UIElementBorderStyle
        Public Property GrabHandleStyle As GrabHandleStyle
        Public Property ToolDisplayStyle As ToolDisplayStyle
        Public Property ToolSpacing As Integer
        Public Property UseLargeImages As DefaultableBoolean
        Public Property CaptionPlacement As TextPlacement
    End Class

    Public Class UltraToolbar
        Public ReadOnly Property Key As String
        Public Property Text As String
        Public Property DockedColumn As Integer
        Public Property DockedRow As Integer
        Public Property DockedPosition As DockedPosition
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property IsMainMenuBar As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property NonInheritedTools As New ToolsCollection
        Public ReadOnly Property Settings As New ToolbarSettings
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Tools As ToolsCollection
            Get
                Return NonInheritedTools
            End Get
        End Property
    End Class

    Public Class UltraToolbarsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraToolbar)
        Friend Owner As UltraToolbarsManager
        Public Sub AddRange(toolbars As UltraToolbar())
            For Each t In toolbars
                Add(t)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraToolbar)
            MyBase.InsertItem(index, item)
            item.NonInheritedTools.Attach(Owner)
        End Sub
        Default Public Overloads ReadOnly Property Item(key As String) As UltraToolbar
            Get
                For Each t In Me
                    If String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Throw New KeyNotFoundException("Toolbar '" & key & "'")
            End Get
        End Property
    End Class

    Public Class RibbonGroup
        Public ReadOnly Property Key As String
        Public Property Caption As String
        Public ReadOnly Property Tools As New ToolsCollection
        Public Sub New(key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class RibbonTab
        Public ReadOnly Property Key As String
        Public Property Caption As String
        Public ReadOnly Property Groups As New List(Of RibbonGroup)
        Public Sub New(key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class RibbonGroupSettings
        Public Property CaptionAppearance As Appearance
    End Class
    Public Class RibbonTabSettings
        Public Property Appearance As Appearance
    End Class

    Public Class Ribbon
        Public Property Caption As String
        Public Property Visible As Boolean
        Public Property ApplicationMenuButtonImage As Image
        Public Property CaptionAreaAppearance As Appearance
        Public Property GroupBorderStyle As UIElementBorderStyle
        Public ReadOnly Property GroupSettings As New RibbonGroupSettings
        Public ReadOnly Property TabSettings As New RibbonTabSettings
        Public ReadOnly Property NonInheritedRibbonTabs As New List(Of RibbonTab)
    End Class

    Public Class MiniToolbar
        Public Property AutoShow As MiniToolbarAutoShow
    End Class

    Public Class ToolEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As ToolBase
        Public Sub New(tool As ToolBase)
            Me.Tool = tool
        End Sub
    End Class

    Public Class ToolClickEventArgs
        Inherits ToolEventArgs
        Public Sub New(tool As ToolBase)
            MyBase.New(tool)
        End Sub
    End Class

    ''' The strip of the form's edge where a manager docks its toolbars.
    Public Class UltraToolbarsDockArea
        Inherits Panel
        Private mPos As DockedPosition, mManager As UltraToolbarsManager
        Public Property InitialResizeAreaExtent As Integer
        Public Property DockedPosition As DockedPosition
            Get
                Return mPos
            End Get
            Set(value As DockedPosition)
                mPos = value
                Dock = If(value = DockedPosition.Bottom, DockStyle.Bottom, If(value = DockedPosition.Left, DockStyle.Left, If(value = DockedPosition.Right, DockStyle.Right, DockStyle.Top)))
            End Set
        End Property
        Public Property ToolbarsManager As UltraToolbarsManager
            Get
                Return mManager
            End Get
            Set(value As UltraToolbarsManager)
                mManager = value
                If value IsNot Nothing Then value.AddArea(Me)
            End Set
        End Property
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If mManager IsNot Nothing AndAlso Not mManager.Built Then mManager.Build()
        End Sub
    End Class

    ''' Holds the tools and toolbars of a form and shows them as Windows Forms menus and tool strips.
    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly mAreas As New List(Of UltraToolbarsDockArea)
        Private mInit As Boolean
        Friend Built As Boolean
        Public Event ToolClick As EventHandler(Of ToolClickEventArgs)
        Public Event ToolValueChanged As EventHandler(Of ToolEventArgs)
        Public Event PropertyChanged As EventHandler(Of PropertyChangedEventArgs)
        Public ReadOnly Property Tools As New ToolsCollection
        Public ReadOnly Property Toolbars As New UltraToolbarsCollection
        Public ReadOnly Property ToolbarSettings As New ToolbarSettings
        Public ReadOnly Property Ribbon As New Ribbon
        Public ReadOnly Property MiniToolbar As New MiniToolbar
        Public Property DesignerFlags As Integer
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public Property ShowFullMenusDelay As Integer
        Public Property AlwaysShowMenusExpanded As DefaultableBoolean
        ''' <summary>
        ''' Style, MenuAnimationStyle, the shadow and quick-customize settings and the
        ''' ToolbarSettings are only stored in this stub and change nothing on screen, unlike
        ''' Infragistics.
        ''' </summary>
        Public Property Style As ToolbarStyle
        Public Property MenuAnimationStyle As MenuAnimationStyle
        Public Property LockToolbars As Boolean
        Public Property UseLargeImagesOnToolbar As Boolean
        Public Property UseLargeImagesOnMenu As Boolean
        Public Property ShowQuickCustomizeButton As Boolean = True
        Public Property ShowMenuShadows As DefaultableBoolean
        Public Property ImageSizeLarge As Size = New Size(32, 32)
        Public Property ShowFontNamesInFont As Boolean
        Public Property Visible As Boolean = True
        Public Property DockAreaAppearance As Appearance
        Public Property Office2007UICompatibility As Boolean
        Public Property RuntimeCustomizationOptions As RuntimeCustomizationOptions
        Public Sub New()
            Tools.Attach(Me)
            Toolbars.Owner = Me
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
            Build()
        End Sub
        Friend Sub AddArea(a As UltraToolbarsDockArea)
            If Not mAreas.Contains(a) Then mAreas.Add(a)
            If Built Then Build()
        End Sub

        ''' Makes a context menu of a popup menu tool for a control.
        Public Sub SetContextMenuUltra(control As Control, popupMenuKey As String)
            Dim cms As New ContextMenuStrip
            AddHandler cms.Opening, Sub(s, e)
                                        cms.Items.Clear()
                                        Dim p = TryCast(Tools.Find(popupMenuKey), PopupMenuTool)
                                        If p IsNot Nothing Then AddChildren(cms.Items, p)
                                        e.Cancel = cms.Items.Count = 0
                                    End Sub
            control.ContextMenuStrip = cms
        End Sub

        Friend Sub Build()
            If mInit Then Return
            Built = True
            For Each t In Tools
                t.Items.Clear()
            Next
            For Each a In mAreas
                a.Controls.Clear()
                If a.Dock = DockStyle.Left OrElse a.Dock = DockStyle.Right Then a.Width = 0 Else a.Height = 0
            Next
            If Not Visible Then Return
            For Each tb In Toolbars
                If Not tb.Visible Then Continue For
                Dim strip As ToolStrip = If(tb.IsMainMenuBar, New MenuStrip, New ToolStrip)
                ' Bars get no grip here, so users cannot drag them, whereas Infragistics toolbars
                ' can be moved by their grab handles unless LockToolbars is set.
                strip.GripStyle = ToolStripGripStyle.Hidden
                strip.Text = tb.Text
                strip.ImageScalingSize = If(UseLargeImagesOnToolbar, ImageSizeLarge, New Size(16, 16))
                AddItems(strip.Items, tb.NonInheritedTools, tb.IsMainMenuBar, tb)
                ' DockedRow and DockedColumn are ignored, so bars stack in collection order, and a
                ' floating toolbar is docked at the top instead of floating at its
                ' FloatingLocation as it does in Infragistics.
                Place(strip, If(tb.DockedPosition = DockedPosition.Floating, DockedPosition.Top, tb.DockedPosition))
            Next
            ' The ribbon is flattened into one plain tool strip, with a separator between groups
            ' and no tab or group captions, whereas Infragistics shows ribbon tabs holding
            ' captioned groups.
            If Ribbon.Visible Then
                Dim strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
                For Each rt In Ribbon.NonInheritedRibbonTabs
                    For Each g In rt.Groups
                        If strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator)
                        For Each t In g.Tools
                            t.Attach(Me)
                        Next
                        AddItems(strip.Items, g.Tools, False, Nothing)
                    Next
                Next
                Place(strip, DockedPosition.Top)
            End If
        End Sub

        Private Sub Place(strip As ToolStrip, pos As DockedPosition)
            Dim area = mAreas.Find(Function(a) a.DockedPosition = pos)
            If area Is Nothing Then
                If DockWithinContainer Is Nothing Then Return
                area = New UltraToolbarsDockArea With {.DockedPosition = pos}
                mAreas.Add(area)
                DockWithinContainer.Controls.Add(area)
            End If
            Dim vertical = pos = DockedPosition.Left OrElse pos = DockedPosition.Right
            strip.Dock = If(vertical, DockStyle.Left, DockStyle.Top)
            If vertical Then strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            area.Controls.Add(strip)
            strip.BringToFront()
            Dim ext = 0
            For Each c As Control In area.Controls
                ext += If(vertical, c.PreferredSize.Width, c.PreferredSize.Height)
            Next
            If vertical Then area.Width = ext Else area.Height = ext
        End Sub

        Private Sub AddItems(items As ToolStripItemCollection, tools As ToolsCollection, onMenu As Boolean, tb As UltraToolbar)
            For Each t In tools
                If t.InstanceProps.IsFirstInGroup AndAlso items.Count > 0 Then
                    items.Add(New ToolStripSeparator)
                End If
                items.Add(MakeItem(t, onMenu, tb))
            Next
        End Sub

        Private Sub AddChildren(items As ToolStripItemCollection, p As PopupMenuTool)
            AddItems(items, p.Tools, True, Nothing)
        End Sub

        Private Function MakeItem(t As ToolBase, onMenu As Boolean, tb As UltraToolbar) As ToolStripItem
            Dim root = t.Root
            Dim item As ToolStripItem
            Dim popup = TryCast(root, PopupMenuTool)
            If popup Is Nothing Then popup = TryCast(t, PopupMenuTool)
            If popup IsNot Nothing Then
                Dim dd As ToolStripDropDownItem = If(onMenu, CType(New ToolStripMenuItem, ToolStripDropDownItem), New ToolStripDropDownButton)
                Dim src = If(popup.Tools.Count > 0, popup, TryCast(t, PopupMenuTool))
                If src IsNot Nothing Then AddChildren(dd.DropDownItems, src)
                item = dd
            ElseIf onMenu Then
                Dim mi As New ToolStripMenuItem
                Try
                    If root.SharedPropsInternal.Shortcut <> Shortcut.None Then mi.ShortcutKeys = CType(CInt(root.SharedPropsInternal.Shortcut), Keys)
                Catch
                End Try
                If TypeOf root Is StateButtonTool Then mi.Checked = DirectCast(root, StateButtonTool).Checked
                item = mi
            Else
                Dim bi As New ToolStripButton
                If TypeOf root Is StateButtonTool Then bi.Checked = DirectCast(root, StateButtonTool).Checked
                item = bi
            End If
            Dim app = If(root.SharedPropsInternal.AppearancesLarge.Appearance, root.SharedPropsInternal.AppearancesSmall.Appearance)
            If Not onMenu AndAlso Not UseLargeImagesOnToolbar Then app = If(root.SharedPropsInternal.AppearancesSmall.Appearance, app)
            ' An Appearance.Image given as an image-list index or key shows no picture here,
            ' because only an Image object passes the cast, while Infragistics looks such values
            ' up in the manager's image list.
            Dim img = If(app Is Nothing, Nothing, TryCast(app.Image, Image))
            If img IsNot Nothing Then
                item.Image = img
                If Not onMenu AndAlso UseLargeImagesOnToolbar Then item.TextImageRelation = TextImageRelation.ImageAboveText
            End If
            item.DisplayStyle = If(img Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.ImageAndText)
            ShowState(root, item)
            If popup Is Nothing Then AddHandler item.Click, Sub() ClickTool(root)
            root.Items.Add(item)
            Return item
        End Function

        Friend Shared Sub ShowState(root As ToolBase, item As ToolStripItem)
            Dim sp = root.SharedPropsInternal
            item.Text = root.CaptionText
            item.ToolTipText = sp.ToolTipText
            item.Enabled = sp.Enabled
            item.Available = sp.Visible
        End Sub

        ''' Raises ToolClick for a tool, as a click on it does.
        Friend Sub ClickTool(root As ToolBase)
            If TypeOf root Is StateButtonTool Then
                Dim s = DirectCast(root, StateButtonTool)
                s.Checked = Not s.Checked
            End If
            If TypeOf root Is PopupColorPickerTool Then
                ' This stub opens the Windows Forms ColorDialog, whereas the Infragistics tool
                ' drops down a color palette under the tool.
                Using dlg As New ColorDialog
                    If dlg.ShowDialog() = DialogResult.OK Then
                        DirectCast(root, PopupColorPickerTool).SelectedColor = dlg.Color
                        RaiseEvent ToolValueChanged(Me, New ToolEventArgs(root))
                    End If
                End Using
                Return
            End If
            RaiseEvent ToolClick(Me, New ToolClickEventArgs(root))
        End Sub
    End Class

End Namespace
