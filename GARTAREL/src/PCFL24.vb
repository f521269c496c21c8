' Declares the controls and private working state of the PCFL24 form, a partial class whose
' private fields are visible to all of its parts. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before handing off to the base
' Form.
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Imports PureComponents.NicePanel
Imports Microsoft.Office.Interop

Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

Imports GARTAREL.Funcoes

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any method with a Handles clause on these controls be wired
    ''' automatically, and reassigning a field moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sLucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEmbala As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevista As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit

#Region "Inicializações"

    ''' <summary>
    ''' Each table is created empty, with the given TableName, when the form is constructed and
    ''' before InitializeComponent runs.
    ''' </summary>
    Private DT1 As New System.Data.DataTable("Produtos")
    Private DT2 As New System.Data.DataTable("Bobines")

    ''' <summary>
    ''' Typed as Object, so it can hold any value and is Nothing until assigned.
    ''' </summary>
    Private mSelectedProduct As Object
    ''' <summary>
    ''' Starts at 0, as do the other numeric fields here, until assigned.
    ''' </summary>
    Private xOriginalUnit As Double

    Private mLinha As String
    ''' <summary>
    ''' Date fields start at Date.MinValue until set.
    ''' </summary>
    Private mEncDt As Date
    Private mPrevDt As Date
    ' Read from the order header on load (PCFL24.Load.vb).
    Private mPrazo As Integer, mControl As String, mAutoriza As String, mTaxa As String, mEncNum As String
    Private mPmc As Double
    Private mEcovalorUnit As Double
    Private mIvaTp As String

#End Region

    ''' <summary>
    ''' The controls only exist once InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, and the container is skipped when it
        ' was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form releases its own handle and child controls in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
