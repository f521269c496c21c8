Partial Class PCFF22_EncHdr_Mod
    Inherits System.Windows.Forms.Form

    Friend WithEvents sClass As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sMethod As AxPOWERCOMBOLib.AxPowerCombo
End Class
