<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFOPE_Profile
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnChange As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCode As System.Windows.Forms.Label
    Friend WithEvents lPass As System.Windows.Forms.Label
    Friend WithEvents lAddr As System.Windows.Forms.Label
    Friend WithEvents sOperName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sOperId As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sOperPass As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sEmailAddr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFOPE_Profile))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.btnChange = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.sOperName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lName = New System.Windows.Forms.Label
        Me.sOperId = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lCode = New System.Windows.Forms.Label
        Me.sOperPass = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lPass = New System.Windows.Forms.Label
        Me.sEmailAddr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lAddr = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.sOperName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOperId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOperPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmailAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance4.BackColor = System.Drawing.Color.LightSkyBlue
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance4
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(664, 48)
        Me.UltraLabel1.TabIndex = 126
        Me.UltraLabel1.Text = "Dados do Operador"
        '
        'btnChange
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnChange.Appearance = Appearance5
        Me.btnChange.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnChange.Location = New System.Drawing.Point(280, 184)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(104, 48)
        Me.btnChange.TabIndex = 4
        Me.btnChange.Text = "Salva"
        '
        'btnCancel
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnCancel.Appearance = Appearance6
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(408, 184)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(104, 48)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Retorna"
        '
        'sOperName
        '
        Me.sOperName.Location = New System.Drawing.Point(296, 88)
        Me.sOperName.MaxLength = 40
        Me.sOperName.Name = "sOperName"
        Me.sOperName.Size = New System.Drawing.Size(336, 21)
        Me.sOperName.TabIndex = 1
        '
        'lName
        '
        Me.lName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lName.Location = New System.Drawing.Point(176, 88)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(112, 21)
        Me.lName.TabIndex = 130
        Me.lName.Text = "Nome"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sOperId
        '
        Me.sOperId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sOperId.Location = New System.Drawing.Point(296, 64)
        Me.sOperId.MaxLength = 4
        Me.sOperId.Name = "sOperId"
        Me.sOperId.Size = New System.Drawing.Size(64, 21)
        Me.sOperId.TabIndex = 0
        '
        'lCode
        '
        Me.lCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCode.Location = New System.Drawing.Point(176, 64)
        Me.lCode.Name = "lCode"
        Me.lCode.Size = New System.Drawing.Size(112, 21)
        Me.lCode.TabIndex = 132
        Me.lCode.Text = "Código"
        Me.lCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sOperPass
        '
        Me.sOperPass.Location = New System.Drawing.Point(296, 112)
        Me.sOperPass.MaxLength = 8
        Me.sOperPass.Name = "sOperPass"
        Me.sOperPass.Size = New System.Drawing.Size(112, 21)
        Me.sOperPass.TabIndex = 2
        '
        'lPass
        '
        Me.lPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPass.Location = New System.Drawing.Point(176, 112)
        Me.lPass.Name = "lPass"
        Me.lPass.Size = New System.Drawing.Size(112, 21)
        Me.lPass.TabIndex = 134
        Me.lPass.Text = "Palavra Passe"
        Me.lPass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmailAddr
        '
        Me.sEmailAddr.Location = New System.Drawing.Point(296, 136)
        Me.sEmailAddr.MaxLength = 60
        Me.sEmailAddr.Name = "sEmailAddr"
        Me.sEmailAddr.Size = New System.Drawing.Size(288, 21)
        Me.sEmailAddr.TabIndex = 0
        '
        'lAddr
        '
        Me.lAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAddr.Location = New System.Drawing.Point(176, 136)
        Me.lAddr.Name = "lAddr"
        Me.lAddr.Size = New System.Drawing.Size(112, 21)
        Me.lAddr.TabIndex = 134
        Me.lAddr.Text = "Endereço de email"
        Me.lAddr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 219
        Me.Label1.Text = "PCFSYS_Operator_Profile"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 139)
        Me.PictureBox1.TabIndex = 220
        Me.PictureBox1.TabStop = False
        '
        'PCFOPE_Profile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(664, 271)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sEmailAddr)
        Me.Controls.Add(Me.lAddr)
        Me.Controls.Add(Me.sOperPass)
        Me.Controls.Add(Me.lPass)
        Me.Controls.Add(Me.sOperId)
        Me.Controls.Add(Me.lCode)
        Me.Controls.Add(Me.sOperName)
        Me.Controls.Add(Me.lName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFOPE_Profile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000 - Perfíl do Operador"
        CType(Me.sOperName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOperId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOperPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmailAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
