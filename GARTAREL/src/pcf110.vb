' Declares part of a Windows Forms form: label, group box and ActiveX-wrapped edit and combo
' controls held as WithEvents fields, plus private per-instance state fields. The constructor
' calls InitializeComponent, and Dispose releases the component container before the base form's
' own cleanup.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Partial Public Class pcf110
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields, and assigning a new
    ''' control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents lblCond As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sEntregaAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo

    ''' <summary>
    ''' Class-level Dim makes these fields Private; they start as Nothing and live as long as the
    ''' form instance.
    ''' </summary>
    Dim mStkActualiza As String
    Dim mRegion As String
    Dim mNivel As String
    Dim mTransp As String
    Dim mCarg As String
    Dim mDecarg As String
    Dim mLinha As String
    ''' <summary>
    ''' Starts as False until the form's code sets it.
    ''' </summary>
    Dim mNoContrib As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check guards against a form whose components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form cleans up even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
