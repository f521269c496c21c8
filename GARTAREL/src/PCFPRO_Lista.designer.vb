Imports GARTAREL.ClassGlobal
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing

Partial Public Class PCFPRO_Lista
Inherits System.Windows.Forms.Form

    Friend WithEvents rbForn As System.Windows.Forms.RadioButton
    Friend WithEvents rbName As System.Windows.Forms.RadioButton
    Friend WithEvents sGen As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbSem As System.Windows.Forms.RadioButton
    Friend WithEvents rbCom As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnLimpa As Infragistics.Win.Misc.UltraButton
    Friend WithEvents xiActualizaPesos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xPrintRotação As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xiPrintCatalogo As System.Windows.Forms.ToolStripMenuItem
End Class
