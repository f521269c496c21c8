<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFFOR_Conta_Corrente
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
        Me.lblConta = New System.Windows.Forms.Label()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sTotDeb = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sTotCred = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sSaldo = New System.Windows.Forms.Label()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblConta
        '
        Me.lblConta.Location = New System.Drawing.Point(8, 8)
        Me.lblConta.Name = "lblConta"
        Me.lblConta.Size = New System.Drawing.Size(760, 24)
        Me.lblConta.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.MultiSelect = False
        Me.Grid1.Location = New System.Drawing.Point(8, 40)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(760, 400)
        Me.Grid1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 452)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "Débitos"
        '
        'sTotDeb
        '
        Me.sTotDeb.Location = New System.Drawing.Point(88, 452)
        Me.sTotDeb.Name = "sTotDeb"
        Me.sTotDeb.Size = New System.Drawing.Size(110, 20)
        Me.sTotDeb.Text = ""
        Me.sTotDeb.TextAlign =  System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(216, 452)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "Créditos"
        '
        'sTotCred
        '
        Me.sTotCred.Location = New System.Drawing.Point(296, 452)
        Me.sTotCred.Name = "sTotCred"
        Me.sTotCred.Size = New System.Drawing.Size(110, 20)
        Me.sTotCred.Text = ""
        Me.sTotCred.TextAlign =  System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(424, 452)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Text = "Saldo"
        '
        'sSaldo
        '
        Me.sSaldo.Location = New System.Drawing.Point(504, 452)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.Size = New System.Drawing.Size(110, 20)
        Me.sSaldo.Text = ""
        Me.sSaldo.TextAlign =  System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(440, 484)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(100, 32)
        Me.btnPrev.TabIndex = 1
        Me.btnPrev.Text = "Anterior"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(552, 484)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(100, 32)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "Seguinte"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(668, 484)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 32)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "Retorna"
        '
        'PCFFOR_Conta_Corrente
        '
        Me.ClientSize = New System.Drawing.Size(776, 524)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblConta, Me.Grid1, Me.Label1, Me.sTotDeb, Me.Label2, Me.sTotCred, Me.Label3, Me.sSaldo, Me.btnPrev, Me.btnNext, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFFOR_Conta_Corrente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conta Corrente de Fornecedor"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblConta As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sTotDeb As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sTotCred As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sSaldo As System.Windows.Forms.Label
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
