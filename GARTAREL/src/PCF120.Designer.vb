Partial Class PCF120
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents sQuant As System.Windows.Forms.Label
    Private WithEvents sUnit As System.Windows.Forms.Label
    Private WithEvents sDesct As System.Windows.Forms.Label
    Friend WithEvents sPrc As System.Windows.Forms.Label
    Friend WithEvents sIvaAmt As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents sTotal As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sValor As System.Windows.Forms.Label
    Friend WithEvents sIVA As System.Windows.Forms.Label
    Friend WithEvents sLucro As System.Windows.Forms.Label
    Friend WithEvents sCusto As System.Windows.Forms.Label
    Friend WithEvents sEmb As System.Windows.Forms.Label
    Friend WithEvents sEncCli As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Grid3 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Grid3Context As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TransfereSeleccionadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransfereTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents btnNewProd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDoP As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sMargem As System.Windows.Forms.Label

End Class
