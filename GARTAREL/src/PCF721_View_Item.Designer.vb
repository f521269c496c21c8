<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF721_View_Item
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF721_View_Item))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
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
        Me.sAccount = New AxPOWEREDITLib.AxPowerEdit
        Me.lVAT = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.sClass = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrevDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.sPago = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sSaldo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sLastPay = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.sChequeNum = New AxPOWEREDITLib.AxPowerEdit
        Me.Label16 = New System.Windows.Forms.Label
        CType(Me.sDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLastPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sChequeNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance3
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(77, 471)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 19
        '
        'btnPrev
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance4
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(29, 471)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 18
        '
        'btnReturn
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(218, 473)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 20
        Me.btnReturn.TabStop = False
        Me.btnReturn.Text = "Retorna"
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
        Me.lblFormTitle.Size = New System.Drawing.Size(544, 48)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "Iten de Contas a Pagar"
        '
        'sDesc
        '
        Me.sDesc.Location = New System.Drawing.Point(190, 325)
        Me.sDesc.Name = "sDesc"
        Me.sDesc.OcxState = CType(resources.GetObject("sDesc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc.Size = New System.Drawing.Size(88, 22)
        Me.sDesc.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(15, 325)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 22)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Desconto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(190, 96)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(344, 22)
        Me.sName.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(15, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 22)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(190, 300)
        Me.sValue.Name = "sValue"
        Me.sValue.OcxState = CType(resources.GetObject("sValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValue.Size = New System.Drawing.Size(88, 22)
        Me.sValue.TabIndex = 10
        '
        'lPlafond
        '
        Me.lPlafond.BackColor = System.Drawing.Color.Transparent
        Me.lPlafond.Location = New System.Drawing.Point(15, 300)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(170, 22)
        Me.lPlafond.TabIndex = 31
        Me.lPlafond.Text = "Valor"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVencDt
        '
        Me.sVencDt.Location = New System.Drawing.Point(190, 222)
        Me.sVencDt.Name = "sVencDt"
        Me.sVencDt.OcxState = CType(resources.GetObject("sVencDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVencDt.Size = New System.Drawing.Size(88, 22)
        Me.sVencDt.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 22)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Data de Vencimento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEntryDt
        '
        Me.sEntryDt.Location = New System.Drawing.Point(190, 145)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.OcxState = CType(resources.GetObject("sEntryDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntryDt.Size = New System.Drawing.Size(88, 22)
        Me.sEntryDt.TabIndex = 4
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(15, 145)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(170, 22)
        Me.lDate.TabIndex = 24
        Me.lDate.Text = "Data de Documento"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(190, 274)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(344, 22)
        Me.sDescr.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(15, 274)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 22)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Descrição"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDocum
        '
        Me.sDocum.Location = New System.Drawing.Point(190, 121)
        Me.sDocum.Name = "sDocum"
        Me.sDocum.OcxState = CType(resources.GetObject("sDocum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocum.Size = New System.Drawing.Size(152, 22)
        Me.sDocum.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(15, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 22)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Nº de Documento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(15, 171)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 22)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Prazo de Pagamento"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAccount
        '
        Me.sAccount.Location = New System.Drawing.Point(190, 71)
        Me.sAccount.Name = "sAccount"
        Me.sAccount.OcxState = CType(resources.GetObject("sAccount.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAccount.Size = New System.Drawing.Size(73, 22)
        Me.sAccount.TabIndex = 1
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(15, 71)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(170, 22)
        Me.lVAT.TabIndex = 21
        Me.lVAT.Text = "Nº de Conta"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(459, 489)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 22)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "PCF721"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MistyRose
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(378, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(156, 26)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "DÉBITO"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Honeydew
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(377, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(156, 26)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "FORNECEDORES"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(190, 171)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(45, 22)
        Me.sPrazo.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(241, 171)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 22)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "dias"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 22)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Classe"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(190, 198)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(33, 22)
        Me.sClass.TabIndex = 6
        '
        'sPrevDt
        '
        Me.sPrevDt.Location = New System.Drawing.Point(190, 248)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.OcxState = CType(resources.GetObject("sPrevDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrevDt.Size = New System.Drawing.Size(88, 22)
        Me.sPrevDt.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 22)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Data Prevista de Pagamento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPago
        '
        Me.sPago.Location = New System.Drawing.Point(190, 350)
        Me.sPago.Name = "sPago"
        Me.sPago.OcxState = CType(resources.GetObject("sPago.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPago.Size = New System.Drawing.Size(88, 22)
        Me.sPago.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(15, 350)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 22)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Pago até à data"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSaldo
        '
        Me.sSaldo.Location = New System.Drawing.Point(190, 377)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.OcxState = CType(resources.GetObject("sSaldo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSaldo.Size = New System.Drawing.Size(88, 22)
        Me.sSaldo.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(15, 377)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 22)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Saldo Actual"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLastPay
        '
        Me.sLastPay.Location = New System.Drawing.Point(190, 403)
        Me.sLastPay.Name = "sLastPay"
        Me.sLastPay.OcxState = CType(resources.GetObject("sLastPay.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLastPay.Size = New System.Drawing.Size(88, 22)
        Me.sLastPay.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(15, 403)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(170, 22)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Data do Último Pagamento"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sChequeNum
        '
        Me.sChequeNum.Location = New System.Drawing.Point(190, 430)
        Me.sChequeNum.Name = "sChequeNum"
        Me.sChequeNum.OcxState = CType(resources.GetObject("sChequeNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sChequeNum.Size = New System.Drawing.Size(152, 22)
        Me.sChequeNum.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(15, 430)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 22)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Nº de Cheque"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCF721_View_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 523)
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
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnReturn)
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
        Me.Controls.Add(Me.sAccount)
        Me.Controls.Add(Me.lVAT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF721_View_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Iten de Contas a Pagar"
        CType(Me.sDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLastPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sChequeNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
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
    Friend WithEvents sAccount As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sClass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sPago As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sSaldo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sLastPay As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sChequeNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
