' InitializeComponent of PCF122 (add a line to a sales document): creates each control that PCF122's code files declare.
' Shared controls take the place and caption they have in PCF124_Modify, the form for changing such a line.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF122
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF122))
        Me.components = New System.ComponentModel.Container()
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnCheck = New Infragistics.Win.Misc.UltraButton()
        Me.btnFam = New Infragistics.Win.Misc.UltraButton()
        Me.btnGen = New Infragistics.Win.Misc.UltraButton()
        Me.btnNewProd = New Infragistics.Win.Misc.UltraButton()
        Me.btnNom = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.lblCliNm = New System.Windows.Forms.Label()
        Me.lblDateDev = New System.Windows.Forms.Label()
        Me.lblEmbala = New System.Windows.Forms.Label()
        Me.lblFatura = New System.Windows.Forms.Label()
        Me.sArm = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sCliEnc = New AxPOWEREDITLib.AxPowerEdit()
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel()
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDateDev = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel()
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmbala = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sFatura = New AxPOWEREDITLib.AxPowerEdit()
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit()
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel()
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit()
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel()
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit()
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel()
        Me.xxx = New System.Windows.Forms.TextBox()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliEnc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFatura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid1
        '
        Me.Grid1.Location = New System.Drawing.Point(8, 32)
        Me.Grid1.Size = New System.Drawing.Size(584, 400)
        Me.Grid1.Name = "Grid1"
        Dim UltraGridBand1 As New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        For Each k As String In {"Produto", "Nome", "Stock", "Preço1", "Preço2", "Preço3", "Preço4", "Preço5", "Preço6", "Recno"}
            UltraGridBand1.Columns.Add(New Infragistics.Win.UltraWinGrid.UltraGridColumn(k))
        Next
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        '
        'Grid2
        '
        Me.Grid2.Location = New System.Drawing.Point(8, 32)
        Me.Grid2.Size = New System.Drawing.Size(584, 200)
        Me.Grid2.Name = "Grid2"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Descrição"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Name = "Label1"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 240)
        Me.Label10.Size = New System.Drawing.Size(96, 24)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Taxa de IVA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 240)
        Me.Label11.Size = New System.Drawing.Size(240, 20)
        Me.Label11.Text = ""
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(16, 48)
        Me.Label12.Size = New System.Drawing.Size(144, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Liq s/Desconto"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 120)
        Me.Label13.Size = New System.Drawing.Size(144, 20)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "IVA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(16, 144)
        Me.Label14.Size = New System.Drawing.Size(144, 20)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Valor com IVA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(1216, 672)
        Me.Label15.Size = New System.Drawing.Size(96, 20)
        Me.Label15.Text = "PCF122"
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(233, 408)
        Me.Label16.Size = New System.Drawing.Size(40, 22)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Obs"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Name = "Label16"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 312)
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Custo Unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Name = "Label2"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(32, 384)
        Me.Label22.Size = New System.Drawing.Size(88, 24)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Fatura"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Name = "Label22"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 288)
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Unidades"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Size = New System.Drawing.Size(144, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Preço Unitº após desconto"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 168)
        Me.Label5.Size = New System.Drawing.Size(144, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Lucro"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 168)
        Me.Label6.Size = New System.Drawing.Size(96, 24)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Quantidade"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 192)
        Me.Label7.Size = New System.Drawing.Size(96, 24)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Preço Unit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 72)
        Me.Label8.Size = New System.Drawing.Size(144, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Desconto"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 216)
        Me.Label9.Size = New System.Drawing.Size(96, 24)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Descontos"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Name = "Label9"
        '
        'NicePanel1
        '
        Me.NicePanel1.Location = New System.Drawing.Point(608, 8)
        Me.NicePanel1.Size = New System.Drawing.Size(424, 448)
        Me.NicePanel1.HeaderText = "Item"
        Me.NicePanel1.Name = "NicePanel1"
        '
        'NicePanel2
        '
        Me.NicePanel2.Location = New System.Drawing.Point(0, 8)
        Me.NicePanel2.Size = New System.Drawing.Size(600, 440)
        Me.NicePanel2.HeaderText = "Produtos"
        Me.NicePanel2.Name = "NicePanel2"
        '
        'NicePanel3
        '
        Me.NicePanel3.Location = New System.Drawing.Point(0, 456)
        Me.NicePanel3.Size = New System.Drawing.Size(600, 240)
        Me.NicePanel3.HeaderText = "Bobines"
        Me.NicePanel3.Name = "NicePanel3"
        '
        'NicePanel4
        '
        Me.NicePanel4.Location = New System.Drawing.Point(1040, 8)
        Me.NicePanel4.Size = New System.Drawing.Size(272, 280)
        Me.NicePanel4.HeaderText = "Totais"
        Me.NicePanel4.Name = "NicePanel4"
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(824, 464)
        Me.btnCalc.Size = New System.Drawing.Size(90, 44)
        Me.btnCalc.TabIndex = 8
        Me.btnCalc.Text = "Calcula"
        Me.btnCalc.Name = "btnCalc"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(928, 464)
        Me.btnCancel.Size = New System.Drawing.Size(90, 44)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Retorna"
        Me.btnCancel.Name = "btnCancel"
        '
        'btnCheck
        '
        Me.btnCheck.Location = New System.Drawing.Point(216, 384)
        Me.btnCheck.Size = New System.Drawing.Size(64, 22)
        Me.btnCheck.Text = "Verifica"
        Me.btnCheck.Name = "btnCheck"
        '
        'btnFam
        '
        Me.btnFam.Location = New System.Drawing.Point(380, 48)
        Me.btnFam.Size = New System.Drawing.Size(40, 22)
        Me.btnFam.Text = "Fam"
        Me.btnFam.Name = "btnFam"
        '
        'btnGen
        '
        Me.btnGen.Location = New System.Drawing.Point(338, 48)
        Me.btnGen.Size = New System.Drawing.Size(40, 22)
        Me.btnGen.Text = "Gen"
        Me.btnGen.Name = "btnGen"
        '
        'btnNewProd
        '
        Me.btnNewProd.Location = New System.Drawing.Point(1024, 464)
        Me.btnNewProd.Size = New System.Drawing.Size(90, 44)
        Me.btnNewProd.Text = "Novo Produto"
        Me.btnNewProd.Name = "btnNewProd"
        '
        'btnNom
        '
        Me.btnNom.Location = New System.Drawing.Point(296, 48)
        Me.btnNom.Size = New System.Drawing.Size(40, 22)
        Me.btnNom.Text = "Nom"
        Me.btnNom.Name = "btnNom"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(720, 464)
        Me.btnSave.Size = New System.Drawing.Size(90, 44)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Salva"
        Me.btnSave.Name = "btnSave"
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(16, 48)
        Me.lblCliNm.Size = New System.Drawing.Size(96, 24)
        Me.lblCliNm.TabIndex = 26
        Me.lblCliNm.Text = "Produto"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCliNm.Name = "lblCliNm"
        '
        'lblDateDev
        '
        Me.lblDateDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateDev.Location = New System.Drawing.Point(32, 408)
        Me.lblDateDev.Size = New System.Drawing.Size(88, 22)
        Me.lblDateDev.TabIndex = 0
        Me.lblDateDev.Text = "Devolução em"
        Me.lblDateDev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDateDev.Name = "lblDateDev"
        '
        'lblEmbala
        '
        Me.lblEmbala.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmbala.Location = New System.Drawing.Point(232, 168)
        Me.lblEmbala.Size = New System.Drawing.Size(80, 24)
        Me.lblEmbala.TabIndex = 7
        Me.lblEmbala.Text = "Embalagem"
        Me.lblEmbala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblEmbala.Name = "lblEmbala"
        '
        'lblFatura
        '
        Me.lblFatura.Location = New System.Drawing.Point(16, 432)
        Me.lblFatura.Size = New System.Drawing.Size(400, 14)
        Me.lblFatura.Text = ""
        Me.lblFatura.Name = "lblFatura"
        '
        'sArm
        '
        Me.sArm.Location = New System.Drawing.Point(129, 264)
        Me.sArm.Size = New System.Drawing.Size(80, 21)
        Me.sArm.TabIndex = 17
        Me.sArm.Name = "sArm"
        '
        'sCliEnc
        '
        Me.sCliEnc.Location = New System.Drawing.Point(129, 360)
        Me.sCliEnc.Size = New System.Drawing.Size(168, 22)
        Me.sCliEnc.TabIndex = 21
        Me.sCliEnc.Name = "sCliEnc"
        '
        'sComDesc
        '
        Me.sComDesc.ForeColor = System.Drawing.Color.Black
        Me.sComDesc.Location = New System.Drawing.Point(168, 96)
        Me.sComDesc.Size = New System.Drawing.Size(88, 20)
        Me.sComDesc.TabIndex = 2
        Me.sComDesc.Name = "sComDesc"
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(129, 312)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 19
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sDateDev
        '
        Me.sDateDev.Location = New System.Drawing.Point(129, 408)
        Me.sDateDev.Size = New System.Drawing.Size(88, 22)
        Me.sDateDev.TabIndex = 23
        Me.sDateDev.Name = "sDateDev"
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(129, 72)
        Me.sDesc1.Size = New System.Drawing.Size(280, 22)
        Me.sDesc1.TabIndex = 2
        Me.sDesc1.Name = "sDesc1"
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(129, 96)
        Me.sDesc2.Size = New System.Drawing.Size(280, 22)
        Me.sDesc2.TabIndex = 3
        Me.sDesc2.Name = "sDesc2"
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(129, 120)
        Me.sDesc3.Size = New System.Drawing.Size(280, 22)
        Me.sDesc3.TabIndex = 4
        Me.sDesc3.Name = "sDesc3"
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(129, 144)
        Me.sDesc4.Size = New System.Drawing.Size(280, 22)
        Me.sDesc4.TabIndex = 5
        Me.sDesc4.Name = "sDesc4"
        '
        'sDesconto
        '
        Me.sDesconto.ForeColor = System.Drawing.Color.Black
        Me.sDesconto.Location = New System.Drawing.Point(168, 72)
        Me.sDesconto.Size = New System.Drawing.Size(88, 20)
        Me.sDesconto.TabIndex = 1
        Me.sDesconto.Name = "sDesconto"
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(129, 216)
        Me.sDesct1.Size = New System.Drawing.Size(40, 22)
        Me.sDesct1.TabIndex = 11
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(177, 216)
        Me.sDesct2.Size = New System.Drawing.Size(40, 22)
        Me.sDesct2.TabIndex = 12
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(225, 216)
        Me.sDesct3.Size = New System.Drawing.Size(40, 22)
        Me.sDesct3.TabIndex = 13
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(273, 216)
        Me.sDesct4.Size = New System.Drawing.Size(40, 22)
        Me.sDesct4.TabIndex = 14
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sEmbala
        '
        Me.sEmbala.Location = New System.Drawing.Point(320, 168)
        Me.sEmbala.Size = New System.Drawing.Size(80, 21)
        Me.sEmbala.TabIndex = 8
        Me.sEmbala.Name = "sEmbala"
        '
        'sFatura
        '
        Me.sFatura.Location = New System.Drawing.Point(129, 384)
        Me.sFatura.Size = New System.Drawing.Size(80, 22)
        Me.sFatura.TabIndex = 22
        Me.sFatura.Name = "sFatura"
        '
        'sIvaTp
        '
        Me.sIvaTp.Location = New System.Drawing.Point(200, 240)
        Me.sIvaTp.Size = New System.Drawing.Size(104, 24)
        Me.sIvaTp.TabIndex = 16
        Me.sIvaTp.Text = "IVA incluído"
        Me.sIvaTp.Name = "sIvaTp"
        '
        'sKm
        '
        Me.sKm.Location = New System.Drawing.Point(232, 192)
        Me.sKm.Size = New System.Drawing.Size(80, 24)
        Me.sKm.TabIndex = 10
        Me.sKm.Text = "por Km"
        Me.sKm.Name = "sKm"
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(129, 336)
        Me.sLinha.Size = New System.Drawing.Size(40, 22)
        Me.sLinha.TabIndex = 20
        Me.sLinha.Name = "sLinha"
        '
        'sLucro
        '
        Me.sLucro.ForeColor = System.Drawing.Color.Black
        Me.sLucro.Location = New System.Drawing.Point(168, 168)
        Me.sLucro.Size = New System.Drawing.Size(88, 20)
        Me.sLucro.TabIndex = 5
        Me.sLucro.Name = "sLucro"
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(273, 408)
        Me.sObs.Size = New System.Drawing.Size(136, 22)
        Me.sObs.TabIndex = 25
        Me.sObs.Name = "sObs"
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(129, 48)
        Me.sProduct.Size = New System.Drawing.Size(160, 22)
        Me.sProduct.TabIndex = 1
        Me.sProduct.Name = "sProduct"
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(129, 168)
        Me.sQuant.Size = New System.Drawing.Size(82, 22)
        Me.sQuant.TabIndex = 6
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sSemDesc
        '
        Me.sSemDesc.ForeColor = System.Drawing.Color.Black
        Me.sSemDesc.Location = New System.Drawing.Point(168, 48)
        Me.sSemDesc.Size = New System.Drawing.Size(88, 20)
        Me.sSemDesc.TabIndex = 0
        Me.sSemDesc.Name = "sSemDesc"
        '
        'sTaxaIva
        '
        Me.sTaxaIva.Location = New System.Drawing.Point(129, 240)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 15
        Me.sTaxaIva.Name = "sTaxaIva"
        '
        'sUn
        '
        Me.sUn.Location = New System.Drawing.Point(129, 288)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 18
        Me.sUn.Name = "sUn"
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(129, 192)
        Me.sUnit.Size = New System.Drawing.Size(80, 22)
        Me.sUnit.TabIndex = 9
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'sUnitCom
        '
        Me.sUnitCom.ForeColor = System.Drawing.Color.Black
        Me.sUnitCom.Location = New System.Drawing.Point(168, 208)
        Me.sUnitCom.Size = New System.Drawing.Size(88, 20)
        Me.sUnitCom.TabIndex = 13
        Me.sUnitCom.Name = "sUnitCom"
        '
        'xxx
        '
        Me.xxx.Location = New System.Drawing.Point(1216, 700)
        Me.xxx.Size = New System.Drawing.Size(8, 20)
        Me.xxx.Visible = False
        Me.xxx.Name = "xxx"
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.btnCheck)
        Me.NicePanel1.Controls.Add(Me.btnFam)
        Me.NicePanel1.Controls.Add(Me.btnGen)
        Me.NicePanel1.Controls.Add(Me.btnNom)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.lblDateDev)
        Me.NicePanel1.Controls.Add(Me.lblEmbala)
        Me.NicePanel1.Controls.Add(Me.lblFatura)
        Me.NicePanel1.Controls.Add(Me.sArm)
        Me.NicePanel1.Controls.Add(Me.sCliEnc)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sDateDev)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sEmbala)
        Me.NicePanel1.Controls.Add(Me.sFatura)
        Me.NicePanel1.Controls.Add(Me.sIvaTp)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel2.Controls.Add(Me.Grid1)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        Me.NicePanel4.Controls.Add(Me.Label11)
        Me.NicePanel4.Controls.Add(Me.Label12)
        Me.NicePanel4.Controls.Add(Me.Label13)
        Me.NicePanel4.Controls.Add(Me.Label14)
        Me.NicePanel4.Controls.Add(Me.Label4)
        Me.NicePanel4.Controls.Add(Me.Label5)
        Me.NicePanel4.Controls.Add(Me.Label8)
        Me.NicePanel4.Controls.Add(Me.sComDesc)
        Me.NicePanel4.Controls.Add(Me.sDesconto)
        Me.NicePanel4.Controls.Add(Me.sLucro)
        Me.NicePanel4.Controls.Add(Me.sSemDesc)
        Me.NicePanel4.Controls.Add(Me.sUnitCom)
        '
        'PCF122
        '
        Me.ClientSize = New System.Drawing.Size(1320, 704)
        Me.KeyPreview = True
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNewProd)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.xxx)
        Me.Name = "PCF122"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lasernet 2000 - Item de Documento de Cliente"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliEnc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmbala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFatura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
