Partial Public Class PCFK23_ListItems
    Inherits System.Windows.Forms.Form

    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents ProContext As System.Windows.Forms.ContextMenu
    Friend WithEvents m1Copia As System.Windows.Forms.MenuItem
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents sTotal As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sIvaAmt As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents sEmb As System.Windows.Forms.Label
    Friend WithEvents sEncCli As System.Windows.Forms.Label
    Friend WithEvents sMargem As System.Windows.Forms.Label
    Friend WithEvents sLucro As System.Windows.Forms.Label
    Friend WithEvents sCusto As System.Windows.Forms.Label
    Friend WithEvents sIVA As System.Windows.Forms.Label
    Friend WithEvents sValor As System.Windows.Forms.Label
    Friend WithEvents sPrc As System.Windows.Forms.Label
    Friend WithEvents sDesct As System.Windows.Forms.Label
    Friend WithEvents sUnit As System.Windows.Forms.Label
    Friend WithEvents sQuant As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents m1Ajusta As System.Windows.Forms.MenuItem
    Friend WithEvents m1Recalc As System.Windows.Forms.MenuItem
    Friend WithEvents m1Excel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnNewProd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents m1Stat As System.Windows.Forms.MenuItem

End Class
