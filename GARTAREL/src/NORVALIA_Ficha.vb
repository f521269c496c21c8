' Declares part of a Windows form holding three buttons and a status string, builds its controls
' in the constructor, and releases its component container on disposal.
Imports Infragistics.Win.UltraWinGrid
Imports GARTAREL.CALVALIXMain
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors

Partial Public Class NORVALIA_Ficha
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these buttons through Handles clauses.
    ''' </summary>
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEdita As Infragistics.Win.Misc.UltraButton

#Region "Variaveis Locais"
    Private mCliStatus As String
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
