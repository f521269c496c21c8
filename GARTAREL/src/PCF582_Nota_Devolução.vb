Imports Apollo.ApolloAPI

''' <summary>
''' Return note for a received item (returned cheque, pre-dated cheque or bill, PCFREC R_TYPE R/P/L): the
''' invoices it paid (PCFRPG links) go back to the receivables with their received total reduced, as
''' PCF583 does, its current-account entry (PCFCUR) is removed, and the receipt stays marked returned:
''' R_STATUS "D" with date, time, operator and reason (the fields the SAF-T export reads as annulled).
''' </summary>
Public Class PCF582_Nota_Devolução
    Dim mRecPtr As Double, mTipoCob As String, mPagNum As String, mRecNum As String

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        mRecPtr = 0
        lInfo.Text = ""
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Seek(Mid(Trim(sRecNum.Text) & Space(8), 1, 8))
        If sx_Found() Then
            mTipoCob = sx_GetString("R_TYPE")
            If InStr("RPL", mTipoCob) = 0 Or Trim(mTipoCob) = "" Then
                lInfo.Text = "Só cheques, cheques pré-datados e letras podem ser devolvidos"
            ElseIf sx_GetString("R_STATUS") = "D" Then
                lInfo.Text = "Este recebimento já está devolvido/anulado"
            Else
                mRecPtr = sx_RecNo()
                mPagNum = sx_GetString("R_DOCUM")
                mRecNum = sx_GetString("R_RECNUM")
                lInfo.Text = "Cliente " & Trim(sx_GetString("R_CLIENT")) & " " & Trim(sx_GetString("R_NAME")) & vbCrLf &
                             IIf(mTipoCob = "L", "Letra Nº ", "Cheque Nº ") & Trim(sx_GetString("R_DESCR")) & " de " &
                             Format(xx_GetDateString("R_ENTRY_DT"), "dd/MM/yyyy") & "   Valor " & Format(sx_GetDouble("R_VALUE"), "###,###,##0.00")
            End If
        Else
            lInfo.Text = "Recibo não existe"
        End If
        sx_Close()
        btnOK.Enabled = mRecPtr > 0
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If mRecPtr = 0 Then Exit Sub
        If Trim(sMotivo.Text) = "" Then
            MsgBox("Indique o motivo da devolução", MsgBoxStyle.Exclamation)
            sMotivo.Focus()
            Exit Sub
        End If
        If MsgBox("Regista a devolução do recibo " & Trim(mRecNum) & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub

        ' The invoices paid by this receipt are open again, their received total less the link's amount.
        Dim mRpgArea = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        Dim mFctArea = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Select(mRpgArea)
        sx_Seek(mRecNum)
        Do While sx_Eof() = 0 AndAlso sx_GetString("R_RECNUM") = mRecNum
            Dim mDocNum As String = sx_GetString("R_DOCUM")
            Dim mValue As Double = sx_GetDouble("R_AMOUNT")
            sx_Select(mFctArea)
            sx_Seek(mDocNum)
            If sx_Found() Then
                sx_Rlock(sx_RecNo())
                sx_PutDouble("F_RECVD", Math.Max(0, sx_GetDouble("F_RECVD") - mValue))
                sx_PutString("F_STATUS", "B")
                sx_Commit()
                sx_Unlock(sx_RecNo())
            End If
            sx_Select(mRpgArea)
            sx_Skip(1)
        Loop
        sx_Select(mFctArea)
        sx_Close()
        sx_Select(mRpgArea)
        sx_Close()

        XUSE(fPCFCUR, "RW")
        sx_SetOrder(sx_TagArea("PCFCUR2"))
        sx_Seek(mTipoCob & mPagNum)
        If sx_Found() Then sx_Delete() : sx_Commit()
        sx_Close()

        XUSE(fPCFREC, "RW")
        sx_Go(mRecPtr)
        sx_Rlock(mRecPtr)
        sx_PutString("R_STATUS", "D")
        sx_PutDateString("R_STAT_DT", Today)
        sx_PutString("R_STAT_HR", Format(Now, "HH:mm:ss"))
        sx_PutString("R_STAT_OP", mOper)
        sx_PutString("R_MOTIVO", "Devolução: " & Trim(sMotivo.Text))
        sx_Commit()
        sx_Unlock(mRecPtr)
        sx_Close()

        MsgBox("Devolução registada", MsgBoxStyle.Information)
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
