' Declares the window's construction, its disposal, the controls it owns and four private fields
' that hold form-level state. Construction runs the base Form constructor and then
' InitializeComponent. Disposal releases the components container before handing off to the base
' class. Controls are declared WithEvents, so handler methods in the class can attach to them
' through Handles clauses. Two Boolean flags begin False and two String fields begin as Nothing,
' and any method of the class can read or change them.
Imports System
Imports C1.Win.C1FlexGrid
Imports PcComp
Imports PcCommon
Imports PcDb
Imports GARTAREL.GARTAREL

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The base Form constructor must run before InitializeComponent so that the window object
    ''' exists when the controls are created and attached to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Releases the components container only on the explicit disposing path, not when called from
    ''' finalization, and skips it when the container was never created; the base Dispose is always
    ''' called last so the Form's own handle and resources are freed on both paths.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields let Handles clauses bind event handlers; assigning a new control to one of
    ''' these fields detaches the handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents miView As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents miModify As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate As System.Windows.Forms.MenuItem
    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqCli As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqDate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents SubMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents miFindEnc2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindCli2 As System.Windows.Forms.MenuItem
    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Dock areas like this one hold the docked toolbars of an UltraToolbarsManager; the form
    ''' declares two such managers, Toolbar1 and MainMenu05.
    ''' </summary>
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFL80_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents Context580 As System.Windows.Forms.ContextMenu
    Friend WithEvents MainMenu05 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents miDel As System.Windows.Forms.MenuItem
    Friend WithEvents miPrintRec As System.Windows.Forms.MenuItem
    Friend WithEvents miFindRec As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqRec As System.Windows.Forms.MenuItem
    Friend WithEvents miCCorr As System.Windows.Forms.MenuItem
    Friend WithEvents miCLet As System.Windows.Forms.MenuItem
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Node15 As PureComponents.Navigator.Node
    Friend WithEvents Node16 As PureComponents.Navigator.Node
    Friend WithEvents Node17 As PureComponents.Navigator.Node
    Friend WithEvents Node18 As PureComponents.Navigator.Node
    Friend WithEvents Node19 As PureComponents.Navigator.Node
    Friend WithEvents Group6 As PureComponents.Navigator.Group
    Friend WithEvents Group7 As PureComponents.Navigator.Group
    Friend WithEvents Group8 As PureComponents.Navigator.Group
    Friend WithEvents Group9 As PureComponents.Navigator.Group
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Panel1_Toolbars_Dock_Area_1_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
#End Region

    ''' <summary>
    ''' Starts False at construction; because it is a form-level field, its value persists between
    ''' event handler calls until a method of this class changes it.
    ''' </summary>
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' This string and mSearchClient have no initializer, so both start as Nothing.
    ''' </summary>
    Private mSearchDate As String
    Private mSearchClient As String
    ''' <summary>
    ''' Also starts False when the form is constructed and, like the other state fields, is visible
    ''' only inside this class.
    ''' </summary>
    Private mLoaded As Boolean = False

End Class
