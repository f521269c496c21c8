<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFS30_Sumario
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
        Me.lblBank = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sSaldoIni = New System.Windows.Forms.Label()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sTotCred = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sTotDeb = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sSaldo = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBank
        '
        Me.lblBank.Location = New System.Drawing.Point(8, 8)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(504, 24)
        Me.lblBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Saldo inicial"
        '
        'sSaldoIni
        '
        Me.sSaldoIni.Location = New System.Drawing.Point(128, 36)
        Me.sSaldoIni.Name = "sSaldoIni"
        Me.sSaldoIni.Size = New System.Drawing.Size(250, 20)
        Me.sSaldoIni.Text = ""
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.MultiSelect = False
        Me.Grid1.Location = New System.Drawing.Point(8, 60)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(504, 300)
        Me.Grid1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Créditos"
        '
        'sTotCred
        '
        Me.sTotCred.Location = New System.Drawing.Point(128, 368)
        Me.sTotCred.Name = "sTotCred"
        Me.sTotCred.Size = New System.Drawing.Size(120, 20)
        Me.sTotCred.Text = ""
        Me.sTotCred.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Débitos"
        '
        'sTotDeb
        '
        Me.sTotDeb.Location = New System.Drawing.Point(128, 392)
        Me.sTotDeb.Name = "sTotDeb"
        Me.sTotDeb.Size = New System.Drawing.Size(120, 20)
        Me.sTotDeb.Text = ""
        Me.sTotDeb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(260, 368)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Saldo"
        '
        'sSaldo
        '
        Me.sSaldo.Location = New System.Drawing.Point(360, 368)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.Size = New System.Drawing.Size(120, 20)
        Me.sSaldo.Text = ""
        Me.sSaldo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(412, 416)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 32)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "Retorna"
        '
        'PCFS30_Sumario
        '
        Me.ClientSize = New System.Drawing.Size(520, 456)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblBank, Me.Label1, Me.sSaldoIni, Me.Grid1, Me.Label2, Me.sTotCred, Me.Label3, Me.sTotDeb, Me.Label4, Me.sSaldo, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFS30_Sumario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sumário da Conta"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sSaldoIni As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sTotCred As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sTotDeb As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sSaldo As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
