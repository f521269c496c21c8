' Declares a Windows form that holds a C1FlexGrid, a scroll bar, a status bar, navigator groups
' and nodes, and menu items, along with two flags and a string field. The constructor builds the
' controls through InitializeComponent, and Dispose releases the component container before the
' base form cleans up.
#Region "Imports"
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports GARTAREL.PCFF80

#End Region

Partial Public Class PCF770_Lista : Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both flags start False on each new instance, and nothing in this declaration changes them.
    ''' </summary>
    Private mAfterScroll As Boolean = False
    Private mLoaded As Boolean = False

    ''' <summary>
    ''' This field has no initializer, so it holds Nothing until it is assigned.
    ''' </summary>
    Private mSoPorPagar As String

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent runs right after the base Form constructor, so the controls exist before
    ''' any other code on the form can reach them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, where disposing is True; from a
        ' finalizer, managed components are left alone. The null check covers a form that never
        ' created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Because these are WithEvents fields, any handler declared with Handles on them is attached
    ''' or detached automatically whenever the field is assigned.
    ''' </summary>
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miSoPorPagar As System.Windows.Forms.MenuItem
    Friend WithEvents miSoAsPagas As System.Windows.Forms.MenuItem
    Friend WithEvents miMostraTodas As System.Windows.Forms.MenuItem
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
#End Region

    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDoc As System.Windows.Forms.MenuItem
    Friend WithEvents miFindFor As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents miMod As System.Windows.Forms.MenuItem
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar

End Class
