' Checks the stored digital signature of each quotation dated within the selected period and
' rewrites any that no longer match. The quotation file is walked in PCFORC3 order, starting at
' the first date on or after sDt1 and stopping at the first date past sDt2. Blank K_DATE and
' K_TIME fields are filled in along the way. Each eligible quotation's hash is recomputed by
' xOpenSSL3 through the shared M_HASH_CODE, M_HASH_STR and W_PREV_HASH fields, and every outcome
' is logged through xWriterBox.
Imports Apollo.ApolloAPI

' xVerify_Hash_ORC (btnRecalc) was held only by WELNORIA's copy of this form (WELNORIA/src/PCFN01_Main_Ver4.QuoteHashCheck.vb, left out
' of the build); it joins the built copy here, reading PCF0N's globals (SAFT2) where WELNORIA read Dranovik1's.
Partial Public Class PCFN01_Main_Ver4

    Public Function xVerify_Hash_ORC()
        Dim M_D1, M_D2 As Object
        Dim M_AREA As String
        Dim M_COUNTINA As Object
        Dim W_RECNO_REG As Double
        Dim M_PROG As Object
        Dim M_CNT As Object
        Dim W_BITS_REG As String
        Dim W_STRING_REG, W_HASH_REG, mStatus As String
        M_D1 = xSAFT_DTOS(sDt1.Value)
        M_D2 = xSAFT_DTOS(sDt2.Value)
        xWriterBox(" ")
        xWriterBox("Verificando Assinaturas digitais dos Orçamentos - início...")
        Label22.Text = "Verifica Assinaturas"
        Label22.Refresh()
        M_AREA = xSAFT_USE(fPCFORC, "RW")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        xSAFT_USE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Select(M_AREA)
        ' Soft seek puts the pointer on the first quotation on or after the start date. If that
        ' quotation is already past the end date, the pointer is moved beyond the last record so
        ' the loop never runs.
        sx_SetSoftSeek(-1)
        sx_Seek(M_D1)
        sx_SetSoftSeek(0)
        If sx_GetString("K_ORC_DT") > M_D2 Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        M_COUNTINA = 0
        M_CNT = 0
        Do While sx_Eof() = 0
            ' Records 0, 10, 20 and so on call DoEvents, so a click on the cancel button can set
            ' mStop while the loop runs.
            If M_COUNTINA Mod 10 = 0 Then : Application.DoEvents() : End If
            M_COUNTINA = M_COUNTINA + 1
            ' Every area is closed before leaving, and mStop is cleared so the next run starts
            ' normally.
            If mStop = True Then
                sx_CloseAll()
                M_PROG = "***** Interrompido pelo Operador"
                xWriterBox(M_PROG)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If
            mNumber = sx_GetString("K_ORCAM")
            mStatus = sx_GetString("K_STATUS")
            Label21.Text = mNumber
            Label21.Refresh()

            W_RECNO_REG = sx_RecNo()
            Dim M_ORC_DT As Object
            Dim M_DATE As Object
            Dim M_TIME As Object
            M_ORC_DT = xx_GetDateString("K_ORC_DT")
            M_DATE = DTOS(xx_GetDateString("K_DATE"))
            M_TIME = sx_GetString("K_TIME")
            ' A date whose first two characters are blank counts as missing and is filled from the
            ' order date. Each fix is locked, committed and unlocked on this record only.
            If Mid(M_DATE, 1, 2) = Space(2) Then
                sx_Rlock(W_RECNO_REG)
                sx_PutDateString("K_DATE", M_ORC_DT)
                sx_Commit()
                sx_Unlock(W_RECNO_REG)
                xWriterBox(mNumber + " elemento DATE atualizado para " + M_ORC_DT)
            End If
            If Len(Trim(M_TIME)) = 0 Then
                sx_Rlock(W_RECNO_REG)
                sx_PutString("K_TIME", "00:00:00")
                sx_Commit()
                sx_Unlock(W_RECNO_REG)
                xWriterBox(mNumber + " elemento TIME atualizado para " + M_TIME)
            End If

            If mStatus <> "A" Then
                ' Cancelled quotations are not checked, nor are those whose characters 4 to 8 read
                ' "00001", such as "ORC00001".
                If Mid(mNumber, 4, 5) <> "00001" Then
                    W_STRING_REG = Trim(sx_GetString("K_HASH_STR"))
                    W_HASH_REG = Trim(sx_GetString("K_HASH"))
                    W_BITS_REG = Trim(sx_GetString("F_BITS"))
                    ' These are cleared before each call so that values from the previous
                    ' quotation are not carried into this one.
                    M_HASH_STR = ""
                    M_HASH_CODE = ""
                    W_PREV_HASH = ""
                    mResult = xOpenSSL3(W_RECNO_REG)
                    ' Order and position are restored after xOpenSSL3, so the reads and writes
                    ' below land on this quotation whatever the call did to the current area.
                    sx_SetOrder(sx_TagArea("PCFORC3"))
                    sx_Go(W_RECNO_REG)
                    If Trim(M_HASH_CODE) = Trim(W_HASH_REG) Then
                        M_PROG = sx_GetString("K_CLIENT") + " " + sx_GetString("K_ORCAM") + " " & xx_GetDateString("K_ORC_DT") & " HASH OK"
                        xWriterBox(M_PROG)
                     Else
                        ' A mismatch adds one to the error count. It stores the recomputed hash,
                        ' its source string and the previous hash, and sets K_HASH_VER to "1".
                        M_CNT = M_CNT + 1
                        sx_Rlock(sx_RecNo())
                        sx_PutString("K_HASH_VER", "1")
                        sx_PutString("K_HASH", M_HASH_CODE)
                        sx_PutString("K_HASH_STR", M_HASH_STR)
                        sx_PutString("K_HASH_ANT", W_PREV_HASH)
                        sx_Commit()
                        sx_Unlock(sx_RecNo())
                        M_PROG = sx_GetString("K_CLIENT") + " " + sx_GetString("K_ORCAM") + " " & xx_GetDateString("K_ORC_DT") & " Assinatura CORRIGIDA"
                        xWriterBox(M_PROG)
                    End If
                End If
            End If
            ' Once the next record is dated past sDt2, the pointer jumps beyond the last record
            ' and the walk ends.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("K_ORC_DT") > M_D2 Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        sx_CloseAll()
        xWriterBox(" ")
        ' M_CNT counts only rewritten signatures. For example, two mismatches log "com 2
        ' erro(s)/aviso(s)".
        If M_CNT = 0 Then
            M_PROG = "Assinaturas digitais do Orçamentos OK"
            xWriterBox(M_PROG)
        Else
            M_PROG = "Assinaturas digitais dos Orçamentos com " + CStr(M_CNT) + " erro(s)/aviso(s)"
            xWriterBox(M_PROG)
        End If
        xWriterBox(" ")
    End Function

    ' The totals panel and its label: WELNORIA's copy holds these handlers, empty (the panel's btnOK "Continua" hides it).
    Private Sub NicePanel2_Click(sender As Object, e As EventArgs) Handles NicePanel2.Click

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub
End Class
