Imports Apollo.ApolloAPI

Public Class PCFK32_Autoriza

    Private Sub PCFK32_Autoriza_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim rc As Object

        ' abre relações.
        rc = DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")

        ' se abriu apontar para a order 1.
        sx_Go(Dranovik1.mPointer1)

        ' ler codigo de cliente e numero de Orçamento.
        Dranovik1.mCliCode = sx_GetString("K_CLIENT")
        Dranovik1.mNumber = sx_GetString("K_ORCAM")

        'Codigo de autorização
        Dim mauto As Object = sx_GetString("K_AUTORIZA")
        Dim msubmdt As Object = Dranovik4.xx_GetDateString("K_SUBM_DT")
        Dim msubmope As Object = sx_GetString("K_SUBM_OPE")
        Dim mautodt As Object = Dranovik4.xx_GetDateString("K_AUTO_DT")
        Dim mautoope As Object = sx_GetString("K_AUTO_OPE")
        Dim mobs5 As Object = Trim(sx_GetString("K_COMM_7"))

        ' All fields are copied into locals first because the file is closed before the controls
        ' are filled.
        sx_Close()

        sSubmOpe.Text = msubmope
        sSubmDt.Text = msubmdt

        ' proeche caracteristicas
        If mauto = "?" Or mauto = Space(1) Then
            sAprova.CheckedIndex = 0
        ElseIf mauto = "a" Then
            sAprova.CheckedIndex = 1
        ElseIf mauto = "x" Then
            sAprova.CheckedIndex = 2
        Else
            ' Any code other than "a" or "x" is shown as pending, the same as "?" or a blank.
            sAprova.CheckedIndex = 0
        End If

        'Data de Autorização
        If Mid(mautodt, 1, 3) = "  /" Then
            sAutoDt.Text = Today
        Else
            sAutoDt.Text = mautodt
        End If

        'Observações
        sObs1.Text = mobs5

        NicePanel1.HeaderText = "Autoriza Orçamento " & Dranovik1.mNumber

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        ' The dialog closes without writing anything to the quote record.
        MyBase.Dispose()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Dim rc As Object

        ' The authorisation word is the company's setting R_PASS_AUT (PCFCNF), typed in any letter case; with
        ' none set, no word authorises.
        rc = DranovikX.XUSE(Dranovik1.fPCFCNF, "SHARE")
        Dim mPassAut As String = Trim(sx_GetString("R_PASS_AUT"))
        sx_Close()

        If mPassAut <> "" And Trim(sPass.Text).ToUpper = mPassAut.ToUpper Then

            ' abre relações.
            rc = DranovikX.XUSE(Dranovik1.fPCFORC, "RW")

            ' se abriu apontar para a order 1.
            sx_Go(Dranovik1.mPointer1)

            ' Bloquear registo.
            sx_Rlock(sx_RecNo)

            'Data de Autorização
            sx_PutDateString("K_AUTO_DT", sAutoDt.Text)

            'Autorização
            If sAprova.CheckedIndex = 0 Then
                ' These codes must match the ones read on load, or the saved decision will show as
                ' pending when the dialog is reopened.
                sx_PutString("K_AUTORIZA", "?")
            ElseIf sAprova.CheckedIndex = 1 Then
                sx_PutString("K_AUTORIZA", "a")
            ElseIf sAprova.CheckedIndex = 2 Then
                sx_PutString("K_AUTORIZA", "x")
            End If

            'Autorização Operador
            sx_PutString("K_AUTO_OPE", Dranovik1.mOper)

            'Observações
            sx_PutString("K_COMM_7", Trim(sObs1.Text))

            ' caracteristicas
            If sAprova.CheckedIndex = 0 Then
                sx_PutString("K_AUTORIZA", "?")
            ElseIf sAprova.CheckedIndex = 1 Then
                MsgBox("Orçamento Autorizado", MsgBoxStyle.Information)
            ElseIf sAprova.CheckedIndex = 2 Then
                MsgBox("Orçamento NÃO Autorizado", MsgBoxStyle.Critical)
            End If

            ' gravar e desbloquear registo.
            sx_Commit()

            ' fechar ficheiro.
            sx_Close()

            MyBase.Dispose()

        Else
            ' The dialog stays open so the password can be entered again.
            MsgBox("Palavra passe inválida.", MsgBoxStyle.Critical)
        End If

    End Sub

End Class
