Partial Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    Friend WithEvents sFax As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sPhones As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sAddr3 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sAddr2 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sAddr1 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sContrib As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sSigla As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sCompany1 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sCompany2 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents fg As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents sExclude As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sYearInv As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnGeraInv As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents sInvFileName As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents btnCancelInv As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbPCFPRO As System.Windows.Forms.RadioButton
    Friend WithEvents RBInventario As System.Windows.Forms.RadioButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents sSelectInv As System.Windows.Forms.ComboBox
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnVerify As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExtract As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnValida As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnView As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnInventory As System.Windows.Forms.ToolStripButton
    Friend WithEvents btneFactura As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRecalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnMyDocuments As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TestScreenbtn As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
End Class
