<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFEMP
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

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sPayee As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit10 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTipo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit11 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit12 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit13 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit14 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit15 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFEMP))
        Me.Label3 = New System.Windows.Forms.Label
        Me.sPayee = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.AxPowerEdit1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.AxPowerEdit2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.AxPowerEdit3 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.AxPowerEdit4 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.AxPowerEdit5 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.AxPowerEdit6 = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit7 = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit8 = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit9 = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit10 = New AxPOWEREDITLib.AxPowerEdit
        Me.sTipo = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.AxPowerEdit11 = New AxPOWEREDITLib.AxPowerEdit
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.AxPowerEdit12 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.AxPowerEdit13 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.AxPowerEdit14 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.AxPowerEdit15 = New AxPOWEREDITLib.AxPowerEdit
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(168, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 21)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Código"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPayee
        '
        Me.sPayee.Location = New System.Drawing.Point(296, 72)
        Me.sPayee.Name = "sPayee"
        Me.sPayee.OcxState = CType(resources.GetObject("sPayee.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayee.Size = New System.Drawing.Size(64, 22)
        Me.sPayee.TabIndex = 48
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(168, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 21)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Nome"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit1
        '
        Me.AxPowerEdit1.Location = New System.Drawing.Point(296, 96)
        Me.AxPowerEdit1.Name = "AxPowerEdit1"
        Me.AxPowerEdit1.OcxState = CType(resources.GetObject("AxPowerEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit1.Size = New System.Drawing.Size(304, 22)
        Me.AxPowerEdit1.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(168, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 21)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Endereço"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit2
        '
        Me.AxPowerEdit2.Location = New System.Drawing.Point(296, 120)
        Me.AxPowerEdit2.Name = "AxPowerEdit2"
        Me.AxPowerEdit2.OcxState = CType(resources.GetObject("AxPowerEdit2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit2.Size = New System.Drawing.Size(304, 56)
        Me.AxPowerEdit2.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(168, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 21)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Telefone 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit3
        '
        Me.AxPowerEdit3.Location = New System.Drawing.Point(296, 184)
        Me.AxPowerEdit3.Name = "AxPowerEdit3"
        Me.AxPowerEdit3.OcxState = CType(resources.GetObject("AxPowerEdit3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit3.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit3.TabIndex = 54
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(168, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 21)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "Telefone 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit4
        '
        Me.AxPowerEdit4.Location = New System.Drawing.Point(296, 208)
        Me.AxPowerEdit4.Name = "AxPowerEdit4"
        Me.AxPowerEdit4.OcxState = CType(resources.GetObject("AxPowerEdit4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit4.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit4.TabIndex = 56
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(168, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 21)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "Telefone 3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit5
        '
        Me.AxPowerEdit5.Location = New System.Drawing.Point(296, 232)
        Me.AxPowerEdit5.Name = "AxPowerEdit5"
        Me.AxPowerEdit5.OcxState = CType(resources.GetObject("AxPowerEdit5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit5.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit5.TabIndex = 58
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(168, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 21)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Telefone 4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit6
        '
        Me.AxPowerEdit6.Location = New System.Drawing.Point(296, 256)
        Me.AxPowerEdit6.Name = "AxPowerEdit6"
        Me.AxPowerEdit6.OcxState = CType(resources.GetObject("AxPowerEdit6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit6.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit6.TabIndex = 60
        '
        'AxPowerEdit7
        '
        Me.AxPowerEdit7.Location = New System.Drawing.Point(392, 184)
        Me.AxPowerEdit7.Name = "AxPowerEdit7"
        Me.AxPowerEdit7.OcxState = CType(resources.GetObject("AxPowerEdit7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit7.Size = New System.Drawing.Size(136, 22)
        Me.AxPowerEdit7.TabIndex = 62
        '
        'AxPowerEdit8
        '
        Me.AxPowerEdit8.Location = New System.Drawing.Point(392, 208)
        Me.AxPowerEdit8.Name = "AxPowerEdit8"
        Me.AxPowerEdit8.OcxState = CType(resources.GetObject("AxPowerEdit8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit8.Size = New System.Drawing.Size(136, 22)
        Me.AxPowerEdit8.TabIndex = 63
        '
        'AxPowerEdit9
        '
        Me.AxPowerEdit9.Location = New System.Drawing.Point(392, 232)
        Me.AxPowerEdit9.Name = "AxPowerEdit9"
        Me.AxPowerEdit9.OcxState = CType(resources.GetObject("AxPowerEdit9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit9.Size = New System.Drawing.Size(136, 22)
        Me.AxPowerEdit9.TabIndex = 64
        '
        'AxPowerEdit10
        '
        Me.AxPowerEdit10.Location = New System.Drawing.Point(392, 256)
        Me.AxPowerEdit10.Name = "AxPowerEdit10"
        Me.AxPowerEdit10.OcxState = CType(resources.GetObject("AxPowerEdit10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit10.Size = New System.Drawing.Size(136, 22)
        Me.AxPowerEdit10.TabIndex = 65
        '
        'sTipo
        '
        Me.sTipo.CausesValidation = False
        Me.sTipo.DataSource = Nothing
        Me.sTipo.Location = New System.Drawing.Point(296, 312)
        Me.sTipo.Name = "sTipo"
        Me.sTipo.OcxState = CType(resources.GetObject("sTipo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo.Size = New System.Drawing.Size(120, 21)
        Me.sTipo.TabIndex = 297
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(168, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 21)
        Me.Label8.TabIndex = 296
        Me.Label8.Text = "Categoria"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(168, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 299
        Me.Label9.Text = "Vencimento"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit11
        '
        Me.AxPowerEdit11.Location = New System.Drawing.Point(296, 336)
        Me.AxPowerEdit11.Name = "AxPowerEdit11"
        Me.AxPowerEdit11.OcxState = CType(resources.GetObject("AxPowerEdit11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit11.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit11.TabIndex = 298
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(400, 336)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton1.TabIndex = 300
        Me.RadioButton1.Text = "Diário"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(464, 336)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton2.TabIndex = 301
        Me.RadioButton2.Text = "Mensal"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(16, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 136)
        Me.PictureBox1.TabIndex = 302
        Me.PictureBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(496, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox1.TabIndex = 303
        Me.CheckBox1.Text = "Descontinuado"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(88, 0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton3.TabIndex = 305
        Me.RadioButton3.Text = "Feminino"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton4.TabIndex = 304
        Me.RadioButton4.Text = "Masculino"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Location = New System.Drawing.Point(296, 368)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(176, 24)
        Me.Panel1.TabIndex = 304
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(296, 392)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(80, 22)
        Me.sDate.TabIndex = 306
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(168, 392)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(120, 24)
        Me.lDate.TabIndex = 307
        Me.lDate.Text = "Data de Início"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit12
        '
        Me.AxPowerEdit12.Location = New System.Drawing.Point(296, 416)
        Me.AxPowerEdit12.Name = "AxPowerEdit12"
        Me.AxPowerEdit12.OcxState = CType(resources.GetObject("AxPowerEdit12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit12.Size = New System.Drawing.Size(80, 22)
        Me.AxPowerEdit12.TabIndex = 308
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(168, 416)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 24)
        Me.Label10.TabIndex = 309
        Me.Label10.Text = "Data de Fim"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit13
        '
        Me.AxPowerEdit13.Location = New System.Drawing.Point(296, 440)
        Me.AxPowerEdit13.Name = "AxPowerEdit13"
        Me.AxPowerEdit13.OcxState = CType(resources.GetObject("AxPowerEdit13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit13.Size = New System.Drawing.Size(80, 22)
        Me.AxPowerEdit13.TabIndex = 310
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(168, 440)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 24)
        Me.Label11.TabIndex = 311
        Me.Label11.Text = "Data de Nascimento"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit14
        '
        Me.AxPowerEdit14.Location = New System.Drawing.Point(432, 440)
        Me.AxPowerEdit14.Name = "AxPowerEdit14"
        Me.AxPowerEdit14.OcxState = CType(resources.GetObject("AxPowerEdit14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit14.Size = New System.Drawing.Size(32, 22)
        Me.AxPowerEdit14.TabIndex = 312
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(384, 440)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 24)
        Me.Label12.TabIndex = 313
        Me.Label12.Text = "Idade"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(168, 368)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 21)
        Me.Label13.TabIndex = 314
        Me.Label13.Text = "Sexo"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(168, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 21)
        Me.Label14.TabIndex = 316
        Me.Label14.Text = "Email"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit15
        '
        Me.AxPowerEdit15.Location = New System.Drawing.Point(296, 280)
        Me.AxPowerEdit15.Name = "AxPowerEdit15"
        Me.AxPowerEdit15.OcxState = CType(resources.GetObject("AxPowerEdit15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit15.Size = New System.Drawing.Size(232, 22)
        Me.AxPowerEdit15.TabIndex = 315
        '
        'PCFEMP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(658, 487)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.AxPowerEdit15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.AxPowerEdit14)
        Me.Controls.Add(Me.AxPowerEdit13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.AxPowerEdit12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AxPowerEdit11)
        Me.Controls.Add(Me.sTipo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AxPowerEdit10)
        Me.Controls.Add(Me.AxPowerEdit9)
        Me.Controls.Add(Me.AxPowerEdit8)
        Me.Controls.Add(Me.AxPowerEdit7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AxPowerEdit6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AxPowerEdit5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AxPowerEdit4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AxPowerEdit3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AxPowerEdit2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AxPowerEdit1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sPayee)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFEMP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PCFEMP"
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
