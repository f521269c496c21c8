' Shows one receipt from the PCFREC table, the record at position mPointer1, with its invoice
' payment lines from PCFRPG, and lets the user delete it. On load, xLoadRecibo fills the fields
' and sets mTipoCob, mRecNum and mPagNum. The load handler then relabels controls by mTipoCob, and
' the delete handler uses all three to find related records. Delete removes the receipt's PCFRPG
' lines, reduces each matching PCFFCT invoice, then removes the receipt and its PCFCUR entry.
' Apollo calls act on the current work area, which XUSE opens and sx_Select switches.
Imports Apollo
Imports Apollo.ApolloAPI
Public Class PCF583_Elimina_Item_Recebido
    ''' <summary>
    ''' Payment type code read from R_TYPE; it drives the labels and forms part of the PCFCUR key on
    ''' delete.
    ''' </summary>
    Dim mTipoCob As String
    ''' <summary>
    ''' Receipt number (R_RECNUM), the key for this receipt's PCFRPG lines.
    ''' </summary>
    Dim mRecNum As String
    ''' <summary>
    ''' Document number (R_DOCUM), joined with mTipoCob to find the PCFCUR entry.
    ''' </summary>
    Dim mPagNum As String

    Private Sub PCF583_Elimina_Item_Recebido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' xLoadRecibo overwrites these with the receipt's own client code and name.
        sCliCode.Text = mCliCode
        sCliName.Text = mCliName


        ' Must run before the branch below, because it sets mTipoCob; any other code leaves the
        ' controls as designed.
        xLoadRecibo()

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


    End Sub
    Function xLoadRecibo()
        Dim mDocNum, mDueDt, mAmt
        Dim X

        ' Opened shared for reading; sx_Go moves to the record number held in mPointer1.
        X = XUSE(fPCFREC, "SHARE")
        ApolloAPI.sx_Go(mPointer1)


        mTipoCob = sx_GetString("R_TYPE")
        mPagNum = sx_GetString("R_DOCUM")
        sCliCode.Text = sx_GetString("R_CLIENT")
        If mTipoCob = "R" Then
            sTipoCob.Text = "PAGAMENTO POR CHEQUE"
        ElseIf mTipoCob = "P" Then
            sTipoCob.Text = "CHEQUE PREDATADO"
        ElseIf mTipoCob = "L" Then
            sTipoCob.Text = "PAGAMENTO POR LETRA"
        ElseIf mTipoCob = "$" Then
            sTipoCob.Text = "PAGAMENTO EM DINHEIRO"
        ElseIf mTipoCob = "C" Then
            sTipoCob.Text = "PAGAMENTO NOTA DE CREDITO"
        Else
            sTipoCob.Text = mTipoCob + " <--- TIPO ???"
        End If
        sPagNum.Text = sx_GetString("R_DOCUM")
        sDateRec.Text = xx_GetDateString("R_ENTRY_DT")
        sDateDep.Text = xx_GetDateString("R_VENC_DT")
        sCliName.Text = sx_GetString("R_NAME")
        sValue.Text = sx_GetDouble("R_VALUE")
        sDesct.Text = sx_GetDouble("R_DESC")
        sCheque.Text = sx_GetString("R_DESCR")
        ' The three comment fields are trimmed and joined with no separator.
        sObs.Text = Trim(sx_GetString("R_COMM_1")) + Trim(sx_GetString("R_COMM_2")) + Trim(sx_GetString("R_COMM_3"))
        sRecibo.Text = sx_GetString("R_RECNUM")
        mRecNum = sx_GetString("R_RECNUM")
        sBankDep.Text = sx_GetString("R_BANK")
        ' R_TRANSF "D" selects the first option; any other value selects the second.
        If sx_GetString("R_TRANSF") = "D" Then
            sTipoDeposito.CheckedIndex = 0
        Else
            sTipoDeposito.CheckedIndex = 1
        End If

        sx_Close()


        X = XUSE(fPCFRPG, "SHARE")
        ' Seeking under the PCFRPG1 order positions on the first line for this receipt number.
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Seek(mRecNum)
        sFaturas.Clear()
        Dim Z As Integer = 0
        mDocNum = mRecNum
        ' Stops when the next line belongs to another receipt or at end of file; each row shows
        ' the line's R_DOCUM and amount, e.g. 1234.5 as "1,234.50".
        Do While mRecNum = mDocNum And sx_Eof() = 0
            mDueDt = sx_GetString("R_DOCUM")
            mAmt = Format(sx_GetDouble("R_AMOUNT"), "##,###,##0.00")
            sFaturas.AddItem(mDueDt & vbTab & mAmt, Z)
            Z = Z + 1
            sx_Skip(1)
            ' Read after the skip, so the loop test checks the next record.
            mDocNum = sx_GetString("R_RECNUM")
        Loop
        sx_Close()


        sFaturas.Refresh()


        btnDelete.Focus()

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Closes the form without changing any table.
        Me.Dispose()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim X
        Dim mRpgArea, mFctArea
        Dim mDocNum As String
        Dim mValue

        If MsgBox("Tem a certeza?", vbYesNo, mSystemName) = vbYes Then
            ' The "-" type deletes only the receipt record.
            If mTipoCob = "-" Then ' recibo de faturas vendas...nao existente...

                X = XUSE(fPCFREC, "EXCLUSIVE")
                ApolloAPI.sx_Go(mPointer1)

                ApolloAPI.sx_Delete()
                ApolloAPI.sx_Close()
                Me.Dispose()
                Exit Sub
            End If

            mRpgArea = XUSE(fPCFRPG, "EXCLUSIVE")
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFRPG1"))

            mFctArea = XUSE(fPCFFCT, "SHARE")
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT1"))

            ApolloAPI.sx_Select(mRpgArea)

            ' Each pass deletes the current line and then seeks mRecNum again, so the loop ends
            ' only when sx_Eof reports end of file.
            ApolloAPI.sx_Seek(mRecNum)
            Do Until sx_Eof()
                mDocNum = sx_GetString("R_DOCUM")
                mValue = sx_GetDouble("R_AMOUNT")

                ApolloAPI.sx_Delete()

                ApolloAPI.sx_Select(mFctArea)
                ApolloAPI.sx_Seek(mDocNum)
                If Not sx_Eof() Then
                    ' The invoice's received amount is reduced and floored at zero, e.g. 50
                    ' received minus a line of 80 gives -30, stored as 0; the status becomes "B".
                    X = sx_GetDouble("F_RECVD") - mValue
                    If X < 0 Then
                        X = 0
                    End If
                    sx_PutDouble("F_RECVD", X)
                    ApolloAPI.sx_PutString("F_STATUS", "B")
                End If

                ApolloAPI.sx_Select(mRpgArea)
                ApolloAPI.sx_Seek(mRecNum)
            Loop

            ' All areas are closed before PCFREC is reopened exclusively.
            sx_CloseAll()

            X = XUSE(fPCFREC, "EXCLUSIVE")
            ApolloAPI.sx_Go(mPointer1)
            ApolloAPI.sx_Delete()
            ApolloAPI.sx_Close()

            X = XUSE(fPCFCUR, "EXCLUSIVE")
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFCUR2"))
            ' The key is the type code followed by the document number, e.g. "R" and "1234" give
            ' "R1234".
            ApolloAPI.sx_Seek(mTipoCob & mPagNum)
            If Not sx_Eof() Then
                ApolloAPI.sx_Delete()
            End If
            ApolloAPI.sx_Close()


        End If
    End Sub

End Class
