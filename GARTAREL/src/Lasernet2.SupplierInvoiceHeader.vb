' Copies supplier document headers in a range from the shared header table into a work file,
' adding one row per document for the report layout. For each header it looks up the supplier's
' address and the payment method's description. It appends and fills a row, then scans that
' document's movement lines to total their rounded values and weight, and writes both back onto
' the same row. Every table is opened and given its index order before the loop, and sx_Select
' must come before each read or write because the sx_ calls act on the current area. mSemValores
' zeroes the monetary fields, and xCopiaNumero labels the copy.
Option Strict Off
Option Explicit On

Imports Apollo.ApolloAPI

Partial Module Lasernet2

    ''' <summary>
    ''' Assigns no return value; its result is the rows appended to w_file1. Company fields and
    ''' several working values such as mNumber, mType and mTotLiq are module-level, so this function
    ''' overwrites them on every document.
    ''' </summary>
    Function xExtraiInvHeader2(w_file1, mFirst, mLast, mExtractType, xCopiaNumero, mPrintGR, mSemValores)

        'SYSSHELL;XFieldsmod

        'Parameters:

        'w_file1=Work file
        'mFirst=Primeira Fatura
        'mLast=Ultima Fatura
        'mExtractType=Completo si "1"
        'xCopiaNumero=Numero da copia a imprimir
        'mPrintGR=Imprimir Guias de Remessa, sim ou não
        'mSemValores=Imprimir sem valores

        'File (out):

        'f_fact_pcf.VFP

        'Alterações:

        '30/01/2012
        'Inicializar o total a pesar a zero a cada fatura para não acumular o total das anteriores.
        Dim Count, wPCFENT, wPCFFOR, wTemp, wPCFPRO, wPCFMOV, wPCFMET As Object
        Dim mClient, m2, m2n As Object
        Dim mCashDesct, mCashDays, mCashLim, mPrevDate, mMethod, mEcoValor, mIva As Object
        Dim m23, m24, m25, mObra, mRef, mDept, mDownX, mInsur, mDiv, mDivX, mDivI As Object
        Dim mTransp, mCarg, mCargDt, mCargHr, mDcarg, mDcargDt, mDcargHr As Object
        Dim mTotDescT As Object
        Dim mIncid00, mIncid05, mIncid06, mIncid12, mIncid13, mIncid16 As Object
        Dim mIncid17, mIncid18, mIncid19, mIncid20, mIncid21, mIncid23 As Object
        Dim mDesct1, mRound, mIvaTp, mRun As Object
        Dim mCabo As Object
        Dim mProd_W As Double
        Dim ADDR1, ADDR2, CITY, POSTAL, PTLNM, COUNTRY, mNAME As Object
        Dim mLADDR1, mLADDR2, mLCOUNTRY, mLCITY, mLPOSTAL, mLPTLNM, mLOCAL As Object
        Dim F_WEIGHT, mTotA As Double
        Dim mSIN As Object
        Dim mMetContaCode As Object

        Count = 0

        ' Each seek below depends on the index order set right after the table is opened; changing
        ' a tag changes which key sx_Seek matches.
        wPCFENT = XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT1"))

        wPCFFOR = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        ' The work file is opened exclusively and only appended to, so rows already in it stay and
        ' new rows follow them.
        wTemp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        wPCFPRO = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        wPCFMOV = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV2"))

        wPCFMET = XUSE(fPCFMET, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMET1"))


        sx_Select(wPCFENT)

        ' Positions on the first header whose key starts with mForCode and mFirst; if no exact
        ' match exists, the loop starts from wherever the seek leaves the pointer.
        sx_Seek(mForCode & mFirst)

        ' Stops once the supplier code or the document number passes its upper bound, or at end of
        ' file. Both tests are string comparisons in index order.
        While sx_GetString("F_CLIENT") <= mForCode And _
        sx_GetString("F_NUMBER") <= mLast And _
        sx_Eof() = 0

            mClient = sx_GetString("F_CLIENT")
            mNumber = sx_GetString("F_NUMBER")
            mType = sx_GetString("F_TYPE")
            mInvDt = xx_GetDateString("F_INV_DT")
            mNAME = sx_GetString("F_NAME")
            m2 = sx_GetString("F_CONDIT")
            m2n = sx_GetString("F_COND_NM")
            mCashDesct = sx_GetDouble("F_DESCT_PP")
            mCashDays = sx_GetDouble("F_DAYS_PP")
            mCashLim = sx_GetDouble("F_LIM_PP")
            mPrevDate = xx_GetDateString("F_PREV_DT")
            mMethod = sx_GetString("F_METHOD")
            mEcoValor = sx_GetDouble("F_ECOVALOR")
            mTotLiq = sx_GetDouble("F_TOTLIQ")
            mIva = sx_GetDouble("F_IVA")
            mCambio = sx_GetDouble("F_CAMBIO")
            mMoeda = sx_GetString("F_MOEDA")
            m23 = sx_GetString("F_COMM_1")
            m24 = sx_GetString("F_COMM_2")
            m25 = sx_GetString("F_COMM_3")
            mObra = sx_GetString("F_OBRA")
            mVend = sx_GetString("F_VEND")
            mRef = sx_GetString("F_REF")
            mDept = sx_GetString("F_DEPT")
            mDownTp = sx_GetString("F_DOWN_TP")
            mDown = sx_GetDouble("F_DOWN")
            mDownX = sx_GetString("F_DOWN_X")
            mInsur = sx_GetDouble("F_INSUR")
            mDiv = sx_GetDouble("F_DIV")
            mDivX = sx_GetString("F_DIV_X")
            mDivI = sx_GetDouble("F_DIV_I")
            mTransp = sx_GetString("F_TRANSP")
            mCarg = sx_GetString("F_CARG")
            mCargDt = xx_GetDateString("F_CARG_DT")
            mCargHr = sx_GetString("F_CARG_HR")
            mDcarg = sx_GetString("F_DCARG")
            mDcargDt = xx_GetDateString("F_DCARG_DT")
            mDcargHr = sx_GetString("F_DCARG_HR")
            mSIN = sx_GetString("F_SIN")
            mGross = sx_GetDouble("F_GROSS")
            mTotDescT = sx_GetDouble("F_TOTDES")
            mIncid00 = sx_GetDouble("F_INCID00")
            mIncid05 = sx_GetDouble("F_INCID05")
            mIncid06 = sx_GetDouble("F_INCID06")
            mIncid12 = sx_GetDouble("F_INCID12")
            mIncid13 = sx_GetDouble("F_INCID13")
            mIncid16 = sx_GetDouble("F_INCID16")
            mIncid17 = sx_GetDouble("F_INCID17")
            mIncid18 = sx_GetDouble("F_INCID18")
            mIncid19 = sx_GetDouble("F_INCID19")
            mIncid20 = sx_GetDouble("F_INCID20")
            mIncid21 = sx_GetDouble("F_INCID21")
            mIncid23 = sx_GetDouble("F_INCID23")
            mLOCAL = sx_GetString("F_LOCAL")
            mLADDR1 = sx_GetString("F_LADDR_1")
            mLADDR2 = sx_GetString("F_LADDR_2")
            mLCITY = sx_GetString("F_LCITY")
            mLPOSTAL = sx_GetString("F_LPOSTAL")
            mLPTLNM = sx_GetString("F_LPTL_NM")
            mLCOUNTRY = sx_GetString("F_LCOUNTRY")
            ' Cleared on every pass so that a supplier missing from PCFFOR gets blank address
            ' fields, not the previous document's address.
            ADDR1 = ""
            ADDR2 = ""
            CITY = ""
            POSTAL = ""
            PTLNM = ""
            COUNTRY = ""
            ' Switching areas leaves the header table's pointer where it is, so the sx_Skip at the
            ' end of the loop still moves to the next header.
            sx_Select(wPCFFOR)
            sx_Seek(mClient)
            If sx_Eof() = 0 Then
                ADDR1 = sx_GetString("F_ADDR_1")
                ADDR2 = sx_GetString("F_ADDR_2")
                CITY = sx_GetString("F_CITY")
                POSTAL = sx_GetString("F_POSTAL")
                PTLNM = sx_GetString("F_PTL_NM")
                COUNTRY = sx_GetString("F_COUNTRY")
                sx_GetString("F_SIN")
            End If

            ' When the method code is not found, the raw code is printed in place of its
            ' description.
            sx_Select(wPCFMET)
            sx_Seek(mMethod)
            If sx_Eof() = 0 Then
                mMetContaCode = sx_GetString("C_NAME")
            Else
                mMetContaCode = mMethod
            End If

            ' The blank row becomes the current record of the work area, and every put up to
            ' sx_Commit fills it.
            sx_Select(wTemp)
            sx_AppendBlank()
            ' A type not listed here leaves F_DOC_NM blank.
            If mType = "F" Then
                sx_PutString("F_DOC_NM", "Fatura de Fornecedor")
            ElseIf mType = "G" Then
                sx_PutString("F_DOC_NM", "Guia de Remessa de Fornecedor")
            ElseIf mType = "C" Then
                sx_PutString("F_DOC_NM", "Nota de Crédito de Fornecedor")
            ElseIf mType = "D" Then
                sx_PutString("F_DOC_NM", "Nota de Débito de Fornecedor")
            ElseIf mType = "T" Then
                sx_PutString("F_DOC_NM", "Guia de Transporte de Fornecedor")
            ElseIf mType = "P" Then
                sx_PutString("F_DOC_NM", "Fatura Proforma de Fornecedor")
            ElseIf mType = "$" Then
                ' Uses the stored net total even when mSemValores hides amounts, so the sign still
                ' picks the label: -50 gives the credit-note title, 0 or more gives the invoice
                ' title.
                If mTotLiq >= 0 Then
                    sx_PutString("F_DOC_NM", "Fatura de V.D. de Fornecedor")
                Else
                    sx_PutString("F_DOC_NM", "N/Crédito de V.D. de Fornecedor")
                End If
            End If

            sx_PutString("F_CLIENT", mClient)
            sx_PutString("F_NUMBER", mNumber)
            sx_PutString("F_TYPE", mType)
            sx_PutDateString("F_INV_DT", mInvDt)
            sx_PutString("F_NAME", mNAME)
            sx_PutString("F_CONDIT", m2)
            sx_PutString("F_COND_NM", m2n)
            sx_PutDouble("F_DESCT_PP", mCashDesct)
            sx_PutDouble("F_DAYS_PP", mCashDays)
            sx_PutDouble("F_LIM_PP", mCashLim)
            sx_PutDateString("F_PREV_DT", mPrevDate)
            sx_PutString("F_METHOD", mMethod)
            sx_PutString("F_MET_NM", mMetContaCode)

            ' Hiding values zeroes only these totals and the rates and base amounts below;
            ' exchange rate, down payment, insurance and the other numeric fields are still
            ' copied.
            If mSemValores = True Then
                sx_PutDouble("F_ECOVALOR", 0)
                sx_PutDouble("F_TOTLIQ", 0)
                sx_PutDouble("F_IVA", 0)


            Else
                sx_PutDouble("F_ECOVALOR", mEcoValor)
                sx_PutDouble("F_TOTLIQ", mTotLiq)

                If mType = "P" Then
                    sx_PutDouble("F_IVA", mIva)
                Else
                    sx_PutDouble("F_IVA", mIva)
                End If

            End If


            sx_PutDouble("F_CAMBIO", mCambio)
            sx_PutString("F_MOEDA", mMoeda)
            sx_PutString("F_COMM_1", m23)
            sx_PutString("F_COMM_2", m24)
            sx_PutString("F_COMM_3", m25)
            sx_PutString("F_OBRA", mObra)
            sx_PutString("F_VEND", mVend)
            sx_PutString("F_REF", mRef)
            sx_PutString("F_DEPT", mDept)
            sx_PutString("F_DOWN_TP", mDownTp)
            sx_PutDouble("F_DOWN", mDown)
            sx_PutString("F_DOWN_X", mDownX)
            sx_PutDouble("F_INSUR", mInsur)
            sx_PutDouble("F_DIV", mDiv)
            sx_PutString("F_DIV_X", mDivX)
            sx_PutDouble("F_DIV_I", mDivI)
            sx_PutString("F_TRANSP", mTransp)
            sx_PutString("F_CARG", mCarg)
            sx_PutDateString("F_CARG_DT", mCargDt)
            sx_PutString("F_CARG_HR", mCargHr)
            sx_PutString("F_DCARG", mDcarg)
            sx_PutDateString("F_DCARG_DT", mDcargDt)
            sx_PutString("F_DCARG_HR", mDcargHr)
            sx_PutString("F_SIN", mSIN)


            ' Zeroes the gross, the discount total and every per-rate amount, so the hidden copy
            ' shows no breakdown.
            If mSemValores = True Then

                sx_PutDouble("F_GROSS", 0)
                sx_PutDouble("F_TOTDES", 0)
                sx_PutDouble("F_INCID00", 0)
                sx_PutDouble("F_INCID05", 0)
                sx_PutDouble("F_INCID06", 0)
                sx_PutDouble("F_INCID12", 0)
                sx_PutDouble("F_INCID13", 0)
                sx_PutDouble("F_INCID16", 0)
                sx_PutDouble("F_INCID17", 0)
                sx_PutDouble("F_INCID18", 0)
                sx_PutDouble("F_INCID19", 0)
                sx_PutDouble("F_INCID20", 0)
                sx_PutDouble("F_INCID21", 0)
                sx_PutDouble("F_INCID23", 0)


            Else


                '2022703 - SII PER CENT SUMMARY
                sx_PutDouble("F_GROSS", mGross)
                sx_PutDouble("F_TOTDES", mTotDescT)

                If mType = "P" Then
                    sx_PutDouble("F_INCID00", mIncid00)
                    sx_PutDouble("F_INCID05", mIncid05)
                    sx_PutDouble("F_INCID06", mIncid06)
                    sx_PutDouble("F_INCID12", mIncid12)
                    sx_PutDouble("F_INCID13", mIncid13)
                    sx_PutDouble("F_INCID16", mIncid16)
                    sx_PutDouble("F_INCID17", mIncid17)
                    sx_PutDouble("F_INCID18", mIncid18)
                    sx_PutDouble("F_INCID19", mIncid19)
                    sx_PutDouble("F_INCID20", mIncid20)
                    sx_PutDouble("F_INCID21", mIncid21)
                    sx_PutDouble("F_INCID23", mIncid23)

                Else

                    sx_PutDouble("F_INCID00", mIncid00)
                    sx_PutDouble("F_INCID05", mIncid05)
                    sx_PutDouble("F_INCID06", mIncid06)
                    sx_PutDouble("F_INCID12", mIncid12)
                    sx_PutDouble("F_INCID13", mIncid13)
                    sx_PutDouble("F_INCID16", mIncid16)
                    sx_PutDouble("F_INCID17", mIncid17)
                    sx_PutDouble("F_INCID18", mIncid18)
                    sx_PutDouble("F_INCID19", mIncid19)
                    sx_PutDouble("F_INCID20", mIncid20)
                    sx_PutDouble("F_INCID21", mIncid21)
                    sx_PutDouble("F_INCID23", mIncid23)

                End If


            End If

            sx_PutString("F_LOCAL", mLOCAL)

            ' The delivery address is copied only for a real location code; for "00" or two spaces
            ' those fields stay blank in the new row.
            If mLOCAL <> "00" And mLOCAL <> Space(2) Then
                sx_PutString("F_LADDR_1", mLADDR1)
                sx_PutString("F_LADDR_2", mLADDR2)
                sx_PutString("F_LCITY", mLCITY)
                sx_PutString("F_LPOSTAL", mLPOSTAL)
                sx_PutString("F_LPTL_NM", mLPTLNM)
                sx_PutString("F_LCOUNTRY", mLCOUNTRY)
            End If

            ' Supplier address from PCFFOR, or the blanks set earlier if the supplier was not
            ' found.
            sx_PutString("C_ADDR_1", ADDR1)
            sx_PutString("C_ADDR_2", ADDR2)
            sx_PutString("C_CITY", CITY)
            sx_PutString("C_POSTAL", POSTAL)
            sx_PutString("C_PTL_NM", PTLNM)
            sx_PutString("C_COUNTRY", COUNTRY)

            ' Copies 1 to 3 get fixed labels; any other number is spelled out, e.g. 4 gives "Via
            ' Numero 4".
            If xCopiaNumero = 1 Then
                sx_PutString("F_VIA", "ORIGINAL")
            ElseIf xCopiaNumero = 2 Then
                sx_PutString("F_VIA", "DUPLICADO")
            ElseIf xCopiaNumero = 3 Then
                sx_PutString("F_VIA", "TRIPLICADO")
            Else
                sx_PutString("F_VIA", "Via Numero " & CStr(xCopiaNumero))
            End If
            ' Company registration data comes from module-level values, the same for every row.
            sx_PutString("R_CONTRIB", mContrib)
            sx_PutString("R_MATRIC", mRegisto)
            sx_PutDouble("R_CAPITAL", mCapital)
            ' Saves the header fields first; the work area stays on this row, so the weight and
            ' line total written after the line scan update the same record.
            sx_Commit()

            ' mTotA is reset for the same reason as the weight, so each row gets only its own
            ' lines' total.
            F_WEIGHT = 0
            mTotA = 0
            sx_Select(wPCFMOV)
            ' Movement keys carry a "1" prefix before the document number; the loop then runs
            ' while A_NUMBER still equals the header's number.
            sx_Seek("1" & mNumber)

            Do While sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                ' Reuses mType for the line type; the header's type has already been written, so
                ' nothing later in this pass needs it.
                mType = sx_GetString("A_TYPE")
                mProduct = sx_GetString("A_PRODUCT")
                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")
                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")
                mRound = sx_GetDouble("A_ROUND")
                mMoeda = sx_GetString("A_MOEDA")
                mIvaTp = sx_GetString("A_IVA_TP")
                mIva = sx_GetDouble("A_IVA")

                ' Prices the line from quantity, unit price, four discounts, VAT and currency;
                ' mUnitAfterDiscount is read right after this call.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, _
                    mIva, mMoeda, mCambio)
                ' Rounds each line to the decimals in A_ROUND before summing, e.g. 2 × 1.2345 =
                ' 2.469 with A_ROUND 2 gives 2.47.
                mRun = Math.Round(mQuant * mUnitAfterDiscount, CInt(mRound))
                mTotA += mRun    '099-03-22.I

                ' Lines without a product code add value but no weight.
                If Trim(mProduct) <> "" Then
                    sx_Select(wPCFPRO)
                    sx_Seek(mProduct)
                    If sx_Eof() = 0 Then
                        mCabo = sx_GetString("P_CABO")
                        ' For cable products P_WEIGHT2 is taken per 100 units, so 250 units at 5
                        ' add 12.5; other products add P_WEIGHT times quantity.
                        If mCabo = "S" Then
                            mProd_W = sx_GetDouble("P_WEIGHT2")
                        Else
                            mProd_W = sx_GetDouble("P_WEIGHT")
                        End If
                    Else
                        ' An unknown product counts as non-cable with zero weight, so it adds
                        ' nothing.
                        mCabo = "N"
                        mProd_W = 0
                    End If
                    If mCabo = "S" Then
                        F_WEIGHT += (mProd_W * mQuant) / 100
                    Else
                        F_WEIGHT += mProd_W * mQuant
                    End If
                End If

                ' The product lookup changed the current area, so the movement table must be
                ' selected again before skipping.
                sx_Select(wPCFMOV)
                sx_Skip(1)
            Loop

            ' Still on the row appended for this document, since nothing else was appended to the
            ' work area during the line scan.
            sx_Select(wTemp)
            sx_PutDouble("F_WEIGHT", F_WEIGHT)

            ' The line total is hidden the same way as the header amounts.
            If mSemValores = True Then
                sx_PutDouble("F_TOTITEM", 0)
            Else
                sx_PutDouble("F_TOTITEM", mTotA)
            End If

            sx_Commit()
            ' Return to the headers and advance; without this the loop would process the same
            ' document again.
            sx_Select(wPCFENT)
            sx_Skip(1)
            Count = Count + 1
        End While

        ' Closes every open area, including the exclusive work file, so other code can open it
        ' afterwards.
        sx_CloseAll()


    End Function


End Module
