' Copies every invoice header whose number lies between mFirst and mLast into a new record of a
' temporary table that the print step reads. Each copied record gets a document title, a status
' note, a copy label, certification text and company registration fields added. For each header,
' the payment method name comes from the methods table. The document's movement lines are then
' scanned to total the item values and sum the product weights. When mSemValores is True, every
' money field is written as zero, but addresses, dates and weights are still copied.
Imports Apollo.ApolloAPI

Partial Module Lasernet2


	''' <summary>
	''' w_file1 is the temporary table that receives the records, and mFirst is the seek key for the
	''' first header. mPrintGR forces the delivery-note title, and xCopiaNumero chooses the copy
	''' label. mExtractType only controls the closing message. The function returns True on every
	''' path.
	''' </summary>
	Public Function xExtraiInvHeader(ByVal w_file1, ByVal mFirst, ByVal mLast, ByVal mExtractType, ByVal xCopiaNumero, ByVal mPrintGR, ByVal mSemValores)
		Dim mProgress
		Dim mNumero

		Dim mArea, mArea1, mArea9, mAreaF, mAreaP, mAreaM, mAreaC
		Dim mClient, mName, mAdd1, mAdd2, mCity, mPostal, mPtlNm
		Dim mCountry, mCondit, mCondNm, mSin, mObra
		Dim mRef, mDept, mCComm1, mCComm2, mCComm3, mTransp, mCarg
		Dim mCargDt, mCargHr, mDCarg, mDCargDt, mDCargHr
		Dim mDownX, mDivX, mDivI, mFatorCC, mCopiaNumero, mLocal

		Dim mLaddr1, mLaddr2, mLcity, mLpostal, mLptlnm, mLcountry, mDate, mTime, mHash, mHashStr
		Dim mNetWeight, mArtWeight, mLoteCabo As String
		Dim mDesctPP
		Dim mDaysPP As Double
		Dim mLimPP
		Dim mPrevDt
		Dim mMetNm, mMethod
		Dim mEcoValor
		Dim mIVA
		Dim mInsur, mDiv
		Dim mTotDes
		Dim mTotItem As Double
		Dim mPrint As Object
		Dim mIncVal, mIncId00, mIncId05, mIncId06, mIncId12, mIncId13, mIncId16, mIncId17
		Dim mIncId18, mIncId19, mIncId20, mIncId21, mIncId23
		Dim mCArgDate, mDCArgDate As Date
		Dim xWeight As Double
		Dim xWeightGr, xWeight2 As Double
		Dim xCabo
		Dim mDateStr, mDateStr2 As Date
		Dim mDesct, mDecimals, mIvaTp, xItPr
		mProgress = 0
		' Each sx_SetOrder comes straight after its own open, so the index tag applies to the area
		' that was just opened.
		mArea = XUSE(fPCFFCT, "SHARE")
		sx_SetOrder(sx_TagArea("PCFFCT1"))
		mArea1 = XUSE(fNORVALIA, "SHARE")
		sx_SetOrder(sx_TagArea("NORVALIA1"))
		mArea9 = XUSE(fPCF999, "SHARE")
		sx_SetOrder(sx_TagArea("PCF9992"))
		' The temporary table is opened exclusive and only receives appended records; it is never
		' searched.
		mAreaF = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
		mAreaP = XUSE(fPCFPRO, "SHARE")
		sx_SetOrder(sx_TagArea("PCFPRO1"))
		mAreaM = XUSE(fPCFMOV, "SHARE")
		sx_SetOrder(sx_TagArea("PCFMOV2"))
		mAreaC = XUSE(fPCFMET, "SHARE")
		sx_SetOrder(sx_TagArea("PCFMET1"))


		' Positions on the first header at or after mFirst in the PCFFCT1 order.
		sx_Select(mArea)
		sx_Seek(mFirst)

		' F_NUMBER is compared as text, so the range only holds when numbers share one fixed
		' width. The loop ends at the first number above mLast or at end of file.
		While sx_GetString("F_NUMBER") <= mLast And sx_Eof() = 0

			mClient = sx_GetString("F_CLIENT")
			mNumber = sx_GetString("F_NUMBER")
			mStatus = sx_GetString("F_STATUS")
			mType = sx_GetString("F_TYPE")
			' A blank invoice date is replaced by mNodate, so the due-date calculation below
			' always gets a date.
			mInvDt = IIf(Trim(sx_GetString("F_INV_DT")) = "", mNodate, xx_GetDateString("F_INV_DT"))
			mName = sx_GetString("F_NAME")
			mAdd1 = sx_GetString("F_ADDR_1")
			mAdd2 = sx_GetString("F_ADDR_2")
			mCity = sx_GetString("F_CITY")
			mPostal = sx_GetString("F_POSTAL")
			mPtlNm = sx_GetString("F_PTL_NM")
			mCountry = sx_GetString("F_COUNTRY")
			mSin = sx_GetString("F_SIN")
			mCondit = sx_GetString("F_CONDIT")
			mCondNm = sx_GetString("F_COND_NM")
			mDesctPP = sx_GetDouble("F_DESCT_PP")
			mDaysPP = sx_GetDouble("F_DAYS_PP")
			mLimPP = sx_GetDouble("F_LIM_PP")
			mPrevDt = xx_GetDateString("F_PREV_DT")
			mMethod = sx_GetString("F_METHOD")
			mEcoValor = sx_GetDouble("F_ECOVALOR")
			mTotLiq = sx_GetDouble("F_TOTLIQ")
			mIVA = sx_GetDouble("F_IVA")
			mCambio = sx_GetDouble("F_CAMBIO")
			mMoeda = sx_GetString("F_MOEDA")
			mCComm1 = sx_GetString("F_COMM_1")
			mCComm2 = sx_GetString("F_COMM_2")
			mCComm3 = sx_GetString("F_COMM_3")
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
			mDCarg = sx_GetString("F_DCARG")
			mDCargDt = xx_GetDateString("F_DCARG_DT")
			mDCargHr = sx_GetString("F_DCARG_HR")
			mSin = sx_GetString("F_SIN")
			mGross = sx_GetDouble("F_GROSS")
			mTotDes = sx_GetDouble("F_TOTDES")
			mIncId00 = sx_GetDouble("F_INCID00")
			mIncId05 = sx_GetDouble("F_INCID05")
			mIncId06 = sx_GetDouble("F_INCID06")
			mIncId12 = sx_GetDouble("F_INCID12")
			mIncId13 = sx_GetDouble("F_INCID13")
			mIncId16 = sx_GetDouble("F_INCID16")
			mIncId17 = sx_GetDouble("F_INCID17")
			mIncId18 = sx_GetDouble("F_INCID18")
			mIncId19 = sx_GetDouble("F_INCID19")
			mIncId20 = sx_GetDouble("F_INCID20")
			mIncId21 = sx_GetDouble("F_INCID21")
			mIncId23 = sx_GetDouble("F_INCID23")


			mLocal = sx_GetString("F_LOCAL")
			mLaddr1 = sx_GetString("F_LADDR_1")
			mLaddr2 = sx_GetString("F_LADDR_2")
			mLcity = sx_GetString("F_LCITY")
			mLpostal = sx_GetString("F_LPOSTAL")
			mLptlNm = sx_GetString("F_LPTL_NM")
			mLcountry = sx_GetString("F_LCOUNTRY")
			mDate = DTOS(xx_GetDateString("F_DATE"))
			mTime = sx_GetString("F_TIME")
			mHash = sx_GetString("F_HASH")
			mHashStr = sx_GetString("F_HASH_STR")
			mATCode = sx_GetString("F_AT_CODE")
			mPrint = sx_GetDouble("F_PRINT")
			' ATCUD is the trimmed series, a dash, and five characters of the number from position
			' 4. For example, series "AB12" with number "F2400123" gives "AB12-00123".
			mATCUD = Trim(sx_GetString("F_SERIE")) + "-" + Mid(mNumber, 4, 5)

			' When the method code is not in the methods table, the raw code is printed in place
			' of a name.
			sx_Select(mAreaC)
			sx_Seek(mMethod)
			If sx_Eof() = 0 Then
				mMetNm = sx_GetString("C_NAME")
			Else
				mMetNm = mMethod
			End If

			sx_Select(mAreaF)
			' The blank record appended here is the one that every later put in the temporary area
			' fills.
			sx_AppendBlank()
			' mPrintGR takes priority over the type. For types T and $, a negative net total
			' chooses the return or credit title. An unmatched type leaves F_DOC_NM empty.
			If mPrintGR = True Then
				sx_PutString("F_DOC_NM", "Guia de Remessa")
			ElseIf mType = "F" Then
				sx_PutString("F_DOC_NM", "Fatura")
			ElseIf mType = "G" Then
				sx_PutString("F_DOC_NM", "Guia de Remessa")
			ElseIf mType = "C" Then
				sx_PutString("F_DOC_NM", "Nota de Crédito")
			ElseIf mType = "D" Then
				sx_PutString("F_DOC_NM", "Nota de Débito")
			ElseIf mType = "T" Then
				If mTotLiq >= 0 Then
					sx_PutString("F_DOC_NM", "Guia de Transporte")
				Else
					sx_PutString("F_DOC_NM", "Devolução - Uso Interno")
				End If
			ElseIf mType = "P" Then
				sx_PutString("F_DOC_NM", "Fatura Proforma")
			ElseIf mType = "$" Then
				If mTotLiq >= 0 Then
					sx_PutString("F_DOC_NM", "Fatura/Recibo")
				Else
					sx_PutString("F_DOC_NM", "N/Crédito")
				End If
			End If
			' Status D or A overrides the type-based note. Otherwise types G, T and P are marked
			' as not valid as an invoice.
			If mStatus = "D" Then
				sx_PutString("F_ANOTA", "Documento Anulado - Não serve de Fatura")
			ElseIf mStatus = "A" Then
				sx_PutString("F_ANOTA", "ABERTO - Não serve de Fatura")
			Else
				If InStr("GTP", mType) > 0 Then
					sx_PutString("F_ANOTA", "Este Documento não serve de Fatura")
				End If
			End If
			sx_PutString("F_CLIENT", mClient)
			sx_PutString("F_NUMBER", mNumber)
			sx_PutString("F_STATUS", mStatus)
			sx_PutString("F_TYPE", mType)
			sx_PutDateString("F_INV_DT", mInvDt)
			sx_PutString("F_NAME", mName)
			sx_PutString("F_CONDIT", mCondit)
			sx_PutString("F_COND_NM", mCondNm)
			sx_PutDouble("F_DESCT_PP", mDesctPP)
			sx_PutDouble("F_DAYS_PP", mDaysPP)
			sx_PutDouble("F_LIM_PP", mLimPP)
			' The due date is rebuilt as invoice date plus F_DAYS_PP, replacing the value read
			' from F_PREV_DT. For example, 10 March plus 30 days gives 9 April.
			mDateStr = mInvDt
			mPrevDt = DateAdd(DateInterval.Day, mDaysPP, mDateStr)
			sx_PutDateString("F_PREV_DT", mPrevDt)
			sx_PutString("F_METHOD", mMethod)
			sx_PutString("F_MET_NM", mMetNm)
			' Without mSemValores, mCambio is forced to 1, so amounts are copied unchanged and
			' F_CAMBIO is written as 1. With mSemValores, F_CAMBIO keeps the header's own rate.
			If mSemValores = True Then
				sx_PutDouble("F_ECOVALOR", 0)
				sx_PutDouble("F_TOTLIQ", 0)
				sx_PutDouble("F_IVA", 0)
			Else
				mCambio = 1
				sx_PutDouble("F_ECOVALOR", mEcoValor * mCambio)
				sx_PutDouble("F_TOTLIQ", mTotLiq * mCambio)
				If mType = "P" Then
					sx_PutDouble("F_IVA", mIVA * mCambio)
				Else
					sx_PutDouble("F_IVA", mIVA * mCambio)
				End If
			End If
			sx_PutDouble("F_CAMBIO", mCambio)
			sx_PutString("F_MOEDA", mMoeda)
			sx_PutString("F_COMM_1", mCComm1)
			sx_PutString("F_COMM_2", mCComm2)
			sx_PutString("F_COMM_3", mCComm3)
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
			sx_PutString("F_DCARG", mDCarg)
			sx_PutDateString("F_DCARG_DT", mDCargDt)
			sx_PutString("F_DCARG_HR", mDCargHr)
			sx_PutString("F_SIN", mSin)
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
				mCambio = 1
				sx_PutDouble("F_GROSS", mGross * mCambio)
				sx_PutDouble("F_TOTDES", mTotDes * mCambio)
				If mType = "P" Then
					sx_PutDouble("F_INCID00", mIncId00 * mCambio)
					sx_PutDouble("F_INCID05", mIncId05 * mCambio)
					sx_PutDouble("F_INCID06", mIncId06 * mCambio)
					sx_PutDouble("F_INCID12", mIncId12 * mCambio)
					sx_PutDouble("F_INCID13", mIncId13 * mCambio)
					sx_PutDouble("F_INCID16", mIncId16 * mCambio)
					sx_PutDouble("F_INCID17", mIncId17 * mCambio)
					sx_PutDouble("F_INCID18", mIncId18 * mCambio)
					sx_PutDouble("F_INCID19", mIncId19 * mCambio)
					sx_PutDouble("F_INCID20", mIncId20 * mCambio)
					sx_PutDouble("F_INCID21", mIncId21 * mCambio)
					sx_PutDouble("F_INCID23", mIncId23 * mCambio)
				Else
					sx_PutDouble("F_INCID00", mIncId00 * mCambio)
					sx_PutDouble("F_INCID05", mIncId05 * mCambio)
					sx_PutDouble("F_INCID06", mIncId06 * mCambio)
					sx_PutDouble("F_INCID12", mIncId12 * mCambio)
					sx_PutDouble("F_INCID13", mIncId13 * mCambio)
					sx_PutDouble("F_INCID16", mIncId16 * mCambio)
					sx_PutDouble("F_INCID17", mIncId17 * mCambio)
					sx_PutDouble("F_INCID18", mIncId18 * mCambio)
					sx_PutDouble("F_INCID19", mIncId19 * mCambio)
					sx_PutDouble("F_INCID20", mIncId20 * mCambio)
					sx_PutDouble("F_INCID21", mIncId21 * mCambio)
					sx_PutDouble("F_INCID23", mIncId23 * mCambio)

				End If
			End If
			sx_PutString("F_LOCAL", mLocal)
			' The delivery address is copied only when F_LOCAL is neither "00" nor two spaces;
			' otherwise those fields stay blank.
			If mLocal <> "00" And mLocal <> Space(2) Then
				sx_PutString("F_LADDR_1", mLaddr1)
				sx_PutString("F_LADDR_2", mLaddr2)
				sx_PutString("F_LCITY", mLcity)
				sx_PutString("F_LPOSTAL", mLpostal)
				sx_PutString("F_LPTL_NM", mLptlnm)
				sx_PutString("F_LCOUNTRY", mLcountry)
			End If
			' The header's main address goes into the C_ fields, apart from the delivery address.
			sx_PutString("C_ADDR_1", mAdd1)
			sx_PutString("C_ADDR_2", mAdd2)
			sx_PutString("C_CITY", mCity)
			sx_PutString("C_POSTAL", mPostal)
			sx_PutString("C_PTL_NM", mPtlNm)
			sx_PutString("C_COUNTRY", mCountry)

			' A header already printed (F_PRINT above zero) is always labelled as a copy, whatever
			' xCopiaNumero is. Values 1 to 3 have names, and any other value becomes "Via Numero
			' n".
			If mPrint > 0 Then
				sx_PutString("F_VIA", "CÓPIA DO ORIGINAL")
			Else
				If xCopiaNumero = 1 Then
					sx_PutString("F_VIA", "ORIGINAL")
				ElseIf xCopiaNumero = 2 Then
					sx_PutString("F_VIA", "DUPLICADO")
				ElseIf xCopiaNumero = 3 Then
					sx_PutString("F_VIA", "TRIPLICADO")
				Else
					sx_PutString("F_VIA", "Via Numero " & CStr(xCopiaNumero))
				End If
			End If

			sx_PutString("R_CONTRIB", mContrib)
			sx_PutString("R_MATRIC", mRegisto)
			sx_PutDouble("R_CAPITAL", mCapital)
			' R_NIB is left blank only when the trimmed contributor number equals this exact
			' value.
			If Trim(mContrib) = "500000000" Then
				sx_PutString("R_NIB", "")
			Else
				sx_PutString("R_NIB", mNib)
			End If
			' Takes characters 1, 11, 21 and 31 of the stored hash. For a hash starting
			' "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefg" this gives "AKUe". The F_HASH_STR value read
			' earlier is discarded.
			mHashStr = Mid(mHash, 1, 1) + Mid(mHash, 11, 1) + Mid(mHash, 21, 1) + Mid(mHash, 31, 1)

			' DTOS gives year first, so the first four characters are the year. Years after 2010
			' get the hash excerpt plus the certificate text. Earlier years get only the plain
			' processed-by-computer note.
			If Mid(DTOS(mInvDt), 1, 4) > "2010" Then
				mHashStr = mHashStr + "-Processado por programa certificado nº " & mCertNumber & "/AT"
			Else
				mHashStr = "(Processado por Computador)"
			End If
			sx_PutString("F_HASHSTR", mHashStr)
			sx_PutString("F_HASH_VER", "1")
			' The AT code is written only for types G and T.
			If mType = "G" Or mType = "T" Then
				sx_PutString("F_AT_CODE", mATCode)
			End If

			sx_PutString("F_ATCUD", mATCUD)
			' The header record is committed before the line scan, which then moves to other
			' areas.
			sx_Commit()
			' Both accumulators restart for each document.
			xWeight = 0
			mTotItem = 0
			sx_Select(mAreaM)
			' In the PCFMOV2 order, lines are found by "2" followed by the document number. The
			' scan stops at the first line with a different A_NUMBER.
			sx_Seek("2" + mNumber)
			While sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
				' mType, mMoeda and mIva are reused for line values here. The header fields that
				' used them have already been written.
				mType = sx_GetString("A_TYPE")
				mProduct = sx_GetString("A_PRODUCT")
				mQuant = sx_GetDouble("A_QUANT")
				mUnit = sx_GetDouble("A_UNIT")
				mDesct = sx_GetDouble("A_DESCT")
				mDesct2 = sx_GetDouble("A_DESCT2")
				mDesct3 = sx_GetDouble("A_DESCT3")
				mDesct4 = sx_GetDouble("A_DESCT4")
				mDecimals = sx_GetDouble("A_ROUND")
				mMoeda = sx_GetString("A_MOEDA")
				mIvaTp = sx_GetString("A_IVA_TP")
				mIva = sx_GetDouble("A_IVA")
				' The line total uses mUnitAfterDiscount right after this call, with the line's
				' discounts, VAT and currency plus the header's mCambio passed in.
				xCalcItem(mQuant, mUnit, mDesct, mDesct2, mDesct3, mDesct4, mIvaTp, mIva, mMoeda, mCambio)
				' Rounds to the line's own decimal count. For example, 3 × 1.234 with 2 decimals
				' gives 3.7.
				xItPr = Round(mQuant * mUnitAfterDiscount, mDecimals)
				mTotItem += xItPr
				' Lines with a blank product add to the item total but not to the weight.
				If Trim(mProduct) <> "" Then
					sx_Select(mAreaP)
					sx_Seek(mProduct)
					If sx_Eof() = 0 Then
						xCabo = sx_GetString("P_CABO")
						' Products flagged "S" use P_WEIGHT2 per 100 units, so weight 5 and
						' quantity 250 add 12.5. Other products use P_WEIGHT per unit, and an
						' unknown product adds 0.
						If xCabo = "S" Then
							xWeight2 = sx_GetDouble("P_WEIGHT2")
						Else
							xWeight2 = sx_GetDouble("P_WEIGHT")
						End If
					Else
						xCabo = "N"
						xWeight2 = 0
					End If
					If xCabo = "S" Then
						xWeight += xWeight2 * mQuant / 100
					Else
						xWeight += xWeight2 * mQuant
					End If
				End If

				' The product seek moved the current area, so the movements area must be selected
				' again before skipping.
				sx_Select(mAreaM)
				sx_Skip(1)
			End While
			' Still positioned on the appended record, so weight and item total land in the same
			' row as the header. Weight is not zeroed by mSemValores.
			sx_Select(mAreaF)
			sx_PutDouble("F_WEIGHT", xWeight)
			If mSemValores = True Then
				sx_PutDouble("F_TOTITEM", 0)
			Else
				sx_PutDouble("F_TOTITEM", mTotItem)
			End If
			sx_Commit()
			sx_Select(mArea)
			sx_Skip(1)
			' mProgress counts headers copied, for the final message.
			mProgress = mProgress + 1
		End While
		' Closes every open area, including the temporary table, so the records are available to
		' the print step.
		sx_CloseAll()
		' The count is shown only for a series extraction on the first copy, so further copies of
		' the same range do not repeat it.
		If mExtractType = "Serie" And xCopiaNumero = 1 Then
			MsgBox("Extraíu " & mProgress & " documentos para imprimir", MsgBoxStyle.Information)
		End If
		Return True
	End Function


End Module
