' A screen whose load step maximizes the window when mSmallScreen is set, whose return button
' disposes the form, and whose send, next, previous and save buttons each show only an
' informational message box. No state is kept between handlers, and no call order is needed beyond
' the form being created and loaded.
Imports Microsoft.VisualBasic.Compatibility
Imports C1.Win.C1FlexGrid
Public Class NORVALIA_Consulta

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub NORVALIA_Consulta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When mSmallScreen is False, the window keeps whatever state the designer gave it.
        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Dispose closes the form and frees its controls, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' Adding the two MsgBoxStyle flags combines the information icon with a single OK button,
        ' and next, previous and save use the same call.
        MsgBox("Ainda não está implementado", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        MsgBox("Ainda não está implementado", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        MsgBox("Ainda não está implementado", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        MsgBox("Ainda não está implementado", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
    End Sub

    Private Sub UltraTab1_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTab1.SelectedTabChanged

    End Sub
End Class
