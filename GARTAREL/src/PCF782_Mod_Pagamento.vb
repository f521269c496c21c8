' Load fills the lists, reads the payment at mPointer1 and keeps its original value, bank and
' document, so Save can tell what changed. Save writes the PCFPAG record first. It then passes
' only the value difference to xAplicaPagamento, removes the bank movement found under the old
' bank and document, and writes a new movement when a bank is still chosen. Each file is opened
' and closed around its own step, so none stays open between Load and Save.
Imports Apollo.ApolloAPI

' Modifies the payment at mPointer1 (PCFPAG). A change of value is applied to the account's
' documents in PCFPAY, and the payment's bank movement (PCFCBA) is written again.
Public Class PCF782_Mod_Pagamento
    ''' <summary>
    ''' Original values read at load. Save compares against them and uses them to find the old bank
    ''' movement, because the user may change both bank and document.
    ''' </summary>
    Dim oValue As Double
    Dim oBank, oDocum, zTipo, zConta, zName As String

    Private Sub PCF782_Mod_Pagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sMethod.Items.AddRange(New Object() {"P - Cheque/Dinheiro", "L - Letra", "V - Cartão de Crédito"})
        ' The blank first entry lets a payment have no bank. Its code part splits to an empty
        ' string, which Save treats as no bank movement.
        sBank.Items.Add("")
        XUSE(fPCFBAN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sBank.Items.Add(Trim(sx_GetString("B_CODE")) & " - " & Trim(sx_GetString("B_NAME")))
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFPAG, "SHARE")
        sx_Go(mPointer1)
        zTipo = sx_GetString("R_TYPE")
        zConta = Trim(sx_GetString("R_ACCOUNT"))
        zName = Trim(sx_GetString("R_NAME"))
        oValue = sx_GetDouble("R_VALUE")
        oBank = Trim(sx_GetString("R_BANK"))
        oDocum = Trim(sx_GetString("R_DOCUM"))
        sAccount.Text = zConta & " - " & zName
        sDate.Text = Format(xx_GetDateString("R_ENTRY_DT"), "dd/MM/yyyy")
        sDocum.Text = oDocum
        For i As Integer = 0 To sMethod.Items.Count - 1
            ' Matches on the first character, the method code. A stored code with no matching
            ' entry leaves the list unselected.
            If Mid(sMethod.Items(i), 1, 1) = sx_GetString("R_METHOD") Then sMethod.SelectedIndex = i
        Next
        For i As Integer = 0 To sBank.Items.Count - 1
            ' Compares only the code before " - ", so a payment with an empty bank selects the
            ' blank entry.
            If Trim(Split(sBank.Items(i), " - ")(0)) = oBank Then sBank.SelectedIndex = i
        Next
        sValue.Text = oValue
        sRef.Text = Trim(sx_GetString("R_REF"))
        sx_Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCF782_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not IsDate(sDate.Text) Then MsgBox("Data inválida", MsgBoxStyle.Exclamation) : Exit Sub
        If Not IsNumeric(sValue.Text) OrElse CDbl(sValue.Text) <= 0 Then MsgBox("Valor inválido", MsgBoxStyle.Exclamation) : Exit Sub
        ' Rounded to cents before it is stored and before it is compared with oValue.
        Dim zValue As Double = Math.Round(CDbl(sValue.Text), 2)
        Dim zBank As String = Trim(Split(sBank.Text, " - ")(0))

        ' The payment is committed and closed before PCFPAY and PCFCBA are touched. Each step
        ' below reopens its own file.
        XUSE(fPCFPAG, "RW")
        sx_Go(mPointer1)
        sx_Rlock(mPointer1)
        sx_PutDateString("R_ENTRY_DT", sDate.Text)
        sx_PutString("R_DOCUM", Trim(sDocum.Text))
        sx_PutString("R_METHOD", Mid(sMethod.Text, 1, 1))
        sx_PutString("R_BANK", zBank)
        sx_PutDouble("R_VALUE", zValue)
        sx_PutString("R_REF", Trim(sRef.Text))
        sx_Commit()
        sx_Close()

        ' Only the difference is applied. An old value of 100 and a new one of 120 pass 20, and a
        ' cut to 80 passes -20.
        If zValue <> oValue Then PCF710_Registo_de_Pagamento.xAplicaPagamento(zTipo, zConta, zValue - oValue, sDate.Text)
        If oBank <> "" Then
            ' Looked up with the old bank and document, because the record now holds the new ones.
            ' A result of 0 means there is nothing to delete.
            Dim zRec As Integer = PCF710_Registo_de_Pagamento.xFindMovBanco(oBank, oDocum, zConta)
            If zRec <> 0 Then
                XUSE(fPCFCBA, "RW")
                sx_Go(zRec)
                sx_Rlock(zRec)
                sx_Delete()
                sx_Commit()
                sx_Close()
            End If
        End If
        ' The movement is written again with the new bank, document, value and date, even when
        ' only the reference changed.
        If zBank <> "" Then PCF710_Registo_de_Pagamento.xMovBanco(zBank, Trim(sDocum.Text), zConta, zName, zValue, sDate.Text)
        Me.Dispose()
    End Sub
End Class
