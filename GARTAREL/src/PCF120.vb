' Declares the fields of a Windows Forms window that pairs a C1FlexGrid and an Infragistics
' UltraGrid with navigation, header, print and return buttons, a context menu of view and label
' items, and a product edit box. It also holds a products table and some grid state, builds its
' controls in the constructor and releases its component container on disposal.
Partial Public Class PCF120
	Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m1View As System.Windows.Forms.MenuItem
    Friend WithEvents m1Tot As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents m1Mem As System.Windows.Forms.MenuItem
    Friend WithEvents m1Prod As System.Windows.Forms.MenuItem
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnHeader As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Context120 As System.Windows.Forms.ContextMenu
    Friend WithEvents m1Serial As System.Windows.Forms.MenuItem
    Friend WithEvents miLabel As System.Windows.Forms.MenuItem
    Friend WithEvents miLabelG As System.Windows.Forms.MenuItem
    Friend WithEvents miLabelP As System.Windows.Forms.MenuItem
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label7 As System.Windows.Forms.Label

	''' <summary>
	''' The table is created with the form and named "Produtos", but it has no columns or rows until
	''' other code fills it.
	''' </summary>
	Private DT1 As DataTable = New DataTable("Produtos")
    Private mRecNo As Double
    Private mLoadingGrid As Boolean

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields are Nothing until
    ''' it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the components are never touched
        ' from the finalizer.
        If disposing Then
            ' The container stays Nothing when no component needed one, and this guard skips it
            ' then.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call always runs, on both paths, so the form's own resources are released too.
        MyBase.Dispose(disposing)
    End Sub

End Class
