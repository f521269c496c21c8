<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teste_02_Send_SMS
    Inherits System.Windows.Forms.Form

    Friend WithEvents crView1 As CrystalDecisions.Windows.Forms.CrystalReportViewer

    Public WithEvents oRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents sPhone As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents sSMS As System.Windows.Forms.TextBox
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents btnRead As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Teste_02_Send_SMS))
        Me.sPhone = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.btnSend = New System.Windows.Forms.Button()
        Me.sSMS = New System.Windows.Forms.TextBox()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.crView1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sPhone
        '
        Me.sPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sPhone.Location = New System.Drawing.Point(112, 50)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(165, 29)
        Me.sPhone.TabIndex = 0
        Me.sPhone.Text = "900000000"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(1042, 282)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(120, 32)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(1042, 322)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(120, 32)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save Image"
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(1042, 362)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(120, 32)
        Me.btnRead.TabIndex = 3
        Me.btnRead.Text = "Read Image"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1047, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(141, 142)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(151, 301)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(98, 34)
        Me.btnSend.TabIndex = 24
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'sSMS
        '
        Me.sSMS.Location = New System.Drawing.Point(51, 98)
        Me.sSMS.Multiline = True
        Me.sSMS.Name = "sSMS"
        Me.sSMS.Size = New System.Drawing.Size(300, 170)
        Me.sSMS.TabIndex = 25
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.ColumnInfo = "10,1,0,0,0,85,Columns:"
        Me.C1FlexGrid1.Location = New System.Drawing.Point(1046, 161)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.DefaultSize = 17
        Me.C1FlexGrid1.Size = New System.Drawing.Size(143, 111)
        Me.C1FlexGrid1.TabIndex = 26
        '
        'crView1
        '
        Me.crView1.ActiveViewIndex = -1
        Me.crView1.BackColor = System.Drawing.Color.LightYellow
        Me.crView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.crView1.EnableDrillDown = False
        Me.crView1.ForeColor = System.Drawing.Color.Black
        Me.crView1.Location = New System.Drawing.Point(461, 11)
        Me.crView1.Name = "crView1"
        Me.crView1.ShowCloseButton = False
        Me.crView1.ShowExportButton = False
        Me.crView1.ShowGotoPageButton = False
        Me.crView1.ShowPrintButton = False
        Me.crView1.ShowRefreshButton = False
        Me.crView1.ShowTextSearchButton = False
        Me.crView1.Size = New System.Drawing.Size(551, 332)
        Me.crView1.TabIndex = 28
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'Teste2_Send_SMS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1202, 647)
        Me.Controls.Add(Me.crView1)
        Me.Controls.Add(Me.C1FlexGrid1)
        Me.Controls.Add(Me.sSMS)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.sPhone)
        Me.Name = "Teste2_Send_SMS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teste"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
