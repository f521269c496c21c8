' A Windows Forms form class that holds a panel, Infragistics grids, a notes editor, radio buttons
' and a picture box, along with named DataTables and loading state kept as form fields, and that
' releases its component container when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFPRO_Generic_Info_Mig
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets methods of this class bind to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents npEit As PureComponents.NicePanel.NicePanel
    Friend WithEvents GridEncFor As Global.Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sNotes As Global.Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GridMov As Global.Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbOne As System.Windows.Forms.RadioButton
    Friend WithEvents GridUltPec As Global.Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GridUltBob As Global.Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PictureBox1 As PictureBox

    ''' <summary>
    ''' Each table is created empty with the form, and the constructor argument becomes its
    ''' TableName.
    ''' </summary>
    Dim DT2 As New DataTable("Bobines")
    Dim DT4 As New DataTable("Preços")
    Private dataTable1 As New DataTable("EncForn")
    Dim dataTable2 As New DataTable("EncClientes")
    Dim dataTable3 As New DataTable("OrcProduto")
    Private dataTable4 As New DataTable("Transacções")
    ''' <summary>
    ''' Starts at 0, the Integer default.
    ''' </summary>
    Dim mInterval As Integer


    ''' <summary>
    ''' Typed Object but holds a boxed Boolean, so comparisons against it are late-bound.
    ''' </summary>
    Dim mCliLoaded As Object = False


    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent assigns them, so it must run
    ''' before they are used.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only on explicit disposal (disposing True), and skipped
            ' when it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


End Class
