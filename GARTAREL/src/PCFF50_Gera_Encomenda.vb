' Declares a partial Windows Forms form that holds its controls as WithEvents fields and keeps a
' "Bobines" DataTable along with string, double and boolean state fields. The constructor builds
' the controls through InitializeComponent. Dispose releases the component container and then
' always calls the base form's Dispose.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFF50_Gera_Encomenda
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents Bobines6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeçasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miZap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miQuantZero As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid7 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Grid6 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Grid3 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sTotFab As System.Windows.Forms.TextBox
    Friend WithEvents sTotArm As System.Windows.Forms.TextBox
    Friend WithEvents cbExclude As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The constructor argument sets the table's TableName to "Bobines".
    ''' </summary>
    Dim dataTable1 As New DataTable("Bobines")
    Dim w_file As String
    Dim mSelectedRecno As Double
    Dim mLoadingGrid As Boolean
    Dim mEncNum As String
    Dim mForn As String
    Dim mEncRec As Double
    Dim mDesct1 As Double

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because the fields are
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed if disposing the components
        ' throws.
        Try
            ' When disposing is False, the call is coming from finalization, so the managed
            ' components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
