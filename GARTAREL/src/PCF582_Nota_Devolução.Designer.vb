<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF582_Nota_Devolução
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sRecNum = New System.Windows.Forms.TextBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.lInfo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sMotivo = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Recibo Nº"
        '
        'sRecNum
        '
        Me.sRecNum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sRecNum.Location = New System.Drawing.Point(100, 13)
        Me.sRecNum.MaxLength = 8
        Me.sRecNum.Name = "sRecNum"
        Me.sRecNum.Size = New System.Drawing.Size(96, 20)
        Me.sRecNum.TabIndex = 0
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(208, 9)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(96, 28)
        Me.btnFind.TabIndex = 1
        Me.btnFind.Text = "Procura"
        '
        'lInfo
        '
        Me.lInfo.Location = New System.Drawing.Point(16, 44)
        Me.lInfo.Name = "lInfo"
        Me.lInfo.Size = New System.Drawing.Size(408, 40)
        Me.lInfo.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Motivo"
        '
        'sMotivo
        '
        Me.sMotivo.Location = New System.Drawing.Point(100, 89)
        Me.sMotivo.MaxLength = 38
        Me.sMotivo.Name = "sMotivo"
        Me.sMotivo.Size = New System.Drawing.Size(324, 20)
        Me.sMotivo.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Enabled = False
        Me.btnOK.Location = New System.Drawing.Point(100, 124)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(130, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "Regista Devolução"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(244, 124)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 32)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "Retorna"
        '
        'PCF582_Nota_Devolução
        '
        Me.AcceptButton = Me.btnFind
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(440, 168)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sRecNum)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.lInfo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sMotivo)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCF582_Nota_Devolução"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nota de Devolução"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sRecNum As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents lInfo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sMotivo As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
