' Builds the working-documents part of a SAF-T XML export from budget records (orçamentos) whose
' date falls in the form's date range. A first pass over the header table, walked in date order
' through the PCFORC3 tag, counts the kept headers and adds up their net values, then writes
' NumberOfEntries, TotalDebit and TotalCredit. A second pass opens the header and item tables
' together. For each kept header it writes a WorkDocument with its status, hash, dates and
' customer, then one Line per qualifying item, then DocumentTotals. Both passes drop headers whose
' number starts with "ZZ" or whose status is "A", yield to the UI every ten records and stop when
' SAFT2.mStop is set, sharing dates, the current number and item values through SAFT2 fields.
Imports Apollo.ApolloAPI
Imports PCF0N.SAFT1
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Writes straight into xml1 at its current position, so the caller owns any enclosing element.
    ''' Every path ends without setting a return value. When the operator stops it, the method
    ''' closes all tables and returns, and the elements already written stay in the writer.
    ''' </summary>
    Public Function xCreateWorkingDocuments(ByVal xml1 As System.Xml.XmlTextWriter)

        ' Both bounds are converted by xSAFT_DTOS into the string form used by the date index.
        ' Every later range test compares K_ORC_DT to these strings with ">", so the format must
        ' sort in the same order as the dates.
        SAFT2.mStartDate = xSAFT_DTOS(sDt1.Value)
        SAFT2.mEndDate = xSAFT_DTOS(sDt2.Value)
        ' The shared counters are reset so that a repeated export starts from zero.
        ' mTotalDebitPCFORC is not changed again in this method and is written as TotalDebit.
        mNumberOfEntriesPCFORC = 0
        mTotalCreditPCFORC = 0
        mTotalDebitPCFORC = 0
        Dim mTotal, mNumber, mTotalCredit, mTotalDebit
        Dim mTextBox
        mNumber = 0
        mTotal = 0
        mTotalDebit = 0
        mTotalCredit = 0
        xWriterBox(" ")
        xWriterBox("CABEÇALHO DOS ORÇAMENTOS")
        xWriterBox("========================")
        Dim fPCFORC1
        ' Opening the header table makes it the current area, so the sx_ calls that follow act on
        ' it.
        fPCFORC1 = xSAFT_USE(SAFT2.fPCFORC, "SHARE")
        Dim skip
        sx_SetOrder(sx_TagArea("PCFORC3"))
        ' Soft seek is on only for this positioning, so seeking the start date lands on the first
        ' key at or after it even when no record has that exact date. It is switched off right
        ' after, so the later item seeks by budget number need an exact match.
        sx_SetSoftSeek(-1)
        sx_Seek(SAFT2.mStartDate)
        sx_SetSoftSeek(0)
        ' If the first record found is already past the end date, the cursor is moved beyond the
        ' last record. Eof then holds and the loop does not run. For example, with a range
        ' covering January and the first record in March, nothing is listed.
        If sx_GetString("K_ORC_DT") > SAFT2.mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        SAFT2.i = 0
        Do While sx_Eof() = 0
            ' The check fires when SAFT2.i is 0, 10, 20 and so on. DoEvents keeps the form
            ' painting and lets the cancel button set SAFT2.mStop between records.
            If SAFT2.i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            SAFT2.i = SAFT2.i + 1
            If SAFT2.mStop Then
                sx_CloseAll()
                mTextBox = "***** Interrompido pelo Operador"
                xWriterBox(mTextBox)
                btnCancel.Visible = False
                Exit Function
            End If
            ' The empty Then branch drops "ZZ"-prefixed numbers and status "A". The second pass
            ' uses the same test, so NumberOfEntries matches the WorkDocuments written below.
            If Mid(sx_GetString("K_ORCAM"), 1, 2) = "ZZ" Or sx_GetString("K_STATUS") = "A" Then
            Else
                ' Headers come in date order, so the first kept header beyond the end date ends
                ' the scan.
                If sx_GetString("K_ORC_DT") > SAFT2.mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                    Exit Do
                End If
                mNumberOfEntriesPCFORC = mNumberOfEntriesPCFORC + 1
                SAFT2.mNumber = sx_GetString("K_ORCAM")
                SAFT2.mDate = xx_GetDateString("K_ORC_DT")
                SAFT2.mGross = sx_GetDouble("K_GROSS")
                mTotalDebit = sx_GetDouble("K_TOTDES")
                ' The net value is gross minus K_TOTDES. For example, K_GROSS 100 with K_TOTDES 10
                ' gives 90, which is logged and added to the running total.
                mTotal = SAFT2.mGross - mTotalDebit
                mTotalCredit = sx_GetDouble("K_IVA")
                mNumber = mTotal + mTotalCredit
                xWriterBox(SAFT2.mNumber + " " + SAFT2.mDate + ": " + mTotal.ToString)
                ' This running net total is what TotalCredit receives below.
                mTotalCreditPCFORC = mTotalCreditPCFORC + mTotal
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        xWriterBox(" ")
        ' The value is rounded only for the log line; the XML below carries the unrounded total.
        xWriterBox("1. TOTAL s/IVA " + System.Math.Round(mTotalCreditPCFORC, 2).ToString)
        ' Moves the progress bar to a fixed point once the header pass is done.
        pBar1.Value = 60
        pBar1.Refresh()

        '-------------------------------------------------
        xml1.WriteStartElement("NumberOfEntries")
        ' The number is written as text. Below, each total swaps "," for "." so the XML keeps a
        ' dot decimal whatever the Windows decimal separator is. For example, "1234,5" becomes
        ' "1234.5".
        xml1.WriteString(mNumberOfEntriesPCFORC)
        xml1.WriteEndElement()
        mTextBox = mTotalDebitPCFORC.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalDebit")
        xml1.WriteString(mTextBox)
        xml1.WriteEndElement()
        mTextBox = mTotalCreditPCFORC.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalCredit")
        xml1.WriteString(mTextBox)
        xml1.WriteEndElement()

        ' SEGUNDA PARTE
        ' Combina cabecalho com linhas

        fPCFORC1 = xSAFT_USE(SAFT2.fPCFORC, "RW")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        Dim fPCFITE1
        fPCFITE1 = xSAFT_USE(SAFT2.fPCFITE, "RW")
        ' Items are searched by budget number under this tag, so all items of one budget can be
        ' read as one run starting at the seek.
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Select(fPCFORC1)
        ' The same soft-seek positioning and early end as in the first pass.
        sx_SetSoftSeek(-1)
        sx_Seek(SAFT2.mStartDate)
        sx_SetSoftSeek(0)
        If sx_GetString("K_ORC_DT") > SAFT2.mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        Dim mTotal1, mNumber1
        ' mTotal and mTotalCredit now add up the CreditAmount of the lines written in this pass.
        mTotal = 0
        mTotalCredit = 0
        mNumber1 = 0
        xWriterBox(" ")
        xWriterBox("LINHAS DOS ORÇAMENTOS")
        xWriterBox("=====================")
        SAFT2.i = 0
        Do While sx_Eof() = 0
            If SAFT2.i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            SAFT2.i = SAFT2.i + 1

            If SAFT2.mStop Then
                sx_CloseAll()
                mTextBox = "***** Interrompido pelo Operador"
                xWriterBox(mTextBox)
                btnCancel.Visible = False
                Exit Function
            End If
            SAFT2.mNumber = sx_GetString("K_ORCAM")
            Dim mStatus As String
            mStatus = sx_GetString("K_STATUS")
            Dim tipoOrc As String
            tipoOrc = "OR"
            Dim mCustomer, mPeriod, mSystemEntryDate, mSourceID, mEntrySourceID, mStatusDate
            Dim mHash, mHashStr, mCurrencyCode, mReason, mSerieORC
            Dim mGross, mTaxPayable, mExchangeRate As Double
            ' skip ends True for headers to be written and False for the excluded ones. Only kept
            ' headers have their fields read.
            If Mid(SAFT2.mNumber, 1, 2) = "ZZ" Or mStatus = "A" Then
                skip = False
            Else
                mCustomer = Trim(sx_GetString("K_CLIENT"))
                Trim(sx_GetString("K_NAME"))
                ' WorkDate is normalised to yyyy-MM-dd. mPeriod takes characters 6 and 7 of that
                ' text, which is the two-digit month.
                SAFT2.mDate = Format(CDate(xx_GetDateString("K_ORC_DT")), "yyyy-MM-dd")
                mPeriod = Mid(SAFT2.mDate, 6, 2)
                mSystemEntryDate = sx_GetString("K_DATE")
                ' When K_DATE starts with two blanks, the entry date falls back to the document
                ' date. Either way, "T" and K_TIME are appended.
                If Mid(mSystemEntryDate, 1, 2) = Space(2) Then
                    mSystemEntryDate = SAFT2.mDate + "T" + sx_GetString("K_TIME")
                Else
                    mSystemEntryDate = Format(CDate(xx_GetDateString("K_DATE")), "yyyy-MM-dd") + "T" + sx_GetString("K_TIME")
                End If
                mSourceID = Trim(sx_GetString("K_STAT_OP"))
                mEntrySourceID = Trim(sx_GetString("K_OPER"))
                ' The status timestamp is built in the same way, from K_STAT_DT and K_STAT_HR.
                mStatusDate = Format(CDate(xx_GetDateString("K_STAT_DT")), "yyyy-MM-dd") & "T" & sx_GetString("K_STAT_HR")
                mHash = sx_GetString("K_HASH")
                mHashStr = Trim(sx_GetString("K_HASH_STR"))
                mGross = sx_GetDouble("K_TOTLIQ")
                mTaxPayable = sx_GetDouble("K_IVA")
                mCurrencyCode = sx_GetString("K_MOEDA")
                mExchangeRate = sx_GetDouble("K_CAMBIO")
                mReason = Trim(sx_GetString("K_MOTIVO"))
                mSerieORC = Trim(sx_GetString("K_SERIE"))
                skip = True
            End If
            If skip = True Then
                '------------------------------------------------------------------------
                '   WorkDocument
                If mStatus = "X" Then
                    SAFT2.mAnuladoSemLinhas = True
                    sx_Select(fPCFITE1)
                    sx_Seek(SAFT2.mNumber)
                    ' The run stops at the first item with another budget number or at the end of
                    ' the table, which relies on the PCFITE1 order.
                    Do While sx_GetString("I_ORCAM") = SAFT2.mNumber And sx_Eof() = 0
                        SAFT2.mProduct = Trim(sx_GetString("I_PRODUCT"))
                        Dim Q1 As Double
                        Dim V1
                        Q1 = sx_GetDouble("I_QUANT")
                        V1 = sx_GetDouble("I_UNIT")
                        If Len(Trim(SAFT2.mProduct)) > 0 And ((Q1 * V1) > 0) Then
                            SAFT2.mAnuladoSemLinhas = False
                        End If
                        sx_Skip(1)
                    Loop
                End If
                xml1.WriteStartElement("WorkDocument")
                xml1.WriteStartElement("DocumentNumber")
                Dim mSerie
                ' The third character of the number is the series, and "-" is replaced by the sAno
                ' text. For example, "OR-00012" becomes "OR <sAno>/00012", using characters 4 to 8
                ' as the sequence.
                mSerie = Mid(SAFT2.mNumber, 3, 1)
                If mSerie = "-" Then
                    mSerie = sAno.Text
                End If
                Dim mDocumentNumber
                mDocumentNumber = Trim(Mid(SAFT2.mNumber, 1, 2) + Space(1) & mSerie & "/" & Mid(SAFT2.mNumber, 4, 5))
                xml1.WriteString(mDocumentNumber)
                xml1.WriteEndElement()
                xml1.WriteStartElement("ATCUD")
                ' The year text is compared with the number after Visual Basic's implicit
                ' conversion. From that year on, ATCUD is K_SERIE, "-" and the five sequence
                ' characters; before it, ATCUD is "0".
                If Mid(SAFT2.mDate, 1, 4) >= 2023 Then
                    xml1.WriteString(mSerieORC + "-" + Mid(SAFT2.mNumber, 4, 5))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()
                xml1.WriteStartElement("DocumentStatus")
                ' Status "X" maps to WorkStatus "A" and adds a Reason from K_MOTIVO. Any other
                ' status maps to "N".
                If mStatus = "X" Then
                    xml1.WriteStartElement("WorkStatus")
                    xml1.WriteString("A")
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("WorkStatus")
                    xml1.WriteString("N")
                    xml1.WriteEndElement()
                End If
                xml1.WriteStartElement("WorkStatusDate")
                xml1.WriteString(mStatusDate)
                xml1.WriteEndElement()
                If mStatus = "X" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString(mReason)
                    xml1.WriteEndElement()
                End If
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(mSourceID)
                xml1.WriteEndElement()
                xml1.WriteStartElement("SourceBilling")
                xml1.WriteString("P")
                xml1.WriteEndElement()
                ' Closes DocumentStatus. The SourceID inside it comes from K_STAT_OP, while the
                ' one written later at document level comes from K_OPER.
                xml1.WriteEndElement()
                Dim lenHash
                lenHash = Len(Trim(mHash))
                xml1.WriteStartElement("Hash")
                ' A blank stored hash is written as "0". HashControl is "1" for every document.
                If Len(Trim(mHash)) > 0 Then
                    xml1.WriteString(Trim(mHash))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()
                xml1.WriteStartElement("HashControl")
                xml1.WriteString("1")
                xml1.WriteEndElement()
                xml1.WriteStartElement("Period")
                xml1.WriteString(mPeriod)
                xml1.WriteEndElement()
                xml1.WriteStartElement("WorkDate")
                xml1.WriteString(SAFT2.mDate)
                xml1.WriteEndElement()
                ' WorkType is "OR" for every document this method writes.
                xml1.WriteStartElement("WorkType")
                xml1.WriteString(tipoOrc)
                xml1.WriteEndElement()
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(mEntrySourceID)
                xml1.WriteEndElement()
                xml1.WriteStartElement("SystemEntryDate")
                xml1.WriteString(mSystemEntryDate)
                xml1.WriteEndElement()
                xml1.WriteStartElement("CustomerID")
                xml1.WriteString(Trim(mCustomer))
                xml1.WriteEndElement()
                ' Ciclo dos itens
                SAFT2.mAnuladoSemLinhas = False
                If mStatus = "X" And SAFT2.mAnuladoSemLinhas = True Then
                Else
                    ' The item cursor is placed on this budget's first item by exact seek.
                    sx_Select(fPCFITE1)
                    sx_Seek(SAFT2.mNumber)
                    ' SAFT2.i is reused as the item counter, which also restarts the DoEvents
                    ' cadence counted by the header loop.
                    SAFT2.i = 0
                    Dim mLine
                    ' Starting at 1000 gives zero-padded numbers. The first line makes 1001, and
                    ' Mid from character 2 for 3 characters gives "001". This holds for up to 999
                    ' lines per document.
                    mLine = 1000
                    Do While sx_GetString("I_ORCAM") = SAFT2.mNumber And sx_Eof() = 0
                        If SAFT2.i Mod 10 = 0 Then
                            Application.DoEvents()
                        End If
                        SAFT2.i = SAFT2.i + 1
                        If SAFT2.mStop Then
                            sx_CloseAll()
                            mTextBox = "***** Interrompido pelo Operador"
                            xWriterBox(mTextBox)
                            btnCancel.Visible = False
                            Exit Function
                        End If
                        SAFT2.mProduct = Trim(sx_GetString("I_PRODUCT"))
                        Dim Q As Double
                        Dim V
                        Q = sx_GetDouble("I_QUANT")
                        V = sx_GetDouble("I_UNIT")
                        ' For this one hard-coded taxpayer number, an item with a blank product
                        ' code but a positive value gets a fixed code. The code is written back
                        ' under a record lock and committed, which needs the item table opened
                        ' "RW", and the change is logged.
                        If SAFT2.mUContrib = "510367887" Then
                            If Len(Trim(SAFT2.mProduct)) = 0 Then
                                If Q * V > 0 Then
                                    SAFT2.mProduct = "9999999998"     ' Consumíveis
                                    sx_Rlock(sx_RecNo)
                                    sx_PutString("I_PRODUCT", SAFT2.mProduct)
                                    sx_Commit()
                                    sx_Unlock(sx_RecNo)
                                    xWriterBox("ORÇAMENTO " & SAFT2.mNumber & " LINHA SEM CODIGO C/VALOR - CORRIGIDO")
                                End If
                            End If
                        End If
                        ' Items with a blank product code or zero quantity produce no Line and add
                        ' nothing to the totals.
                        If Len(Trim(SAFT2.mProduct)) = 0 Or Q = 0 Then

                        Else
                            ' Calcula os valores
                            Dim mDescription, mLinha
                            mDescription = Trim(sx_GetString("I_DESC_1"))
                            mLinha = Trim(sx_GetString("I_LINHA"))
                            Dim D1, D2, D3, D4
                            D1 = sx_GetDouble("I_DESCT")
                            D2 = sx_GetDouble("I_DESCT2")
                            D3 = sx_GetDouble("I_DESCT3")
                            D4 = sx_GetDouble("I_DESCT4")

                            Dim IvaMecanografico, IvaPercentagem
                            IvaMecanografico = sx_GetString("I_IVA_TP")
                            IvaPercentagem = sx_GetDouble("I_IVA")
                            sx_GetString("I_IVA")
                            Dim mRound
                            mRound = sx_GetInteger("I_ROUND")

                            Dim moeda
                            moeda = sx_GetString("I_MOEDA")
                            mExchangeRate = sx_GetDouble("I_CAMBIO")
                            Dim un
                            un = Trim(sx_GetString("I_UN"))
                            Dim iva
                            iva = sx_GetDouble("I_IVA")
                            Dim isento
                            isento = sx_GetString("I_ISENTO")
                            Dim obsExt
                            obsExt = sx_GetString("I_OBS_EXT")

                            mLine = mLine + 1
                            Dim mLine1
                            mLine1 = Mid(mLine, 2, 3)

                            ' Takes quantity, unit price, four discounts, VAT type and rate,
                            ' currency and rate. The line values below come from
                            ' SAFT2.mUnitAfterDiscount and SAFT2.mDown, read right after this
                            ' call.
                            xSAFT_CalcItem(Q, V, D1, D2, D3, D4, IvaMecanografico, IvaPercentagem, moeda, mExchangeRate, 5)
                            xml1.WriteStartElement("Line")
                            xml1.WriteStartElement("LineNumber")
                            xml1.WriteString(mLine1)
                            xml1.WriteEndElement()
                            Dim pNumber, pFid
                            If Len(Trim(pNumber)) > 0 Or Len(Trim(pFid)) Then
                                xml1.WriteStartElement("OrderReferences")
                                xml1.WriteStartElement("OriginatingOn")
                                If Len(Trim(pNumber)) > 0 Then
                                    xml1.WriteString(Trim(pNumber))
                                Else
                                    xml1.WriteString(Trim(pFid))
                                End If
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("OrderDate")
                                xml1.WriteString(SAFT2.mDate)
                                xml1.WriteEndElement()
                                xml1.WriteEndElement()
                            End If
                            xml1.WriteStartElement("ProductCode")
                            xml1.WriteString(Trim(SAFT2.mProduct))
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("ProductDescription")
                            xml1.WriteString(Trim(mDescription))
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("Quantity")
                            mTextBox = Q.ToString.Replace(",", ".")
                            xml1.WriteString(mTextBox)
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("UnitOfMeasure")
                            ' A blank unit of measure is written as "UN".
                            If Len(Trim(un)) > 0 Then
                                xml1.WriteString(Trim(un))
                            Else
                                xml1.WriteString("UN")
                            End If
                            xml1.WriteEndElement()
                            ' Applies SAFT2.mDown as a percentage to the discounted unit price.
                            ' For example, unit 50 with mDown 10 gives mDesctGlobal 5 and a net
                            ' unit of 45. UnitPrice is written as 50.00000, while CreditAmount
                            ' uses 45.
                            SAFT2.mDesctGlobal = SAFT2.mUnitAfterDiscount * SAFT2.mDown / 100
                            Dim mUnitAfterDiscount1 As Double
                            mUnitAfterDiscount1 = SAFT2.mUnitAfterDiscount - SAFT2.mDesctGlobal
                            xml1.WriteStartElement("UnitPrice")
                            ' "#####0.00000" always gives five decimals and at least one integer
                            ' digit, and the comma swap keeps the decimal as a dot.
                            mTextBox = SAFT2.mUnitAfterDiscount.ToString("#####0.00000").Replace(",", ".")
                            xml1.WriteString(mTextBox)
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("TaxPointDate")
                            xml1.WriteString(SAFT2.mDate)
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("Description")
                            xml1.WriteString(Trim(mDescription))
                            xml1.WriteEndElement()
                            Dim m01 As Double
                            ' The credit is the net unit times the quantity. For example, Q 2 at
                            ' 45 gives 90.00000.
                            m01 = mUnitAfterDiscount1 * Q
                            mTotal = mTotal + m01
                            xml1.WriteStartElement("CreditAmount")
                            mTextBox = m01.ToString("#####0.00000").Replace(",", ".")
                            xml1.WriteString(mTextBox)
                            xml1.WriteEndElement()

                            mTotalCredit = mTotalCredit + m01

                            xml1.WriteStartElement("Tax")
                            xml1.WriteStartElement("TaxType")
                            xml1.WriteString("IVA")
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("TaxCountryRegion")
                            xml1.WriteString("PT")
                            xml1.WriteEndElement()
                            ' The VAT rate is matched exactly. 20, 21 and 23 map to NOR, 12 and 13
                            ' to INT, 5 and 6 to RED, and 0 to ISE. Any other rate writes no
                            ' TaxCode or TaxPercentage and is logged, and the Tax element is still
                            ' closed below.
                            If IvaPercentagem = 20 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("20")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 21 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("21")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 23 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("23")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 13 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("13")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 12 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("12")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 06 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("6")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 05 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("5")
                                xml1.WriteEndElement()
                            ElseIf IvaPercentagem = 0 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("ISE")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("0")
                                xml1.WriteEndElement()
                            Else
                                xWriterBox("Item de " + SAFT2.mNumber + " com Iva inválido a " + CStr(IvaPercentagem))
                            End If
                            xml1.WriteEndElement()
                            ' Zero-rate lines also carry the exemption reason from I_OBS_EXT and
                            ' the code from I_ISENTO.
                            If IvaPercentagem = 0 Then
                                xml1.WriteStartElement("TaxExemptionReason")
                                xml1.WriteString(Trim(obsExt))
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxExemptionCode")
                                xml1.WriteString(isento)
                                xml1.WriteEndElement()
                            End If
                            xml1.WriteEndElement() ' end Line
                        End If
                        sx_Skip(1)
                    Loop
                End If
                ' Total do documento
                xml1.WriteStartElement("DocumentTotals")
                xml1.WriteStartElement("TaxPayable")
                ' The document totals come from the header fields, not from the lines. For
                ' example, K_TOTLIQ 123 with K_IVA 23 gives TaxPayable 23, NetTotal 100.00 and
                ' GrossTotal 123.00.
                mTextBox = mTaxPayable.ToString().Replace(",", ".")
                xml1.WriteString(mTextBox)
                xml1.WriteEndElement()
                xml1.WriteStartElement("NetTotal")
                Dim mNetTotal As Double
                mNetTotal = System.Math.Round(mGross - mTaxPayable, 2)
                mTextBox = mNetTotal.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(mTextBox)
                xml1.WriteEndElement()
                xWriterBox(SAFT2.mNumber + " " + SAFT2.mDate + ": " + mNetTotal.ToString)
                mTotal1 = mTotal1 + mGross
                xml1.WriteStartElement("GrossTotal")
                Dim mGrossTotal As Double
                mGrossTotal = mGross
                mTextBox = mGrossTotal.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(mTextBox)
                xml1.WriteEndElement()
                ' Montar o elemento -  Currency   --------------------------------
                If mCurrencyCode <> "EUR" Then
                    xml1.WriteStartElement("Currency")
                    xml1.WriteStartElement("CurrencyCode")
                    xml1.WriteString(mCurrencyCode)
                    xml1.WriteEndElement()
                    mTextBox = xSAFT_Round(mGross / mExchangeRate, 5).ToString.Replace(",", ".")
                    xml1.WriteStartElement("CurrencyAmount")
                    xml1.WriteString(mTextBox)
                    xml1.WriteEndElement()
                    xml1.WriteStartElement("ExchangeRate ")
                    xml1.WriteString(mExchangeRate.ToString.Replace(",", "."))
                    xml1.WriteEndElement()
                    xml1.WriteEndElement() 'end Currency
                End If
                xml1.WriteEndElement() ' end do DocumentTotals
                xml1.WriteEndElement() ' end working document
            End If
            ' Adds the mDesctGlobal value left by the most recent computed line to
            ' SAFT2.mTotDesct2. This runs once per header, written or not.
            SAFT2.mTotDesct2 = SAFT2.mTotDesct2 + SAFT2.mDesctGlobal
            ' The item loop left the item table current, so the headers are selected again before
            ' advancing. Eof is tested before reading K_ORC_DT, and the date cutoff is then
            ' applied as in the first pass.
            sx_Select(fPCFORC1)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("K_ORC_DT") > SAFT2.mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        sx_CloseAll()
        xWriterBox(" ")
        ' Logs the sum of the written lines' CreditAmount, to set beside the first-pass total.
        xWriterBox("2. TOTAL s/IVA " + System.Math.Round(mTotalCredit, 2).ToString)
    End Function

End Class
