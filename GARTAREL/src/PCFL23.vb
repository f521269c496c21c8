' A partial Windows Forms form declaring its menu items, grid, toolbar manager, buttons, panels
' and a few private fields, plus its constructor and Dispose. The WithEvents declarations let
' handlers bind to these controls' events through Handles clauses.
Imports PCField
Imports System.Data.OleDb
Imports Interop.Scripting
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these with WithEvents lets methods handle their events through Handles clauses;
    ''' reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents m1View As System.Windows.Forms.MenuItem
    Friend WithEvents m1Add As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mod As System.Windows.Forms.MenuItem
    Friend WithEvents m1Del As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Tot As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mem As System.Windows.Forms.MenuItem
    Friend WithEvents m1Prod As System.Windows.Forms.MenuItem
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea2 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents L23Context As System.Windows.Forms.ContextMenu
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnHeader As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAdd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel

    ''' <summary>
    ''' Created with each form instance, with the table name "Produtos", and starts with no columns
    ''' or rows.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    Dim mRecNo As Double
    ''' <summary>
    ''' Boolean fields start as False until code sets them.
    ''' </summary>
    Dim mLoadingGrid As Boolean
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim mControlField As String

    ''' <summary>
    ''' VB runs field initializers such as DT1 before InitializeComponent is called here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; when it is False this block
        ' is skipped.
        If disposing Then
            ' Checked because components can be Nothing, and calling Dispose on it would then
            ' throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether disposing is True or False, so the base Form always gets its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
