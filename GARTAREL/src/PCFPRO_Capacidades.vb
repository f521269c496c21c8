' Declares a designer-generated Windows Forms dialog whose constructor builds its controls and
' whose Dispose override releases the component container before the base form cleans up. Most
' controls are AxPowerEdit ActiveX edit boxes grouped by prefix: sDescr, sEnc, sCli and sSg, each
' numbered from 1, plus several sum boxes. Private Double fields hold totals and per-suffix values
' in three parallel groups, and two strings hold codes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFPRO_Capacidades
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run here, before any other use of the form, because every
    ''' WithEvents control field is Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws, so
        ' the form's own handle is still released.
        Try
            ' Components are released only when disposing is True. The Nothing check covers a form
            ' whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. Reassigning one of these fields
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents sDescr6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDescr5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDescr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sSugeSum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStockSum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEnc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sForSum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnOrders As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliSum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCli1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sSg8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSg1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label9 As Label

    ''' <summary>
    ''' Because this field is typed As Object, any member access through it is late-bound and is
    ''' checked only at run time.
    ''' </summary>
    Private mLocalPointer As Object
    ''' <summary>
    ''' Per-side totals: three mTotEncCli values and three mTotEncFor values, each group split by
    ''' the suffixes Pec, Bob and none, with mStockTot alongside.
    ''' </summary>
    Private mTotEncCliPec As Double
    Private mTotEncCliBob As Double
    Private mTotEncCli As Double
    Private mTotEncForPec As Double
    Private mTotEncForBob As Double
    Private mTotEncFor As Double
    Private mStockTot As Double

    ''' <summary>
    ''' The mStock_, mEncFor_ and mEncCli_ groups use the same nine suffixes, so each suffix has one
    ''' value in each of the three groups.
    ''' </summary>
    Private mStock_B16 As Double
    Private mStock_B14 As Double
    Private mStock_B13 As Double
    Private mStock_B12 As Double
    Private mStock_B10 As Double
    Private mStock_B08 As Double
    Private mStock_B06 As Double
    Private mStock_PEC As Double
    Private mStock_999 As Double


    Private mEncFor_B16 As Double
    Private mEncFor_B14 As Double
    Private mEncFor_B13 As Double
    Private mEncFor_B12 As Double
    Private mEncFor_B10 As Double
    Private mEncFor_B08 As Double
    Private mEncFor_B06 As Double
    Private mEncFor_PEC As Double
    Private mEncFor_999 As Double


    Private mEncCli_B16 As Double
    Private mEncCli_B14 As Double
    Private mEncCli_B13 As Double
    Private mEncCli_B12 As Double
    Private mEncCli_B10 As Double
    Private mEncCli_B08 As Double
    Private mEncCli_B06 As Double
    Private mEncCli_PEC As Double
    Private mEncCli_999 As Double

    ''' <summary>
    ''' Both strings stay Nothing until they are assigned, so compare them with String.IsNullOrEmpty
    ''' rather than against an empty string.
    ''' </summary>
    Private mMovex As String
    Private mSAPCode As String


End Class
