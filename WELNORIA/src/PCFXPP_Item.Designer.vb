<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFXPP_Item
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFXPP_Item))
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label2 = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sDiario = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.sConta1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.sDbCr1 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label6 = New System.Windows.Forms.Label
        Me.sTipo1 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.sGrupo = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.sConta2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.sDbCr2 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo2 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.sConta3 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.sDbCr3 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo3 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.sConta4 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.sDbCr4 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo4 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.sConta5 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.sDbCr5 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo5 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.sConta6 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.sDbCr6 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo6 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.sClasse = New AxPOWEREDITLib.AxPowerEdit
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.sConta9 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.sDbCr9 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo9 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.sConta8 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.sDbCr8 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo8 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.sConta7 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.sDbCr7 = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTipo7 = New AxPOWERCOMBOLib.AxPowerCombo
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDiario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sConta1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sConta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sConta3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sConta4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.sConta5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.sConta6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClasse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.sConta9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.sConta8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.sConta7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDbCr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Classe"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(118, 58)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(224, 21)
        Me.sDescr.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(13, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 21)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Descrição"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDiario
        '
        Me.sDiario.Location = New System.Drawing.Point(118, 82)
        Me.sDiario.Name = "sDiario"
        Me.sDiario.OcxState = CType(resources.GetObject("sDiario.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDiario.Size = New System.Drawing.Size(40, 21)
        Me.sDiario.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(13, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 21)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Diário"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta1
        '
        Me.sConta1.Location = New System.Drawing.Point(136, 24)
        Me.sConta1.Name = "sConta1"
        Me.sConta1.OcxState = CType(resources.GetObject("sConta1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta1.Size = New System.Drawing.Size(70, 22)
        Me.sConta1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 21)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Conta de Lançamento"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr1
        '
        Me.sDbCr1.CausesValidation = False
        Me.sDbCr1.DataSource = Nothing
        Me.sDbCr1.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr1.Name = "sDbCr1"
        Me.sDbCr1.OcxState = CType(resources.GetObject("sDbCr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr1.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr1.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Débit/Crédito"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTipo1
        '
        Me.sTipo1.CausesValidation = False
        Me.sTipo1.DataSource = Nothing
        Me.sTipo1.Location = New System.Drawing.Point(136, 73)
        Me.sTipo1.Name = "sTipo1"
        Me.sTipo1.OcxState = CType(resources.GetObject("sTipo1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo1.Size = New System.Drawing.Size(87, 21)
        Me.sTipo1.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 22)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Tipo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sGrupo
        '
        Me.sGrupo.CausesValidation = False
        Me.sGrupo.DataSource = Nothing
        Me.sGrupo.Location = New System.Drawing.Point(118, 13)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(113, 21)
        Me.sGrupo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 21)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Grupo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.sConta1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.sDbCr1)
        Me.GroupBox1.Controls.Add(Me.sTipo1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conta 1"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(212, 28)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.sConta2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.sDbCr2)
        Me.GroupBox2.Controls.Add(Me.sTipo2)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 233)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Conta 2"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(210, 28)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(12, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 21)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Conta de Lançamento"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta2
        '
        Me.sConta2.Location = New System.Drawing.Point(136, 24)
        Me.sConta2.Name = "sConta2"
        Me.sConta2.OcxState = CType(resources.GetObject("sConta2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta2.Size = New System.Drawing.Size(70, 22)
        Me.sConta2.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 22)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Débit/Crédito"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 22)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Tipo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr2
        '
        Me.sDbCr2.CausesValidation = False
        Me.sDbCr2.DataSource = Nothing
        Me.sDbCr2.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr2.Name = "sDbCr2"
        Me.sDbCr2.OcxState = CType(resources.GetObject("sDbCr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr2.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr2.TabIndex = 1
        '
        'sTipo2
        '
        Me.sTipo2.CausesValidation = False
        Me.sTipo2.DataSource = Nothing
        Me.sTipo2.Location = New System.Drawing.Point(136, 73)
        Me.sTipo2.Name = "sTipo2"
        Me.sTipo2.OcxState = CType(resources.GetObject("sTipo2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo2.Size = New System.Drawing.Size(87, 21)
        Me.sTipo2.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.sConta3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.sDbCr3)
        Me.GroupBox3.Controls.Add(Me.sTipo3)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 343)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Conta 3"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(211, 28)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 7
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(12, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 21)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Conta de Lançamento"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta3
        '
        Me.sConta3.Location = New System.Drawing.Point(136, 24)
        Me.sConta3.Name = "sConta3"
        Me.sConta3.OcxState = CType(resources.GetObject("sConta3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta3.Size = New System.Drawing.Size(70, 22)
        Me.sConta3.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 22)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Débit/Crédito"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 22)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Tipo"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr3
        '
        Me.sDbCr3.CausesValidation = False
        Me.sDbCr3.DataSource = Nothing
        Me.sDbCr3.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr3.Name = "sDbCr3"
        Me.sDbCr3.OcxState = CType(resources.GetObject("sDbCr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr3.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr3.TabIndex = 1
        '
        'sTipo3
        '
        Me.sTipo3.CausesValidation = False
        Me.sTipo3.DataSource = Nothing
        Me.sTipo3.Location = New System.Drawing.Point(136, 73)
        Me.sTipo3.Name = "sTipo3"
        Me.sTipo3.OcxState = CType(resources.GetObject("sTipo3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo3.Size = New System.Drawing.Size(87, 21)
        Me.sTipo3.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.sConta4)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.sDbCr4)
        Me.GroupBox4.Controls.Add(Me.sTipo4)
        Me.GroupBox4.Location = New System.Drawing.Point(267, 116)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Conta 4"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(209, 28)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 7
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(12, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 21)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Conta de Lançamento"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta4
        '
        Me.sConta4.Location = New System.Drawing.Point(136, 24)
        Me.sConta4.Name = "sConta4"
        Me.sConta4.OcxState = CType(resources.GetObject("sConta4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta4.Size = New System.Drawing.Size(70, 22)
        Me.sConta4.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 22)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Débit/Crédito"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 22)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Tipo"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr4
        '
        Me.sDbCr4.CausesValidation = False
        Me.sDbCr4.DataSource = Nothing
        Me.sDbCr4.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr4.Name = "sDbCr4"
        Me.sDbCr4.OcxState = CType(resources.GetObject("sDbCr4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr4.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr4.TabIndex = 1
        '
        'sTipo4
        '
        Me.sTipo4.CausesValidation = False
        Me.sTipo4.DataSource = Nothing
        Me.sTipo4.Location = New System.Drawing.Point(136, 73)
        Me.sTipo4.Name = "sTipo4"
        Me.sTipo4.OcxState = CType(resources.GetObject("sTipo4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo4.Size = New System.Drawing.Size(87, 21)
        Me.sTipo4.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.sConta5)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.sDbCr5)
        Me.GroupBox5.Controls.Add(Me.sTipo5)
        Me.GroupBox5.Location = New System.Drawing.Point(267, 233)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Conta 5"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(210, 28)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 7
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(12, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 21)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Conta de Lançamento"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta5
        '
        Me.sConta5.Location = New System.Drawing.Point(136, 24)
        Me.sConta5.Name = "sConta5"
        Me.sConta5.OcxState = CType(resources.GetObject("sConta5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta5.Size = New System.Drawing.Size(70, 22)
        Me.sConta5.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 22)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Débit/Crédito"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 22)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Tipo"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr5
        '
        Me.sDbCr5.CausesValidation = False
        Me.sDbCr5.DataSource = Nothing
        Me.sDbCr5.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr5.Name = "sDbCr5"
        Me.sDbCr5.OcxState = CType(resources.GetObject("sDbCr5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr5.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr5.TabIndex = 1
        '
        'sTipo5
        '
        Me.sTipo5.CausesValidation = False
        Me.sTipo5.DataSource = Nothing
        Me.sTipo5.Location = New System.Drawing.Point(136, 73)
        Me.sTipo5.Name = "sTipo5"
        Me.sTipo5.OcxState = CType(resources.GetObject("sTipo5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo5.Size = New System.Drawing.Size(87, 21)
        Me.sTipo5.TabIndex = 2
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox6)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.sConta6)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.sDbCr6)
        Me.GroupBox6.Controls.Add(Me.sTipo6)
        Me.GroupBox6.Location = New System.Drawing.Point(267, 343)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Conta 6"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(211, 28)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(12, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 21)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Conta de Lançamento"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta6
        '
        Me.sConta6.Location = New System.Drawing.Point(136, 24)
        Me.sConta6.Name = "sConta6"
        Me.sConta6.OcxState = CType(resources.GetObject("sConta6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta6.Size = New System.Drawing.Size(70, 22)
        Me.sConta6.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 22)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Débit/Crédito"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(12, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 22)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Tipo"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr6
        '
        Me.sDbCr6.CausesValidation = False
        Me.sDbCr6.DataSource = Nothing
        Me.sDbCr6.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr6.Name = "sDbCr6"
        Me.sDbCr6.OcxState = CType(resources.GetObject("sDbCr6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr6.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr6.TabIndex = 1
        '
        'sTipo6
        '
        Me.sTipo6.CausesValidation = False
        Me.sTipo6.DataSource = Nothing
        Me.sTipo6.Location = New System.Drawing.Point(136, 73)
        Me.sTipo6.Name = "sTipo6"
        Me.sTipo6.OcxState = CType(resources.GetObject("sTipo6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo6.Size = New System.Drawing.Size(87, 21)
        Me.sTipo6.TabIndex = 2
        '
        'btnSave
        '
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Me.btnSave.Appearance = Appearance31
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(159, 458)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Salva"
        '
        'btnReturn
        '
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        Me.btnReturn.Appearance = Appearance32
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(269, 459)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 13
        Me.btnReturn.Text = "Retorna"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(631, 479)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 24)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "PCFXPP_Item"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNext
        '
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        Appearance34.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance34
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(78, 458)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 11
        '
        'btnPrev
        '
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        Appearance35.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance35
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(22, 458)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 10
        '
        'sClasse
        '
        Me.sClasse.Location = New System.Drawing.Point(118, 36)
        Me.sClasse.Name = "sClasse"
        Me.sClasse.OcxState = CType(resources.GetObject("sClasse.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClasse.Size = New System.Drawing.Size(35, 21)
        Me.sClasse.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox9)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.sConta9)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.sDbCr9)
        Me.GroupBox7.Controls.Add(Me.sTipo9)
        Me.GroupBox7.Location = New System.Drawing.Point(521, 343)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Conta 9"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(210, 28)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 7
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(12, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 21)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Conta de Lançamento"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta9
        '
        Me.sConta9.Location = New System.Drawing.Point(136, 24)
        Me.sConta9.Name = "sConta9"
        Me.sConta9.OcxState = CType(resources.GetObject("sConta9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta9.Size = New System.Drawing.Size(70, 22)
        Me.sConta9.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 22)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Débit/Crédito"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 22)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Tipo"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr9
        '
        Me.sDbCr9.CausesValidation = False
        Me.sDbCr9.DataSource = Nothing
        Me.sDbCr9.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr9.Name = "sDbCr9"
        Me.sDbCr9.OcxState = CType(resources.GetObject("sDbCr9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr9.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr9.TabIndex = 1
        '
        'sTipo9
        '
        Me.sTipo9.CausesValidation = False
        Me.sTipo9.DataSource = Nothing
        Me.sTipo9.Location = New System.Drawing.Point(136, 73)
        Me.sTipo9.Name = "sTipo9"
        Me.sTipo9.OcxState = CType(resources.GetObject("sTipo9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo9.Size = New System.Drawing.Size(87, 21)
        Me.sTipo9.TabIndex = 2
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox8)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.sConta8)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.sDbCr8)
        Me.GroupBox8.Controls.Add(Me.sTipo8)
        Me.GroupBox8.Location = New System.Drawing.Point(521, 233)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Conta 8"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(210, 28)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 7
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(12, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 21)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Conta de Lançamento"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta8
        '
        Me.sConta8.Location = New System.Drawing.Point(136, 24)
        Me.sConta8.Name = "sConta8"
        Me.sConta8.OcxState = CType(resources.GetObject("sConta8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta8.Size = New System.Drawing.Size(70, 22)
        Me.sConta8.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 22)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Débit/Crédito"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 22)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Tipo"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr8
        '
        Me.sDbCr8.CausesValidation = False
        Me.sDbCr8.DataSource = Nothing
        Me.sDbCr8.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr8.Name = "sDbCr8"
        Me.sDbCr8.OcxState = CType(resources.GetObject("sDbCr8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr8.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr8.TabIndex = 1
        '
        'sTipo8
        '
        Me.sTipo8.CausesValidation = False
        Me.sTipo8.DataSource = Nothing
        Me.sTipo8.Location = New System.Drawing.Point(136, 73)
        Me.sTipo8.Name = "sTipo8"
        Me.sTipo8.OcxState = CType(resources.GetObject("sTipo8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo8.Size = New System.Drawing.Size(87, 21)
        Me.sTipo8.TabIndex = 2
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox7)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.sConta7)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.sDbCr7)
        Me.GroupBox9.Controls.Add(Me.sTipo7)
        Me.GroupBox9.Location = New System.Drawing.Point(521, 116)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(240, 107)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Conta 7"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(210, 28)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 7
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(12, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 21)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Conta de Lançamento"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sConta7
        '
        Me.sConta7.Location = New System.Drawing.Point(136, 24)
        Me.sConta7.Name = "sConta7"
        Me.sConta7.OcxState = CType(resources.GetObject("sConta7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sConta7.Size = New System.Drawing.Size(70, 22)
        Me.sConta7.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(12, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 22)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Débit/Crédito"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(12, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 22)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Tipo"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDbCr7
        '
        Me.sDbCr7.CausesValidation = False
        Me.sDbCr7.DataSource = Nothing
        Me.sDbCr7.Location = New System.Drawing.Point(136, 49)
        Me.sDbCr7.Name = "sDbCr7"
        Me.sDbCr7.OcxState = CType(resources.GetObject("sDbCr7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDbCr7.Size = New System.Drawing.Size(87, 21)
        Me.sDbCr7.TabIndex = 1
        '
        'sTipo7
        '
        Me.sTipo7.CausesValidation = False
        Me.sTipo7.DataSource = Nothing
        Me.sTipo7.Location = New System.Drawing.Point(136, 73)
        Me.sTipo7.Name = "sTipo7"
        Me.sTipo7.OcxState = CType(resources.GetObject("sTipo7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo7.Size = New System.Drawing.Size(87, 21)
        Me.sTipo7.TabIndex = 2
        '
        'PCFXPP_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 517)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.sClasse)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sGrupo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sDiario)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sDescr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFXPP_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adiciona Conta"
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDiario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sConta1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.sConta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sConta3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.sConta4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.sConta5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.sConta6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClasse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.sConta9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.sConta8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.sConta7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDbCr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDiario As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sConta1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDbCr1 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sTipo1 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sGrupo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sTipo2 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sConta2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sDbCr2 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sTipo3 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sConta3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sDbCr3 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sTipo4 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sConta4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sDbCr4 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents sTipo5 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sConta5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sDbCr5 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents sTipo6 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents sConta6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sDbCr6 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sClasse As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sConta9 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sDbCr9 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTipo9 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents sConta8 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents sDbCr8 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTipo8 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents sConta7 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents sDbCr7 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTipo7 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
End Class
