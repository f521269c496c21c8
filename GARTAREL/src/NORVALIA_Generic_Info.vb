' A Windows Forms window whose fields hold Infragistics buttons for next, previous, return and
' print, three group boxes and a set of labels. The constructor builds these controls through
' InitializeComponent, and Dispose later frees the shared components container before handing off
' to the base form.
Imports PCFcfg.Common
Imports Infragistics.Documents.Excel
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class NORVALIA_Generic_Info
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets handler methods attach to these buttons with Handles clauses; assigning a
    ''' new instance to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Friend access lets other code in the same assembly set these labels' text directly.
    ''' </summary>
    Friend WithEvents sInv2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInvT As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInv5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPDT As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPD2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLetT As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so nothing may touch them
    ''' before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, not during finalization, and
        ' only when one was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's window handle and child controls are
        ' still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
