' Declares the controls of a Windows Forms inventory list screen but gives them no behaviour: a
' data grid, a status bar, two toolbar managers with their dock areas, a navigator of groups and
' nodes, a strip-style context menu with its items, and an older-style context menu. Every field
' is WithEvents, so event handlers declared with Handles clauses bind to whatever instance the
' field holds. Each field, like the twelve name fields, starts as Nothing and raises no events
' until an instance is assigned to it.
Imports System.Data.OleDb
Imports System.Security.Principal
Imports System.Net.Mail
Imports Rebex
Imports Rebex.Net
Imports C1.C1Zip
Imports System.ComponentModel
Imports C1.Win.C1FlexGrid

Partial Public Class PCFIVL_Lista
    Inherits System.Windows.Forms.Form

#Region " Código gerado pelo Windows Form Designer "
    ''' <summary>
    ''' One As String clause types all twelve names. Each one starts as Nothing, not as an empty
    ''' string, until it is assigned.
    ''' </summary>
    Private mNm01, mNm02, mNm03, mNm04, mNm05, mNm06, mNm07, mNm08, mNm09, mNm10, mNm11, mNm12 As String

    ''' <summary>
    ''' Node7 and Node8 are declared apart from the other navigator nodes, but they have the same
    ''' type and the same WithEvents wiring as Node1 through Node12.
    ''' </summary>
    Friend WithEvents Node7 As PureComponents.Navigator.Node
    Friend WithEvents Node8 As PureComponents.Navigator.Node
    ''' <summary>
    ''' ContextINV is a ContextMenuStrip, so the ToolStripMenuItem fields below are the kind of item
    ''' it can hold; the older MenuItem fields further down cannot be placed in it.
    ''' </summary>
    Friend WithEvents ContextINV As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdicionaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualizaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeraInventárioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApagaItensDoInventárioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecalculaPMCsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TotaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SequênciaDeVisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemorizaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PsionWorkaboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The five separators only draw divider lines between menu items and carry no command of their
    ''' own.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These mi items share the ToolStripMenuItem type of the longer-named items above, and each is
    ''' a separate field that its own Handles clause can target.
    ''' </summary>
    Friend WithEvents miFindProduto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFindMatricula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqProduto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqLocal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqDescr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miSeqMatricula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miMemProduto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miMemMatricula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProdutosParaPsionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntegraStocksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Panel1_Fill_Panel is a second panel, distinct from Panel1, so the two can be sized and
    ''' docked independently.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1_Fill_Panel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The four Panel1 dock areas are the left, right, top and bottom edges where an
    ''' UltraToolbarsManager places its toolbars.
    ''' </summary>
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    ''' <summary>
    ''' Toolbar1 and MainMenuINV are two separate toolbar managers; each manages its own toolbars
    ''' and raises its own events.
    ''' </summary>
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    ''' <summary>
    ''' The _Teste2 group declares bottom, left and right dock areas only, unlike the Panel1 and
    ''' _PCFBOB_Lista groups, which each declare all four edges.
    ''' </summary>
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Teste2_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Grid1 is typed as C1FlexGrid, which the C1.Win.C1FlexGrid import also lets code name without
    ''' the namespace.
    ''' </summary>
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents _PCFBOB_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFBOB_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFBOB_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFBOB_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents MainMenuINV As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    ''' <summary>
    ''' Operadores, Actividades, Utilitários and Inventarios are navigator groups held by eBar, and
    ''' the Node fields are the entries a group lists.
    ''' </summary>
    Friend WithEvents Operadores As PureComponents.Navigator.Group
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Actividades As PureComponents.Navigator.Group
    Friend WithEvents Utilitários As PureComponents.Navigator.Group
    Friend WithEvents Inventarios As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Friend WithEvents Node5 As PureComponents.Navigator.Node
    Friend WithEvents Node6 As PureComponents.Navigator.Node
    Friend WithEvents Node10 As PureComponents.Navigator.Node
    Friend WithEvents Node11 As PureComponents.Navigator.Node
    Friend WithEvents Node12 As PureComponents.Navigator.Node
    Friend WithEvents Node9 As PureComponents.Navigator.Node
    ''' <summary>
    ''' ContextMenu1 uses the older System.Windows.Forms.ContextMenu class rather than
    ''' ContextMenuStrip, so only MenuItem objects such as XP, Messager and Outlook can be added to
    ''' it.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents XP As System.Windows.Forms.MenuItem
    Friend WithEvents Messager As System.Windows.Forms.MenuItem
    Friend WithEvents Outlook As System.Windows.Forms.MenuItem

#End Region


End Class
