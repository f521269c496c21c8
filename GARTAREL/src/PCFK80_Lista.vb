' Declares the fields of a Windows Forms form. The controls come from several libraries:
' Infragistics toolbar managers with their dock areas, a scroll bar and a status bar, a
' C1FlexGrid, classic MenuItem and ContextMenu objects, and PureComponents Navigator groups and
' nodes. Below the controls sit private working values: search text, counters, a current image and
' file name, a connection string, and three untyped Object slots. Option Strict Off lets those
' Object fields be used through late binding, with no casts.
Option Strict Off
Option Explicit On


Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.Office.Interop

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Imports System.Security
Imports System.Math
Imports VB = Microsoft.VisualBasic

Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win
Imports FarPoint.Win.Spread

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports C1.C1Excel

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets a method with a matching Handles clause receive that control's
    ''' events. Assigning a new object to the field moves those handlers to the new instance, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    ''' <summary>
    ''' Toolbar1 and MainMenu0K are two separate UltraToolbarsManager instances, so tools and events
    ''' registered on one are not seen by the other.
    ''' </summary>
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    ''' <summary>
    ''' These use the classic System.Windows.Forms.MenuItem type, not Infragistics toolbar tools, so
    ''' they only appear when added to a Menu or ContextMenu such as SubMenu1, SubMenu2 or
    ''' ContextK80.
    ''' </summary>
    Friend WithEvents miDetails As System.Windows.Forms.MenuItem
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miHeader As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintEnc As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem80 As System.Windows.Forms.MenuItem
    Friend WithEvents miAltCli As System.Windows.Forms.MenuItem
    Friend WithEvents miNotes As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindEnc As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem
    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqNum As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqCli As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextK80 As System.Windows.Forms.ContextMenu
    Friend WithEvents MainMenu0K As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miArquivo As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintEncP As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintEncS As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintEncE As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The Navigator groups and nodes are separate fields, so code can read or change a single
    ''' group or node directly without searching the navigator's collections.
    ''' </summary>
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Node12 As PureComponents.Navigator.Node
    Friend WithEvents Node13 As PureComponents.Navigator.Node
    Friend WithEvents Node14 As PureComponents.Navigator.Node
    Friend WithEvents miPrintCat As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents miStatA As System.Windows.Forms.MenuItem
    Friend WithEvents miStatB As System.Windows.Forms.MenuItem
    Friend WithEvents miStatC As System.Windows.Forms.MenuItem
    Friend WithEvents miStatX As System.Windows.Forms.MenuItem
    Friend WithEvents miExcelCabos As System.Windows.Forms.MenuItem
    Friend WithEvents miAjusta As System.Windows.Forms.MenuItem
    Friend WithEvents miAutoriza As System.Windows.Forms.MenuItem
    Friend WithEvents miStatD As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' The search date is stored as a String, not a Date, so nothing checks or parses the value
    ''' when it is assigned.
    ''' </summary>
    Dim mSearchDate As String
    Dim mSearchClient As String
    ''' <summary>
    ''' A class-level Dim is Private to the form. Long is 64-bit in VB.NET, while rc is a 32-bit
    ''' Integer, so mixing them in arithmetic widens the result to Long.
    ''' </summary>
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer

    Dim w_file As String
    Dim curImage As Image
    Dim curFileName As String
    Dim connectionString As String
    ''' <summary>
    ''' With Option Strict Off, member calls and conversions on these Object fields are resolved at
    ''' run time, so a wrong member name or an impossible conversion is reported only as an
    ''' exception at run time, not by the compiler.
    ''' </summary>
    Dim mFiltro As Object
    Dim filtro As Object
    Dim mTp As Object


End Class
