' Declares the fields of a Windows form: an image list, a panel, toolbar dock areas, save and
' previous buttons, and an in-memory table; the constructor builds the controls and Dispose
' releases the component container.
Imports VB = Microsoft.VisualBasic
Imports VFP = VisualFoxPro


Imports Infragistics.Win.UltraWinGrid

Imports System.Type


Imports GARTAREL.PE

Imports GARTAREL.Main

Partial Public Class PCFL22
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this toolbar's events.
    ''' </summary>
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraToolbarsDockArea2 As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Created once per form instance, before the constructor body runs.
    ''' </summary>
    Private dataTable2 As New DataTable("Items")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal and only if the container
        ' exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form also frees its resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
