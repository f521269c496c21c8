<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFTOT_Contas_a_Receber
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.lVenc = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Columns.Add("", 120)
        Me.ListView1.Columns.Add("Nº Docs", 60, System.Windows.Forms.HorizontalAlignment.Right)
        Me.ListView1.Columns.Add("Valor", 100, System.Windows.Forms.HorizontalAlignment.Right)
        Me.ListView1.Columns.Add("Pago", 100, System.Windows.Forms.HorizontalAlignment.Right)
        Me.ListView1.Columns.Add("Em Dívida", 100, System.Windows.Forms.HorizontalAlignment.Right)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(8, 8)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(488, 108)
        Me.ListView1.TabIndex = 1
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'lVenc
        '
        Me.lVenc.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lVenc.Location = New System.Drawing.Point(8, 122)
        Me.lVenc.Name = "lVenc"
        Me.lVenc.Size = New System.Drawing.Size(488, 22)
        Me.lVenc.TabIndex = 2
        Me.lVenc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(204, 150)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 32)
        Me.btnReturn.TabIndex = 0
        Me.btnReturn.Text = "Retorna"
        '
        'PCFTOT_Contas_a_Receber
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(504, 190)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.lVenc)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFTOT_Contas_a_Receber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Totais de Contas a Receber"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents lVenc As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
