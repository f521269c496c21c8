<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF782_Mod_Pagamento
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
        Me.sDate = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDocum = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sMethod = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sBank = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sValue = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sRef = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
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
        Me.sDate.TabIndex = 0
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
        Me.sDocum.TabIndex = 1
        Me.sDocum.Text = ""
        Me.sDocum.MaxLength = 8
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Método"
        '
        'sMethod
        '
        Me.sMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sMethod.Location = New System.Drawing.Point(136, 100)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.Size = New System.Drawing.Size(200, 21)
        Me.sMethod.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Banco"
        '
        'sBank
        '
        Me.sBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sBank.Location = New System.Drawing.Point(136, 128)
        Me.sBank.Name = "sBank"
        Me.sBank.Size = New System.Drawing.Size(300, 21)
        Me.sBank.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Valor"
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(136, 156)
        Me.sValue.Name = "sValue"
        Me.sValue.Size = New System.Drawing.Size(120, 20)
        Me.sValue.TabIndex = 4
        Me.sValue.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Text = "Referência"
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(136, 184)
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(200, 20)
        Me.sRef.TabIndex = 5
        Me.sRef.Text = ""
        Me.sRef.MaxLength = 20
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(240, 204)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 28)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Salva"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 204)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 28)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Desiste"
        '
        'PCF782_Mod_Pagamento
        '
        Me.ClientSize = New System.Drawing.Size(456, 236)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sAccount, Me.Label2, Me.sDate, Me.Label3, Me.sDocum, Me.Label4, Me.sMethod, Me.Label5, Me.sBank, Me.Label6, Me.sValue, Me.Label7, Me.sRef, Me.btnSave, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "PCF782_Mod_Pagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica Pagamento"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sAccount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDocum As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sBank As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sValue As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sRef As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
