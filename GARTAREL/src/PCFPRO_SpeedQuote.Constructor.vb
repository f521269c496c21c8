<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These layout values are set by field initializers. These run before the constructor body, so
    ''' they are already in place when InitializeComponent executes.
    ''' </summary>
    Private mWid1 As Integer = 115
    Private mWid2 As Integer = 300
    Private mLef As Integer = 128
    Private mRig As Integer = 328
    Private mTop1 As Integer = 62
    ''' <summary>
    ''' Both DataTables are created along with the form, before any control exists, so code running
    ''' during or after InitializeComponent never sees them as Nothing.
    ''' </summary>
    Private DT1 As New DataTable("Produtos")
    Private DT4 As New DataTable("Preços")
    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so .Length and other instance calls on
    ''' it never throw.
    ''' </summary>
    Private mSelectedProduct As String = ""
    Private w_file2 As String
    Private mQuickFilter As String = ""

    ''' <summary>
    ''' InitializeComponent has to stay the first call here. Any code that touches a control before
    ''' it runs will meet a Nothing field.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still releases its handle and child controls
        ' even if disposing the component container throws.
        Try
            ' When disposing is False this call comes from the finalizer, so other managed objects
            ' must not be touched. components can also be Nothing if the designer never created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
