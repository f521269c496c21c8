' Designer-generated partial form that declares the controls and form-level state for a screen
' with radio-button choices, a date range, a file path field, three flex grids with context menus,
' a progress bar and save, return and stop buttons. The constructor builds the controls, and
' Dispose releases them together with the component container. The untyped fields below it hold
' file names, per-suffix totals and a cancel flag for the rest of the class to share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that any procedure in this class can handle its
    ''' events with a Handles clause; until the controls are created, every field here is Nothing.
    ''' </summary>
    Friend WithEvents sPMR As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sFicheiro As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnFileDialog As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents sClientes As System.Windows.Forms.RadioButton
    Friend WithEvents sFacturas As System.Windows.Forms.RadioButton
    Friend WithEvents sCobrancas As System.Windows.Forms.RadioButton
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnStop As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImprimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImprimeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grid3 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents EditaTabelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sPHC As System.Windows.Forms.RadioButton

    Dim w_file As String
    Dim w_fileI As String
    Dim w_fileT As String
    ''' <summary>
    ''' The cancel flag starts False on every new form, so a run begins un-cancelled unless
    ''' something in the class sets it to True.
    ''' </summary>
    Dim lCancel As Boolean = False
    Dim mMapName As String
    Dim mFullPath As String = ""
    ''' <summary>
    ''' The Net and Iva totals come in seven pairs sharing the same numeric suffix; as Double fields
    ''' they start at 0 for each form instance.
    ''' </summary>
    Dim mNet20 As Double
    Dim mNet12 As Double
    Dim mNet05 As Double
    Dim mNet21 As Double
    Dim mNet13 As Double
    Dim mNet06 As Double
    Dim mNet23 As Double
    Dim mIva20 As Double
    Dim mIva12 As Double
    Dim mIva05 As Double
    Dim mIva21 As Double
    Dim mIva13 As Double
    Dim mIva06 As Double
    Dim mIva23 As Double
    Dim mCentro As String

    Dim mFicheiroClientes As String
    Dim mFicheiroFacturas As String
    Dim mFicheiroCobrancas As String
    Dim Ent As Double
    Dim Mov As Double

    ''' <summary>
    ''' InitializeComponent runs first so that the WithEvents controls exist before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' Owned components are released only when disposing is True, meaning an explicit
            ' Dispose call rather than finalization; when components was never assigned it is
            ' Nothing and is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
