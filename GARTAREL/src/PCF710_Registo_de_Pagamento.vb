Imports Apollo.ApolloAPI

' Registers a payment to a supplier ("F") or sundry ("D") account: a PCFPAG record, the amount
' applied to the account's open documents in PCFPAY (oldest due date first) and, when paid from
' a bank, the bank movement in PCFCBA (type "C", an issued cheque/transfer).
Public Class PCF710_Registo_de_Pagamento
    Dim zName As String = ""

    Private Sub PCF710_Registo_de_Pagamento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sTipo.Items.AddRange(New Object() {"F - Fornecedores", "D - Diversos"})
        sTipo.SelectedIndex = IIf(mTipoConta = "D", 1, 0)
        sMethod.Items.AddRange(New Object() {"P - Cheque/Dinheiro", "L - Letra", "V - Cartão de Crédito"})
        sMethod.SelectedIndex = 0
        sBank.Items.Add("")
        XUSE(fPCFBAN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sBank.Items.Add(Trim(sx_GetString("B_CODE")) & " - " & Trim(sx_GetString("B_NAME")))
            sx_Skip(1)
        Loop
        sx_Close()
        sBank.SelectedIndex = 0
        sDate.Text = Format(Today, "dd/MM/yyyy")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCF710_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub sAccount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sAccount.Leave, sTipo.SelectedIndexChanged
        xLoadConta()
    End Sub

    ''' <summary>Looks the account up in PCFFOR and shows its name and what is still open in PCFPAY.</summary>
    Function xLoadConta() As Boolean
        zName = ""
        lblName.Text = ""
        sAberto.Text = ""
        If Trim(sAccount.Text) = "" Then Return False
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(UCase(Trim(sAccount.Text)))
        If sx_Eof() Then
            sx_Close()
            lblName.Text = xLang("Conta não existe", "Account not found", "Cuenta no existe", "???")
            Return False
        End If
        zName = Trim(sx_GetString("F_NAME"))
        sx_Close()
        lblName.Text = zName
        sAberto.Text = Format(xEmAberto(Mid(sTipo.Text, 1, 1), sAccount.Text), "###,###,##0.00")
        Return True
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim zTipo As String = Mid(sTipo.Text, 1, 1)
        Dim zConta As String = UCase(Trim(sAccount.Text))
        If Not xLoadConta() Then MsgBox(xLang("Conta não existe", "Account not found", "Cuenta no existe", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        If Not IsDate(sDate.Text) Then MsgBox("Data inválida", MsgBoxStyle.Exclamation) : Exit Sub
        If Not IsNumeric(sValue.Text) OrElse CDbl(sValue.Text) <= 0 Then MsgBox("Valor inválido", MsgBoxStyle.Exclamation) : Exit Sub
        Dim zValue As Double = Math.Round(CDbl(sValue.Text), 2)
        Dim zBank As String = Trim(Split(sBank.Text, " - ")(0))
        If MsgBox("Regista o pagamento de " & Format(zValue, "###,###,##0.00") & " a " & zName & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub

        XUSE(fPCFPAG, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("R_TYPE", zTipo)
        sx_PutString("R_ACCOUNT", zConta)
        sx_PutString("R_NAME", zName)
        sx_PutDateString("R_ENTRY_DT", sDate.Text)
        sx_PutString("R_DOCUM", Trim(sDocum.Text))
        sx_PutString("R_METHOD", Mid(sMethod.Text, 1, 1))
        sx_PutString("R_BANK", zBank)
        sx_PutDouble("R_VALUE", zValue)
        sx_PutString("R_REF", Trim(sRef.Text))
        sx_PutString("R_MODO", "EUR")
        sx_Commit()
        sx_Close()

        xAplicaPagamento(zTipo, zConta, zValue, sDate.Text)
        If zBank <> "" Then xMovBanco(zBank, Trim(sDocum.Text), zConta, zName, zValue, sDate.Text)

        MsgBox(xLang("Pagamento registado", "Payment registered", "Pago registado", "???"), MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    ''' <summary>Open amount of an account: its documents less discounts, credit notes and what is paid.</summary>
    Public Shared Function xEmAberto(ByVal zTipo As String, ByVal zConta As String) As Double
        Dim zTot As Double = 0
        zConta = UCase(Trim(zConta))
        XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY3"))
        sx_Seek(zTipo & zConta)
        Do While sx_Eof() = 0 And sx_GetString("P_TYPE") = zTipo And Trim(sx_GetString("P_ACCOUNT")) = zConta
            Dim zOpen As Double = sx_GetDouble("P_TOTAL") - sx_GetDouble("P_DISCOUNT") - sx_GetDouble("P_PAID")
            If sx_GetString("P_METHOD") = "D" Then zTot = zTot - zOpen Else zTot = zTot + zOpen
            sx_Skip(1)
        Loop
        sx_Close()
        Return zTot
    End Function

    ''' <summary>
    ''' Applies zValue to the account's open documents (P_METHOD "C") by due date: a positive value
    ''' pays the oldest first, a negative one (a payment undone) takes paid amounts back from the
    ''' newest first.
    ''' </summary>
    Public Shared Function xAplicaPagamento(ByVal zTipo As String, ByVal zConta As String, ByVal zValue As Double, ByVal zDate As String)
        zConta = UCase(Trim(zConta))
        XUSE(fPCFPAY, "RW")
        sx_SetOrder(sx_TagArea("PCFPAY1"))
        sx_Seek(zConta)
        Dim zRecs As New List(Of Integer)
        Do While sx_Eof() = 0 And Trim(sx_GetString("P_ACCOUNT")) = zConta
            If sx_GetString("P_TYPE") = zTipo And sx_GetString("P_METHOD") <> "D" Then zRecs.Add(sx_RecNo())
            sx_Skip(1)
        Loop
        If zValue < 0 Then zRecs.Reverse()
        Dim zLeft As Double = Math.Abs(zValue)
        For Each r As Integer In zRecs
            If zLeft <= 0 Then Exit For
            sx_Go(r)
            Dim zPaid As Double = sx_GetDouble("P_PAID")
            Dim zMove As Double
            If zValue > 0 Then
                zMove = Math.Min(zLeft, sx_GetDouble("P_TOTAL") - sx_GetDouble("P_DISCOUNT") - zPaid)
            Else
                zMove = -Math.Min(zLeft, zPaid)
            End If
            If zMove <> 0 Then
                sx_Rlock(r)
                sx_PutDouble("P_PAID", Math.Round(zPaid + zMove, 2))
                If zValue > 0 Then sx_PutDateString("P_DATE_PAY", zDate)
                sx_Commit()
                zLeft = Math.Round(zLeft - Math.Abs(zMove), 2)
            End If
        Next
        sx_Close()
        Return zLeft
    End Function

    ''' <summary>Writes the bank movement of a payment (PCFCBA, type "C").</summary>
    Public Shared Function xMovBanco(ByVal zBank As String, ByVal zDocum As String, ByVal zConta As String, ByVal zName As String, ByVal zValue As Double, ByVal zDate As String)
        XUSE(fPCFCBA, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("C_BANK", zBank)
        sx_PutDateString("C_ENTRY_DT", zDate)
        sx_PutString("C_TYPE", "C")
        sx_PutString("C_CHEQUE", zDocum)
        sx_PutString("C_PAYEE", zConta)
        sx_PutString("C_DESCR", zName)
        sx_PutDouble("C_AMOUNT", zValue)
        sx_PutDateString("C_PAY_DT", zDate)
        sx_PutDateString("C_STAT_DT", Now)
        sx_PutString("C_OPER", mOper)
        sx_Commit()
        sx_Close()
        Return True
    End Function

    ''' <summary>Record number of the bank movement of a payment (cheque, bank, payee), 0 if none.</summary>
    Public Shared Function xFindMovBanco(ByVal zBank As String, ByVal zDocum As String, ByVal zConta As String) As Integer
        Dim zRec As Integer = 0
        XUSE(fPCFCBA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCBA4"))
        sx_Seek(Trim(zDocum).PadRight(50) & Trim(zBank).PadRight(50) & Trim(zConta))
        If sx_Eof() = 0 AndAlso sx_GetString("C_TYPE") = "C" AndAlso Trim(sx_GetString("C_PAYEE")) = Trim(zConta) Then zRec = sx_RecNo()
        sx_Close()
        Return zRec
    End Function
End Class
