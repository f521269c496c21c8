Partial Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    Friend WithEvents miFindDate2 As System.Windows.Forms.MenuItem
    Friend WithEvents SubMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents MainMenu01 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents eBar As PureComponents.Navigator.Navigator
    Friend WithEvents Group1 As PureComponents.Navigator.Group
    Friend WithEvents Group2 As PureComponents.Navigator.Group
    Friend WithEvents Group3 As PureComponents.Navigator.Group
    Friend WithEvents Group4 As PureComponents.Navigator.Group
    Friend WithEvents Group5 As PureComponents.Navigator.Group
    Friend WithEvents Node1 As PureComponents.Navigator.Node
    Friend WithEvents Node2 As PureComponents.Navigator.Node
    Friend WithEvents Node3 As PureComponents.Navigator.Node
    Friend WithEvents Node4 As PureComponents.Navigator.Node
    Friend WithEvents Node5 As PureComponents.Navigator.Node
    Friend WithEvents Node6 As PureComponents.Navigator.Node
    Friend WithEvents Node7 As PureComponents.Navigator.Node
    Friend WithEvents Node8 As PureComponents.Navigator.Node
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sCopias As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents rbFormat3 As System.Windows.Forms.RadioButton
End Class
