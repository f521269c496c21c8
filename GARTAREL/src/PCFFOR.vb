' Declares a Windows Forms window's controls (a grid, menu items, a context menu and a tooltip) as
' WithEvents fields, plus a few private fields; the constructor builds them through
' InitializeComponent, and disposal releases the designer's component container.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.Security.Cryptography
Imports System.net.mail
Imports System.Math
Imports Interop.Scripting
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports PureComponents.NicePanel

Partial Public Class PCFFOR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents miArquivo As System.Windows.Forms.MenuItem
    Friend WithEvents miStatus As System.Windows.Forms.MenuItem
    Friend WithEvents miSeq As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqFor As System.Windows.Forms.MenuItem
    Friend WithEvents miSeqNome As System.Windows.Forms.MenuItem
    Friend WithEvents ContextFor As System.Windows.Forms.ContextMenu
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents miActivities As System.Windows.Forms.MenuItem
    Friend WithEvents miAddress As System.Windows.Forms.MenuItem
    Friend WithEvents miMem As System.Windows.Forms.MenuItem
    Friend WithEvents miFind As System.Windows.Forms.MenuItem

    Dim str As String
    Dim mAfterScroll As Boolean = False
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer

    ''' <summary>
    ''' Every WithEvents field above stays Nothing until InitializeComponent runs, so that call must
    ''' come first in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit Dispose; on the finalizer path they
        ' may already be collected.
        If disposing Then
            ' The check skips the call when no container was ever assigned.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's own resources are always freed.
        MyBase.Dispose(disposing)
    End Sub

End Class
