Partial Class PCF112
    Inherits System.Windows.Forms.Form

    Friend WithEvents sMotivo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSede As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sEntregaLocal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents btnLocais As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sLocal As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lblCliAddr As System.Windows.Forms.Label
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents sPlafInt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sRecNum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sMotivoAnula As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sControlo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCli As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cbContasReceber As System.Windows.Forms.CheckBox
    Friend WithEvents sDataResolvido As AxPOWEREDITLib.AxPowerEdit
End Class
