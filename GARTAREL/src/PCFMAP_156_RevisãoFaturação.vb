' Declares the controls and per-form state of a Windows Forms window: a panel with two calendar
' combos, two edit boxes, seven check editors in a group box, an option set, a grid, three
' buttons, a progress bar and a save dialog. It also holds column index fields, an Excel workbook
' with its first sheet, and header strings. The constructor only builds the controls through
' InitializeComponent. Dispose releases the component container before the base form.
Imports VB = Microsoft.VisualBasic
Imports System.data.Sqlclient

Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' Components are released only on an explicit dispose (disposing True) and only when a
            ' container exists; the finalizer path skips this managed cleanup.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sExclude As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lPreços As System.Windows.Forms.GroupBox
    Friend WithEvents sP6 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sP5 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sP4 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sP3 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sP2 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sP1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sTipoMapa As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnExport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnExtract As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDocument As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents sP7 As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    Dim w_file As String

    ''' <summary>
    ''' The cancel flag starts False.
    ''' </summary>
    Dim lCancel As Boolean = False

    Dim mPrcX As Double = 0.0
    Dim mPrcY As Double = 0.0
    Dim mPrcZ As Double = 0.0

    ''' <summary>
    ''' Column indexes run consecutively from 0 to 20, so colW is 20, directly after colT at 19, and
    ''' there is no colU or colV.
    ''' </summary>
    Dim colA As Integer = 0
    Dim colB As Integer = 1
    Dim colC As Integer = 2
    Dim colD As Integer = 3
    Dim colE As Integer = 4
    Dim colF As Integer = 5
    Dim colG As Integer = 6
    Dim colH As Integer = 7
    Dim colI As Integer = 8
    Dim colJ As Integer = 9
    Dim colK As Integer = 10
    Dim colL As Integer = 11
    Dim colM As Integer = 12
    Dim colN As Integer = 13
    Dim colO As Integer = 14
    Dim colP As Integer = 15
    Dim colQ As Integer = 16
    Dim colR As Integer = 17
    Dim colS As Integer = 18
    Dim colT As Integer = 19
    Dim colW As Integer = 20

    ''' <summary>
    ''' Field initializers run in declaration order, so the workbook exists before the next line
    ''' reads its Sheets(0).
    ''' </summary>
    Dim C1XLBook1 As New C1XLBook()
    ''' <summary>
    ''' The sheet field refers to the first sheet of this same workbook instance.
    ''' </summary>
    Dim sheet As XLSheet = C1XLBook1.Sheets(0)

    Dim mHdr1a As String = ""
    Dim mHdr2a As String = ""
    Dim mHdr3a As String = ""

    Dim mHdr1b As String = ""
    Dim mHdr2b As String = ""
    Dim mHdr3b As String = ""

    ''' <summary>
    ''' Starts at 0 and is typed Double.
    ''' </summary>
    Dim mCheckedIndices As Double = 0

    ''' <summary>
    ''' All field initializers above run before InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
