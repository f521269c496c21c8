Partial Public Class PCFFCT_Faturas_de_Cliente
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Dim dataTable1 As DataTable = New DataTable("Invoices")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblCond As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sVencDt As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents sInvDt As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents sSemIVA As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRecvd As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sProforma As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIVAAmt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sNumber As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPrazo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRef As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesctX As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPortes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPortesX As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPortesIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sSaldo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sStocks As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sTotSaldo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTotRecebido As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTotFaturas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFicha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sMethod As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sVend As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDept As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRegion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sClass As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sStatusC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sStatusB As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sStatusA As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sTypes As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnTxn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDocName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents sRecvdDt As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents sRate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sMoeda As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sCambio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents sPrint As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sRecibos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sRemarks As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sCond As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents sCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCRec As Infragistics.Win.Misc.UltraButton
End Class
