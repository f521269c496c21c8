<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF720_Add_Item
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF720_Add_Item))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.sChequeNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.sLastPay = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.sSaldo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sPago = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sPrevDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.sClass = New AxPOWEREDITLib.AxPowerEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel
        Me.sDesc = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.sName = New AxPOWEREDITLib.AxPowerEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.sValue = New AxPOWEREDITLib.AxPowerEdit
        Me.lPlafond = New System.Windows.Forms.Label
        Me.sVencDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.sEntryDt = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.sDocum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lVAT = New System.Windows.Forms.Label
        Me.ForControl = New Infragistics.Win.Misc.UltraButton
        Me.sFornCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sDebCred = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        CType(Me.sChequeNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLastPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFornCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDebCred, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sChequeNum
        '
        Me.sChequeNum.Location = New System.Drawing.Point(189, 489)
        Me.sChequeNum.Name = "sChequeNum"
        Me.sChequeNum.OcxState = CType(resources.GetObject("sChequeNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sChequeNum.Size = New System.Drawing.Size(152, 22)
        Me.sChequeNum.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(14, 490)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 22)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Nº de Cheque"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLastPay
        '
        Me.sLastPay.Location = New System.Drawing.Point(189, 462)
        Me.sLastPay.Name = "sLastPay"
        Me.sLastPay.OcxState = CType(resources.GetObject("sLastPay.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLastPay.Size = New System.Drawing.Size(88, 22)
        Me.sLastPay.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(14, 463)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(170, 22)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Data do Último Pagamento"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSaldo
        '
        Me.sSaldo.Location = New System.Drawing.Point(189, 436)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.OcxState = CType(resources.GetObject("sSaldo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSaldo.Size = New System.Drawing.Size(88, 22)
        Me.sSaldo.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(14, 437)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 22)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Saldo Actual"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPago
        '
        Me.sPago.Location = New System.Drawing.Point(189, 409)
        Me.sPago.Name = "sPago"
        Me.sPago.OcxState = CType(resources.GetObject("sPago.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPago.Size = New System.Drawing.Size(88, 22)
        Me.sPago.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(14, 410)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 22)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Pago até à data"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPrevDt
        '
        Me.sPrevDt.Location = New System.Drawing.Point(189, 307)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.OcxState = CType(resources.GetObject("sPrevDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrevDt.Size = New System.Drawing.Size(88, 22)
        Me.sPrevDt.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(14, 308)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 22)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Data Prevista de Pagamento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(189, 256)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(33, 22)
        Me.sClass.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 258)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 22)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Classe"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(189, 230)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(45, 22)
        Me.sPrazo.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(246, 230)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 22)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "dias"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(450, 548)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 22)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "PCF720"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFormTitle.Appearance = Appearance1
        Me.lblFormTitle.BackColorInternal = System.Drawing.Color.Silver
        Me.lblFormTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lblFormTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblFormTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFormTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageSize = New System.Drawing.Size(32, 32)
        Me.lblFormTitle.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lblFormTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(540, 48)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "Adiciona Iten de Contas a Pagar"
        '
        'sDesc
        '
        Me.sDesc.Location = New System.Drawing.Point(189, 384)
        Me.sDesc.Name = "sDesc"
        Me.sDesc.OcxState = CType(resources.GetObject("sDesc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc.Size = New System.Drawing.Size(88, 22)
        Me.sDesc.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(14, 385)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 22)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Desconto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(189, 155)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(334, 22)
        Me.sName.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(14, 156)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 22)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(189, 359)
        Me.sValue.Name = "sValue"
        Me.sValue.OcxState = CType(resources.GetObject("sValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValue.Size = New System.Drawing.Size(88, 22)
        Me.sValue.TabIndex = 13
        '
        'lPlafond
        '
        Me.lPlafond.BackColor = System.Drawing.Color.Transparent
        Me.lPlafond.Location = New System.Drawing.Point(14, 360)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(170, 22)
        Me.lPlafond.TabIndex = 31
        Me.lPlafond.Text = "Valor"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVencDt
        '
        Me.sVencDt.Location = New System.Drawing.Point(189, 281)
        Me.sVencDt.Name = "sVencDt"
        Me.sVencDt.OcxState = CType(resources.GetObject("sVencDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVencDt.Size = New System.Drawing.Size(88, 22)
        Me.sVencDt.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(14, 282)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 22)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Data de Vencimento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEntryDt
        '
        Me.sEntryDt.Location = New System.Drawing.Point(189, 204)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.OcxState = CType(resources.GetObject("sEntryDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntryDt.Size = New System.Drawing.Size(88, 22)
        Me.sEntryDt.TabIndex = 6
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(14, 205)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(170, 22)
        Me.lDate.TabIndex = 25
        Me.lDate.Text = "Data de Documento"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(189, 333)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(334, 22)
        Me.sDescr.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(14, 334)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 22)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Descrição"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDocum
        '
        Me.sDocum.Location = New System.Drawing.Point(189, 180)
        Me.sDocum.Name = "sDocum"
        Me.sDocum.OcxState = CType(resources.GetObject("sDocum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocum.Size = New System.Drawing.Size(152, 22)
        Me.sDocum.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(14, 181)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 22)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Nº de Documento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(14, 230)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 22)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Prazo de Pagamento"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(14, 59)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(170, 22)
        Me.lVAT.TabIndex = 22
        Me.lVAT.Text = "Nº de Conta"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ForControl
        '
        Me.ForControl.Location = New System.Drawing.Point(301, 60)
        Me.ForControl.Name = "ForControl"
        Me.ForControl.Size = New System.Drawing.Size(24, 21)
        Me.ForControl.TabIndex = 2
        Me.ForControl.TabStop = False
        Me.ForControl.Text = "?"
        '
        'sFornCode
        '
        Me.sFornCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sFornCode.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFornCode.Location = New System.Drawing.Point(189, 60)
        Me.sFornCode.Name = "sFornCode"
        Me.sFornCode.Size = New System.Drawing.Size(104, 21)
        Me.sFornCode.TabIndex = 1
        '
        'sDebCred
        '
        Me.sDebCred.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sDebCred.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem1.DataValue = "S"
        ValueListItem1.DisplayText = "Débito a Fornecedor"
        ValueListItem2.DataValue = "N"
        ValueListItem2.DisplayText = "Crédito a Fornecedor"
        Me.sDebCred.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sDebCred.ItemSpacingHorizontal = 30
        Me.sDebCred.ItemSpacingVertical = 6
        Me.sDebCred.Location = New System.Drawing.Point(186, 97)
        Me.sDebCred.Name = "sDebCred"
        Me.sDebCred.Size = New System.Drawing.Size(152, 40)
        Me.sDebCred.TabIndex = 3
        '
        'btnCancel
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnCancel.Appearance = Appearance6
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(276, 530)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Retorna"
        '
        'btnSave
        '
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnSave.Appearance = Appearance7
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(155, 529)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 19
        Me.btnSave.Text = "Salva"
        '
        'PCF720_Add_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 583)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.sDebCred)
        Me.Controls.Add(Me.ForControl)
        Me.Controls.Add(Me.sFornCode)
        Me.Controls.Add(Me.sChequeNum)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.sLastPay)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sSaldo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sPago)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sPrevDt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sClass)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.sPrazo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.sDesc)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.sName)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.sValue)
        Me.Controls.Add(Me.lPlafond)
        Me.Controls.Add(Me.sVencDt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sEntryDt)
        Me.Controls.Add(Me.lDate)
        Me.Controls.Add(Me.sDescr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sDocum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lVAT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF720_Add_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Iten de Contas a Pagar"
        CType(Me.sChequeNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLastPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFornCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDebCred, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sChequeNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sLastPay As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sSaldo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sPago As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sPrevDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sClass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sValue As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lPlafond As System.Windows.Forms.Label
    Friend WithEvents sVencDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sEntryDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDocum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents ForControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sFornCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sDebCred As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
End Class
