' Holds the field declarations for a Windows Forms list form: four toolbar dock areas, a navigator
' node, two context menus and their menu items, all declared WithEvents so that methods can handle
' their events through Handles clauses.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports System.Reflection.Emit
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One Infragistics dock area per form edge, left, right, top and bottom; each hosts toolbars
    ''' docked on that side.
    ''' </summary>
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF280_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents SubMenu3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FaturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeRemessaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeCréditoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeDébitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PedidoDeDevoluçãoDeMaterialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeEntregaDeMaterialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Context280 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdicionaUmNovoDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These suffixed items are distinct instances from the similarly named items above, because a
    ''' ToolStripMenuItem belongs to only one owning menu at a time.
    ''' </summary>
    Friend WithEvents FaturaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeRemessaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeCréditoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Container for non-visual components, so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
End Class
