' A form whose constructor builds its controls through InitializeComponent; one button disposes
' the form, and the other calls xListaRefs, whose body holds no statements.
Partial Public Class Teste4

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Teste4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Function xListaRefs()


    End Function


    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Dispose()
    End Sub

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        xListaRefs()
    End Sub
End Class
