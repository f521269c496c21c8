' Holds the state and controls of a Windows Forms form that carries a Dundas chart, Infragistics
' buttons, option sets and a toolbar manager. The fields keep three named data tables, three
' colours and chart options that take their default values at construction, twelve month
' abbreviations, paired tooltip arrays, mouse-drag state and fixed layout sizes. The constructor
' only calls InitializeComponent, and Dispose releases the component container before handing off
' to the base form.
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Dundas.Charting.WinControl
Imports System.ComponentModel
Imports GARTAREL.PublicFunctions

Partial Public Class PCFGRA_162_Totais_de_Vendas

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each table gets its name ("Data1" to "Data3") when the form is built, not later.
    ''' </summary>
    Private DataTable1 As New DataTable("Data1")
    Private DataTable2 As New DataTable("Data2")
    Private DataTable3 As New DataTable("Data3")
    Private mCor1 As System.Drawing.Color
    Private mCor2 As System.Drawing.Color
    Private mCor3 As System.Drawing.Color
    Private mGraphType As String = "Barras"
    Private mFrame As String = "Quadrado"
    Private mSerie As String = "M"
    Private mTemplate As String = "Vendas1.xml"
    Private m3D As Boolean = True
    Private mLabels As Boolean = False
    Private mLegendas As Boolean = False
    Private mPal As String = "Azul"
    ''' <summary>
    ''' Twelve entries in calendar order, January at index 0.
    ''' </summary>
    Dim NomMeses() As String = {"Jan", "Fev", "Mar", "Abr", "Mai", "Jun", "Jul", "Ago", "Set", "Out", "Nov", "Dez"}
    ''' <summary>
    ''' A VB bound of 35 gives 36 slots, indices 0 to 35; vTips below has the same bound so the two
    ''' arrays stay index-aligned.
    ''' </summary>
    Dim xTips(35) As String
    Dim vTips(35) As Double
    Private mAnoA As String
    Private mAnoB As String
    Private mAnoC As String
    ''' <summary>
    ''' Starts as the default Point (0, 0) until a value is assigned.
    ''' </summary>
    Private mouseDownPoint As New Drawing.Point
    Dim origYAngle As Integer = 0
    Dim origXAngle As Integer = 0
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 616
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    Friend WithEvents Label1 As Infragistics.Win.Misc.UltraLabel
    Private mMask As String

    Private mCliCode As String

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The container is released only on an explicit dispose, while the base call runs on every
    ''' path so the form's own handles are freed too.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Skips the container when it was never assigned, which avoids a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets these controls' events bind through Handles clauses on the form.
    ''' </summary>
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCopy As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRetorna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents sProject As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Teste4_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents sPopup As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sTodos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents _PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Vendas_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
End Class
