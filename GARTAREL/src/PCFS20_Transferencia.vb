' Records a transfer between two banks. On load, the form fills the sBank grid with every bank
' code and name from fPCFBAN. btnCalc can take the next document number from the configuration
' table. Saving writes two matching movements to fPCFCBA: type T for mBank and type Z for the bank
' picked in sBank. It also appends one row to a temporary file that points back to the T movement.
Imports Infragistics.Win
Public Class PCFS20_Transferencia

    Private Sub PCFS20_Transferencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The transfer date defaults to today and is later stored as both the entry date and the
        ' payment date.
        sTransfDt.Text = Today.ToShortDateString

        XUSE(Dranovik1.fPCFBAN, "RW")
        ' Ordering by the PCFBAN2 tag makes the grid rows follow that index.
        sx_SetOrder(sx_TagArea("PCFBAN2"))
        sx_GoTop()

        sBank.MaxVisible = 5

        Dim mCont
        sx_GoTop()
        ' mCont is the grid row just added, so each AddRow call is filled at its own index.
        mCont = 0
        Do While sx_Eof() = 0
            sBank.AddRow()
            sBank.ItemText(mCont, 0) = sx_GetString("B_CODE")
            sBank.ItemText(mCont, 1) = sx_GetString("B_NAME")
            mCont = mCont + 1
            sx_Skip(1)
        Loop
        sx_Close()


    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' The zero and negative checks each compare the text as a number.
        If sValor.Text = 0 Then
            MsgBox("É necessário introduzir o valor da Transferência", MsgBoxStyle.Information)
            Exit Sub
        End If


        If sValor.Text < 0 Then
            MsgBox("Valor da Transferência tem de ser maior que zero", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim mFile As String
        mFile = mTempFolder & "T0000BAN"


        'abre fPCFCBA
        XUSE(fPCFCBA, "RW")
        sx_AppendBlank()
        sx_PutString("C_BANK", mBank)
        sx_PutString("C_TYPE", "T")
        sx_PutDateString("C_ENTRY_DT", sTransfDt.Text)
        sx_PutDateString("C_PAY_DT", sTransfDt.Text)
        sx_PutString("C_DESCR", sDescr.Text)
        sx_PutString("C_CHEQUE", sCheque1.Text)
        sx_PutDouble("C_AMOUNT", sValor.Text)
        sx_PutString("C_MODO", "EUR")
        sx_PutString("C_STATUS", "0")
        sx_PutString("C_OPER", mOper)
        Dim mRecno
        ' The T record's number is saved here and later stored in the temp row's RECNO field.
        mRecno = sx_RecNo()
        sx_Commit()

        ' The second movement repeats the same values but uses the bank chosen in the grid.
        sx_AppendBlank()
        sx_PutString("C_BANK", sBank.EditText)
        sx_PutString("C_TYPE", "Z")
        sx_PutDateString("C_ENTRY_DT", sTransfDt.Text)
        sx_PutDateString("C_PAY_DT", sTransfDt.Text)
        sx_PutString("C_DESCR", sDescr.Text)
        sx_PutString("C_CHEQUE", sCheque1.Text)
        sx_PutDouble("C_AMOUNT", sValor.Text)
        sx_PutString("C_MODO", "EUR")
        sx_PutString("C_STATUS", "0")
        sx_PutString("C_OPER", mOper)
        sx_Commit()
        sx_Close()

        'cria ficheiro temp
        mTmp = sx_Use(mFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_AppendBlank()
        sx_PutString("BANCO", mBank)
        sx_PutDateString("DATA", sTransfDt.Text)
        sx_PutString("RECIND", "0")
        sx_PutString("TIPO", "T")
        sx_PutString("DESCR", sDescr.Text)
        sx_PutString("CHEQUE", sCheque1.Text)
        ' The transfer amount goes to DEBITO, and CREDITO stays zero.
        sx_PutDouble("DEBITO", sValor.Text)
        sx_PutDouble("CREDITO", 0)
        sx_PutDouble("RECNO", mRecno)
        sx_Commit()
        sx_Close()


        Dispose()

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        XUSE(Dranovik1.fPCFCNF, "RW")
        sx_GoTop()
        ' The record stays locked from this read until the updated number is committed.
        sx_Rlock(sx_RecNo())
        Dim mChequeNum As String 'ID do ultimo cheque
        Dim mChequeNum2
        Dim mChequeNumA
        mChequeNum = sx_GetString("R_PAGNUM")
        mChequeNum2 = CInt(Mid(mChequeNum, 4, 5))
        ' For example, "ABC00042" gives 42, then 100001+42=100043, and characters 2 to 6 give
        ' "ABC00043"; 99999 wraps to "00000".
        mChequeNumA = Mid(mChequeNum, 1, 3) & Mid((100001 + mChequeNum2), 2, 5)
        sx_PutString("R_PAGNUM", mChequeNumA)
        sx_Commit()
        sx_Close()

        sCheque1.Text = mChequeNumA

        ' Disabling the button means only one number is taken per form.
        btnCalc.Enabled = False

    End Sub


End Class
