' Lets the signed-in operator edit their own name, password and email, and writes the changes to
' the PCFOPE table through the Apollo sx_ calls. Load fills the form from shared module variables.
' Change checks the input, copies it back into those variables, opens the table exclusively, seeks
' the operator code and updates the fields, then closes the table.
Imports Apollo.ApolloAPI
Public Class PCFOPE_Profile

    Private Sub PCFOPE_Profile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        sOperId.Text = mOper
        sOperName.Text = mOperName
        ' The password is trimmed, then padded and cut to exactly 8 characters, so "abc" becomes
        ' "abc" plus five spaces.
        xPass(Mid(Trim(w_password) & Space(8), 1, 8))
        sOperPass.Text = w_password
        sEmailAddr.Text = mOperEmailAddr

        sOperId.ReadOnly = True

    End Sub

    Private Sub btnChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChange.Click
        Dim vDev As Object


        If Trim(sOperName.Text) = "" Then
            MsgBox("Nome do Operador não pode ser espaços", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Trim(sOperPass.Text) = "" Then
            MsgBox("Palavra Passe não pode ser espaços", MsgBoxStyle.Exclamation)
            Exit Sub
        End If


        mOperName = Trim(sOperName.Text)
        mOperPass = Trim(sOperPass.Text)
        mOperEmailAddr = Trim(sEmailAddr.Text)

        vDev = XUSE(fPCFOPE, "EXCLUSIVE")

        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Reindex()

        ' The seek key is the operator code padded or cut to 4 characters.
        sx_Seek(Mid(mOper & Space(4), 1, 4))


        If sx_Found <> 0 Then
            sx_PutString("O_NAME", mOperName)
            ' w_password is cleared before xPass and read after it, so O_PASS gets whatever xPass
            ' leaves there.
            w_password = ""
            xPass(Mid(Trim(sOperPass.Text) & Space(8), 1, 8))
            sx_PutString("O_PASS", w_password)
            sx_PutString("O_ML_ADDR", mOperEmailAddr)

            sx_Close()
            MsgBox("Dados do Operador foram guardados", MsgBoxStyle.Information)
            Dispose()
            Exit Sub
        End If

        ' This point is reached only when the seek fails; the table is still closed before the
        ' error is shown.
        sx_Close()
        MsgBox("Código de Operador " & mOperID & " não existe?!", MsgBoxStyle.Critical)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Dispose()

    End Sub
End Class
