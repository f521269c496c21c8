<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF783_Delete_Pagamento
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.sAccount = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDocum = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sBank = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sValue = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Conta"
        '
        'sAccount
        '
        Me.sAccount.Location = New System.Drawing.Point(136, 16)
        Me.sAccount.Name = "sAccount"
        Me.sAccount.Size = New System.Drawing.Size(300, 20)
        Me.sAccount.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Data"
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(136, 44)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(90, 20)
        Me.sDate.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Documento"
        '
        'sDocum
        '
        Me.sDocum.Location = New System.Drawing.Point(136, 72)
        Me.sDocum.Name = "sDocum"
        Me.sDocum.Size = New System.Drawing.Size(90, 20)
        Me.sDocum.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Banco"
        '
        'sBank
        '
        Me.sBank.Location = New System.Drawing.Point(136, 100)
        Me.sBank.Name = "sBank"
        Me.sBank.Size = New System.Drawing.Size(200, 20)
        Me.sBank.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Valor"
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(136, 128)
        Me.sValue.Name = "sValue"
        Me.sValue.Size = New System.Drawing.Size(120, 20)
        Me.sValue.Text = ""
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 164)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 32)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Elimina"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 164)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Desiste"
        '
        'PCF783_Delete_Pagamento
        '
        Me.ClientSize = New System.Drawing.Size(456, 208)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sAccount, Me.Label2, Me.sDate, Me.Label3, Me.sDocum, Me.Label4, Me.sBank, Me.Label5, Me.sValue, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "PCF783_Delete_Pagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elimina Pagamento"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sAccount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDocum As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sBank As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sValue As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
