<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Teste_10_Memos
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado no Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClientCode = New System.Windows.Forms.Button()
        Me.btnIndex = New System.Windows.Forms.Button()
        Me.btnCriaMemos = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnClientCode
        '
        Me.btnClientCode.Location = New System.Drawing.Point(333, 258)
        Me.btnClientCode.Name = "btnClientCode"
        Me.btnClientCode.Size = New System.Drawing.Size(90, 33)
        Me.btnClientCode.TabIndex = 190
        Me.btnClientCode.Text = "Atribui Cliente"
        '
        'btnIndex
        '
        Me.btnIndex.Location = New System.Drawing.Point(232, 257)
        Me.btnIndex.Name = "btnIndex"
        Me.btnIndex.Size = New System.Drawing.Size(90, 33)
        Me.btnIndex.TabIndex = 189
        Me.btnIndex.Text = "Indexa"
        '
        'btnCriaMemos
        '
        Me.btnCriaMemos.Location = New System.Drawing.Point(431, 258)
        Me.btnCriaMemos.Name = "btnCriaMemos"
        Me.btnCriaMemos.Size = New System.Drawing.Size(90, 33)
        Me.btnCriaMemos.TabIndex = 191
        Me.btnCriaMemos.Text = "Cria Memos"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(532, 258)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(90, 33)
        Me.btnReturn.TabIndex = 192
        Me.btnReturn.Text = "Saída"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(108, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(587, 51)
        Me.Label1.TabIndex = 193
        Me.Label1.Text = "Label1"
        '
        'Teste_10_Memos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 324)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnCriaMemos)
        Me.Controls.Add(Me.btnClientCode)
        Me.Controls.Add(Me.btnIndex)
        Me.Name = "Teste_10_Memos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teste10_Chat_Server"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClientCode As System.Windows.Forms.Button
    Friend WithEvents btnIndex As System.Windows.Forms.Button
    Friend WithEvents btnCriaMemos As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
