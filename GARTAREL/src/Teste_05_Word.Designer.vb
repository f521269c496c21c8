Partial Class Teste_05_Word
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnBrowseSQL As System.Windows.Forms.Button
    Friend WithEvents btnRegistryUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCreateWordDoc As System.Windows.Forms.Button
    Friend WithEvents btnCheckApps As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teste_05_Word))
        Me.btnBrowseSQL = New System.Windows.Forms.Button
        Me.btnRegistryUpdate = New System.Windows.Forms.Button
        Me.btnCreateWordDoc = New System.Windows.Forms.Button
        Me.btnCheckApps = New System.Windows.Forms.Button
        Me.btnReturn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnBrowseSQL
        '
        Me.btnBrowseSQL.Location = New System.Drawing.Point(52, 144)
        Me.btnBrowseSQL.Name = "btnBrowseSQL"
        Me.btnBrowseSQL.Size = New System.Drawing.Size(204, 40)
        Me.btnBrowseSQL.TabIndex = 0
        Me.btnBrowseSQL.Text = "Browse NORVALIA usando SQL"
        '
        'btnRegistryUpdate
        '
        Me.btnRegistryUpdate.Location = New System.Drawing.Point(52, 200)
        Me.btnRegistryUpdate.Name = "btnRegistryUpdate"
        Me.btnRegistryUpdate.Size = New System.Drawing.Size(204, 44)
        Me.btnRegistryUpdate.TabIndex = 2
        Me.btnRegistryUpdate.Text = "Actualiza o Registry"
        '
        'btnCreateWordDoc
        '
        Me.btnCreateWordDoc.Location = New System.Drawing.Point(52, 88)
        Me.btnCreateWordDoc.Name = "btnCreateWordDoc"
        Me.btnCreateWordDoc.Size = New System.Drawing.Size(204, 40)
        Me.btnCreateWordDoc.TabIndex = 3
        Me.btnCreateWordDoc.Text = "Acesso directo ao Word"
        '
        'btnCheckApps
        '
        Me.btnCheckApps.Location = New System.Drawing.Point(52, 32)
        Me.btnCheckApps.Name = "btnCheckApps"
        Me.btnCheckApps.Size = New System.Drawing.Size(204, 40)
        Me.btnCheckApps.TabIndex = 4
        Me.btnCheckApps.Text = "Teste Aplicações Instaladas"
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(52, 276)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(204, 40)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Return"
        '
        'Teste_05_Word
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(318, 358)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnCheckApps)
        Me.Controls.Add(Me.btnCreateWordDoc)
        Me.Controls.Add(Me.btnRegistryUpdate)
        Me.Controls.Add(Me.btnBrowseSQL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Teste_05_Word"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teste5_Word"
        Me.ResumeLayout(False)

    End Sub

End Class
