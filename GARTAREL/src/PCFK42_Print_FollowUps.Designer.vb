<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK42_Print_FollowUps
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK42_Print_FollowUps))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lLimit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lVend = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sMapType3 = New System.Windows.Forms.RadioButton()
        Me.sMapType2 = New System.Windows.Forms.RadioButton()
        Me.sDateFrom = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDateTo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(240, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 21)
        Me.Label2.TabIndex = 271
        Me.Label2.Text = "até"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLimit
        '
        Me.lLimit.BackColor = System.Drawing.Color.Transparent
        Me.lLimit.Location = New System.Drawing.Point(32, 128)
        Me.lLimit.Name = "lLimit"
        Me.lLimit.Size = New System.Drawing.Size(112, 21)
        Me.lLimit.TabIndex = 269
        Me.lLimit.Text = "Datas desde"
        Me.lLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 267
        Me.Label1.Text = "PCFK42"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(32, 104)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(112, 21)
        Me.lVend.TabIndex = 264
        Me.lVend.Text = "Operador"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(32, 80)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(112, 21)
        Me.lCli.TabIndex = 261
        Me.lCli.Text = "Cliente"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(16, 328)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 260
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.Plum
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(432, 48)
        Me.UltraLabel1.TabIndex = 259
        Me.UltraLabel1.Text = "Lista de Follow Ups"
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(256, 360)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 258
        Me.btnCancel.Text = "Desiste"
        '
        'btnPrint
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(104, 360)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 257
        Me.btnPrint.Text = "Imprime"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sMapType3)
        Me.GroupBox1.Controls.Add(Me.sMapType2)
        Me.GroupBox1.Location = New System.Drawing.Point(72, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 104)
        Me.GroupBox1.TabIndex = 277
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de listagem"
        '
        'sMapType3
        '
        Me.sMapType3.Location = New System.Drawing.Point(16, 24)
        Me.sMapType3.Name = "sMapType3"
        Me.sMapType3.Size = New System.Drawing.Size(272, 16)
        Me.sMapType3.TabIndex = 2
        Me.sMapType3.Text = "Lista de Follow Ups"
        '
        'sMapType2
        '
        Me.sMapType2.Location = New System.Drawing.Point(16, 48)
        Me.sMapType2.Name = "sMapType2"
        Me.sMapType2.Size = New System.Drawing.Size(272, 16)
        Me.sMapType2.TabIndex = 1
        Me.sMapType2.Text = "Orçamentos para Follow up"
        '
        'sDateFrom
        '
        Me.sDateFrom.Location = New System.Drawing.Point(144, 128)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.OcxState = CType(resources.GetObject("sDateFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateFrom.Size = New System.Drawing.Size(88, 21)
        Me.sDateFrom.TabIndex = 280
        '
        'sDateTo
        '
        Me.sDateTo.Location = New System.Drawing.Point(264, 128)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.OcxState = CType(resources.GetObject("sDateTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateTo.Size = New System.Drawing.Size(88, 21)
        Me.sDateTo.TabIndex = 281
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sVendCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.sVendCode.Location = New System.Drawing.Point(144, 104)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(88, 21)
        Me.sVendCode.TabIndex = 283
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.sCliCode.Location = New System.Drawing.Point(144, 80)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(88, 21)
        Me.sCliCode.TabIndex = 282
        '
        'PCFK42_Print_FollowUps
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(449, 416)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lLimit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFK42_Print_FollowUps"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Follow Ups"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lLimit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType3 As System.Windows.Forms.RadioButton
    Friend WithEvents sMapType2 As System.Windows.Forms.RadioButton
    Friend WithEvents sDateFrom As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDateTo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
End Class
