<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRJ_Actividade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRJ_Actividade))
        Me.sMoeda = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lblMoeda = New System.Windows.Forms.Label
        Me.AxPowerCombo1 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.AxPowerEdit12 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.sSeguro = New AxPOWEREDITLib.AxPowerEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.AxPowerEdit1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.AxPowerEdit5 = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit3 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.AxPowerEdit2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.AxPowerEdit4 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sPayee = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit6 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.AxPowerEdit7 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.AxPowerEdit8 = New AxPOWEREDITLib.AxPowerEdit
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.AxPowerEdit9 = New AxPOWEREDITLib.AxPowerEdit
        Me.AxPowerEdit10 = New AxPOWEREDITLib.AxPowerEdit
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sMoeda
        '
        Me.sMoeda.DataSource = Nothing
        Me.sMoeda.Location = New System.Drawing.Point(158, 116)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sMoeda.TabIndex = 341
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.Location = New System.Drawing.Point(29, 116)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(122, 21)
        Me.lblMoeda.TabIndex = 342
        Me.lblMoeda.Text = "Tipo de Actividade"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerCombo1
        '
        Me.AxPowerCombo1.DataSource = Nothing
        Me.AxPowerCombo1.Location = New System.Drawing.Point(159, 199)
        Me.AxPowerCombo1.Name = "AxPowerCombo1"
        Me.AxPowerCombo1.OcxState = CType(resources.GetObject("AxPowerCombo1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerCombo1.Size = New System.Drawing.Size(88, 21)
        Me.AxPowerCombo1.TabIndex = 343
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 21)
        Me.Label1.TabIndex = 344
        Me.Label1.Text = "Funcionário"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit12
        '
        Me.AxPowerEdit12.Location = New System.Drawing.Point(158, 246)
        Me.AxPowerEdit12.Name = "AxPowerEdit12"
        Me.AxPowerEdit12.OcxState = CType(resources.GetObject("AxPowerEdit12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit12.Size = New System.Drawing.Size(80, 21)
        Me.AxPowerEdit12.TabIndex = 345
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(29, 246)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 21)
        Me.Label10.TabIndex = 346
        Me.Label10.Text = "Data da Actividade"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSeguro
        '
        Me.sSeguro.Location = New System.Drawing.Point(372, 289)
        Me.sSeguro.Name = "sSeguro"
        Me.sSeguro.OcxState = CType(resources.GetObject("sSeguro.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSeguro.Size = New System.Drawing.Size(88, 22)
        Me.sSeguro.TabIndex = 347
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(241, 289)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(127, 22)
        Me.Label21.TabIndex = 348
        Me.Label21.Text = "Nº de Unidades"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit1
        '
        Me.AxPowerEdit1.Location = New System.Drawing.Point(372, 320)
        Me.AxPowerEdit1.Name = "AxPowerEdit1"
        Me.AxPowerEdit1.OcxState = CType(resources.GetObject("AxPowerEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit1.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit1.TabIndex = 349
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(241, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 22)
        Me.Label2.TabIndex = 350
        Me.Label2.Text = "Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Location = New System.Drawing.Point(60, 295)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 97)
        Me.GroupBox1.TabIndex = 351
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Faturação"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(14, 58)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(95, 26)
        Me.RadioButton8.TabIndex = 336
        Me.RadioButton8.Text = "Á Hora"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(13, 23)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(95, 26)
        Me.RadioButton7.TabIndex = 335
        Me.RadioButton7.Text = "Valor Global"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(241, 349)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 22)
        Me.Label5.TabIndex = 353
        Me.Label5.Text = "Valor Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit5
        '
        Me.AxPowerEdit5.Location = New System.Drawing.Point(372, 349)
        Me.AxPowerEdit5.Name = "AxPowerEdit5"
        Me.AxPowerEdit5.OcxState = CType(resources.GetObject("AxPowerEdit5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit5.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit5.TabIndex = 352
        '
        'AxPowerEdit3
        '
        Me.AxPowerEdit3.Location = New System.Drawing.Point(158, 66)
        Me.AxPowerEdit3.Name = "AxPowerEdit3"
        Me.AxPowerEdit3.OcxState = CType(resources.GetObject("AxPowerEdit3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit3.Size = New System.Drawing.Size(64, 21)
        Me.AxPowerEdit3.TabIndex = 360
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(29, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 21)
        Me.Label3.TabIndex = 359
        Me.Label3.Text = "Cliente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit2
        '
        Me.AxPowerEdit2.Location = New System.Drawing.Point(158, 90)
        Me.AxPowerEdit2.Name = "AxPowerEdit2"
        Me.AxPowerEdit2.OcxState = CType(resources.GetObject("AxPowerEdit2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit2.Size = New System.Drawing.Size(304, 21)
        Me.AxPowerEdit2.TabIndex = 358
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(29, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 21)
        Me.Label4.TabIndex = 357
        Me.Label4.Text = "Nome do Projecto"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit4
        '
        Me.AxPowerEdit4.Location = New System.Drawing.Point(158, 41)
        Me.AxPowerEdit4.Name = "AxPowerEdit4"
        Me.AxPowerEdit4.OcxState = CType(resources.GetObject("AxPowerEdit4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit4.Size = New System.Drawing.Size(304, 21)
        Me.AxPowerEdit4.TabIndex = 356
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(29, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 21)
        Me.Label6.TabIndex = 355
        Me.Label6.Text = "Projecto"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPayee
        '
        Me.sPayee.Location = New System.Drawing.Point(158, 17)
        Me.sPayee.Name = "sPayee"
        Me.sPayee.OcxState = CType(resources.GetObject("sPayee.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayee.Size = New System.Drawing.Size(64, 21)
        Me.sPayee.TabIndex = 354
        '
        'AxPowerEdit6
        '
        Me.AxPowerEdit6.Location = New System.Drawing.Point(158, 141)
        Me.AxPowerEdit6.Name = "AxPowerEdit6"
        Me.AxPowerEdit6.OcxState = CType(resources.GetObject("AxPowerEdit6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit6.Size = New System.Drawing.Size(309, 55)
        Me.AxPowerEdit6.TabIndex = 362
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(29, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 21)
        Me.Label7.TabIndex = 361
        Me.Label7.Text = "Descrição"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(243, 379)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 22)
        Me.Label8.TabIndex = 364
        Me.Label8.Text = "Custo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit7
        '
        Me.AxPowerEdit7.Location = New System.Drawing.Point(374, 379)
        Me.AxPowerEdit7.Name = "AxPowerEdit7"
        Me.AxPowerEdit7.OcxState = CType(resources.GetObject("AxPowerEdit7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit7.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit7.TabIndex = 363
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(29, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 21)
        Me.Label9.TabIndex = 365
        Me.Label9.Text = "Nome do Cliente"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(29, 222)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 21)
        Me.Label11.TabIndex = 367
        Me.Label11.Text = "Nome do Funcionário"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit8
        '
        Me.AxPowerEdit8.Location = New System.Drawing.Point(158, 222)
        Me.AxPowerEdit8.Name = "AxPowerEdit8"
        Me.AxPowerEdit8.OcxState = CType(resources.GetObject("AxPowerEdit8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit8.Size = New System.Drawing.Size(304, 21)
        Me.AxPowerEdit8.TabIndex = 366
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(67, 418)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox1.TabIndex = 368
        Me.CheckBox1.Text = "Faturado"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(65, 448)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 21)
        Me.Label12.TabIndex = 370
        Me.Label12.Text = "Nº e Data da Fatura"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit9
        '
        Me.AxPowerEdit9.Location = New System.Drawing.Point(180, 448)
        Me.AxPowerEdit9.Name = "AxPowerEdit9"
        Me.AxPowerEdit9.OcxState = CType(resources.GetObject("AxPowerEdit9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit9.Size = New System.Drawing.Size(78, 21)
        Me.AxPowerEdit9.TabIndex = 369
        '
        'AxPowerEdit10
        '
        Me.AxPowerEdit10.Location = New System.Drawing.Point(260, 448)
        Me.AxPowerEdit10.Name = "AxPowerEdit10"
        Me.AxPowerEdit10.OcxState = CType(resources.GetObject("AxPowerEdit10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit10.Size = New System.Drawing.Size(80, 21)
        Me.AxPowerEdit10.TabIndex = 371
        '
        'PCFPRJ_Actividade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 643)
        Me.Controls.Add(Me.AxPowerEdit10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.AxPowerEdit9)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.AxPowerEdit8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AxPowerEdit7)
        Me.Controls.Add(Me.AxPowerEdit6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AxPowerEdit3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AxPowerEdit2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AxPowerEdit4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sPayee)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AxPowerEdit5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.AxPowerEdit1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sSeguro)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.AxPowerEdit12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AxPowerCombo1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sMoeda)
        Me.Controls.Add(Me.lblMoeda)
        Me.Name = "PCFPRJ_Actividade"
        Me.Text = "PCFPRJ_Actividade"
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sMoeda As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents AxPowerCombo1 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit12 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sSeguro As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sPayee As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit10 As AxPOWEREDITLib.AxPowerEdit
End Class
