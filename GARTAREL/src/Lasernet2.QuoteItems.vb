' Builds temporary DBF tables for later use: the item rows of one quote go into F0000ORI.DBF with
' recalculated prices, the single header record at mPointer1 goes into F0000ENC.DBF, and an empty
' labels table is created with a fixed field layout. The two copiers follow the same order. They
' delete the old file, open the source shared to clone its structure, close everything, then
' reopen the source beside the new file and copy field by field. Every sx_ read or write acts on
' the work area last chosen with sx_Select, so the order of the select calls decides which table
' each call touches. The copiers also read the module-level values mTempFolder, mFunction and
' mPointer1.
Imports Apollo.ApolloAPI

Partial Module Lasernet2

    ''' <summary>
    ''' Has no Return statement, so it returns Nothing; its only effect is the rebuilt F0000ORI.DBF,
    ''' which holds every PCFITE row whose I_ORCAM equals mNumber.
    ''' </summary>
    Public Function xCriaOrcItens(ByVal mNumber)

        Dim mFile1 As String

        mFile1 = mTempFolder + "F0000ORI.DBF"

        If System.IO.File.Exists(mFile1) Then
            Call System.IO.File.Delete(mFile1)
        End If

        ' The source is opened here only so its structure can be cloned into the new file. Closing
        ' everything afterwards means the real copy pass starts with freshly opened areas.
        Call XUSE(fPCFITE, "SHARE")
        Call sx_CopyStructure(mFile1, "F0000ORI")
        Call sx_CloseAll()

        Dim mYear, mArea, mInd

        mInd = 0
        mArea = XUSE(fPCFITE, "SHARE")
        ' The seek below and the loop's stop test rely on the PCFITE1 order. Within that order,
        ' rows of one quote must sit together, because the loop ends at the first key that
        ' differs.
        Call sx_SetOrder(sx_TagArea("PCFITE1"))
        ' Despite its name, mYear holds the work area of the new temporary table, which is opened
        ' exclusively.
        mYear = sx_Use(mFile1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_Select(mArea)
        Call sx_Seek(mNumber)

        ' Copying ends when the current row's I_ORCAM no longer matches or the end of file is
        ' reached, so a number with no rows leaves the temporary table empty.
        Do While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()

            Dim mOrcam, mProduct, mDesc1, mDesc2, mDesc3, mDesc4, mKm, mRound, mObsExt
            Dim mQuant, mUnit, mPrice, mIva, mOriginal, mCusto, mDescto, mDescto2, mDescto3
            Dim mDescto4, mPrazoEnt, mObs1, mObs2

            mOrcam = sx_GetString("I_ORCAM")
            mProduct = sx_GetString("I_PRODUCT")
            mDesc1 = sx_GetString("I_DESC_1")
            mDesc2 = sx_GetString("I_DESC_2")
            mDesc3 = sx_GetString("I_DESC_3")
            mDesc4 = sx_GetString("I_DESC_4")
            mObsExt = sx_GetString("I_OBS_EXT")
            mKm = sx_GetString("I_KM")
            mRound = sx_GetString("I_ROUND")
            mQuant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            ' Both start from I_UNIT. mPrice takes the discounts and the per-thousand scaling,
            ' while mUnit only takes the scaling, so Print Orc 5 can still show the undiscounted
            ' unit price.
            mPrice = sx_GetDouble("I_UNIT")
            mIva = sx_GetDouble("I_IVA")
            mDescto = sx_GetDouble("I_DESCT")
            mDescto2 = sx_GetDouble("I_DESCT2")
            mDescto3 = sx_GetDouble("I_DESCT3")
            mDescto4 = sx_GetDouble("I_DESCT4")
            mPrazoEnt = sx_GetDouble("I_PRAZOENT")

            ' The up to four discounts compound rather than add. For example, 100 with 10 and 5
            ' becomes 100*0.90 = 90, then 90*0.95 = 85.5, not 85. A discount of zero is skipped.
            If mFunction = "Print Orc 2" Or mFunction = "Print Orc 3" Or mFunction = "Print Orc 4" Or mFunction = "Print Orc 5" Then

                If mDescto <> 0 Then
                    mPrice = mPrice * (100 - mDescto) / 100
                End If

                If mDescto2 <> 0 Then
                    mPrice = mPrice * (100 - mDescto2) / 100
                End If

                If mDescto3 <> 0 Then
                    mPrice = mPrice * (100 - mDescto3) / 100
                End If

                If mDescto4 <> 0 Then
                    mPrice = mPrice * (100 - mDescto4) / 100
                End If

            End If

            ' "K" marks per-thousand pricing, so price and unit are scaled to a thousand units.
            ' Later writes divide the cost and the total with IVA back down.
            If mKm = "K" Then
                mPrice = mPrice * 1000
                mUnit = mUnit * 1000
            End If

            Dim mTotal

            ' For "K" rows mPrice is per thousand, so both totals are a thousand times too large
            ' until they are divided. For example, 0.05 scales to 50; with a quantity of 2000 the
            ' total is 100000. With IVA 23 that gives 123000, and the later divisions make these
            ' 100 and 123.
            mTotal = mPrice * mQuant
            mOriginal = mTotal * ((100 + mIva) / 100)
            If mKm = "K" Then
                mOriginal = mOriginal / 1000
            End If

            ' Writes now go to the temporary table. The source stays positioned, so it can
            ' continue once it is selected again.
            Call sx_Select(mYear)
            Call sx_AppendBlank()
            Call sx_PutString("I_ORCAM", mOrcam)
            Call sx_PutString("I_PRODUCT", mProduct)
            Call sx_PutString("I_DESC_1", mDesc1)
            Call sx_PutString("I_DESC_2", mDesc2)
            Call sx_PutString("I_DESC_3", mDesc3)
            Call sx_PutString("I_DESC_4", mDesc4)
            Call sx_PutString("I_OBS_EXT", mObsExt)
            Call sx_PutString("I_KM", mKm)
            Call sx_PutString("I_ROUND", mRound)
            Call sx_PutDouble("I_QUANT", mQuant)
            Call sx_PutDouble("I_IVA", mIva)
            Call sx_PutDouble("I_DESCT", mDescto)
            Call sx_PutDouble("I_DESCT2", mDescto2)
            Call sx_PutDouble("I_DESCT3", mDescto3)
            Call sx_PutDouble("I_DESCT4", mDescto4)

            ' Only Print Orc 5 stores the undiscounted unit price; every other mode stores the
            ' discounted one. I_CUSTO always uses the discounted total, and for "K" rows both unit
            ' values stay per thousand while the cost is divided back.
            If mFunction = "Print Orc 5" Then
                If mKm = "K" Then
                    Call sx_PutDouble("I_UNIT", mUnit)
                    Call sx_PutDouble("I_CUSTO", mTotal / 1000)
                Else
                    Call sx_PutDouble("I_UNIT", mUnit)
                    Call sx_PutDouble("I_CUSTO", mTotal)
                End If
            Else
                If mKm = "K" Then
                    Call sx_PutDouble("I_UNIT", mPrice)
                    Call sx_PutDouble("I_CUSTO", mTotal / 1000)
                Else
                    Call sx_PutDouble("I_UNIT", mPrice)
                    Call sx_PutDouble("I_CUSTO", mTotal)
                End If
            End If

            Call sx_PutDouble("I_ORIGINAL", mOriginal)
            Call sx_PutDouble("I_PRAZOENT", mPrazoEnt)

            If mKm = "K" Then
                ' For "K" rows this replaces the I_ROUND value copied earlier from the source.
                Call sx_PutDouble("I_ROUND", 2)
            End If
            Call sx_Commit()

            ' The source must be reselected before skipping, or the skip would move through the
            ' temporary table instead. mInd counts the rows copied.
            Call sx_Select(mArea)
            Call sx_Skip(1)
            mInd = mInd + 1
        Loop
        Call sx_CloseAll()

    End Function

    ''' <summary>
    ''' Copies only the PCFENC record at position mPointer1 into a fresh F0000ENC.DBF and returns
    ''' Nothing.
    ''' </summary>
    Public Function xCriaEncForHeader()

        Dim mFile1 As String

        mFile1 = mTempFolder + "F0000ENC.DBF"

        If System.IO.File.Exists(mFile1) Then
            Call System.IO.File.Delete(mFile1)
        End If

        Dim mArea, mAreaT, mYear

        Call XUSE(fPCFENC, "SHARE")
        Call sx_CopyStructure(mFile1, "F0000ENC")
        Call sx_CloseAll()

        mArea = XUSE(fPCFENC, "SHARE")
        mAreaT = sx_Use(mFile1, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        Call sx_Select(mArea)
        ' mPointer1 must already hold the record number of the wanted header. This function
        ' positions on it directly, with no index or seek.
        Call sx_Go(mPointer1)

        Dim mNumber, mName, mSuppllier, mDate, mRef, mComm1, mComm2, mComm3, mPrevista, mIva, mTotal, mCambio
        Dim mGross, mTotDes, mOper, mMoeda, mContact, mLocal1, mLocal2, mLocal3, mDaysPp, mObs1, mObs2, mObs3, mTransp
        Dim mIncid00, mIncid05, mIncid06, mIncid12, mIncid13, mIncid16, mIncid19, mIncid20, mIncid21, mIncid23

        mNumber = sx_GetString("E_NUMBER")
        mName = sx_GetString("E_NAME")
        mSuppllier = sx_GetString("E_SUPPLIER")
        mDate = sx_GetString("E_DATE")
        mRef = sx_GetString("E_REF")
        mComm1 = sx_GetString("E_COMM_1")
        mComm2 = sx_GetString("E_COMM_2")
        mComm3 = sx_GetString("E_COMM_3")
        mPrevista = sx_GetString("E_PREVISTA")
        mIncid00 = sx_GetString("E_INCID00")
        mIncid05 = sx_GetString("E_INCID05")
        mIncid06 = sx_GetString("E_INCID06")
        mIncid12 = sx_GetString("E_INCID12")
        mIncid13 = sx_GetString("E_INCID13")
        mIncid16 = sx_GetString("E_INCID16")
        mIncid19 = sx_GetString("E_INCID19")
        mIncid20 = sx_GetString("E_INCID20")
        mIncid21 = sx_GetString("E_INCID21")
        mIncid23 = sx_GetString("E_INCID23")
        mIva = sx_GetString("E_IVA")
        ' E_TOTAL and E_CAMBIO are read as doubles but written with sx_PutString below, so Visual
        ' Basic converts them to text before they are stored.
        mTotal = sx_GetDouble("E_TOTAL")
        mCambio = sx_GetDouble("E_CAMBIO")
        mTotal = mTotal
        mGross = sx_GetString("E_GROSS")
        mTotDes = sx_GetString("E_TOTDES")
        mOper = sx_GetString("E_OPER")
        mMoeda = sx_GetString("E_MOEDA")
        mContact = sx_GetString("E_CONTACT")
        mLocal1 = sx_GetString("E_LOCAL1")
        mLocal2 = sx_GetString("E_LOCAL2")
        mLocal3 = sx_GetString("E_LOCAL3")
        ' E_DAYS_PP is the only field copied as an integer, using a matching sx_PutInteger.
        mDaysPp = sx_GetInteger("E_DAYS_PP")
        mObs1 = sx_GetString("E_OBS_1")
        mObs2 = sx_GetString("E_OBS_2")
        mObs3 = sx_GetString("E_OBS_3")
        mTransp = sx_GetString("E_TRANSP")

        Call sx_Select(mAreaT)
        Call sx_AppendBlank()
        Call sx_PutString("E_NUMBER", mNumber)
        Call sx_PutString("E_NAME", mName)
        Call sx_PutString("E_SUPPLIER", mSuppllier)
        Call sx_PutString("E_DATE", mDate)
        Call sx_PutString("E_REF", mRef)
        Call sx_PutString("E_COMM_1", mComm1)
        Call sx_PutString("E_COMM_2", mComm2)
        Call sx_PutString("E_COMM_3", mComm3)
        Call sx_PutString("E_PREVISTA", mPrevista)
        Call sx_PutString("E_INCID00", mIncid00)
        Call sx_PutString("E_INCID05", mIncid05)
        Call sx_PutString("E_INCID06", mIncid06)
        Call sx_PutString("E_INCID12", mIncid12)
        Call sx_PutString("E_INCID13", mIncid13)
        Call sx_PutString("E_INCID16", mIncid16)
        Call sx_PutString("E_INCID19", mIncid19)
        Call sx_PutString("E_INCID20", mIncid20)
        Call sx_PutString("E_INCID21", mIncid21)
        Call sx_PutString("E_INCID23", mIncid23)
        Call sx_PutString("E_IVA", mIva)
        Call sx_PutString("E_TOTAL", mTotal)
        Call sx_PutString("E_CAMBIO", mCambio)
        Call sx_PutString("E_GROSS", mGross)
        Call sx_PutString("E_TOTDES", mTotDes)
        Call sx_PutString("E_OPER", mOper)
        Call sx_PutString("E_MOEDA", mMoeda)
        Call sx_PutString("E_CONTACT", mContact)
        Call sx_PutString("E_LOCAL1", mLocal1)
        Call sx_PutString("E_LOCAL2", mLocal2)
        Call sx_PutString("E_LOCAL3", mLocal3)
        Call sx_PutInteger("E_DAYS_PP", mDaysPp)
        Call sx_PutString("E_OBS_1", mObs1)
        Call sx_PutString("E_OBS_2", mObs2)
        Call sx_PutString("E_OBS_3", mObs3)
        Call sx_PutString("E_TRANSP", mTransp)
        Call sx_Commit()

        Call sx_CloseAll()

        Return Nothing

    End Function


    ''' <summary>
    ''' Creates an empty labels table named w_file1 plus ".DBF" and writes no records. The caller
    ''' passes the path without an extension.
    ''' </summary>
    Public Function xCriaLabelsFile(ByVal w_file1)

        ' File.Delete does nothing for a missing file, so a first run works. The old index is
        ' removed too, so it cannot be paired with the new table.
        System.IO.File.Delete(w_file1 & ".DBF")
        System.IO.File.Delete(w_file1 & ".CDX")

        ' 25 matches the number of sx_CreateField calls below, so it must change whenever a field
        ' is added or removed.
        Dim w_len As Integer = 25
        Dim w_ano = sx_CreateNew(w_file1 & ".DBF", "Tmp", SDEFOX, w_len)

        Call sx_CreateField("ORGANISMO", "C", 4, 0)
        Call sx_CreateField("CLI_CODE", "C", 8, 0)
        Call sx_CreateField("CLI_NAME", "C", 40, 0)
        Call sx_CreateField("LOCAL", "C", 40, 0)
        Call sx_CreateField("ADDR_1", "C", 40, 0)
        Call sx_CreateField("ADDR_2", "C", 40, 0)
        Call sx_CreateField("CITY", "C", 40, 0)
        Call sx_CreateField("POSTAL", "C", 12, 0)
        Call sx_CreateField("PTL_NM", "C", 30, 0)
        Call sx_CreateField("COUNTRY", "C", 30, 0)
        Call sx_CreateField("GR_NUM", "C", 8, 0)
        Call sx_CreateField("ENCNUM", "C", 8, 0)
        Call sx_CreateField("CLI_ENC", "C", 60, 0)
        Call sx_CreateField("PROD_CODE", "C", 12, 0)
        Call sx_CreateField("PROD_NAME", "C", 35, 0)
        Call sx_CreateField("BOBINE", "C", 35, 0)
        Call sx_CreateField("PROD_QUANT", "N", 12, 0)
        Call sx_CreateField("PROD_DOP", "C", 20, 0)
        Call sx_CreateField("PROD_CLASS", "C", 20, 0)
        Call sx_CreateField("PROD_TEXT", "C", 254, 0)
        Call sx_CreateField("PROD_PERI", "C", 30, 0)
        Call sx_CreateField("PROD_OBS", "C", 30, 0)
        Call sx_CreateField("DOP_YEAR", "C", 2, 0)
        Call sx_CreateField("DOP_NAME", "C", 75, 0)
        Call sx_CreateField("DOP_ADDR", "C", 100, 0)

        ' The table exists on disk only after sx_CreateExec; closing it then leaves the file free
        ' for the code that fills it.
        Call sx_CreateExec()
        Call sx_Close()

    End Function

End Module
