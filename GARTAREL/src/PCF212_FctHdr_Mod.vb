' Declares the controls, cleanup and construction for a Windows Forms form that mixes standard
' labels and group boxes with Infragistics tab and button controls and AxPowerEdit ActiveX inputs.
' The constructor builds the controls through InitializeComponent, and Dispose releases them
' through the components container, while a DataTable and three private fields hold per-instance
' state.
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Word = Microsoft.Office.Interop.Word
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports C1.Win.C1FlexGrid
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic
Imports GARTAREL.Module1
Imports System.Data.SqlClient
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCF212_FctHdr_Mod
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so the managed components
            ' are left alone, and components is Nothing if no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base cleanup still runs even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach with Handles clauses, and these fields stay Nothing
    ''' until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each AxPowerEdit field wraps an ActiveX control, so that control must be registered on the
    ''' machine for the form to load.
    ''' </summary>
    Friend WithEvents sDataPedido As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents sDataResolvido As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sInterno As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents sTotLiq As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents sTotal As System.Windows.Forms.Label
    Friend WithEvents sIva As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sEuros As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnCliObs As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label29 As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers run before the constructor body, so each form instance already has its
    ''' own table named Itens when InitializeComponent runs.
    ''' </summary>
    Dim xTable As New System.Data.DataTable("Itens")
  
    ''' <summary>
    ''' The two String fields start as Nothing and mDocRound starts as 0 until code assigns them.
    ''' </summary>
    Private mStocksOriginal As String

    Private mDocRound As Integer

        Private mContaOriginal As String

    Public Sub New()
        InitializeComponent()
    End Sub
  
End Class
