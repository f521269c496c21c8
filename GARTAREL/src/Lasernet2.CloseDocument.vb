' These routines work on xBase tables through the Apollo API. xFecha closes a document. It reads
' the header at mPointer1 and requires at least one valued line. It works out the amount for the
' user's country and may post it to the receivables table once the user confirms. It then writes
' one status to the header and to every line. xCriaTempActivityFile recreates an empty work table.
' xLoadActivity opens mTempFolder & "T0000ACT" without creating it, so that table must already
' exist with those fields before it copies the structure lines into it.
Imports Apollo.ApolloAPI

Partial Module Lasernet2

    ''' <summary>
    ''' Returns True once closed and False when no line is valued. If the user declines the
    ''' receivables prompt, the result is never assigned, so the untyped function returns Nothing
    ''' and no status is written.
    ''' </summary>
    Public Function xFecha(ByVal mNumber)
        ' The header is read into locals and the module-level mMoeda, mCambio and mRound, then
        ' closed. It is reopened later at the same mPointer1 for writing.
        DranovikX.XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Go(mPointer1)
        mMoeda = sx_GetString("F_MOEDA")
        mCambio = sx_GetDouble("F_CAMBIO")
        mRound = sx_GetInteger("F_ROUND")
        Dim mCRec As Object = sx_GetString("F_C_REC")
        Dim mTotLiq As Double = sx_GetDouble("F_TOTLIQ")
        Dim mProForma As Double = sx_GetDouble("F_PROFORMA")
        Dim mRecVd As Double = sx_GetDouble("F_RECVD")
        Dim mDown As Double = sx_GetDouble("F_DOWN")
        Dim mClass As String = sx_GetString("F_CLASS")
        Dim mGroup As String = sx_GetString("F_GROUP")
        sx_Close()
        Dim mFlag As Object = 0
        DranovikX.XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        ' The PCFMOV2 key is the line type followed by the document number, so mNumber "000123"
        ' seeks "2000123". The loop stops at the first record of another type or number, or at end
        ' of file.
        sx_Seek("2" & mNumber)
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
            ' A line counts as valued when either quantity or unit price is nonzero. A document
            ' with no lines at all also leaves mFlag at 0.
            If sx_GetDouble("A_QUANT") <> 0 Or sx_GetDouble("A_UNIT") <> 0 Then
                mFlag = 1
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        If mFlag = 0 Then
            MsgBox("Documento sem linhas valorizadas - não pode ser fechado!", vbInformation)
            xFecha = False
            Exit Function
        End If
        Dim mValue
        ' For any mUserCountry other than the three handled, mValue stays unassigned. Before the
        ' cutoff date, foreign currency is multiplied by the rate; from it on, it is divided.
        If mUserCountry = "ANG" Then
            mValue = Round(mTotLiq, mRound)
        ElseIf mUserCountry = "POR" Then
            If mInvDt >= DateValue("January 1, 2002") Then
                If mMoeda = "ESC" Or mMoeda = "EUR" Then
                    mValue = Round(mTotLiq, mRound)
                Else
                    ' With mTotLiq 1000, mCambio 2 and mRound 2, mValue becomes 500.
                    mValue = Round(mTotLiq / mCambio, mRound)
                End If
            Else
                If mMoeda = "ESC" Or mMoeda = "EUR" Then
                    mValue = Round(mTotLiq, mRound)
                Else
                    mValue = Round(mTotLiq * mCambio, mRound)
                End If
            End If
        ElseIf mUserCountry = "SPA" Then
            If mInvDt >= DateValue("January 1, 2002") Then
                mValue = Round(mTotLiq / mCambio, mRound)
            Else
                If mMoeda = "PTS" Or mMoeda = "EUR" Then
                    mValue = Round(mTotLiq, mRound)
                Else
                    ' Before the cutoff, a Spanish foreign-currency total is converted by mCambio
                    ' and then divided by mEscEcu.
                    mValue = Round(mTotLiq * mCambio / mEscEcu, mRound)
                End If
            End If
        End If
        ' An empty mType also enters here, because InStr returns 1 for an empty search string.
        If InStr("FCD", mType) > 0 And mCRec <> "N" Then
            mMsg = "A seguinte entrada será lançada em Contas a Receber" & vbCrLf & vbCrLf
            mMsg = mMsg & "Cliente:" & vbTab & vbTab & mCliCode & vbCrLf
            mMsg = mMsg & "Tipo:" & vbTab & vbTab & mType & vbCrLf
            mMsg = mMsg & "Documento:" & vbTab & mNumber & vbCrLf
            mMsg = mMsg & "Data:" & vbTab & vbTab & mInvDt & vbCrLf
            mMsg = mMsg & "Valor:" & vbTab & vbTab & mValue
            ' Answering No skips both the receivables entry and every status update.
            If MsgBox(mMsg, vbYesNo, mSystemName) = MsgBoxResult.No Then
                GoTo Sai_Final
            End If
            DranovikX.XUSE(fPCFCUR, "RW")
            sx_SetOrder(sx_TagArea("PCFCUR2"))
            ' Seeking type plus number first means closing the same document again overwrites its
            ' receivables record instead of adding a second one.
            sx_Seek(mType + mNumber)
            If sx_Eof() Then
                sx_AppendBlank()
            End If
            sx_Rlock(sx_RecNo())
            sx_PutString("C_TYPE", mType)
            sx_PutString("C_CLASS", mClass)
            sx_PutString("C_CLIENT", mCliCode)
            sx_PutString("C_DOCUM", mNumber)
            sx_PutDateString("C_ENTRY_DT", mInvDt)
            If mUserCountry = "ANG" Then
                ' For Angola, the pro forma amount is added unconverted to the already rounded
                ' value.
                sx_PutString("C_VALUE", Round(mValue + mProForma, mRound))
            ElseIf (mUserCountry = "POR" Or mUserCountry = "SPA") And mInvDt >= DateValue("January 1, 2002") And
                     Not (mUserCountry = "POR" And (mMoeda = "ESC" Or mMoeda = "EUR")) Then
                ' The value was already divided by the rate above; only the pro forma amount is.
                sx_PutString("C_VALUE", Round(mValue + (mProForma / mCambio), mRound))
            Else
                ' Otherwise both the value and the pro forma amount are divided by the rate.
                ' With mValue 200, mProForma 50 and mCambio 2, 125 is stored.
                sx_PutString("C_VALUE", Round((mValue / mCambio) + (mProForma / mCambio), mRound))
            End If
            sx_PutString("C_MODO", mMoeda)
            Dim lcCambio
            ' The trailing space matches the fixed-width currency field. A kwanza document takes the
            ' company's rate KZ <-> USD (PCFCNF R_CAMBIO), as its receipts in PCF510 do.
            If mUserCountry = "ANG" And mMoeda = "KZ " Then
                ' The current work area is saved and restored, because opening the config table
                ' changes the selected area. The following put must land on the receivables
                ' record.
                Dim mArea = sx_Select(0)
                DranovikX.XUSE(fPCFCNF, "SHARE")
                lcCambio = sx_GetDouble("R_CAMBIO")
                sx_Close()
                sx_Select(mArea)
                sx_PutDouble("C_CAMBIO", lcCambio)
            Else
                sx_PutDouble("C_CAMBIO", mCambio)
            End If
            sx_Commit()
            sx_Close()
        End If
        DranovikX.XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Go(mPointer1)
        ' The header record stays locked until the commit after the status branches.
        sx_Rlock(sx_RecNo())
        Dim mAllMov
        ' A "$" document is treated as fully received at its own total and date.
        If mType = "$" Then
            mStatus = "C"
            sx_PutString("F_STATUS", mStatus)
            sx_PutDouble("F_RECVD", mTotLiq)
            sx_PutDateString("F_RECVD_DT", mInvDt)
            mAllMov = "S"
        ElseIf InStr("FCDP", mType) > 0 Then
            Dim mTotPaid
            ' For USD, a remaining balance under 3 in absolute value counts as settled. With
            ' mRecVd 1000 and mValue 998, mTotPaid is 2 and the status becomes C.
            If mMoeda = "USD" Then
                If mInvDt >= DateValue("January 1, 2002") Then
                    If mType = "C" Then
                        mTotPaid = Round(mRecVd, mRound) + Round(mValue, mRound)
                    Else
                        mTotPaid = Round(mRecVd, mRound) - Round(mValue, mRound)
                    End If
                Else
                    If mType = "C" Then
                        ' Before the cutoff, the received amount is converted by the rate but the
                        ' liquid total is not.
                        mTotPaid = Round(mRecVd / mCambio, mRound) + Round(mTotLiq, mRound)
                    Else
                        mTotPaid = Round(mRecVd / mCambio, mRound) - Round(mTotLiq, mRound)
                    End If
                End If
                If Math.Abs(mTotPaid) < 3.0# Or mTotPaid = 0 Then
                    mStatus = "C"
                Else
                    mStatus = "B"
                End If
            Else
                If mType = "F" And mProForma <> 0 Then
                    mTotPaid = Round(mRecVd, mRound) - Round(mValue, mRound)
                ElseIf mType = "C" Then
                    mTotPaid = Round(mRecVd, mRound) + Round(mTotLiq, mRound)
                ElseIf mType = "P" Then
                    ' Only the down-payment share is due. With mTotLiq 1000 and mDown 30, 300 is
                    ' subtracted.
                    mTotPaid = Round(mRecVd, mRound) - Round(mTotLiq * mDown / 100, mRound)
                Else
                    mTotPaid = Round(mRecVd, mRound) - Round(mTotLiq, mRound)
                End If
                ' And binds tighter than Or here. So ESC or PTS close with a balance under 3,
                ' while EUR closes only at exactly zero.
                If (mMoeda = "ESC" Or mMoeda = "PTS") And Math.Abs(mTotPaid) < 3.0# Or
                         (mMoeda = "EUR" And mTotPaid = 0) Then
                    mStatus = "C"
                Else
                    mStatus = "B"
                End If
                ' Any positive balance closes a document of any type except C, overriding the
                ' tolerance test.
                If mTotPaid > 0 And mType <> "C" Then
                    mStatus = "C"
                End If
            End If
            sx_PutString("F_STATUS", mStatus)
            mAllMov = "S"
        ElseIf mType = "T" Then
            mStatus = "C"
            sx_PutString("F_STATUS", mStatus)
            mAllMov = "S"
        ElseIf mType = "G" Then
            ' For this one mContrib value, B is set without asking the user.
            If Trim(mContrib) = "500782482" Then
                mStatus = "B"
            ElseIf MsgBox("Deixa a Guia de Remessa preparada para Processamento Automático?" & vbCrLf & "(Situação B)", vbYesNo) = vbYes Then
                mStatus = "B"
            Else
                mStatus = "C"
            End If
            sx_PutString("F_STATUS", mStatus)
            ' Only the G branch stamps the status date, and it uses today's date, not mInvDt.
            sx_PutDateString("F_STAT_DT", Today().ToShortDateString)
            mAllMov = "S"
        End If
        sx_Commit()
        sx_Close()
        Dim mFlagIVA As Object = "N"
        ' mAllMov is set only by the four branches above. For any other mType, the lines keep
        ' their status.
        If mAllMov = "S" Then
            DranovikX.XUSE(fPCFMOV, "RW")
            sx_SetOrder(sx_TagArea("PCFMOV2"))
            sx_Seek("2" & mNumber)
            Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                If mUserCountry = "POR" Then
                    ' The zero-VAT warning is checked only for Portugal, and it needs both
                    ' quantity and unit price nonzero.
                    If sx_GetDouble("A_QUANT") <> 0 And sx_GetDouble("A_UNIT") <> 0 And sx_GetDouble("A_IVA") = 0 Then
                        mFlagIVA = "S"
                    End If
                End If
                sx_Rlock(sx_RecNo())
                ' Every line of the document, valued or not, receives the header's status.
                sx_PutString("A_STATUS", mStatus)
                sx_Skip(1)
            Loop
        End If
        sx_Commit()
        sx_Close()
        If mFlagIVA = "S" Then
            MsgBox("Aviso: Documento inlui itens com IVA a zero!", vbInformation)
        End If
        xFecha = True
Sai_Final:
    End Function

    Public Function xCriaTempActivityFile(ByRef w_file As String)
        Dim nError As Object
        ' File.Delete raises no error when the file is absent, so a first run works. The index is
        ' removed too, so that no stale CDX is left beside the new table.
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")
        Dim mTipos As Integer
        mTipos = 8
        ' nError is captured but never examined before the fields are defined.
        nError = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mTipos)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("GRUPO", "C", 1, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("QUANT", "N", 12, 3)
        sx_CreateField("UNIT", "N", 12, 5)
        sx_CreateField("CUSTO", "N", 12, 5)
        sx_CreateField("PUC", "N", 12, 5)
        sx_CreateExec()
        sx_Close()
    End Function

    Public Function xLoadActivity(ByVal mUpdate)
        ' w_file is shared module state, so this sets the temp path for the rest of the module.
        w_file = mTempFolder & "T0000ACT"
        Dim mAreaPro
        DranovikX.XUSE(fPCFEDP, "SHARE")
        sx_Go(mPointerA1)
        ' The seek uses the trimmed id, but the loop compares I_ESTRUCT with mTransformId exactly
        ' as read.
        mTransformId = sx_GetString("E_ESTRUCT")
        mActDescr = Trim(sx_GetString("E_DESCR"))
        mActGrupo = Trim(sx_GetString("E_GRUPO"))
        sx_Close()
        mAreaPro = DranovikX.XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(Trim(mTransformId))
        If sx_Eof() = 0 Then
            mActName = sx_GetString("P_NAME")
        Else
            mActName = ""
        End If
        Dim mAreaEdi
        mAreaEdi = DranovikX.XUSE(fPCFEDI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        Dim mTemp As Object
        ' Three work areas are open at once. Each get, seek and put acts on the selected area,
        ' which is why every step is preceded by sx_Select.
        mTemp = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        sx_Select(mAreaEdi)
        sx_Seek(Trim(mTransformId))
        Do While sx_GetString("I_ESTRUCT") = mTransformId And sx_Eof() = 0
            Dim mProduct As Object
            mProduct = sx_GetString("I_PROD1")
            Dim mQuant As Object
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            mCusto = sx_GetDouble("I_CUSTO")
            sx_Select(mAreaPro)
            ' A product missing from PCFPRO still yields a row, with empty name and group and a
            ' zero last price.
            sx_Seek(mProduct)
            Dim mNome As Object
            Dim mPuc As Object
            If sx_Eof() = 0 Then
                mNome = sx_GetString("P_NAME")
                mGrupo = sx_GetString("P_MO")
                mPuc = sx_GetDouble("P_LAST_PRC")
            Else
                mNome = ""
                mGrupo = ""
                mPuc = 0
            End If
            sx_Select(mTemp)
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            ' Each row loaded here is tagged "I". The table is appended to, so rows already
            ' present remain.
            sx_PutString("TIPO", "I")
            sx_PutString("PRODUTO", mProduct)
            sx_PutString("NOME", mNome)
            sx_PutDouble("QUANT", mQuant)
            sx_PutDouble("UNIT", mUnit)
            sx_PutDouble("CUSTO", mCusto)
            sx_PutString("GRUPO", mGrupo)
            sx_PutDouble("PUC", mPuc)
            ' Each row is committed and unlocked before returning to the structure table, so no
            ' lock outlives its row.
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Select(mAreaEdi)
            sx_Skip(1)
        Loop
        ' CloseAll also closes the temp table, leaving no area open for the caller.
        sx_CloseAll()
    End Function
End Module
