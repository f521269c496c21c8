Partial Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents mxAjustaOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxRecalcOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAnalisaPrecos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mXToExcelCabos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxNotes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mXFollowUps As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxTotais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxPedidos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPedeAutorizacao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxAutoriza As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextK80X As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mxSeqRef As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxFiltraRef As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxCleanFiltro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxContaCorrente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents miFollowUp As System.Windows.Forms.MenuItem
End Class
