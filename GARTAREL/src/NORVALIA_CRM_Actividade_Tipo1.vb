' Designer-side part of a Windows form that keeps fixed layout numbers and activity state flags,
' and releases its designer components when disposed.
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NORVALIA_CRM_Actividade_Tipo1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private mWid1 As Integer = 115
    Private mWid2 As Integer = 300
    Private mLef As Integer = 579
    Private mTop1 As Integer = 152
    ''' <summary>
    ''' Field initializers run in declaration order, so this uses the values above: 579 + (300 -
    ''' 115) = 764.
    ''' </summary>
    Private mRig As Integer = mLef + (mWid2 - mWid1)


    Private mLoadingActivity As Boolean = True
    Private mSaved As Boolean = False
    Private mActivType As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base disposal still runs if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
