' Declares the controls of a Windows Forms form as WithEvents fields: ActiveX edit and combo
' boxes, Infragistics buttons, check boxes and grids, a C1FlexGrid, panels, labels, tooltips and a
' context menu. The only behaviour shown is the Activated handler, which lifts the form above
' overlapping windows each time it becomes active.
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Partial Public Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses. Assigning a
    ''' new instance to a field moves those bindings to the new control and detaches them from the
    ''' old one.
    ''' </summary>
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents sValid As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btnConfirm As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDesiste As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnLoadTemp As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' The Ax prefix marks an ActiveX control hosted through a generated wrapper, so the COM
    ''' component must be registered on the machine for the form to load.
    ''' </summary>
    Friend WithEvents sFile As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnTotais As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sTotal As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' Grid5 is the only C1FlexGrid field. The C1.Win.C1FlexGrid import lets code in this class use
    ''' its types without qualification.
    ''' </summary>
    Friend WithEvents Grid5 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEnc As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sOrc As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sGr As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents U1 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents U2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents U3 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents U6 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents U5 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents U4 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents btnUltPreços As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCli2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sTodos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' Grid4 and GridProds are UltraGrid instances, not FlexGrids, so any grid code must use the
    ''' API of the control it targets.
    ''' </summary>
    Friend WithEvents Grid4 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GridProds As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These menu items are separate objects from the buttons. A menu command and a matching button
    ''' respond only to their own Click events unless both are wired to the same handler.
    ''' </summary>
    Friend WithEvents miSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miZap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miSaveTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miLoadTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miDeleteTemps As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight

    ''' <summary>
    ''' Activated fires every time the form becomes the active window, not only the first time it is
    ''' shown, so the call below runs on every return to the form.
    ''' </summary>
    Private Sub PCFPRO_SpeedQuote_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' BringToFront moves the form to the top of the z-order among its siblings, so it stays
        ' visible over windows that overlap it.
        Me.BringToFront()

    End Sub

End Class
