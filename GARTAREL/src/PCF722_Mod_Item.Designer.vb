<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF722_Mod_Item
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
        Me.sDocum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sEntryDt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sVencDt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sPrevDt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sDescr = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sClass = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sValue = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sDesc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sPago = New System.Windows.Forms.Label()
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
        Me.Label2.Text = "Documento"
        '
        'sDocum
        '
        Me.sDocum.Location = New System.Drawing.Point(136, 44)
        Me.sDocum.Name = "sDocum"
        Me.sDocum.Size = New System.Drawing.Size(90, 20)
        Me.sDocum.TabIndex = 0
        Me.sDocum.Text = ""
        Me.sDocum.MaxLength = 8
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Data Documento"
        '
        'sEntryDt
        '
        Me.sEntryDt.Location = New System.Drawing.Point(136, 72)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.Size = New System.Drawing.Size(90, 20)
        Me.sEntryDt.TabIndex = 1
        Me.sEntryDt.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Data Vencimento"
        '
        'sVencDt
        '
        Me.sVencDt.Location = New System.Drawing.Point(136, 100)
        Me.sVencDt.Name = "sVencDt"
        Me.sVencDt.Size = New System.Drawing.Size(90, 20)
        Me.sVencDt.TabIndex = 2
        Me.sVencDt.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Data Agendada"
        '
        'sPrevDt
        '
        Me.sPrevDt.Location = New System.Drawing.Point(136, 128)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.Size = New System.Drawing.Size(90, 20)
        Me.sPrevDt.TabIndex = 3
        Me.sPrevDt.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Descrição"
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(136, 156)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.Size = New System.Drawing.Size(300, 20)
        Me.sDescr.TabIndex = 4
        Me.sDescr.Text = ""
        Me.sDescr.MaxLength = 50
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Text = "Classe"
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(136, 184)
        Me.sClass.Name = "sClass"
        Me.sClass.Size = New System.Drawing.Size(50, 20)
        Me.sClass.TabIndex = 5
        Me.sClass.Text = ""
        Me.sClass.MaxLength = 3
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
        Me.Label9.Text = "Desconto"
        '
        'sDesc
        '
        Me.sDesc.Location = New System.Drawing.Point(136, 240)
        Me.sDesc.Name = "sDesc"
        Me.sDesc.Size = New System.Drawing.Size(120, 20)
        Me.sDesc.TabIndex = 7
        Me.sDesc.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 268)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.Text = "Pago"
        '
        'sPago
        '
        Me.sPago.Location = New System.Drawing.Point(136, 268)
        Me.sPago.Name = "sPago"
        Me.sPago.Size = New System.Drawing.Size(120, 20)
        Me.sPago.Text = ""
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(240, 304)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 32)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Salva"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(344, 304)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Desiste"
        '
        'PCF722_Mod_Item
        '
        Me.ClientSize = New System.Drawing.Size(456, 348)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sAccount, Me.Label2, Me.sDocum, Me.Label3, Me.sEntryDt, Me.Label4, Me.sVencDt, Me.Label5, Me.sPrevDt, Me.Label6, Me.sDescr, Me.Label7, Me.sClass, Me.Label8, Me.sValue, Me.Label9, Me.sDesc, Me.Label10, Me.sPago, Me.btnSave, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "PCF722_Mod_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica Item de Contas a Pagar"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sAccount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDocum As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sEntryDt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sVencDt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sPrevDt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sDescr As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sClass As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sValue As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sPago As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
