' Declares the controls of a Windows Forms window: Infragistics navigation buttons, an option set
' and a grid, plus many ActiveX PowerEdit inputs and labels. It also holds an items DataTable and
' two string fields for the form instance's lifetime. The constructor calls InitializeComponent,
' which must run before any control field is used. Dispose releases the shared components
' container, then hands off to the base form.
Imports Microsoft.Win32
Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to one of
    ''' these fields detaches its handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnItems As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' The AxPowerEdit fields are ActiveX wrappers, so their events and properties reach the
    ''' underlying COM control through the wrapper, not through a native WinForms control.
    ''' </summary>
    Friend WithEvents sEntregaPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sObs3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sDownX As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDown As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the PowerEdit inputs, this is an Infragistics option set, which holds one chosen
    ''' value out of a fixed list of items.
    ''' </summary>
    Friend WithEvents sStocks As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents lblCond As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents sProforma As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sDCargHr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCargHr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sTransp As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sCargDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDcargDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents sRecvdDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents sAtrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents sRecvd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents sFalta As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents sTotSem As AxPOWEREDITLib.AxPowerEdit

    ''' <summary>
    ''' At class level, Dim declares a Private field. The table is built once per form instance; the two
    ''' strings start as Nothing until code assigns them.
    ''' </summary>
    Dim xTable2 As DataTable = New DataTable("Items")
    ''' <summary>
    ''' Both strings start as Nothing, so any code that reads them before assigning a value must
    ''' allow for Nothing.
    ''' </summary>
    Dim mStocksOriginal As String
    Dim mStk As String

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so no member should be
    ''' called on them before this line.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The disposing flag is True when Dispose() is called directly and False when the finalizer
    ''' calls it. Only in the first case is it valid to touch other managed objects such as
    ''' components.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing if no component was ever added to the container, so it is
        ' checked before Dispose is called.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs for both values of disposing, so the form always releases its own
        ' window resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
