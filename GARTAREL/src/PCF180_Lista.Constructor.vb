' Builds the form with its scroll and load flags cleared before the designer's controls are
' created, and frees the designer's component container on explicit disposal.
Imports GARTAREL.P01_AppLib.GlobalModule
Imports GARTAREL.P01_DBAccess.GlobalModule
Imports GARTAREL.P01_Shell.GlobalModule
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinStatusBar
Imports GARTAREL.SPEDService
Imports GARTAREL.SPEDService.Fiscal
Imports System.Data.SqlClient
Imports GARTAREL.P99_PrintServer.GlobalModule

Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    Public Sub New()
        mAfterScroll = False
        mFormLoaded = False
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, and components is Nothing
        ' if the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
