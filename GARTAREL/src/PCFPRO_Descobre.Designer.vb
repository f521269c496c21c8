<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Descobre
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Descobre))
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Label1 = New System.Windows.Forms.Label()
        btnCancel = New Infragistics.Win.Misc.UltraButton()
        btnOK = New Infragistics.Win.Misc.UltraButton()
        UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        sScan = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        CType(sScan, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(16, 64)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(272, 32)
        Label1.TabIndex = 4
        Label1.Text = "Encontra um produto que contenha a seguinte sequência de caracteres no Nome"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        btnCancel.Appearance = Appearance4
        btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        btnCancel.Location = New System.Drawing.Point(168, 136)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New System.Drawing.Size(96, 44)
        btnCancel.TabIndex = 2
        btnCancel.Text = "Desiste"
        '
        'btnOK
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        btnOK.Appearance = Appearance5
        btnOK.ImageSize = New System.Drawing.Size(32, 32)
        btnOK.Location = New System.Drawing.Point(32, 136)
        btnOK.Name = "btnOK"
        btnOK.Size = New System.Drawing.Size(96, 44)
        btnOK.TabIndex = 1
        btnOK.Text = "OK"
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.Gray
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        UltraLabel1.Appearance = Appearance1
        UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        UltraLabel1.Location = New System.Drawing.Point(8, 8)
        UltraLabel1.Name = "UltraLabel1"
        UltraLabel1.Size = New System.Drawing.Size(280, 48)
        UltraLabel1.TabIndex = 3
        UltraLabel1.Text = "Encontra o quê?"
        '
        'sScan
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        sScan.Appearance = Appearance2
        sScan.AutoSize = False
        sScan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        sScan.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        sScan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        sScan.Location = New System.Drawing.Point(32, 104)
        sScan.MaxLength = 20
        sScan.Name = "sScan"
        sScan.Size = New System.Drawing.Size(230, 21)
        sScan.TabIndex = 0
        sScan.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PCFPRO_Descobre
        '
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ClientSize = New System.Drawing.Size(300, 193)
        ControlBox = False
        Controls.Add(sScan)
        Controls.Add(UltraLabel1)
        Controls.Add(btnCancel)
        Controls.Add(btnOK)
        Controls.Add(Label1)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        KeyPreview = True
        Name = "PCFPRO_Descobre"
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "Descobre"
        CType(sScan, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

	End Sub
#End Region 
	
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
	Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
	Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents sScan As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
