Partial Class NORVALIA_Generic_Info
    Inherits System.Windows.Forms.Form

    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sCurrent2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLetras2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sPredatados2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCredit2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPlafond2 As System.Windows.Forms.Label
    Friend WithEvents sPlafond2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblPlafond1 As System.Windows.Forms.Label
    Friend WithEvents sLate2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
