' A partial Windows Forms class that declares the form's controls and the per-instance state its
' other parts share: six DataTables, counters, flags, totals and string fields. The constructor
' only calls InitializeComponent, and the WithEvents control fields hold Nothing until something
' assigns them.
Imports System.Runtime.InteropServices
Imports C1.C1Excel
Imports Apollo.Provider.Standard
Imports Infragistics.Win.UltraWinGrid.ExcelExport
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are WithEvents fields, so assigning a control here attaches any handler with a
    ''' matching Handles clause, and reassigning the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents DesligaConsultaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents rbSelPrice As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sGauge1 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sAdjust As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnLeon As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sFile As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btnPrtUltimos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnExcel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents sExporta As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btnCustoBobs As Button
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sQtyBobs As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnNo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnYes As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label15 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents sBobine As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sEmbala As Infragistics.Win.UltraWinEditors.UltraComboEditor

    ''' <summary>
    ''' These are instance fields, so every new form starts again from these fixed integer values.
    ''' </summary>
    Dim mWid1 As Integer = 115
    Dim mWid2 As Integer = 300

    Dim mLef As Integer = 291
    Dim mRig As Integer = 479
    Dim mTop1 As Integer = 76


    ''' <summary>
    ''' Each table is created with its form instance and named by its constructor argument, so no
    ''' two forms share a table. Each starts with no columns or rows.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    Dim DT2 As New DataTable("Bobines")
    Dim DT3 As New DataTable("Fabrica")
    Dim DT4 As New DataTable("Preços")
    Dim DT6 As New DataTable("Caixas")
    Dim DT7 As New DataTable("Peças")

    Dim mCounter As Integer
    Dim mUnitLiq As Double

    Dim w_file1 As String
    Dim w_file2 As String
    Dim mOrcNum As String
    Dim mRecno As Double
    Dim mRandom As String
    Dim mOTNum As String
    Dim mOTLoad As Boolean
    Dim mOTSave As Boolean

    Dim mQuickFilter As String = ""

    Dim mOrcCliCode As String
    Dim mOrcCliName As String
    Dim mIvaTp As String
    Dim mProdNm As String
    Dim mRefForn As String
    Dim mRef As String
    ''' <summary>
    ''' Set to zero explicitly, although an uninitialized Double would also start at 0.
    ''' </summary>
    Dim mT1 As Double = 0
    Dim mT2 As Double = 0
    Dim mT3 As Double = 0
    Dim mT4 As Double = 0
    Dim mT5 As Double = 0
    Dim mT6 As Double = 0

    Dim rc As Long
    Dim Rslt As String

    ''' <summary>
    ''' The constructor adds no setup beyond InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
