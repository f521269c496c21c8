' Declares the state of a Windows Forms form: fields for editor, combo, check, button, label,
' tooltip and grid controls, almost all wired for events through WithEvents, plus plain
' per-instance values. The constructor only runs InitializeComponent. Dispose releases the
' components container before handing off to the base form, so anything registered in that
' container lives as long as the form.
Imports System.Data.SqlClient
Imports System.IO.File
Imports VB = Microsoft.VisualBasic

Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class PCF122
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets Handles clauses attach to whichever control is assigned to it,
    ''' and reassigning the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents xxx As System.Windows.Forms.TextBox
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblEmbala As System.Windows.Forms.Label
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sEmbala As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sArm As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both tables are created with each form instance, carrying the table names given here, and
    ''' start with no columns or rows.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    Dim DT2 As New DataTable("Bobines")
    ''' <summary>
    ''' Typed As Object so it can hold any value; it is Nothing until code assigns it.
    ''' </summary>
    Dim mSelectedProduct As Object

    Dim xOriginalUnit As Double

    ''' <summary>
    ''' Until code assigns them, these strings are Nothing and the Double fields are zero, so code
    ''' that reads them must handle those unset values.
    ''' </summary>
    Dim mType As String
    Dim mCliSin As String
    Dim mDocDt As String
    Dim mCabo As String
    Dim mRegion As String
    Dim mDept As String
    Dim mPmc As Double
    Dim mEcovalorUnit As Double
    Dim mIvaTp As String
    Dim mSin As String
    Dim mCliType As String
    Dim mCliClass As String

    Dim mNumeroFatura As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposal is skipped when the call comes from a finalizer (disposing is False) or when no
        ' container was ever created, which avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when the container branch is skipped, so the form's own
        ' resources are released either way.
        MyBase.Dispose(disposing)
    End Sub
End Class
