' Declares a Windows Forms form holding a tooltip, a C1FlexGrid and a context menu with its menu
' items, all as WithEvents fields so Handles clauses can bind to their events. The constructor
' calls InitializeComponent, and Dispose releases the components container before the base form
' cleans up.
Partial Public Class NORVALIA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mxAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxEnc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxOrc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxGenerica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxLocais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxMem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxTot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxDesct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxCRM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqName As System.Windows.Forms.ToolStripMenuItem

#Region "Variáveis Privadas"
    Private str As String
    ''' <summary>
    ''' Starts False, while the other private fields here keep their type defaults of zero or
    ''' Nothing.
    ''' </summary>
    Private mAfterScroll As Boolean = False
    Private cb As Long
    Private db As Long
    Private rc As Integer

#End Region

    ''' <summary>
    ''' Every field declared above starts as Nothing, so InitializeComponent runs before the form
    ''' does anything else.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not from the finalizer, and
        ' the Nothing check covers a form that never created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's own resources are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
