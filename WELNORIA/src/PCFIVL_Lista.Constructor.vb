' Builds the list form by running its designer setup in the constructor, and on disposal releases
' the designer's component container before the base form disposes itself.
Option Strict Off
Option Explicit On

Imports PureComponents.FunctionsG
Imports System.Math
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win
Imports FarPoint.Win.Spread.Model

Partial Public Class PCFIVL_Lista
    Inherits System.Windows.Forms.Form

#Region "PCFIVL_Lista"

#Region "Form events and methods"

    Dim mAfterScroll As Boolean = False
    Private mLoaded As Boolean = False

#End Region

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only when disposing is True, but the base form is disposed
        ' in either case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class 'PCFIVL_Lista
