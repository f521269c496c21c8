<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PCFSYS_Login
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sOper As System.Windows.Forms.TextBox
    Friend WithEvents sPass As System.Windows.Forms.TextBox
    Friend WithEvents btnEntrar As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sOper = New System.Windows.Forms.TextBox()
        Me.sPass = New System.Windows.Forms.TextBox()
        Me.btnEntrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(24, 16)
        Me.Label4.Size = New System.Drawing.Size(340, 40)
        Me.Label4.Text = "Sistema Lasernet"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 76)
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.Text = "Operador"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sOper
        '
        Me.sOper.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sOper.Location = New System.Drawing.Point(112, 76)
        Me.sOper.MaxLength = 4
        Me.sOper.Size = New System.Drawing.Size(60, 22)
        Me.sOper.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 108)
        Me.Label2.Size = New System.Drawing.Size(80, 22)
        Me.Label2.Text = "Password"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPass
        '
        Me.sPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sPass.Location = New System.Drawing.Point(112, 108)
        Me.sPass.MaxLength = 8
        Me.sPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sPass.Size = New System.Drawing.Size(90, 22)
        Me.sPass.TabIndex = 1
        '
        'btnEntrar
        '
        Me.btnEntrar.Location = New System.Drawing.Point(224, 106)
        Me.btnEntrar.Size = New System.Drawing.Size(80, 26)
        Me.btnEntrar.TabIndex = 2
        Me.btnEntrar.Text = "Entrar"
        '
        'PCFSYS_Login
        '
        Me.ClientSize = New System.Drawing.Size(380, 160)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sOper)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sPass)
        Me.Controls.Add(Me.btnEntrar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PCFSYS_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
