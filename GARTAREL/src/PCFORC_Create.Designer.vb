Partial Class PCFORC_Create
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

    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sEncCli As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sPrazo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sOrcam As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sEncNum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sDate As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sValue As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sCliNm As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sPrevista As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMethod As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sRef As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraCheckEditor1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label13 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFORC_Create))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnOK = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.sCliNm = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sValue = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sDate = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sOrcam = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.UltraCheckEditor1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label12 = New System.Windows.Forms.Label
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label11 = New System.Windows.Forms.Label
        Me.sRef = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sMethod = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label10 = New System.Windows.Forms.Label
        Me.sPrevista = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.sEncNum = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sPrazo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sEncCli = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UltraCheckEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrevista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncCli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnCancel.Location = New System.Drawing.Point(304, 504)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Desiste"
        '
        'btnOK
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnOK.Appearance = Appearance2
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.Location = New System.Drawing.Point(208, 504)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 40)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.sCliNm)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.sValue)
        Me.GroupBox1.Controls.Add(Me.sDate)
        Me.GroupBox1.Controls.Add(Me.sOrcam)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 152)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Origem"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(56, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Cliente"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCliNm
        '
        Me.sCliNm.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sCliNm.Location = New System.Drawing.Point(192, 96)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.ReadOnly = True
        Me.sCliNm.Size = New System.Drawing.Size(352, 21)
        Me.sCliNm.TabIndex = 8
        Me.sCliNm.TabStop = False
        Me.sCliNm.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(56, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Valor"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(56, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Data"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(56, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Orçamento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sValue
        '
        Me.sValue.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sValue.Location = New System.Drawing.Point(192, 72)
        Me.sValue.Name = "sValue"
        Me.sValue.ReadOnly = True
        Me.sValue.Size = New System.Drawing.Size(120, 21)
        Me.sValue.TabIndex = 4
        Me.sValue.TabStop = False
        Me.sValue.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sDate
        '
        Me.sDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sDate.Location = New System.Drawing.Point(192, 48)
        Me.sDate.Name = "sDate"
        Me.sDate.ReadOnly = True
        Me.sDate.Size = New System.Drawing.Size(120, 21)
        Me.sDate.TabIndex = 3
        Me.sDate.TabStop = False
        Me.sDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sOrcam
        '
        Me.sOrcam.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sOrcam.Location = New System.Drawing.Point(192, 24)
        Me.sOrcam.Name = "sOrcam"
        Me.sOrcam.ReadOnly = True
        Me.sOrcam.Size = New System.Drawing.Size(120, 21)
        Me.sOrcam.TabIndex = 2
        Me.sOrcam.TabStop = False
        Me.sOrcam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UltraCheckEditor1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.sNotes)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.sRef)
        Me.GroupBox2.Controls.Add(Me.sMethod)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.sPrevista)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.sEncNum)
        Me.GroupBox2.Controls.Add(Me.sPrazo)
        Me.GroupBox2.Controls.Add(Me.sEncCli)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 224)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 272)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destino"
        '
        'UltraCheckEditor1
        '
        Me.UltraCheckEditor1.Location = New System.Drawing.Point(24, 224)
        Me.UltraCheckEditor1.Name = "UltraCheckEditor1"
        Me.UltraCheckEditor1.Size = New System.Drawing.Size(136, 24)
        Me.UltraCheckEditor1.TabIndex = 21
        Me.UltraCheckEditor1.Text = "Limpa Observações"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(32, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 24)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Observações"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(192, 168)
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Size = New System.Drawing.Size(360, 88)
        Me.sNotes.TabIndex = 5
        Me.sNotes.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(32, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 24)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Referência"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRef
        '
        Me.sRef.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sRef.Location = New System.Drawing.Point(192, 72)
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(184, 21)
        Me.sRef.TabIndex = 1
        Me.sRef.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sMethod
        '
        Me.sMethod.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sMethod.Location = New System.Drawing.Point(192, 120)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.Size = New System.Drawing.Size(176, 21)
        Me.sMethod.TabIndex = 3
        Me.sMethod.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(32, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 24)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Método de Pagamento"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPrevista
        '
        Me.sPrevista.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPrevista.Location = New System.Drawing.Point(192, 144)
        Me.sPrevista.Name = "sPrevista"
        Me.sPrevista.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.sPrevista.Size = New System.Drawing.Size(96, 21)
        Me.sPrevista.TabIndex = 4
        Me.sPrevista.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(32, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 24)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Previsão de Entrega"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(240, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 24)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "dias"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(32, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 24)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Prazo de Pagamento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(32, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Nº Encomenda do do Cliente"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Nº de Encomenda"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEncNum
        '
        Me.sEncNum.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sEncNum.Location = New System.Drawing.Point(192, 24)
        Me.sEncNum.Name = "sEncNum"
        Me.sEncNum.ReadOnly = True
        Me.sEncNum.Size = New System.Drawing.Size(112, 21)
        Me.sEncNum.TabIndex = 2
        Me.sEncNum.TabStop = False
        Me.sEncNum.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sPrazo
        '
        Appearance3.TextHAlignAsString = "Right"
        Me.sPrazo.Appearance = Appearance3
        Me.sPrazo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPrazo.Location = New System.Drawing.Point(192, 96)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.Size = New System.Drawing.Size(40, 21)
        Me.sPrazo.TabIndex = 2
        Me.sPrazo.Text = "0"
        Me.sPrazo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'sEncCli
        '
        Me.sEncCli.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sEncCli.Location = New System.Drawing.Point(192, 48)
        Me.sEncCli.Name = "sEncCli"
        Me.sEncCli.Size = New System.Drawing.Size(184, 21)
        Me.sEncCli.TabIndex = 0
        Me.sEncCli.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        Appearance4.BackColor = System.Drawing.Color.BlueViolet
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance4
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.SolidBackfill
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(608, 48)
        Me.UltraLabel1.TabIndex = 126
        Me.UltraLabel1.Text = "Cria Encomenda a partir de um Orçamento"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 520)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 24)
        Me.Label13.TabIndex = 127
        Me.Label13.Text = "PCFL70"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PCFORC_Create
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(620, 554)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFORC_Create"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cria Encomenda"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.UltraCheckEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrevista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncCli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
