' Partial Windows Forms class that builds its designer controls when constructed, holds three
' form-level fields, and releases its designer component container when disposed.
Imports System.Drawing.Image
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Imaging
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports AOV110.Utils
Imports GARTAREL.Enumerations.Tesouraria
Imports System.Runtime.Remoting.Contexts
Imports PureComponents.EntrySet
Imports PCSComprovativos.Utils
Imports GARTAREL.Enumerations
Imports GARTAREL.Enumerations.Tesouraria.PCFS80.Tab
Imports GARTAREL.Enumerations.Tesouraria.PCFS80.Filtro
Imports GARTAREL.PCSConstantes

Partial Public Class PCFS80_Lista_Transacções

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' InitializeComponent creates the designer controls, so code that touches them must run after
    ''' this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region "Declarações"
    Private mAfterScroll As Boolean = False
    ''' <summary>
    ''' In VB the bound 9 is the upper index, so this array holds ten strings, indices 0 through 9.
    ''' </summary>
    Dim aTipos(9) As String
    Dim mLoaded As Boolean = False

#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose call, not when disposing
        ' is False.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
