' A Windows Forms form that builds its controls in the constructor, disposes its designer
' component container on close, and keeps private state fields for the form's code.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinToolbars
Imports System.Drawing.Printing
Imports PureComponents.FlexGrid
Imports C1.C1Excel
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.Net.Mail

Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on explicit disposal and only when the
        ' designer created one, so finalizer calls skip managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in every case, including finalization.
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem80 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
    Friend WithEvents miAdd As System.Windows.Forms.MenuItem
#End Region

#Region " Code "

    Dim str As String
    Dim mAfterScroll As Boolean = False
    Dim mSearchDate As String
    Dim mSearchClient As String
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer
    Dim mLoaded As Boolean = False

    Dim mXX As Double = 0

#End Region

End Class
