' Declares the form's designer controls (a navigator bar with groups and nodes, a flex grid, an
' Infragistics toolbar manager with its dock areas, a panel, a tooltip and menu items) plus a few
' private state fields. The constructor builds every control through InitializeComponent, and
' Dispose releases the components container before the base form cleans up.
Imports C1.Win.C1FlexGrid

Partial Public Class PCF780_Lista
	Inherits System.Windows.Forms.Form

	'Resize
	Dim mAfterScroll As Boolean = False

	'30/05/07 para verificar se form carregou
	Dim mLoaded As Boolean = False

	' Para descobrir o arquivo do relatorio
	Dim w_file As String
	Dim mXX As Double = 0

#Region "Windows Form Designer generated code "
	''' <summary>
	''' The navigator is declared with nine groups and four nodes as separate WithEvents fields, so
	''' Handles clauses elsewhere can bind to each one.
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
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The base Form constructor runs first, and then InitializeComponent creates the controls.
    ''' WithEvents handlers attach only when these fields are assigned, so events raised before that
    ''' call are not handled.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True). On the
        ' finalizer path, other managed objects may already be finalized.
        If disposing Then
            ' The guard covers the case where no container was ever created, which leaves
            ' components as Nothing.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base class is always called, whatever the value of disposing, so the Form still
        ' releases its own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    ''' <summary>
    ''' One toolbar manager serves seven dock areas: four for Panel1 and three for _Teste2.
    ''' </summary>
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindFor As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem
#End Region

End Class
