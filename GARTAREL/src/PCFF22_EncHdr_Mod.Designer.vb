<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF22_EncHdr_Mod
    Inherits System.Windows.Forms.Form

    Dim dataTable2 As New DataTable("Items")

    Public Sub New()
        InitializeComponent()
    End Sub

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

    ' InitializeComponent, which no file held: creates each control declared above. The header, delivery
    ' and supplier fields take the places and captions they have in PCFF21_EncHdr_Add (the new-order form);
    ' the lines grid, totals, buttons and print-format panel those of PCFK22_OrcHdr_Mod (the quote header).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFF22_EncHdr_Mod))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel() : Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel() : Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel() : Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabSharedControlsPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabSharedControlsPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox() : Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.sClass = New AxPOWERCOMBOLib.AxPowerCombo() : Me.sMethod = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sMoeda = New AxPOWEREDITLib.AxPowerEdit() : Me.sRound = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPrazoPag = New AxPOWEREDITLib.AxPowerEdit() : Me.sPrazoEnt = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit() : Me.sContact = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit() : Me.sPrevista = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCompany = New AxPOWEREDITLib.AxPowerEdit() : Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs1 = New AxPOWEREDITLib.AxPowerEdit() : Me.sObs2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs3 = New AxPOWEREDITLib.AxPowerEdit() : Me.sRef = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEntregaAddr1 = New AxPOWEREDITLib.AxPowerEdit() : Me.sEntregaAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEntregaAddr3 = New AxPOWEREDITLib.AxPowerEdit() : Me.sEntregaAddr4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEmbala = New AxPOWEREDITLib.AxPowerEdit() : Me.sSeguro = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTransp = New AxPOWEREDITLib.AxPowerEdit() : Me.sEmail = New AxPOWEREDITLib.AxPowerEdit()
        Me.sForObs = New AxPOWEREDITLib.AxPowerEdit() : Me.sPhone = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit() : Me.sCountry = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit() : Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit() : Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit() : Me.sName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit() : Me.sMovel = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label() : Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label() : Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label() : Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label() : Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label() : Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label() : Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label() : Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label() : Me.Label21 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label() : Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label() : Me.Label40 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label() : Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label() : Me.lblMoeda = New System.Windows.Forms.Label()
        Me.lblEncDt = New System.Windows.Forms.Label() : Me.lblCliNm = New System.Windows.Forms.Label()
        Me.lblPrevDt = New System.Windows.Forms.Label() : Me.lblPaymt = New System.Windows.Forms.Label()
        Me.lblCambio = New System.Windows.Forms.Label() : Me.lblCond = New System.Windows.Forms.Label()
        Me.lblContrib = New System.Windows.Forms.Label() : Me.lblCliPostal = New System.Windows.Forms.Label()
        Me.lblCliCity = New System.Windows.Forms.Label() : Me.lblCliCountry = New System.Windows.Forms.Label()
        Me.sTotLiq = New Infragistics.Win.Misc.UltraLabel() : Me.sIva = New Infragistics.Win.Misc.UltraLabel()
        Me.sTotComIva = New Infragistics.Win.Misc.UltraLabel()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton() : Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnItems = New Infragistics.Win.Misc.UltraButton() : Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton() : Me.btnEdita = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton() : Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnOK = New Infragistics.Win.Misc.UltraButton()
        Me.rbFormat1 = New System.Windows.Forms.RadioButton() : Me.rbFormat2 = New System.Windows.Forms.RadioButton()
        Me.rbFormat3 = New System.Windows.Forms.RadioButton() : Me.cbRefFor = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1 (Cabeçalho)
        '
        Me.Label18.SetBounds(39, 19, 128, 22) : Me.Label18.Text = "Número"
        Me.sNumber.SetBounds(173, 19, 80, 22) : Me.sNumber.Enabled = False
        Me.Label16.SetBounds(39, 42, 128, 24) : Me.Label16.Text = "Empresa"
        Me.sCompany.SetBounds(173, 44, 304, 22)
        Me.lblCliNm.SetBounds(39, 66, 128, 24) : Me.lblCliNm.Text = "Contacto"
        Me.sContact.SetBounds(173, 67, 304, 22)
        Me.lblEncDt.SetBounds(39, 92, 128, 24) : Me.lblEncDt.Text = "Data de Encomenda"
        Me.sDate.SetBounds(173, 93, 88, 22)
        Me.lblCond.SetBounds(39, 116, 128, 24) : Me.lblCond.Text = "Método de Pagº"
        Me.sMethod.SetBounds(173, 119, 64, 21)
        Me.Label2.SetBounds(39, 139, 128, 24) : Me.Label2.Text = "Classe"
        Me.sClass.SetBounds(173, 142, 64, 21)
        Me.lblPaymt.SetBounds(39, 163, 128, 24) : Me.lblPaymt.Text = "Prazo de Pagº"
        Me.sPrazoPag.SetBounds(173, 165, 48, 22)
        Me.sPrazoPag.OcxState = CType(resources.GetObject("sPrazoPag.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Label15.SetBounds(232, 165, 32, 22) : Me.Label15.Text = "dias"
        Me.Label21.SetBounds(39, 188, 128, 24) : Me.Label21.Text = "Prazo de Entrega"
        Me.sPrazoEnt.SetBounds(173, 188, 48, 24)
        Me.sPrazoEnt.OcxState = CType(resources.GetObject("sPrazoEnt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Label20.SetBounds(232, 188, 32, 24) : Me.Label20.Text = "dias"
        Me.lblPrevDt.SetBounds(39, 213, 128, 24) : Me.lblPrevDt.Text = "Previsão de Entrega"
        Me.sPrevista.SetBounds(173, 213, 88, 24)
        Me.sRef.SetBounds(173, 238, 304, 22)
        Me.lblMoeda.SetBounds(39, 261, 128, 22) : Me.lblMoeda.Text = "Moeda"
        Me.sMoeda.SetBounds(173, 261, 41, 22)
        Me.lblCambio.SetBounds(39, 284, 128, 22) : Me.lblCambio.Text = "Cambio"
        Me.sCambio.SetBounds(173, 284, 80, 22)
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Label35.SetBounds(39, 307, 128, 24) : Me.Label35.Text = "Arredondamento"
        Me.sRound.SetBounds(173, 307, 39, 24)
        Me.sRound.OcxState = CType(resources.GetObject("sRound.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Label3.SetBounds(40, 333, 128, 24) : Me.Label3.Text = "Observações"
        Me.sObs1.SetBounds(173, 334, 298, 22)
        Me.sObs2.SetBounds(173, 360, 298, 22)
        Me.sObs3.SetBounds(173, 385, 298, 22)
        Me.UltraTabPageControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label18, Me.sNumber, Me.Label16, Me.sCompany, _
            Me.lblCliNm, Me.sContact, Me.lblEncDt, Me.sDate, Me.lblCond, Me.sMethod, Me.Label2, Me.sClass, Me.lblPaymt, Me.sPrazoPag, _
            Me.Label15, Me.Label21, Me.sPrazoEnt, Me.Label20, Me.lblPrevDt, Me.sPrevista, Me.sRef, Me.lblMoeda, Me.sMoeda, Me.lblCambio, _
            Me.sCambio, Me.Label35, Me.sRound, Me.Label3, Me.sObs1, Me.sObs2, Me.sObs3})
        '
        'UltraTabPageControl2 (Local de Entrega): GroupBox4 the address, GroupBox1 transport
        '
        Me.Label9.SetBounds(50, 26, 72, 24) : Me.Label9.Text = "Endereço"
        Me.sEntregaAddr1.SetBounds(137, 26, 268, 22)
        Me.sEntregaAddr2.SetBounds(137, 50, 268, 22)
        Me.sEntregaAddr3.SetBounds(137, 74, 268, 22)
        Me.sEntregaAddr4.SetBounds(137, 99, 268, 22)
        Me.GroupBox4.SetBounds(52, 63, 475, 128) : Me.GroupBox4.Text = "Local de Entrega"
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.sEntregaAddr1, Me.sEntregaAddr2, Me.sEntregaAddr3, Me.sEntregaAddr4})
        Me.Label1.SetBounds(129, 29, 72, 24) : Me.Label1.Text = "Transporte"
        Me.sTransp.SetBounds(217, 29, 112, 22)
        Me.Label36.SetBounds(131, 55, 72, 24) : Me.Label36.Text = "Seguro"
        Me.sSeguro.SetBounds(217, 53, 112, 22)
        Me.Label14.SetBounds(129, 77, 72, 24) : Me.Label14.Text = "Embalagem"
        Me.sEmbala.SetBounds(217, 77, 112, 22)
        Me.GroupBox1.SetBounds(50, 207, 475, 118) : Me.GroupBox1.Text = "Transporte"
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sTransp, Me.Label36, Me.sSeguro, Me.Label14, Me.sEmbala})
        Me.UltraTabPageControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox4, Me.GroupBox1})
        '
        'UltraTabControl1 in NicePanel1
        '
        Dim UltraTab1 As New Infragistics.Win.UltraWinTabControl.UltraTab() With {.TabPage = Me.UltraTabPageControl1, .Text = "Cabeçalho"}
        Dim UltraTab2 As New Infragistics.Win.UltraWinTabControl.UltraTab() With {.TabPage = Me.UltraTabPageControl2, .Text = "Local de Entrega"}
        Me.UltraTabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraTabSharedControlsPage1, Me.UltraTabSharedControlsPage2, _
            Me.UltraTabSharedControlsPage3, Me.UltraTabSharedControlsPage4, Me.UltraTabSharedControlsPage5, Me.UltraTabPageControl1, Me.UltraTabPageControl2})
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.UltraTabControl1.SetBounds(9, 37, 584, 447)
        Me.NicePanel1.SetBounds(1, 3, 600, 494) : Me.NicePanel1.HeaderText = "Encomenda nº"
        Me.NicePanel1.Controls.Add(Me.UltraTabControl1)
        '
        'NicePanel2: the supplier
        '
        Me.Label4.SetBounds(16, 56, 80, 24) : Me.Label4.Text = "Nome"
        Me.sName.SetBounds(104, 56, 268, 22)
        Me.Label40.SetBounds(16, 88, 80, 24) : Me.Label40.Text = "Endereço"
        Me.sAddr1.SetBounds(104, 88, 268, 22)
        Me.sAddr2.SetBounds(104, 112, 268, 22)
        Me.lblCliCity.SetBounds(16, 136, 80, 24) : Me.lblCliCity.Text = "Localidade"
        Me.sCity.SetBounds(104, 136, 268, 22)
        Me.lblCliPostal.SetBounds(16, 160, 80, 24) : Me.lblCliPostal.Text = "Cód Postal"
        Me.sPostal.SetBounds(104, 160, 72, 22)
        Me.sPtlNm.SetBounds(184, 160, 188, 22)
        Me.lblCliCountry.SetBounds(16, 184, 80, 24) : Me.lblCliCountry.Text = "País "
        Me.sCountry.SetBounds(104, 184, 268, 22)
        Me.lblContrib.SetBounds(16, 224, 80, 24) : Me.lblContrib.Text = "Contribuinte"
        Me.sSin.SetBounds(104, 224, 128, 22)
        Me.Label7.SetBounds(16, 264, 80, 24) : Me.Label7.Text = "Telefone Fixo"
        Me.sPhone.SetBounds(104, 264, 268, 22)
        Me.Label6.SetBounds(16, 288, 80, 24) : Me.Label6.Text = "Móvel"
        Me.sMovel.SetBounds(104, 288, 268, 22)
        Me.Label8.SetBounds(16, 312, 80, 24) : Me.Label8.Text = "Fax"
        Me.sFax.SetBounds(104, 312, 268, 22)
        Me.Label5.SetBounds(16, 336, 80, 24) : Me.Label5.Text = "Email"
        Me.sEmail.SetBounds(104, 336, 268, 22)
        Me.Label26.SetBounds(16, 361, 80, 24) : Me.Label26.Text = "Observações"
        Me.sForObs.Multiline = True : Me.sForObs.SetBounds(104, 361, 268, 74)
        Me.NicePanel2.SetBounds(605, 3, 392, 444) : Me.NicePanel2.HeaderText = "Ficha de Fornecedor"
        Me.NicePanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.sName, Me.Label40, Me.sAddr1, Me.sAddr2, _
            Me.lblCliCity, Me.sCity, Me.lblCliPostal, Me.sPostal, Me.sPtlNm, Me.lblCliCountry, Me.sCountry, Me.lblContrib, Me.sSin, _
            Me.Label7, Me.sPhone, Me.Label6, Me.sMovel, Me.Label8, Me.sFax, Me.Label5, Me.sEmail, Me.Label26, Me.sForObs})
        '
        'NicePanel3: the order's lines
        '
        Me.Grid2.SetBounds(8, 32, 584, 178)
        Me.NicePanel3.SetBounds(1, 501, 600, 217) : Me.NicePanel3.HeaderText = "Itens da Encomenda"
        Me.NicePanel3.Controls.Add(Me.Grid2)
        '
        'NicePanel4: the totals
        '
        Me.Label47.SetBounds(16, 40, 72, 16) : Me.Label47.Text = "Valor "
        Me.sTotLiq.SetBounds(96, 40, 104, 16)
        Me.Label45.SetBounds(16, 56, 72, 16) : Me.Label45.Text = "IVA"
        Me.sIva.SetBounds(96, 56, 104, 16)
        Me.Label44.SetBounds(16, 72, 72, 16) : Me.Label44.Text = "Total c/IVA"
        Me.sTotComIva.SetBounds(96, 72, 104, 16)
        Me.NicePanel4.SetBounds(781, 451, 216, 100) : Me.NicePanel4.HeaderText = "Totais"
        Me.NicePanel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label47, Me.sTotLiq, Me.Label45, Me.sIva, Me.Label44, Me.sTotComIva})
        '
        'NicePanel6: the buttons
        '
        Me.btnSave.SetBounds(8, 8, 96, 44) : Me.btnSave.Text = "Salva"
        Me.btnEdita.SetBounds(108, 8, 96, 44) : Me.btnEdita.Text = "Edita"
        Me.btnPrint.SetBounds(208, 8, 96, 44) : Me.btnPrint.Text = "Imprime"
        Me.btnItems.SetBounds(8, 58, 96, 44) : Me.btnItems.Text = "Itens"
        Me.btnPrev.SetBounds(108, 58, 48, 44) : Me.btnPrev.Text = "<"
        Me.btnNext.SetBounds(156, 58, 48, 44) : Me.btnNext.Text = ">"
        Me.btnReturn.SetBounds(288, 58, 96, 44) : Me.btnReturn.Text = "Retorna"
        Me.NicePanel6.SetBounds(605, 556, 392, 110) : Me.NicePanel6.HeaderVisible = False
        Me.NicePanel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSave, Me.btnEdita, Me.btnPrint, Me.btnItems, Me.btnPrev, Me.btnNext, Me.btnReturn})
        '
        'NicePanel5: the print format, shown by Imprime
        '
        Me.rbFormat1.SetBounds(24, 40, 200, 20) : Me.rbFormat1.Text = "Português"
        Me.rbFormat2.SetBounds(24, 62, 200, 20) : Me.rbFormat2.Text = "Espanhol"
        Me.rbFormat3.SetBounds(24, 84, 200, 20) : Me.rbFormat3.Text = "Inglês"
        Me.cbRefFor.SetBounds(24, 112, 240, 20) : Me.cbRefFor.Text = "Referências do Fornecedor"
        Me.btnOK.SetBounds(56, 144, 96, 44) : Me.btnOK.Text = "OK"
        Me.btnCancel.SetBounds(160, 144, 96, 44) : Me.btnCancel.Text = "Desiste"
        Me.NicePanel5.SetBounds(200, 150, 280, 200) : Me.NicePanel5.HeaderText = "Imprime Encomenda"
        Me.NicePanel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.rbFormat1, Me.rbFormat2, Me.rbFormat3, Me.cbRefFor, Me.btnOK, Me.btnCancel})
        '
        'PCFF22_EncHdr_Mod
        '
        Me.Label17.SetBounds(930, 700, 64, 20) : Me.Label17.Text = "PCFF22"
        Me.ClientSize = New System.Drawing.Size(1005, 722)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.NicePanel5, Me.NicePanel1, Me.NicePanel2, Me.NicePanel3, Me.NicePanel4, Me.NicePanel6, Me.Label17})
        Me.KeyPreview = True
        Me.Name = "PCFF22_EncHdr_Mod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dranovik Win"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage4 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage5 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents sMoeda As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRound As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sPrazoPag As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrazoEnt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevista As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompany As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents lblPrevDt As System.Windows.Forms.Label
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents lblCond As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sEntregaAddr4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sForObs As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblContrib As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCliPostal As System.Windows.Forms.Label
    Friend WithEvents sCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCliCity As System.Windows.Forms.Label
    Friend WithEvents lblCliCountry As System.Windows.Forms.Label
    Friend WithEvents sMovel As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnItems As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEdita As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents sTotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents rbFormat3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbRefFor As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents sEmbala As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSeguro As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTransp As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
End Class
