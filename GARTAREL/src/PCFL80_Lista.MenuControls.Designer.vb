Partial Class PCFL80_Lista
    #Region " Windows Form Designer generated code "

	Inherits System.Windows.Forms.Form

    Friend WithEvents mxFindCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFindData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqNum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxContaCorr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxPedidos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPedBob As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxProds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxVerificaPed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miPendentes As System.Windows.Forms.MenuItem
#End Region

End Class
