<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF781_View_Pagamento
    Inherits System.Windows.Forms.Form

    'Form master para dispor clear dos objectos criados.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents sAccount As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sMethod As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sBank As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDocum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sEntryDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lPlafond As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVencDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sValue As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label11 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF781_View_Pagamento))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.sAccount = New AxPOWEREDITLib.AxPowerEdit()
        Me.lVAT = New System.Windows.Forms.Label()
        Me.sMethod = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sBank = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDocum = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sEntryDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sVencDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sValue = New AxPOWEREDITLib.AxPowerEdit()
        Me.lPlafond = New System.Windows.Forms.Label()
        Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sDesc = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sAccount
        '
        Me.sAccount.Location = New System.Drawing.Point(162, 65)
        Me.sAccount.Name = "sAccount"
        Me.sAccount.OcxState = CType(resources.GetObject("sAccount.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAccount.Size = New System.Drawing.Size(73, 22)
        Me.sAccount.TabIndex = 2
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(23, 65)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(136, 22)
        Me.lVAT.TabIndex = 19
        Me.lVAT.Text = "Nº de Conta"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMethod
        '
        Me.sMethod.Location = New System.Drawing.Point(162, 115)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.OcxState = CType(resources.GetObject("sMethod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMethod.Size = New System.Drawing.Size(24, 22)
        Me.sMethod.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(23, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 22)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Método de Pagamento"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBank
        '
        Me.sBank.Location = New System.Drawing.Point(162, 140)
        Me.sBank.Name = "sBank"
        Me.sBank.OcxState = CType(resources.GetObject("sBank.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBank.Size = New System.Drawing.Size(71, 22)
        Me.sBank.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(23, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 22)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Banco"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDocum
        '
        Me.sDocum.Location = New System.Drawing.Point(162, 164)
        Me.sDocum.Name = "sDocum"
        Me.sDocum.OcxState = CType(resources.GetObject("sDocum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocum.Size = New System.Drawing.Size(152, 22)
        Me.sDocum.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(23, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 22)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Nº de Cheque"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(162, 239)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(341, 22)
        Me.sDescr.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(23, 239)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 22)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Descrição"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(162, 265)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(339, 57)
        Me.sRef.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(23, 266)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 22)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Referência"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEntryDt
        '
        Me.sEntryDt.Location = New System.Drawing.Point(162, 190)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.OcxState = CType(resources.GetObject("sEntryDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntryDt.Size = New System.Drawing.Size(88, 22)
        Me.sEntryDt.TabIndex = 10
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(23, 190)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(136, 22)
        Me.lDate.TabIndex = 25
        Me.lDate.Text = "Data de Pagamento"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVencDt
        '
        Me.sVencDt.Location = New System.Drawing.Point(162, 214)
        Me.sVencDt.Name = "sVencDt"
        Me.sVencDt.OcxState = CType(resources.GetObject("sVencDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVencDt.Size = New System.Drawing.Size(88, 22)
        Me.sVencDt.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(23, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 22)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Data de Vencimento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(162, 324)
        Me.sValue.Name = "sValue"
        Me.sValue.OcxState = CType(resources.GetObject("sValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValue.Size = New System.Drawing.Size(88, 22)
        Me.sValue.TabIndex = 14
        '
        'lPlafond
        '
        Me.lPlafond.BackColor = System.Drawing.Color.Transparent
        Me.lPlafond.Location = New System.Drawing.Point(23, 324)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(136, 22)
        Me.lPlafond.TabIndex = 29
        Me.lPlafond.Text = "Valor"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(162, 90)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(344, 22)
        Me.sName.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(23, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 22)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesc
        '
        Me.sDesc.Location = New System.Drawing.Point(162, 349)
        Me.sDesc.Name = "sDesc"
        Me.sDesc.OcxState = CType(resources.GetObject("sDesc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc.Size = New System.Drawing.Size(88, 22)
        Me.sDesc.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(23, 349)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 22)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Desconto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFormTitle
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.lblFormTitle.Size = New System.Drawing.Size(519, 48)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "Pagamento Efectuado"
        '
        'btnReturn
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(224, 411)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 18
        Me.btnReturn.TabStop = False
        Me.btnReturn.Text = "Retorna"
        '
        'btnNext
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance5
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(83, 409)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 17
        '
        'btnPrev
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance4
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(35, 409)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(195, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(249, 22)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Nome do Método de Pagamento"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Honeydew
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(261, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(242, 26)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "FORNECEDORES"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(452, 432)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 22)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "PCF781"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrint
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(328, 411)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 227
        Me.btnPrint.Text = "Imprime"
        '
        'PCF781_View_Pagamento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(519, 464)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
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
        Me.Controls.Add(Me.sRef)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sDescr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sDocum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sBank)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sMethod)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sAccount)
        Me.Controls.Add(Me.lVAT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCF781_View_Pagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pagamento"
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVencDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
