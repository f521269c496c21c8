<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRJ_Ficha_Projecto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRJ_Ficha_Projecto))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AxPowerEdit1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sPayee = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AxPowerEdit2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.AxPowerEdit3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.AxPowerEdit12 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDate = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AxPowerEdit11 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AxPowerEdit4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AxPowerEdit5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.AxPowerEdit6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AxPowerEdit7 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sMoeda = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblMoeda = New System.Windows.Forms.Label()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(37, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 21)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Nome"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit1
        '
        Me.AxPowerEdit1.Location = New System.Drawing.Point(160, 64)
        Me.AxPowerEdit1.Name = "AxPowerEdit1"
        Me.AxPowerEdit1.OcxState = CType(resources.GetObject("AxPowerEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit1.Size = New System.Drawing.Size(304, 22)
        Me.AxPowerEdit1.TabIndex = 54
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(37, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 21)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Código"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPayee
        '
        Me.sPayee.Location = New System.Drawing.Point(160, 40)
        Me.sPayee.Name = "sPayee"
        Me.sPayee.OcxState = CType(resources.GetObject("sPayee.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayee.Size = New System.Drawing.Size(64, 22)
        Me.sPayee.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(37, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 21)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Cliente"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit2
        '
        Me.AxPowerEdit2.Location = New System.Drawing.Point(159, 115)
        Me.AxPowerEdit2.Name = "AxPowerEdit2"
        Me.AxPowerEdit2.OcxState = CType(resources.GetObject("AxPowerEdit2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit2.Size = New System.Drawing.Size(304, 22)
        Me.AxPowerEdit2.TabIndex = 56
        '
        'AxPowerEdit3
        '
        Me.AxPowerEdit3.Location = New System.Drawing.Point(160, 90)
        Me.AxPowerEdit3.Name = "AxPowerEdit3"
        Me.AxPowerEdit3.OcxState = CType(resources.GetObject("AxPowerEdit3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit3.Size = New System.Drawing.Size(64, 22)
        Me.AxPowerEdit3.TabIndex = 58
        '
        'AxPowerEdit12
        '
        Me.AxPowerEdit12.Location = New System.Drawing.Point(160, 250)
        Me.AxPowerEdit12.Name = "AxPowerEdit12"
        Me.AxPowerEdit12.OcxState = CType(resources.GetObject("AxPowerEdit12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit12.Size = New System.Drawing.Size(80, 22)
        Me.AxPowerEdit12.TabIndex = 312
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(37, 248)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 24)
        Me.Label10.TabIndex = 313
        Me.Label10.Text = "Data de Fim"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(160, 166)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(80, 22)
        Me.sDate.TabIndex = 310
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(37, 164)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(117, 24)
        Me.lDate.TabIndex = 311
        Me.lDate.Text = "Proposto em"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(37, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 21)
        Me.Label9.TabIndex = 315
        Me.Label9.Text = "Nº de Horas"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit11
        '
        Me.AxPowerEdit11.Location = New System.Drawing.Point(161, 276)
        Me.AxPowerEdit11.Name = "AxPowerEdit11"
        Me.AxPowerEdit11.OcxState = CType(resources.GetObject("AxPowerEdit11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit11.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit11.TabIndex = 314
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(37, 301)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 21)
        Me.Label4.TabIndex = 317
        Me.Label4.Text = "Rate"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit4
        '
        Me.AxPowerEdit4.Location = New System.Drawing.Point(161, 303)
        Me.AxPowerEdit4.Name = "AxPowerEdit4"
        Me.AxPowerEdit4.OcxState = CType(resources.GetObject("AxPowerEdit4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit4.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit4.TabIndex = 316
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(37, 330)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 21)
        Me.Label5.TabIndex = 319
        Me.Label5.Text = "Valor Total"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit5
        '
        Me.AxPowerEdit5.Location = New System.Drawing.Point(161, 332)
        Me.AxPowerEdit5.Name = "AxPowerEdit5"
        Me.AxPowerEdit5.OcxState = CType(resources.GetObject("AxPowerEdit5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit5.Size = New System.Drawing.Size(88, 22)
        Me.AxPowerEdit5.TabIndex = 318
        '
        'AxPowerEdit6
        '
        Me.AxPowerEdit6.Location = New System.Drawing.Point(160, 195)
        Me.AxPowerEdit6.Name = "AxPowerEdit6"
        Me.AxPowerEdit6.OcxState = CType(resources.GetObject("AxPowerEdit6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit6.Size = New System.Drawing.Size(80, 22)
        Me.AxPowerEdit6.TabIndex = 321
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(37, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 24)
        Me.Label6.TabIndex = 322
        Me.Label6.Text = "Aceite em"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit7
        '
        Me.AxPowerEdit7.Location = New System.Drawing.Point(160, 225)
        Me.AxPowerEdit7.Name = "AxPowerEdit7"
        Me.AxPowerEdit7.OcxState = CType(resources.GetObject("AxPowerEdit7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit7.Size = New System.Drawing.Size(80, 22)
        Me.AxPowerEdit7.TabIndex = 323
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(37, 223)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 24)
        Me.Label7.TabIndex = 324
        Me.Label7.Text = "Data de Início"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(11, 131)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton3.TabIndex = 326
        Me.RadioButton3.Text = "Recusado"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(11, 78)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton4.TabIndex = 325
        Me.RadioButton4.Text = "Aceite"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(11, 163)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton1.TabIndex = 327
        Me.RadioButton1.Text = "Terminado"
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(159, 139)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(304, 22)
        Me.sContact.TabIndex = 328
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(37, 137)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(117, 22)
        Me.Label27.TabIndex = 329
        Me.Label27.Text = "Contacto"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(11, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(124, 26)
        Me.RadioButton2.TabIndex = 330
        Me.RadioButton2.Text = "Aberto"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(11, 49)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton5.TabIndex = 331
        Me.RadioButton5.Text = "Enviado ao Cliente"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(11, 106)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton6.TabIndex = 332
        Me.RadioButton6.Text = "Em Progresso"
        '
        'btnSave
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnSave.Appearance = Appearance1
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(171, 517)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(105, 44)
        Me.btnSave.TabIndex = 333
        Me.btnSave.Text = "Actividades"
        '
        'UltraButton1
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.UltraButton1.Appearance = Appearance3
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Location = New System.Drawing.Point(304, 517)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(105, 44)
        Me.UltraButton1.TabIndex = 334
        Me.UltraButton1.Text = "Faturado"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(13, 23)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(95, 26)
        Me.RadioButton7.TabIndex = 335
        Me.RadioButton7.Text = "Valor Global"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(13, 56)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(95, 26)
        Me.RadioButton8.TabIndex = 336
        Me.RadioButton8.Text = "Á Hora"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Location = New System.Drawing.Point(52, 386)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 97)
        Me.GroupBox1.TabIndex = 337
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Projecto"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Location = New System.Drawing.Point(292, 186)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 204)
        Me.GroupBox2.TabIndex = 338
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Situação"
        '
        'sMoeda
        '
        Me.sMoeda.DataSource = Nothing
        Me.sMoeda.Location = New System.Drawing.Point(307, 403)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sMoeda.TabIndex = 339
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.Location = New System.Drawing.Point(200, 403)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(96, 22)
        Me.lblMoeda.TabIndex = 340
        Me.lblMoeda.Text = "Tipo de Projecto"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCFPRJ_Ficha_Projecto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 577)
        Me.Controls.Add(Me.sMoeda)
        Me.Controls.Add(Me.lblMoeda)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.sContact)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.AxPowerEdit7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AxPowerEdit6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AxPowerEdit5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AxPowerEdit4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AxPowerEdit11)
        Me.Controls.Add(Me.AxPowerEdit12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sDate)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.AxPowerEdit3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AxPowerEdit2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AxPowerEdit1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sPayee)
        Me.Name = "PCFPRJ_Ficha_Projecto"
        Me.Text = "PCFPRJ_Ficha_Projecto"
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sPayee As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit12 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit11 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerEdit6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sMoeda As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
End Class
