<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teste_09_xHarbour
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teste_09_xHarbour))
        Me.sSelect = New System.Windows.Forms.Button
        Me.sFiles = New AxPOWEREDITLib.AxPowerEdit
        Me.sBox1 = New AxPOWEREDITLib.AxPowerEdit
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.sBox2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnClear2 = New System.Windows.Forms.Button
        Me.btnClear1 = New System.Windows.Forms.Button
        CType(Me.sFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sSelect
        '
        Me.sSelect.Location = New System.Drawing.Point(325, 18)
        Me.sSelect.Name = "sSelect"
        Me.sSelect.Size = New System.Drawing.Size(21, 22)
        Me.sSelect.TabIndex = 178
        Me.sSelect.Text = "..."
        '
        'sFiles
        '
        Me.sFiles.Location = New System.Drawing.Point(20, 18)
        Me.sFiles.Name = "sFiles"
        Me.sFiles.OcxState = CType(resources.GetObject("sFiles.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFiles.Size = New System.Drawing.Size(304, 22)
        Me.sFiles.TabIndex = 177
        '
        'sBox1
        '
        Me.sBox1.Location = New System.Drawing.Point(16, 181)
        Me.sBox1.Name = "sBox1"
        Me.sBox1.OcxState = CType(resources.GetObject("sBox1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBox1.Size = New System.Drawing.Size(259, 486)
        Me.sBox1.TabIndex = 180
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(130, 51)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 33)
        Me.btnOK.TabIndex = 181
        Me.btnOK.Text = "OK"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(241, 51)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 33)
        Me.btnSave.TabIndex = 182
        Me.btnSave.Text = "Salva"
        '
        'sBox2
        '
        Me.sBox2.Location = New System.Drawing.Point(673, 180)
        Me.sBox2.Name = "sBox2"
        Me.sBox2.OcxState = CType(resources.GetObject("sBox2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBox2.Size = New System.Drawing.Size(261, 486)
        Me.sBox2.TabIndex = 183
        '
        'Grid1
        '
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.MultiColumn
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Manual
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(284, 181)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 300
        Me.Grid1.Rows.DefaultSize = 19
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.Size = New System.Drawing.Size(384, 485)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 184
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Silver
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 27)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Projecto Original"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(286, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(212, 27)
        Me.Label2.TabIndex = 186
        Me.Label2.Text = "Lista de Programas"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(672, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 27)
        Me.Label3.TabIndex = 187
        Me.Label3.Text = "Novo Projecto"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(354, 51)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(90, 33)
        Me.btnExit.TabIndex = 188
        Me.btnExit.Text = "Saída"
        '
        'btnClear2
        '
        Me.btnClear2.Location = New System.Drawing.Point(841, 145)
        Me.btnClear2.Name = "btnClear2"
        Me.btnClear2.Size = New System.Drawing.Size(90, 33)
        Me.btnClear2.TabIndex = 189
        Me.btnClear2.Text = "Limpa"
        '
        'btnClear1
        '
        Me.btnClear1.Location = New System.Drawing.Point(183, 146)
        Me.btnClear1.Name = "btnClear1"
        Me.btnClear1.Size = New System.Drawing.Size(90, 33)
        Me.btnClear1.TabIndex = 190
        Me.btnClear1.Text = "Limpa"
        '
        'Teste_09_xHarbour
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 679)
        Me.Controls.Add(Me.btnClear1)
        Me.Controls.Add(Me.btnClear2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.sBox2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.sBox1)
        Me.Controls.Add(Me.sSelect)
        Me.Controls.Add(Me.sFiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Teste_09_xHarbour"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teste9_xHarbour"
        CType(Me.sFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sSelect As System.Windows.Forms.Button
    Friend WithEvents sFiles As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBox1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents sBox2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnClear2 As System.Windows.Forms.Button
    Friend WithEvents btnClear1 As System.Windows.Forms.Button
End Class
