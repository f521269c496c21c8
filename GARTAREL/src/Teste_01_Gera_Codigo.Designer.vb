<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teste_01_Gera_Codigo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sFiles As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEcran As System.Windows.Forms.RadioButton
    Friend WithEvents sMemoria As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sSelect As System.Windows.Forms.Button
    Friend WithEvents btnStru As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teste_01_Gera_Codigo))
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.sFiles = New AxPOWEREDITLib.AxPowerEdit
        Me.sEcran = New System.Windows.Forms.RadioButton
        Me.sMemoria = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.sSelect = New System.Windows.Forms.Button
        Me.btnStru = New System.Windows.Forms.Button
        CType(Me.sFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(53, 115)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(93, 33)
        Me.btnRead.TabIndex = 0
        Me.btnRead.Text = "Gera sx_Gets"
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(158, 115)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(90, 33)
        Me.btnWrite.TabIndex = 2
        Me.btnWrite.Text = "Gera sx_Puts"
        '
        'sFiles
        '
        Me.sFiles.Location = New System.Drawing.Point(41, 24)
        Me.sFiles.Name = "sFiles"
        Me.sFiles.OcxState = CType(resources.GetObject("sFiles.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFiles.Size = New System.Drawing.Size(304, 22)
        Me.sFiles.TabIndex = 172
        '
        'sEcran
        '
        Me.sEcran.Location = New System.Drawing.Point(21, 15)
        Me.sEcran.Name = "sEcran"
        Me.sEcran.Size = New System.Drawing.Size(115, 20)
        Me.sEcran.TabIndex = 173
        Me.sEcran.Text = "Campos do ecrã"
        '
        'sMemoria
        '
        Me.sMemoria.Location = New System.Drawing.Point(141, 14)
        Me.sMemoria.Name = "sMemoria"
        Me.sMemoria.Size = New System.Drawing.Size(149, 24)
        Me.sMemoria.TabIndex = 174
        Me.sMemoria.Text = "Variáveis de Memória"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sEcran)
        Me.GroupBox1.Controls.Add(Me.sMemoria)
        Me.GroupBox1.Location = New System.Drawing.Point(52, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 48)
        Me.GroupBox1.TabIndex = 175
        Me.GroupBox1.TabStop = False
        '
        'sSelect
        '
        Me.sSelect.Location = New System.Drawing.Point(346, 24)
        Me.sSelect.Name = "sSelect"
        Me.sSelect.Size = New System.Drawing.Size(21, 22)
        Me.sSelect.TabIndex = 176
        Me.sSelect.Text = "..."
        '
        'btnStru
        '
        Me.btnStru.Location = New System.Drawing.Point(266, 115)
        Me.btnStru.Name = "btnStru"
        Me.btnStru.Size = New System.Drawing.Size(90, 33)
        Me.btnStru.TabIndex = 177
        Me.btnStru.Text = "Gera Stru"
        '
        'Teste1_Gera_Codigo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(419, 176)
        Me.Controls.Add(Me.btnStru)
        Me.Controls.Add(Me.sSelect)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sFiles)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.btnRead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Teste1_Gera_Codigo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gera Código"
        CType(Me.sFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
