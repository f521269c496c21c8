Partial Class PCFK22_OrcHdr_Mod
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Lucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Iva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Custo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sPlafInt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sObra As AxPOWERCOMBOLib.AxPowerCombo
End Class
