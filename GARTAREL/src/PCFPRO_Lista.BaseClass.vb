#Region "Imports"

Imports GARTAREL.TOOLS01
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports C1.Win.C1FlexGrid
Imports VB = Microsoft.VisualBasic
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient

#End Region

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

End Class
