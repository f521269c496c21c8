<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF130_Novo_a_Partir_de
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
        Me.rbGR = New System.Windows.Forms.RadioButton()
        Me.rbEnc = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sFromNum = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 22)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Nova Fatura a partir de:"
        '
        'rbGR
        '
        Me.rbGR.Checked = True
        Me.rbGR.Location = New System.Drawing.Point(32, 36)
        Me.rbGR.Name = "rbGR"
        Me.rbGR.Size = New System.Drawing.Size(130, 20)
        Me.rbGR.TabIndex = 0
        Me.rbGR.TabStop = True
        Me.rbGR.Text = "Guia de Remessa"
        '
        'rbEnc
        '
        Me.rbEnc.Location = New System.Drawing.Point(172, 36)
        Me.rbEnc.Name = "rbEnc"
        Me.rbEnc.Size = New System.Drawing.Size(130, 20)
        Me.rbEnc.TabIndex = 1
        Me.rbEnc.Text = "Encomenda"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Número do Documento"
        '
        'sFromNum
        '
        Me.sFromNum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sFromNum.Location = New System.Drawing.Point(172, 67)
        Me.sFromNum.MaxLength = 8
        Me.sFromNum.Name = "sFromNum"
        Me.sFromNum.Size = New System.Drawing.Size(96, 20)
        Me.sFromNum.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(56, 104)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(168, 104)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Desiste"
        '
        'PCF130_Novo_a_Partir_de
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(320, 148)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbGR)
        Me.Controls.Add(Me.rbEnc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sFromNum)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCF130_Novo_a_Partir_de"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Novo a Partir de"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbGR As System.Windows.Forms.RadioButton
    Friend WithEvents rbEnc As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sFromNum As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
