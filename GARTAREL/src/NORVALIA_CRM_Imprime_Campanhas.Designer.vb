<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NORVALIA_CRM_Imprime_Campanhas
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
        Me.sMapName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sFrom = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sTo = New System.Windows.Forms.TextBox()
        Me.sAll = New System.Windows.Forms.CheckBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Nome do mapa"
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(120, 16)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.Size = New System.Drawing.Size(240, 20)
        Me.sMapName.TabIndex = 0
        Me.sMapName.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Desde"
        '
        'sFrom
        '
        Me.sFrom.Location = New System.Drawing.Point(120, 44)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.Size = New System.Drawing.Size(90, 20)
        Me.sFrom.TabIndex = 1
        Me.sFrom.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Até"
        '
        'sTo
        '
        Me.sTo.Location = New System.Drawing.Point(120, 72)
        Me.sTo.Name = "sTo"
        Me.sTo.Size = New System.Drawing.Size(90, 20)
        Me.sTo.TabIndex = 2
        Me.sTo.Text = ""
        '
        'sAll
        '
        Me.sAll.Location = New System.Drawing.Point(120, 100)
        Me.sAll.Name = "sAll"
        Me.sAll.Size = New System.Drawing.Size(240, 20)
        Me.sAll.TabIndex = 3
        Me.sAll.Text = "Todas as situações (não só abertas)"
        Me.sAll.Checked = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(160, 148)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Imprime"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(264, 148)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Desiste"
        '
        'NORVALIA_CRM_Imprime_Campanhas
        '
        Me.ClientSize = New System.Drawing.Size(376, 192)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sMapName, Me.Label2, Me.sFrom, Me.Label3, Me.sTo, Me.sAll, Me.btnPrint, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "NORVALIA_CRM_Imprime_Campanhas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Campanhas"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sMapName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.TextBox
    Friend WithEvents sAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
