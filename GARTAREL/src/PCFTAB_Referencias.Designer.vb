<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFTAB_Referencias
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
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnMod = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sRef = New System.Windows.Forms.TextBox()
        Me.sEmbala = New System.Windows.Forms.TextBox()
        Me.sProduct = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Columns.Add("Referência", 150)
        Me.ListView1.Columns.Add("Emb.", 50)
        Me.ListView1.Columns.Add("Produto", 120)
        Me.ListView1.Columns.Add("Nome", 240)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(8, 8)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(584, 300)
        Me.ListView1.TabIndex = 0
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(8, 316)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 30)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Adiciona"
        '
        'btnMod
        '
        Me.btnMod.Location = New System.Drawing.Point(112, 316)
        Me.btnMod.Name = "btnMod"
        Me.btnMod.Size = New System.Drawing.Size(96, 30)
        Me.btnMod.TabIndex = 2
        Me.btnMod.Text = "Modifica"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(216, 316)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(96, 30)
        Me.btnDel.TabIndex = 3
        Me.btnDel.Text = "Elimina"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(496, 316)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 30)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "Retorna"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sRef)
        Me.GroupBox1.Controls.Add(Me.sEmbala)
        Me.GroupBox1.Controls.Add(Me.sProduct)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 352)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(584, 64)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Referência"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 16)
        Me.Label1.Text = "Referência"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(168, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.Text = "Emb."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(226, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 16)
        Me.Label3.Text = "Produto"
        '
        'sRef
        '
        Me.sRef.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sRef.Location = New System.Drawing.Point(8, 34)
        Me.sRef.MaxLength = 20
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(150, 20)
        Me.sRef.TabIndex = 0
        '
        'sEmbala
        '
        Me.sEmbala.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sEmbala.Location = New System.Drawing.Point(168, 34)
        Me.sEmbala.MaxLength = 3
        Me.sEmbala.Name = "sEmbala"
        Me.sEmbala.Size = New System.Drawing.Size(50, 20)
        Me.sEmbala.TabIndex = 1
        '
        'sProduct
        '
        Me.sProduct.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sProduct.Location = New System.Drawing.Point(226, 34)
        Me.sProduct.MaxLength = 16
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(130, 20)
        Me.sProduct.TabIndex = 2
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(376, 28)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 30)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Grava"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 28)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 30)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Desiste"
        '
        'PCFTAB_Referencias
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(600, 424)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnMod)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFTAB_Referencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tabela de Referências"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnMod As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sRef As System.Windows.Forms.TextBox
    Friend WithEvents sEmbala As System.Windows.Forms.TextBox
    Friend WithEvents sProduct As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
