Imports Apollo.ApolloAPI

''' <summary>
''' Asks a supervisor's operator code and unlock password (PCFOPE O_PASS_AUT, checked as Login6 checks
''' O_PASS through xPass) for the reason in mMsg, with mVal1/mVal2 (value and limit) when given. Only an
''' operator with the unlock right (O_AUTH_ENC = "S") whose password matches sets mAutorizado = True.
''' </summary>
Public Class PCFSYS_Pede_Password

    Private Sub PCFSYS_Pede_Password_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mAutorizado = False
        lMsg.Text = mMsg
        If mVal1 <> 0 Or mVal2 <> 0 Then
            lVal.Text = "Valor: " & Format(mVal1, "###,###,##0.00") & "     Limite: " & Format(mVal2, "###,###,##0.00")
        Else
            lVal.Text = ""
        End If
        sOper.Text = ""
        sPass.Text = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Trim(sOper.Text) = "" Then
            MsgBox("Código de Operador tem de ser entrado", MsgBoxStyle.Exclamation)
            sOper.Focus()
            Exit Sub
        End If
        Dim w_oper As String = Mid(UCase(sOper.Text) & Space(4), 1, 4)
        Dim wPassAut As String = "", wAuth As String = ""
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Seek(w_oper)
        Dim wFound As Boolean = sx_Found()
        If wFound Then
            wPassAut = Mid(Trim(sx_GetString("O_PASS_AUT")) & Space(8), 1, 8)
            wAuth = sx_GetString("O_AUTH_ENC")
        End If
        sx_Close()
        w_password = ""
        xPass(Mid(UCase(Trim(sPass.Text)) & Space(8), 1, 8))
        ' The right and the password are both required; a failed try leaves mAutorizado False.
        If wFound And wAuth = "S" And w_password = wPassAut Then
            mAutorizado = True
            Me.Dispose()
        ElseIf wFound And wAuth <> "S" Then
            MsgBox("Operador sem autoridade para desbloqueio", MsgBoxStyle.Critical)
            sOper.Focus()
        Else
            MsgBox("Código de Operador ou Palavra Passe inválidos", MsgBoxStyle.Critical)
            sPass.Text = ""
            sOper.Focus()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        mAutorizado = False
        Me.Dispose()
    End Sub

End Class
