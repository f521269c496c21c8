' A Windows Forms form that builds its controls in its constructor through InitializeComponent,
' and on disposal releases the component container before letting the base form clean up.
Partial Public Class PCFFOR_Faturas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An in-memory table named "Invoices", created with each instance of the form before the
    ''' constructor body runs.
    ''' </summary>
    Dim dataTable1 As New System.Data.DataTable("Invoices")

    ''' <summary>
    ''' Declared WithEvents so that any handler using a Handles clause is attached when the field is
    ''' assigned and detached when it is replaced.
    ''' </summary>
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents sCond As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnTxn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sRemarks As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sTotSaldo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sTotRecebido As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sStocks As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sRecibos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPrint As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sTotFaturas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents sCambio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sMoeda As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sSemIVA As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRecvdDt As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run first so the control fields hold instances before anything uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization, and managed objects must not
        ' be touched. When components is Nothing, there is nothing to release.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
