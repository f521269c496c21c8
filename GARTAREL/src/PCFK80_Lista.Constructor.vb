' Builds the form from its designer code and frees the designer components when the form is
' disposed.
Imports PCLIB
Imports GARTAREL.PCFN_PrintMain
Imports GARTAREL.PCFF_Modal
Imports quavilio.funcoes
Imports System.Drawing.Imaging
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Partial Public Class PCFK80_Lista

  Inherits System.Windows.Forms.Form
  Dim mAfterScroll As Boolean = False
  Dim C1XLBook1 As New C1XLBook()
  ''' <summary>
  ''' Must stay declared after C1XLBook1, since field initializers run in declaration order before
  ''' InitializeComponent.
  ''' </summary>
  Dim sheet As XLSheet = C1XLBook1.Sheets(0)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Formulário substitui o método Dispose para limpar a lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
