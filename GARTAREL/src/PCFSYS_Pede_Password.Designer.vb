<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Pede_Password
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
        Me.lMsg = New System.Windows.Forms.Label()
        Me.lVal = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sOper = New System.Windows.Forms.TextBox()
        Me.sPass = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lMsg
        '
        Me.lMsg.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lMsg.ForeColor = System.Drawing.Color.DarkRed
        Me.lMsg.Location = New System.Drawing.Point(12, 9)
        Me.lMsg.Name = "lMsg"
        Me.lMsg.Size = New System.Drawing.Size(376, 48)
        Me.lMsg.TabIndex = 6
        Me.lMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lVal
        '
        Me.lVal.Location = New System.Drawing.Point(12, 60)
        Me.lVal.Name = "lVal"
        Me.lVal.Size = New System.Drawing.Size(376, 18)
        Me.lVal.TabIndex = 7
        Me.lVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Códº Operador (Supervisor)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Palavra Passe de Desbloqueio"
        '
        'sOper
        '
        Me.sOper.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sOper.Location = New System.Drawing.Point(220, 89)
        Me.sOper.MaxLength = 4
        Me.sOper.Name = "sOper"
        Me.sOper.Size = New System.Drawing.Size(80, 20)
        Me.sOper.TabIndex = 0
        '
        'sPass
        '
        Me.sPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sPass.Location = New System.Drawing.Point(220, 119)
        Me.sPass.MaxLength = 8
        Me.sPass.Name = "sPass"
        Me.sPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sPass.Size = New System.Drawing.Size(80, 20)
        Me.sPass.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(96, 156)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "Autoriza"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(208, 156)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Desiste"
        '
        'PCFSYS_Pede_Password
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.lMsg)
        Me.Controls.Add(Me.lVal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sOper)
        Me.Controls.Add(Me.sPass)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "PCFSYS_Pede_Password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autorização do Supervisor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lMsg As System.Windows.Forms.Label
    Friend WithEvents lVal As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sOper As System.Windows.Forms.TextBox
    Friend WithEvents sPass As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
