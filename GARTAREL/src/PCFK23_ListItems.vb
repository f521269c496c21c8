' Windows Forms window whose controls (Infragistics buttons and toolbar dock areas, a context menu
' with its items, an image list and a tooltip) are WithEvents fields, so Handles clauses can bind
' to their events; it also holds a product DataTable, a few state fields, and disposes its
' component container on close.
Imports C1.Win.C1FlexGrid
Imports vb = Microsoft.VisualBasic
Imports System.data
Partial Public Class PCFK23_ListItems
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mem As System.Windows.Forms.MenuItem
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents m1Tot As System.Windows.Forms.MenuItem
    Friend WithEvents btnAdd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraToolbarsDockArea2 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents m1Prod As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents m1View As System.Windows.Forms.MenuItem
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents K23Context As System.Windows.Forms.ContextMenu
    Friend WithEvents m1Add As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mod As System.Windows.Forms.MenuItem
    Friend WithEvents m1Del As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents btnHeader As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Built once per form instance as a field initializer, so the table exists before the
    ''' constructor body runs.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    Private mRecNo As Double
    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Dim mLoadingGrid As Boolean
    Dim mControlField As String

    ''' <summary>
    ''' InitializeComponent must run first; until it assigns them, every WithEvents control field is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, where managed objects must not be touched;
        ' components stays Nothing if it was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form call still runs in every case, disposing child controls and the window
        ' handle.
        MyBase.Dispose(disposing)
    End Sub

End Class
