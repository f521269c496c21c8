' Declares the controls and instance state of a Windows Forms window built around a C1FlexGrid,
' with a context menu of many items, two Infragistics toolbar managers with their dock areas, a
' separate scroll bar, a status bar and two radio buttons. Every control field is declared
' WithEvents, so any method in this class marked Handles on one of them is attached when that
' field is assigned. The constructor runs only InitializeComponent, which by Windows Forms
' designer convention creates and places these controls; until it returns every control field is
' Nothing. Dispose releases the components container on explicit disposal and then defers to the
' base form.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Object


Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The xi menu items and numbered separators are plain ToolStrip items; which ones belong to
    ''' ContextMenuStrip1, and in what order, is decided when the form is initialized, not by the
    ''' order of these declarations.
    ''' </summary>
    Friend WithEvents xiView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiEnc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiBob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiArm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiLast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiMem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiRecalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqCod As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqRef As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSeqRefGen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFindCod As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFindName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiDescobre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xiPrintPrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiPrintStk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiPrintStkMin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xiFindRef As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFindRefGen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xiArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiFabrico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSerials As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiExplode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiimplode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xiUltimos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiSpeedQuote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiPrintStkArm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiPrintEcovalores As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xiPrintLabel As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' VScroll1 is an Infragistics scroll bar declared apart from Grid2, so nothing in these
    ''' declarations links moving this bar to scrolling the grid; any such link has to come from
    ''' event code.
    ''' </summary>
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents xiCapacidades As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xiGeneric As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents PCFPRO_Lista_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents PCFPRO_Lista_Fill_Panel_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    ''' <summary>
    ''' Each group of four dock areas gives toolbars a docking position on every edge; which toolbar
    ''' manager each group serves is fixed at initialization, not here.
    ''' </summary>
    Friend WithEvents _PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents MainMenuPro As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _PCFPRO_Lista_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFPRO_Lista_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFPRO_Lista_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFPRO_Lista_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons that share a parent container switch each other off automatically, so whether
    ''' rbGen and rbCod exclude each other depends on where initialization places them.
    ''' </summary>
    Friend WithEvents rbGen As System.Windows.Forms.RadioButton
    Friend WithEvents rbCod As System.Windows.Forms.RadioButton

    Private str As String
    ''' <summary>
    ''' mAfterScroll is the only state field given an explicit start value; it begins False for
    ''' every new instance.
    ''' </summary>
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' In VB.NET one As clause types every name in a Dim list, so cb and db are both Long, not just
    ''' db; class-level Dim fields are Private.
    ''' </summary>
    Dim cb, db As Long
    Dim rc As Integer
    ''' <summary>
    ''' Filtro, like str, starts as Nothing rather than holding any text, so code that reads it
    ''' before assigning it must allow for Nothing.
    ''' </summary>
    Dim Filtro As String

    ''' <summary>
    ''' Since the constructor only builds the controls, the other fields keep their defaults: cb, db
    ''' and rc start at 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is checked because it stays Nothing when no component needs a container; the
        ' disposing flag keeps this branch off the finalizer path, where managed objects must not
        ' be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own handle and child controls are
        ' released whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub
End Class
