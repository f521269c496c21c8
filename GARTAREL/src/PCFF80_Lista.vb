' Partial form class declaring WithEvents navigator groups and nodes, menu items, context menus,
' an editor, two buttons and a date edit control, plus two Boolean flags that start False. The
' constructor runs the designer initialization. Dispose releases the designer's component
' container before handing off to the base Form.
Imports Infragistics.Win.UltraWinGrid
Imports GARTAREL.Library
Imports C1.C1Excel

Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    Private mAfterScroll As Boolean = False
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
    Friend WithEvents miGera As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents miRecalc As System.Windows.Forms.MenuItem
    Friend WithEvents miArquivo As System.Windows.Forms.MenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sChave As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Private mLoaded As Boolean = False

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu

    ''' <summary>
    ''' Fields declared WithEvents are Nothing until assigned, and their Handles clauses attach only
    ''' on assignment, so InitializeComponent must run here before any control field is used.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True), not from
        ' finalization.
        If disposing Then
            ' The container may be Nothing if the form holds no designer components.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Called on every path, whatever disposing is, so the base Form still releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
