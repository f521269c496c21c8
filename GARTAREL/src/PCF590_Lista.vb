' Declares the controls of a Windows Forms list window (context menus and their items, a toolbar
' manager with its four dock areas, a panel, a flex grid, a vertical scroll bar and a tooltip) as
' WithEvents fields so event handlers can attach to them. The constructor builds them through
' InitializeComponent. Dispose releases the components container before the base form cleans up.
' Two form-level fields hold a temporary file path and a loaded flag.
Imports Infragistics.Win
Imports PF119.PF00
Partial Public Class PCF590_Lista

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components created with the form; it may stay Nothing, which Dispose checks
    ''' for.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqRec As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqCli As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
    Friend WithEvents miRecProv As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents miCLet As System.Windows.Forms.MenuItem
    Friend WithEvents miCCorr As System.Windows.Forms.MenuItem
    Friend WithEvents miRC As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu

    ''' <summary>
    ''' Built once per form instance by plain concatenation of mTempFolder and T0000REC, with no
    ''' separator added here.
    ''' </summary>
    Dim w_file As String = mTempFolder & "T0000REC"
    ''' <summary>
    ''' Starts False for each new instance of the form.
    ''' </summary>
    Dim mLoaded As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs here so every WithEvents field above is assigned before the form is
    ''' used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components is touched only when disposing is True and it is
        ' not Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
