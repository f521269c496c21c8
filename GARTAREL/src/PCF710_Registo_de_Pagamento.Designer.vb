<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF710_Registo_de_Pagamento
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
        Me.sTipo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sAccount = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sAberto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sDocum = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sMethod = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sBank = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sValue = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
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
        'sTipo
        '
        Me.sTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sTipo.Location = New System.Drawing.Point(136, 16)
        Me.sTipo.Name = "sTipo"
        Me.sTipo.Size = New System.Drawing.Size(150, 21)
        Me.sTipo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Fornecedor"
        '
        'sAccount
        '
        Me.sAccount.Location = New System.Drawing.Point(136, 44)
        Me.sAccount.Name = "sAccount"
        Me.sAccount.Size = New System.Drawing.Size(90, 20)
        Me.sAccount.TabIndex = 1
        Me.sAccount.Text = ""
        Me.sAccount.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sAccount.MaxLength = 8
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(232, 44)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(216, 20)
        Me.lblName.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Em aberto"
        '
        'sAberto
        '
        Me.sAberto.Location = New System.Drawing.Point(136, 72)
        Me.sAberto.Name = "sAberto"
        Me.sAberto.Size = New System.Drawing.Size(120, 20)
        Me.sAberto.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Data"
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(136, 100)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(90, 20)
        Me.sDate.TabIndex = 2
        Me.sDate.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Documento"
        '
        'sDocum
        '
        Me.sDocum.Location = New System.Drawing.Point(136, 128)
        Me.sDocum.Name = "sDocum"
        Me.sDocum.Size = New System.Drawing.Size(90, 20)
        Me.sDocum.TabIndex = 3
        Me.sDocum.Text = ""
        Me.sDocum.MaxLength = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Método"
        '
        'sMethod
        '
        Me.sMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sMethod.Location = New System.Drawing.Point(136, 156)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.Size = New System.Drawing.Size(200, 21)
        Me.sMethod.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Text = "Banco"
        '
        'sBank
        '
        Me.sBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sBank.Location = New System.Drawing.Point(136, 184)
        Me.sBank.Name = "sBank"
        Me.sBank.Size = New System.Drawing.Size(300, 21)
        Me.sBank.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Text = "Valor"
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(136, 212)
        Me.sValue.Name = "sValue"
        Me.sValue.Size = New System.Drawing.Size(120, 20)
        Me.sValue.TabIndex = 6
        Me.sValue.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Text = "Referência"
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(136, 240)
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(200, 20)
        Me.sRef.TabIndex = 7
        Me.sRef.Text = ""
        Me.sRef.MaxLength = 20
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(240, 272)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 32)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Salva"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Desiste"
        '
        'PCF710_Registo_de_Pagamento
        '
        Me.ClientSize = New System.Drawing.Size(456, 312)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sTipo, Me.Label2, Me.sAccount, Me.lblName, Me.Label3, Me.sAberto, Me.Label4, Me.sDate, Me.Label5, Me.sDocum, Me.Label6, Me.sMethod, Me.Label7, Me.sBank, Me.Label8, Me.sValue, Me.Label9, Me.sRef, Me.btnSave, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "PCF710_Registo_de_Pagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registo de Pagamento"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sAccount As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sAberto As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDocum As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sBank As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sValue As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sRef As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
