''' <summary>
''' Collects an owner password and a user password and, on Save, stores both, trimmed, in Module1's
''' mOwnerPass and mUserPass. Both boxes are cleared on load, and Save refuses a blank entry, with
''' its own message when both are blank.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        sOwnerPass.Text = ""
        sUserPass.Text = ""

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        Me.Dispose()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If Len(Trim(sOwnerPass.Text)) = 0 And Len(Trim(sUserPass.Text)) = 0 Then
            MsgBox("Palavras Passe não podem ser espaços", vbCritical, "")
            Exit Sub
        End If

        If Len(Trim(sOwnerPass.Text)) = 0 Then
            MsgBox("Palavra Passe do Criador tem de ser entrada", vbCritical, "")
            Exit Sub
        End If

        If Len(Trim(sUserPass.Text)) = 0 Then
            MsgBox("Palavra Passe do Utilizador tem de ser entrada", vbCritical, "")
            Exit Sub
        End If

        ' Save does not close the form; the values are kept until overwritten.
        mOwnerPass = Trim(sOwnerPass.Text)
        mUserPass = Trim(sUserPass.Text)

    End Sub

End Class
