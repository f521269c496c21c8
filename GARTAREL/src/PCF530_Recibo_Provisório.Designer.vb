<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF530_Recibo_Provisório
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
        Me.sNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sCopias = New System.Windows.Forms.NumericUpDown()
        Me.rbFormat1 = New System.Windows.Forms.RadioButton()
        Me.rbFormat2 = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.sCopias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Fatura Nº"
        '
        'sNumber
        '
        Me.sNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sNumber.Location = New System.Drawing.Point(150, 15)
        Me.sNumber.MaxLength = 8
        Me.sNumber.Name = "sNumber"
        Me.sNumber.Size = New System.Drawing.Size(96, 20)
        Me.sNumber.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Cópias"
        '
        'sCopias
        '
        Me.sCopias.Location = New System.Drawing.Point(150, 45)
        Me.sCopias.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.sCopias.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.sCopias.Name = "sCopias"
        Me.sCopias.Size = New System.Drawing.Size(48, 20)
        Me.sCopias.TabIndex = 1
        Me.sCopias.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rbFormat1
        '
        Me.rbFormat1.Checked = True
        Me.rbFormat1.Location = New System.Drawing.Point(24, 76)
        Me.rbFormat1.Name = "rbFormat1"
        Me.rbFormat1.Size = New System.Drawing.Size(260, 20)
        Me.rbFormat1.TabIndex = 2
        Me.rbFormat1.TabStop = True
        Me.rbFormat1.Text = "Formato 1 (2 recibos por página)"
        '
        'rbFormat2
        '
        Me.rbFormat2.Location = New System.Drawing.Point(24, 98)
        Me.rbFormat2.Name = "rbFormat2"
        Me.rbFormat2.Size = New System.Drawing.Size(260, 20)
        Me.rbFormat2.TabIndex = 3
        Me.rbFormat2.Text = "Formato 2 (1 recibo por página)"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(40, 132)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Imprime"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(164, 132)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 32)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Retorna"
        '
        'PCF530_Recibo_Provisório
        '
        Me.AcceptButton = Me.btnPrint
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(300, 176)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sCopias)
        Me.Controls.Add(Me.rbFormat1)
        Me.Controls.Add(Me.rbFormat2)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCF530_Recibo_Provisório"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recibo Provisório"
        CType(Me.sCopias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCopias As System.Windows.Forms.NumericUpDown
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
