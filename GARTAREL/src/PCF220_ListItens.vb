' Declares the designer half of a Windows Forms dialog: its editor, checkbox, label, panel and
' button controls, two in-memory tables and per-instance state fields. The constructor runs
' InitializeComponent, and Dispose releases the components container before the base form cleans
' itself up.
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports VFP = Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and Friend lets other
    ''' code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents sBonus As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label14 As Label
    Friend WithEvents Hdr2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Hdr1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnitCom2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnitSem2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesconto2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqSemDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqComDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label7 As Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label12 As Label
    Friend WithEvents sUnitSem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label13 As Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents sLiqSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnConfirm As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label20 As Label
    Friend WithEvents sUnitSemDesconto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label21 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents sEncNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncLin As AxPOWEREDITLib.AxPowerEdit

    ''' <summary>
    ''' Field initialisers run before the constructor body, so each form instance gets its own empty
    ''' tables, named "Pendentes" and "Produtos".
    ''' </summary>
    Private DT3 As New DataTable("Pendentes")
    Private DT2 As New DataTable("Produtos")
    Dim mRecNo As Double

    ''' <summary>
    ''' Class-level Dim means Private, so these fields start at False, Nothing or 0 until assigned.
    ''' </summary>
    Dim mLoadingGrid As Boolean
    Dim mGridOrigem As String
    Dim mEncNum As String
    Dim mEncLin As String
    Dim mMovRec As Double
    Dim mIvaTp As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components may be Nothing, and when disposing is False (the finaliser path) no
            ' managed objects are touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
