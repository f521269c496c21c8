' Declares the fields of a Windows Forms form: boolean and string state, a C1FlexGrid with a
' scroll bar, check boxes and a radio button, navigator groups, Infragistics toolbar dock areas on
' a panel, and context menus built from both ToolStripMenuItem and the older MenuItem classes.
Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both Boolean flags start as False, the Visual Basic default for a field, and stay False
    ''' until code in the form sets them.
    ''' </summary>
    Private mAfterScroll As Boolean
    Private mFormLoaded As Boolean
    ''' <summary>
    ''' The three search strings start as Nothing, not as text, so any code that reads them before
    ''' they are assigned must allow for Nothing.
    ''' </summary>
    Private mSearchDate As String
    Private mSearchNumber As String
    Private mSearchClient As String
    Private cb As Long
    Private db As Long
    ''' <summary>
    ''' WithEvents lets handlers be attached with Handles clauses. Assigning a new control to such a
    ''' field moves those handlers from the old instance to the new one, and setting it to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents cbPrintGR As System.Windows.Forms.CheckBox
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    ''' <summary>
    ''' Unlike the Friend controls, the grid is Private, so only code in this class can reach it. It
    ''' is still WithEvents, so its events can be handled here.
    ''' </summary>
    Private WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Private rc As Integer
    Friend WithEvents cbSemValores As System.Windows.Forms.CheckBox
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group10 As PureComponents.Navigator.Group
    ''' <summary>
    ''' Both context menus are ContextMenuStrip instances, so they hold ToolStripMenuItem and
    ''' ToolStripSeparator objects like the fields declared around them, not the MenuItem fields at
    ''' the end of the class.
    ''' </summary>
    Friend WithEvents SubMenu3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FaturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeRemessaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeCréditoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotaDeDébitoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FaturaProformaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuiaDeTransporteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VendaADinheiroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Context180X As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VisualizaDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxGraVen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxTotVen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SequênciaDeVisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxRecalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxContaCorr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxHeader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintFct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintSerie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EtiquetasDeCódigosDeBarraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintConteudo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxPrintBarrasG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrintBarrasP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxGenerica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxNotes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxHash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rbFormat4 As System.Windows.Forms.RadioButton
    Friend WithEvents mxPrintEtiquetasConteudo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The top dock area of the form and the four Panel1 dock areas are Infragistics
    ''' UltraToolbarsDockArea controls, which are where toolbars managed by Toolbar1 can be docked.
    ''' </summary>
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    ''' <summary>
    ''' These fields use the older System.Windows.Forms.MenuItem and ContextMenu classes. A MenuItem
    ''' can only sit inside a Menu-derived container such as ContextMenu, so these items cannot be
    ''' moved into the ContextMenuStrip menus above unless they are remade as ToolStripMenuItem
    ''' objects.
    ''' </summary>
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
End Class
