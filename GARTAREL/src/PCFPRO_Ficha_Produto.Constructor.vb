' Sets up the product form, builds a temporary scan image path and an image folder path from
' Lasernet1 folders, and frees designer components on disposal.
Imports PureComponents.Instructions
Imports Infragistics.Win
Imports System.Drawing.Imaging


Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo

    ''' <summary>
    ''' Plain concatenation, so mTempFolder must end with a path separator.
    ''' </summary>
    Private mScanFile As String = Lasernet1.mTempFolder & "Temp.jpg"

    Private mImageDirectory As String = Lasernet1.mPath1 & "PIMAGES"

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
