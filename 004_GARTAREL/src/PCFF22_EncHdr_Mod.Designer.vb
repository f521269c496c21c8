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
