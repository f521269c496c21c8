' Recomputes a supplier document's totals from its line items, then posts a supplier invoice into
' payables and a compensation table. xCalcDocForn walks the movement lines of one document, sums
' net, gross, cost and per-VAT-rate bases, and writes them to the document header.
' xLançaFaturaFornecedor reads the header values that xCalcDocForn writes, converts the amount by
' country and currency, and asks for confirmation. It then upserts the payables record, followed
' by the compensation record. Both routines depend on module-level state such as mForCode, mTotLiq
' and the exchange fields, and each opens and closes its own tables with XUSE and sx_Close.
Partial Module Lasernet1

#Region "Variáveis Dim"

    ' (mEscEcu is declared once, in Lasernet1.vb)

#End Region

#Region "Rotinas"

    '**************************************************
    Function xCalcDocForn(DocNum)
        '**************************************************

        '*****************************************************************
        ' ACTUALIZAR OS TOTAIS E IVA DE UMA FACTURA DE FORNECEDOR
        '*****************************************************************
        mTotGross = 0
        mTotLiq = 0
        mTotDesct = 0
        mTotCusto = 0

        ' One accumulator per supported VAT rate; each line's rounded net goes into the one
        ' matching its A_IVA, and these sums become the F_INCIDnn bases in the header.
        Dim mLiq23, mLiq21, mLiq20, mLiq19, mLiq18, mLiq17, mLiq16, mLiq13, mLiq12, mLiq05, mLiq06, mLiq00

        mLiq23 = 0
        mLiq21 = 0
        mLiq20 = 0
        mLiq19 = 0
        mLiq18 = 0
        mLiq17 = 0
        mLiq16 = 0
        mLiq13 = 0
        mLiq12 = 0
        mLiq05 = 0
        mLiq06 = 0
        mLiq00 = 0
        mTotIva = 0

        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        ' The key is movement type "1" plus the module's supplier code plus the document number;
        ' the loop stops at the first record where any of the three changes, so only this
        ' document's lines are summed.
        sx_Seek("1" & mForCode & DocNum)
        While sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = DocNum And Not sx_Eof()
            Dim mQuant, mUnit, mDesct, mDesct2, mDesct3, mDesct4, mIvaTp, mIva, mRound, mCustos, mMoeda, mCambio
            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mDesct = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            mIvaTp = sx_GetString("A_IVA_TP")
            mIva = sx_GetDouble("A_IVA")
            mRound = sx_GetInteger("A_ROUND")
            mCustos = sx_GetDouble("A_CUSTOS")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            ' The line's net and gross are read from mLiq and mGross right after this call, so
            ' xCalcItem must leave them set for this line.
            xCalcItem(mQuant, mUnit, mDesct, mDesct2, mDesct3, mDesct4, mIvaTp, mIva, mMoeda, mCambio)
            ' Rounding each line to cents before summing keeps the total equal to the sum of the
            ' line values; for example, lines of 10.004 and 10.004 give 20.00, not 20.01.
            mLiq = Round(mLiq, 2)
            mTotGross = mTotGross + mGross
            mTotLiq = mTotLiq + mLiq
            mTotCusto = mTotCusto + (mQuant * mCustos)
            If mIva = 23 Then
                mLiq23 = mLiq23 + mLiq
            ElseIf mIva = 21 Then
                mLiq21 = mLiq21 + mLiq
            ElseIf mIva = 20 Then
                mLiq20 = mLiq20 + mLiq
            ElseIf mIva = 19 Then
                mLiq19 = mLiq19 + mLiq
            ElseIf mIva = 18 Then
                mLiq18 = mLiq18 + mLiq
            ElseIf mIva = 17 Then
                mLiq17 = mLiq17 + mLiq
            ElseIf mIva = 16 Then
                mLiq16 = mLiq16 + mLiq
            ElseIf mIva = 13 Then
                mLiq13 = mLiq13 + mLiq
            ElseIf mIva = 12 Then
                mLiq12 = mLiq12 + mLiq
            ElseIf mIva = 5 Then
                mLiq05 = mLiq05 + mLiq
            ElseIf mIva = 6 Then
                mLiq06 = mLiq06 + mLiq
            ElseIf mIva = 0 Then
                mLiq00 = mLiq00 + mLiq
            Else
                ' A rate outside the list only raises a message; the line's net still counts in
                ' mTotLiq and gross but in no rate base, so it adds no VAT.
                MsgBox("Taxa de IVA inválida" & mIva)
            End If
            sx_Skip(1)
        End While
        sx_Close()

        ' VAT is rounded per rate, not per line: a 23% base of 100.05 gives 23.01 (from 23.0115).
        ' The zero-rate base mLiq00 is left out because it adds nothing.
        mTotIva = Round((mLiq23 * 0.23), 2) + Round((mLiq21 * 0.21), 2) + Round((mLiq20 * 0.2), 2) + Round((mLiq19 * 0.19), 2) + Round((mLiq18 * 0.18), 2) + Round((mLiq17 * 0.17), 2) + Round((mLiq16 * 0.16), 2) + Round((mLiq13 * 0.13), 2) + Round((mLiq12 * 0.12), 2) + Round((mLiq05 * 0.05), 2) + Round((mLiq06 * 0.06), 2)
        mTotGross = Round(mTotGross, 2)
        ' The discount is derived as the gap between the rounded gross and the summed net.
        mTotDesct = Round((mTotGross - mTotLiq), 2)
        mTotComIva = mTotLiq + mTotIva
        mTotCusto = mTotCusto
        mTotLucro = mTotLiq - mTotCusto
        ' The margin is profit as a percentage of net; for example, a net of 200 and a cost of 150
        ' give 25. A zero or negative net gives 0, so no division by zero occurs.
        If mTotLiq > 0 Then
            mMargem = (mTotLucro / mTotLiq) * 100
        Else
            mMargem = 0
        End If

        XUSE(fPCFENT, "RW")
        sx_SetOrder(sx_TagArea("PCFENT1"))
        sx_Seek(mForCode & DocNum)
        ' Totals are written only if the header exists; otherwise the computed totals remain only
        ' in the module variables.
        If Not sx_Eof() Then
            '27/02/2015
            sx_Rlock(sx_RecNo())
            ' F_TOTLIQ receives net plus VAT, which is the total with VAT, not the net alone.
            sx_PutDouble("F_TOTLIQ", (mTotLiq + mTotIva))
            sx_PutDouble("F_IVA", (mTotIva))
            sx_PutDouble("F_GROSS", mTotGross)
            sx_PutDouble("F_TOTDES", mTotDesct)
            sx_PutDouble("F_INCID23", mLiq23)
            sx_PutDouble("F_INCID21", mLiq21)
            sx_PutDouble("F_INCID20", mLiq20)
            sx_PutDouble("F_INCID19", mLiq19)
            sx_PutDouble("F_INCID18", mLiq18)
            sx_PutDouble("F_INCID17", mLiq17)
            sx_PutDouble("F_INCID16", mLiq16)
            sx_PutDouble("F_INCID13", mLiq13)
            sx_PutDouble("F_INCID12", mLiq12)
            sx_PutDouble("F_INCID05", mLiq05)
            sx_PutDouble("F_INCID06", mLiq06)
            sx_PutDouble("F_INCID00", mLiq00)
            sx_Commit()
        End If
        sx_Close()

    End Function
    ''' <summary>
    ''' Posts one supplier document, found by supplier code and number, into payables and then into
    ''' the compensation table for its account type; nothing is written if the user answers No. The
    ''' mForCode parameter shadows any module field of that name inside this function.
    ''' </summary>
    Function xLançaFaturaFornecedor(ByVal mForCode, ByVal mNumber)

        '*********************************************************************
        '*       LANÇAMENTO DOS VALORES COMO INVESTIMENTO                    *
        '*  FAZ O LANÇAMENTO EQUIVALENTE AO DE PAGAMENTOS A FORNECEDORES     *
        '*      LANÇAMENTO SIMPLIFICADO  VALOR EM EUROS                      *
        '*********************************************************************

        Dim mType, mRound
        Dim mModo, mIVA, mVencmento, mNew, mT, mD, mEurD
        Dim mEur As Double, zz As Double, mUnpay As Double, mSomComIva As Double

        '**************************************************
        '    LEITURA DA DATA DO MOVIMENTO
        '**************************************************
        XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT1"))
        ' If the header is not found, mDocTp, mConta, mInvDt, mMoeda and the other header values
        ' are not reassigned and keep whatever they held before.
        sx_Seek(mForCode & mNumber)
        If Not sx_Eof() Then
            mDocTp = sx_GetString("F_TYPE")
            mConta = sx_GetString("F_CONTA")
            mInvDt = xx_GetDateString("F_INV_DT")
            mVencmento = xx_GetDateString("F_SCHED_DT")
            mType = sx_GetString("F_CLASS")
            mMoeda = sx_GetString("F_MOEDA")
            mCambio = sx_GetDouble("F_CAMBIO")
            ' F_CAMBIOX is kept in mSomComIva and later written as C_CAMBIO for Angolan documents
            ' in "KZ ".
            mSomComIva = sx_GetDouble("F_CAMBIOX")
            mTotLiq = sx_GetDouble("F_TOTLIQ")
            mIVA = sx_GetDouble("F_IVA")
            mRound = sx_GetDouble("F_ROUND")

            '7 de Fevereiro de 2004 - Em Kwanzas

            mEurD = Round((mTotLiq + mIVA) / mCambio, 2)

        End If
        sx_Close()

        ' Converts the header's F_TOTLIQ into the posting amount, rounded to F_ROUND decimals. A
        ' country other than ANG, POR or SPA leaves mEur at 0 unless the tolerance step below
        ' replaces it.
        If mUserCountry = "ANG" Then
            mEur = Round(mTotLiq, mRound)
        ElseIf mUserCountry = "POR" Then
            '**************************************************
            '* PORTUGAL A PARTIR DO ENVIO DO ESCUDO PARA O EURO
            '**************************************************
            If mInvDt >= DateValue("January 1, 2002") Then
                ' From 2002 onward a foreign amount is divided by the rate; for example, 1000 at
                ' rate 1.10 with 2 decimals gives 909.09.
                If mMoeda = "ESC" Or mMoeda = "EUR" Then
                    mEur = Round(mTotLiq, mRound)
                Else
                    mEur = Round((mTotLiq / mCambio), mRound)
                End If
            Else
                If mMoeda = "ESC" Or mMoeda = "EUR" Then
                    mEur = Round(mTotLiq, mRound)
                Else
                    ' Before 2002 the rate is applied as a multiplier instead.
                    mEur = Round((mTotLiq * mCambio), mRound)
                End If
            End If
        ElseIf mUserCountry = "SPA" Then
            '*******************************************************
            '* ESPANHA A PARTIR DO ENVIO DA PESETA PARA O EURO     *
            '*******************************************************
            If mInvDt >= DateValue("January 1, 2002") Then
                mEur = Round((mTotLiq / mCambio), mRound)
            Else
                If mMoeda = "PTS" Or mMoeda = "EUR" Then
                    mEur = Round(mTotLiq, mRound)
                Else
                    ' For a foreign currency before 2002, the amount is first multiplied by the
                    ' rate and then divided by mEscEcu.
                    mEur = Round(((mTotLiq * mCambio) / mEscEcu), mRound)
                End If
            End If
        End If

        '**************************************************
        '   LANÇAMENTO DE ENTRADA EM CONTAS A PAGAR
        '**************************************************
        XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY3"))
        sx_Seek(mConta & mForCode & mNumber)
        ' mNew becomes True when a payables record already exists for this account, supplier and
        ' document, and its record number is kept for sx_Go. The table is closed in between, so
        ' the record is reached later by number, not by this seek.
        If sx_Eof() = 0 Then
            mNew = True
            mRegisto = sx_RecNo()
        Else
            mNew = False
            mRegisto = 0
        End If
        sx_Close()

        ' Because of that inverted flag, the False branch announces a new entry and the True
        ' branch an update.
        If mNew = False Then
            mMsg = "A seguinte entrada será lançada em Contas a Pagar" & vbCrLf & vbCrLf
        Else
            mMsg = "A seguinte entrada em Contas a Pagar vai ser actualizada" & vbCrLf & vbCrLf
        End If

        If mConta = "F" Then
            mT = "Fornecedores"
        Else
            mT = "Diversos"
        End If
        If mDocTp = "F" Then
            mD = "Fatura"
        ElseIf mDocTp = "C" Then
            mD = "Nota de Crédito"
        ElseIf mDocTp = "D" Then
            mD = "Nota de Débito"
        Else
            mD = mDocTp
        End If

        mMsg = mMsg & "Conta:" & vbTab & vbTab & mT & vbCrLf
        mMsg = mMsg & "Fornecedor:" & vbTab & mForCode & vbCrLf
        mMsg = mMsg & "Tipo:" & vbTab & vbTab & mD & vbCrLf
        mMsg = mMsg & "Documento:" & vbTab & mNumber & vbCrLf
        mMsg = mMsg & "Data:" & vbTab & vbTab & mInvDt & vbCrLf
        mMsg = mMsg & "Valor:" & vbTab & vbTab & Format(mEur, "###,###,##0.00")

        ' Answering No skips every write; only Yes reaches the payables and compensation updates.
        If MsgBox(mMsg, vbYesNo, mSystemName) = vbNo Then

        Else
            XUSE(fPCFPAY, "RW")
            If mNew = False Then
                ' A new record starts with no paid amount and mode "EUR", which sets the tolerance
                ' below.
                sx_AppendBlank()
                mUnpay = 0
                mModo = "EUR"
            Else
                sx_Go(mRegisto)
                ' An existing record supplies its paid amount and mode, which are used below to
                ' absorb small differences.
                mUnpay = sx_GetDouble("P_PAID")
                mModo = sx_GetString("P_MODO")
            End If

            sx_Rlock(sx_RecNo())
            sx_PutString("P_TYPE", mConta)
            ' A credit note is posted with method "D"; every other document type, including debit
            ' notes and unknown types, gets "C".
            If mDocTp = "C" Then
                sx_PutString("P_METHOD", "D")
            ElseIf mDocTp = "D" Then
                sx_PutString("P_METHOD", "C")
            Else
                sx_PutString("P_METHOD", "C")
            End If
            sx_PutString("P_ACCOUNT", mForCode)
            sx_PutDateString("P_DATE", mInvDt)
            ' This is the term in days from invoice to due date; for example, a due date 30 days
            ' after the invoice stores 30.
            sx_PutInteger("P_PER", DateDiff(DateInterval.Day, CDate(mInvDt), CDate(mVencmento)))
            sx_PutDateString("P_VENC_DT", mVencmento)
            sx_PutDateString("P_SCHED_DT", mVencmento)
            sx_PutString("P_DOCUM", mNumber)
            sx_PutString("P_DESC", "FATURA DE FORNECEDOR")
            sx_PutString("P_CLASS", mType)
            sx_PutString("P_MODO", "EUR")
            sx_PutDouble("P_CAMBIO", 1)
            '19 de Outubro de 2015

            sx_PutDouble("P_SEQ", 1)
            ' Tolerance for snapping the amount to what is already paid: 0 in Angola, where the
            ' strict range can then never match, 0.06 when the mode is EUR, and 12 otherwise.
            If mUserCountry = "ANG" Then
                zz = 0
            ElseIf mModo = "EUR" Then
                zz = 0.06
            Else
                zz = 12
            End If
            ' For example, an amount of 100.04 against 100.00 paid in mode EUR differs by 0.04,
            ' which is inside ±0.06, so 100.00 is stored.
            If mEur - mUnpay > zz * -1 And mEur - mUnpay < zz Then
                mEur = mUnpay
            End If
            sx_PutDouble("P_TOTAL", mEur)
            sx_Commit()
            ' A zero amount is committed and then the record is marked deleted, so no zero-valued
            ' entry stays active in payables.
            If mEur = 0 Then sx_Delete()
            sx_Close()

            '**************************************************
            '   TRANSFERÊNCIA PARA POSTERIOR COMPENSAÇÃO
            '**************************************************
            If mConta = "F" Then
                ' Account "F" documents go to fPCFPFO and all others to fPCFPOT; both branches
                ' upsert by supplier, type and number in the same way.
                XUSE(fPCFPFO, "RW")
                sx_SetOrder(sx_TagArea("PCFPFO2"))
                sx_Seek(mForCode + mDocTp + mNumber)
                If sx_Eof() Then
                    sx_AppendBlank()
                End If
                sx_Rlock(sx_RecNo())
                '27/02/2015
                sx_PutString("C_ACCOUNT", mForCode)
                sx_PutString("C_TYPE", mDocTp)
                sx_PutString("C_DOCUM", mNumber)
                sx_PutDateString("C_ENTRY_DT", mInvDt)
                sx_PutString("C_MODO", "EUR")
                ' The comparison uses "KZ " with a trailing space, so a value of "KZ" without it
                ' does not match and gets rate 1.
                If mUserCountry = "ANG" And mMoeda = "KZ " Then
                    sx_PutDouble("C_CAMBIO", mSomComIva)
                Else
                    sx_PutDouble("C_CAMBIO", 1)
                End If
                sx_PutString("C_VALUE", Round(mEur, mRound))
                sx_Commit()
                sx_Close()

            Else
                XUSE(fPCFPOT, "RW")
                sx_SetOrder(sx_TagArea("PCFPOT2"))
                sx_Seek(mForCode + mDocTp + mNumber)
                If sx_Eof() Then
                    sx_AppendBlank()
                End If
                sx_Rlock(sx_RecNo())
                '27/02/2015
                sx_PutString("C_ACCOUNT", mForCode)
                sx_PutString("C_TYPE", mDocTp)
                sx_PutString("C_DOCUM", mNumber)
                sx_PutDateString("C_ENTRY_DT", mInvDt)
                sx_PutString("C_MODO", "EUR")
                If mUserCountry = "ANG" And mMoeda = "KZ " Then
                    sx_PutDouble("C_CAMBIO", mSomComIva)
                Else
                    sx_PutDouble("C_CAMBIO", 1)
                End If
                sx_PutString("C_VALUE", Round(mEur, mRound))
                sx_Commit()
                sx_Close()
            End If
        End If

    End Function

#End Region

End Module
