Partial Public Class PCFFOR_Ficha_Fornecedor
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFormTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sSin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents sMethod As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDesct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lDesct As System.Windows.Forms.Label
    Friend WithEvents lMeth As System.Windows.Forms.Label
    Friend WithEvents lPrazo As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sConta As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sGrupo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNivel As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sClass As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lAcct As System.Windows.Forms.Label
    Friend WithEvents lGroup As System.Windows.Forms.Label
    Friend WithEvents lLevel As System.Windows.Forms.Label
    Friend WithEvents lReg As System.Windows.Forms.Label
    Friend WithEvents lClass As System.Windows.Forms.Label
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents pStatus As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEntryDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sStatus As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents pNotes As PureComponents.NicePanel.NicePanel
    Friend WithEvents sObs As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNotes As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents pAddress As PureComponents.NicePanel.NicePanel
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lEmail As System.Windows.Forms.Label
    Friend WithEvents lFax As System.Windows.Forms.Label
    Friend WithEvents lPhone As System.Windows.Forms.Label
    Friend WithEvents sCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lCountry As System.Windows.Forms.Label
    Friend WithEvents lPost As System.Windows.Forms.Label
    Friend WithEvents lLoc As System.Windows.Forms.Label
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel8 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel4 As System.Windows.Forms.Label
    Friend WithEvents lDept4 As System.Windows.Forms.Label
    Friend WithEvents lNome4 As System.Windows.Forms.Label
    Friend WithEvents lEmail4 As System.Windows.Forms.Label
    Friend WithEvents lTel4 As System.Windows.Forms.Label
    Friend WithEvents NicePanel7 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel3 As System.Windows.Forms.Label
    Friend WithEvents lDept3 As System.Windows.Forms.Label
    Friend WithEvents lNome3 As System.Windows.Forms.Label
    Friend WithEvents lEmail3 As System.Windows.Forms.Label
    Friend WithEvents lTel3 As System.Windows.Forms.Label
    Friend WithEvents NicePanel6 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel2 As System.Windows.Forms.Label
    Friend WithEvents lDept2 As System.Windows.Forms.Label
    Friend WithEvents lNome2 As System.Windows.Forms.Label
    Friend WithEvents lEmail2 As System.Windows.Forms.Label
    Friend WithEvents lTel2 As System.Windows.Forms.Label
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sMobile1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDept1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEmail1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNome1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMovel1 As System.Windows.Forms.Label
    Friend WithEvents lDept1 As System.Windows.Forms.Label
    Friend WithEvents lNome1 As System.Windows.Forms.Label
    Friend WithEvents lemail1 As System.Windows.Forms.Label
    Friend WithEvents lTel1 As System.Windows.Forms.Label
    Friend WithEvents btnCRec As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnTxn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFact As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEdita As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnEnc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sFornCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sFornNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnMapa As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
