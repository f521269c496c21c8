Partial Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    Private _right As String
    Private mIVAamtINV As Double
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbValorizado As System.Windows.Forms.RadioButton
    Friend WithEvents rbNaoVa As System.Windows.Forms.RadioButton
    Friend WithEvents sRound As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sNumDoc_Rec As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sNumDoc_Conf As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sNumDoc_Inv As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotCredit_Rec As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotDebit_Rec As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotCredit_Conf As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotDebit_Conf As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotCredit_Inv As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sTotDebit_Inv As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sDiff As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private mIVAtotINV As Double
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents miPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents LimpaVisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sLog As System.Windows.Forms.RichTextBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrint2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExpandAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColapsarTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents cbMensal As System.Windows.Forms.CheckBox
    Friend WithEvents sWebsite As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sSaftId As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sLabel25 As System.Windows.Forms.Label
    Friend WithEvents sPostal As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sCity As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sPath As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents sSelect As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pBar1 As PureComponents.EntrySet.Controls.SystemProgressBar
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents sAno As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents sDt2 As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDt1 As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents sFich As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents sReg2 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sReg1 As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents sCapMoe As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents sCapital As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sEmail As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Private components As System.ComponentModel.IContainer
    Private mTotCred1 As Double
    Private mTotDeb1 As Double
    Private mTotalDebit As Double
    Private mTotalCredit As Double
    Private mTotDesctGlob As Double
    Private mTotalLiquido As Double
    Private mTotalIva1 As Double
    Private mTotDescontos As Double
    Private mNumberOfEntriesPCFFCT As Double
    Private mNumberOfEntriesPCFORC As Double
    Private mNumberOfEntriesPCFREC As Double
    Private mTotalDebitPCFORC As Double
    Private mTotalCreditPCFORC As Double
    Private mTotDebitPCFREC As Double
    Private mTotCreditPCFREC As Double
    Private Xml1 As System.Xml.XmlTextWriter
    Private Xml2 As System.Xml.XmlTextReader
    Private Leitor As System.IO.StringReader
End Class
