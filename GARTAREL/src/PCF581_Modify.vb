Imports Apollo.ApolloAPI
Public Class PCF581_Modify
    ''' <summary>
    ''' Payment-type code copied from R_TYPE by xLoadRecibo; it picks the captions in Load, how
    ''' R_TRANSF is written on save, and the first part of the PCFCUR2 search key.
    ''' </summary>
    Dim mTipoCob As String
    Dim mRecNum As String
    ''' <summary>
    ''' Document number as it was when the receipt was loaded; btnSave_Click searches the ledger
    ''' with it even if sPagNum has since been edited.
    ''' </summary>
    Dim mPagNum As String

    Private Sub PCF581_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sCliCode.Text = mCliCode
        sCliName.Text = mCliName

        xUse(fPCFBAN, "SHARE")
        sBankDep.AllHeaderCaptions = "Cod;Banco"
        ' Sizing the grid to the bank table's record count lets every bank row added below be
        ' shown.
        sBankDep.MaxVisible = sx_RecCount()
        Call sx_GoTop()
        ' Each pass adds one row and writes into row n, so the row index stays equal to the number
        ' of banks read so far.
        Dim n As Object = 0
        Do While sx_Eof() = FALSE
            sBankDep.AddRow()
            sBankDep.ItemText(n, 0) = sx_GetString("B_CODE")
            sBankDep.ItemText(n, 1) = sx_GetString("B_NAME")
            n = n + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        ' This must run before the type branch below, because it is what sets mTipoCob from the
        ' receipt at record mPointer1.
        Call xLoadRecibo()

        ' The captions and the visibility of sDateDep and sTipoDeposito are chosen only here, from
        ' the receipt shown when the form opens. An unknown code leaves the designer defaults.
        If mTipoCob = "R" Then
            Label2.Text = "Nº de Cheque"
            sBankDep.Enabled = True
            Label6.Text = "Data do Cheque"
            Label7.Text = "Valor do Cheque"
            Label8.Visible = False
            sDateDep.Visible = False
            sTipoDeposito.Visible = True
        ElseIf mTipoCob = "P" Then
            Label2.Text = "Nº de Cheque"
            sBankDep.Enabled = True
            Label6.Text = "Data Pagamento"
            Label7.Text = "Valor do Cheque"
            Label8.Text = "Depositar em"
            Label8.Visible = True
            sDateDep.Visible = True
            sTipoDeposito.Visible = False
        ElseIf mTipoCob = "L" Then
            Label2.Text = "Nº de Letra"
            sBankDep.Enabled = True
            Label6.Text = "Data da Letra"
            Label7.Text = "Valor da Letra"
            Label8.Text = "Vencimento em"
            Label8.Visible = True
            sDateDep.Visible = True
            sTipoDeposito.Visible = False
        ElseIf mTipoCob = "$" Then
            Label2.Text = "Nº da Cobrança"
            sBankDep.Enabled = True
            Label6.Text = "Data Pagamento"
            Label7.Text = "Valor Pago"
            Label8.Visible = False
            sDateDep.Visible = False
            sTipoDeposito.Visible = False
        ElseIf mTipoCob = "C" Then
            Label2.Text = "Nº do Crédito"
            sBankDep.Enabled = False
            Label6.Text = "Data do Recibo"
            Label7.Text = "Valor do Crédito"
            Label8.Visible = False
            sDateDep.Visible = False
            sTipoDeposito.Visible = False
        End If

        ' These run after xLoadRecibo, so on opening sValue and sDesct are disabled whatever
        ' number of invoice lines it found.
        sRecibo.Enabled = False
        sTipoCob.Enabled = False
        sCliCode.Enabled = False
        sCliName.Enabled = False
        sDateRec.Enabled = False
        sValue.Enabled = False
        sDesct.Enabled = False


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closes the form without writing anything; edits are stored only by btnSave_Click.
        Me.Dispose()
    End Sub

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        Call xUse(fNORVALIA, "SHARE")
        ' Finds the client by code in NORVALIA1 order and passes its record number through the
        ' shared mPointerP2. The table is closed before the account form opens.
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Call sx_Seek(mCliCode)
        If sx_Eof() = FALSE Then
            mPointerP2 = sx_RecNo()
            Call sx_Close()
            Dim x As New NORVALIA_Conta_Corrente
            x.ShowDialog()
        Else
            Call sx_Close()
            MsgBox("Erro: Não encontra Cliente " & mCliCode, vbOKOnly + vbCritical)
        End If

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Call xUse(fPCFREC, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFREC4"))
        ' Steps through PCFREC in PCFREC4 order from the current receipt. mPointer1 changes only
        ' when a record exists, so at the end the current receipt stays loaded.
        Call sx_Go(mPointer1)
        Call sx_Skip(1)
        If sx_Eof() = FALSE Then
            mPointer1 = sx_RecNo()
            Call sx_Close()
            Call xLoadRecibo()
        Else
            Call sx_Close()
            MsgBox("Fim do Ficheiro", vbOKOnly + vbInformation)
        End If

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        Call xUse(fPCFREC, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFREC4"))
        Call sx_Go(mPointer1)
        Call sx_Skip(-1)
        ' Same as btnNext_Click, but moving backwards and stopping at the beginning of the order.
        If sx_Bof() = FALSE Then
            mPointer1 = sx_RecNo()
            Call sx_Close()
            Call xLoadRecibo()
        Else
            Call sx_Close()
            MsgBox("Início do Ficheiro", vbOKOnly + vbInformation)
        End If

    End Sub

    ''' <summary>
    ''' Loads the receipt at record mPointer1 into the controls by going straight to that record
    ''' number. It then lists the PCFRPG lines that carry the same R_RECNUM.
    ''' </summary>
    Function xLoadRecibo()

        Dim mNumFA As Object
        Dim mValue As Object

        Call xUse(fPCFREC, "SHARE")

        Call sx_Go(mPointer1)
        sCliCode.Text = sx_GetString("R_CLIENT")

        mTipoCob = sx_GetString("R_TYPE")
        mPagNum = sx_GetString("R_DOCUM")


        If mTipoCob = "R" Then
            sTipoCob.Text = "PAGAMENTO POR CHEQUE"
        ElseIf mTipoCob = "P" Then
            sTipoCob.Text = "CHEQUE PREDATADO"
        ElseIf mTipoCob = "L" Then
            sTipoCob.Text = "PAGAMENTO POR LETRA"
        ElseIf mTipoCob = "$" Then
            sTipoCob.Text = "PAGAMENTO EM DINHEIRO"
        ElseIf mTipoCob = "C" Then
            sTipoCob.Text = "PAGAMENTO NOTA DE CRÉDITO"
        Else
            ' An unrecognised type is still shown, followed by a marker.
            sTipoCob.Text = mTipoCob & " <--- TIPO ???"
        End If

        sPagNum.Text = sx_GetString("R_DOCUM")
        sDateRec.Text = xx_GetDateString("R_ENTRY_DT")
        sDateDep.Text = xx_GetDateString("R_VENC_DT")
        sCliName.Text = sx_GetString("R_NAME")

        sValue.Text = sx_GetDouble("R_VALUE")
        sDesct.Text = sx_GetDouble("R_DESC")
        sCheque.Text = sx_GetString("R_DESCR")
        ' The three comment fields are trimmed and joined into one box; btnSave_Click splits it
        ' back into 30-character pieces.
        sObs.Text = Trim(sx_GetString("R_COMM_1")) & Trim(sx_GetString("R_COMM_2")) & Trim(sx_GetString("R_COMM_3"))

        sRecibo.Text = sx_GetString("R_RECNUM")
        mRecNum = sx_GetString("R_RECNUM")
        sBankDep.EditText = sx_GetString("R_BANK")
        ' Only "D" selects the first option; any other value, including blank, selects the second.
        If sx_GetString("R_TRANSF") = "D" Then
            sTipoDeposito.CheckedIndex = 0
        Else
            sTipoDeposito.CheckedIndex = 1
        End If
        Call sx_Close()

        Call xUse(fPCFRPG, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFRPG1"))
        ' Seeks the first invoice line of this receipt in PCFRPG1 order. The loop stops when
        ' R_RECNUM changes after a skip or the table ends.
        Call sx_Seek(mRecNum)
        sFaturas.Clear()
        Dim mLineRecNum As Object = mRecNum
        Dim mCount As Integer = 0
        Do While mRecNum = mLineRecNum And sx_Eof() = FALSE
            mNumFA = sx_GetString("R_DOCUM")
            ' For example, 1234.5 becomes "1,234.50"; the item text is the invoice number, a tab,
            ' then that amount.
            mValue = Format(sx_GetDouble("R_AMOUNT"), "##,###,##0.00")
            sFaturas.AddItem(mNumFA & Chr(9) & mValue, mCount)
            mCount = mCount + 1
            Call sx_Skip(1)
            mLineRecNum = sx_GetString("R_RECNUM")
        Loop
        Call sx_Close()

        ' When one receipt covers two or more invoices, its value and discount cannot be edited
        ' here.
        If mCount > 1 Then
            sValue.Enabled = False
            sDesct.Enabled = False
        Else
            sValue.Enabled = True
            sDesct.Enabled = True
        End If

        sFaturas.Refresh()
        sBankDep.Focus()

    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Both amounts are parsed before any table is opened for writing.
        Dim mValueD As Double = CDbl(sValue.Text)
        Dim mDesctD As Double = CDbl(sDesct.Text)
        Call xUse(fPCFREC, "RW")
        Call sx_Go(mPointer1)
        ' The receipt record is locked before the field writes and committed afterwards.
        Call sx_Rlock(sx_RecNo())
        Call sx_PutString("R_BANK", sBankDep.EditText)
        ' Only cheque receipts ("R") store a transfer flag: "T" for the second option and "D"
        ' otherwise. Every other type gets one space.
        If mTipoCob = "R" Then
            If sTipoDeposito.CheckedIndex = 1 Then
                Call sx_PutString("R_TRANSF", "T")
            Else
                Call sx_PutString("R_TRANSF", "D")
            End If
        Else
            Call sx_PutString("R_TRANSF", Space(1))
        End If
        Call sx_PutString("R_DOCUM", sPagNum.Text)
        Call sx_PutString("R_DESCR", sCheque.Text)
        Call sx_PutDateString("R_ENTRY_DT", sDateRec.Text)
        ' Characters 1–30, 31–60 and 61–90 go to the three comment fields; anything past 90
        ' characters is not stored.
        Call sx_PutString("R_COMM_1", Mid(sObs.Text, 1, 30))
        Call sx_PutString("R_COMM_2", Mid(sObs.Text, 31, 30))
        Call sx_PutString("R_COMM_3", Mid(sObs.Text, 61, 30))
        Call sx_PutDouble("R_VALUE", mValueD)
        Call sx_PutDouble("R_DESC", mDesctD)
        Call sx_Commit()
        Call sx_Close()

        Call xUse(fPCFCUR, "RW")
        Call sx_SetOrder(sx_TagArea("PCFCUR2"))
        ' The ledger row is found by type plus the document number as loaded. C_DOCUM is then set
        ' to the possibly edited number. When no row matches, only the receipt is updated.
        Call sx_Seek(mTipoCob & mPagNum)
        If Not sx_Eof() Then
            Call sx_Rlock(sx_RecNo())
            ' The ledger holds the gross amount, received plus discount; for example 950 received
            ' and 50 discount store 1000. Empty or non-numeric text makes CDbl throw before any
            ' table is opened.
            Call sx_PutDouble("C_VALUE", mValueD + mDesctD)
            Call sx_PutString("C_DOCUM", sPagNum.Text)
            Call sx_PutDateString("C_ENTRY_DT", sDateRec.Text)
        End If
        Call sx_Close()

        ' Closes any tables still open after both updates.
        Call sx_CloseAll()


    End Sub
End Class
