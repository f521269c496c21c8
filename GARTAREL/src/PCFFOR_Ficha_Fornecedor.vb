' Declares part of a Windows form holding three PowerCombo ActiveX controls, with their events
' available to Handles clauses.
Partial Public Class PCFFOR_Ficha_Fornecedor
    Inherits System.Windows.Forms.Form

    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sRegion As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo

End Class
