' Builds the payments part of an XML export from two xBase tables read through the sx_ calls:
' receipt headers in PCFREC and their per-document lines in PCFRPG, joined by R_RECNUM. It writes
' NumberOfEntries, TotalDebit and TotalCredit, then one Payment element per receipt with one Line
' per positive tax incidence, and echoes right-aligned amounts to the screen through xWriterBox.
' Each sx_ read, seek or skip acts on the work area selected last, so every switch to PCFRPG for a
' receipt's lines is followed by a switch back to PCFREC. State such as mStop, mMsg and the PCFREC
' counters lives in fields of the form, not in locals.
Imports System.Data.SqlClient
Imports System.Math
Imports Infragistics.Win.UltraWinGrid
Imports Microsoft.SqlServer
Imports Apollo.ApolloAPI
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the payments section in three passes over date ranges. The first pass walks PCFRPG by
    ''' R_DATE and only fills the on-screen summary. The second pass counts PCFREC receipts by
    ''' R_ENTRY_DT and sums the header totals from their PCFRPG lines. The third pass writes one Payment per receipt and joins in
    ''' its PCFRPG lines. Stopping part-way leaves whatever was already written to xml1.
    ''' </summary>
    Public Function xCreatePaymentSection(ByVal xml1 As System.Xml.XmlTextWriter)
        Dim mStartDate, mEndDate, mNow, mInd, mTimeOff, mOff
        Dim mDoc As System.Xml.XmlDocument
        Dim mNode As System.Xml.XmlNode, mDecl As System.Xml.XmlDeclaration
        Dim mDataSet As System.Data.DataSet
        Dim mASCII, mHash, mInd2, mCreditNotes As Object
        Dim mNumberOfEntries, mCustomerID, mDebitAmount, mOrigin, mDue, mInvoiceDate, mTaxCodeDetails
        Dim mBaseToDisp, mLineNumber, mSystemEntryDate, mSettlementDiscount, pWithHoldingAmount
        Dim mAmt16, mAmt17, mAmt18, mAmt19, mAmt20, mAmt21, mAmt22, mAmt23, mAmt24, mAmt25, mAmt26, mAmt27 As Object
        Dim mStr16, mStr17, mStr18, mStr19, mStr20, mStr21, mStr22, mStr23, mStr24, mStr25, mStr26, mStr27, mStr28 As Object
        Dim mLen16, mLen17, mLen18, mLen19, mLen20, mLen21, mLen22, mLen23, mLen24, mLen25, mLen26, mLen27, mLen28 As Object
        mNow = Date.Today

        ' Start Date
        mStartDate = xSAFT_DTOS(sDt1.Value)
        ' Both bounds are turned into strings by xSAFT_DTOS because every range check below
        ' compares them against string key fields (R_DATE, R_ENTRY_DT) with > rather than
        ' comparing dates.
        mEndDate = xSAFT_DTOS(sDt2.Value)

        xWriterBox("")
        xWriterBox("FICHEIRO DE RECIBOS PCFRPG")
        xWriterBox("==========================")
        ' Set here but not read again: the entry count written to the XML is
        ' mNumberOfEntriesPCFREC from the count pass.
        mNumberOfEntries = 0

        Dim mNumberOfLin As Object = 0
        Dim mTotDebits As Object
        Dim mCreditAmount, mTotCredits
        Dim mDebitAmt As Double
        Dim mDateDoc As Date

        ' PCFRPG is opened shared for the screen pass and only read here; the handle goes to xSt,
        ' which the later passes reuse for the same table.
        xSt = xSAFT_USE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG3"))
        ' Soft seek is on only for this one seek, so a start date with no exact key still leaves
        ' the cursor on the next key; it is switched off again so later seeks need exact matches.
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        ' If the first row reached already lies past the end date, moving to the bottom and
        ' skipping one more forces end-of-file, so the loop below runs zero times.
        If sx_GetString("R_DATE") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        Dim mDoCount16
        Dim xCur As Object
        Dim RecCreditNote1 = Nothing
        Dim mAmtBef, mAmtAft As Double
        Dim mTotIvaCC As Double = 0
        Dim mTotTaxCC As Double = 0

        mDoCount16 = 0

        ' The loop ends only on end-of-file; the date cutoff at the bottom of the loop forces
        ' end-of-file once a row passes mEndDate, which works only because the PCFRPG3 order runs
        ' by R_DATE.
        Do While sx_Eof() = 0
            ' DoEvents runs once every ten rows so the form keeps repainting and a press of the
            ' cancel control can set mStop while the loop is busy.
            If mDoCount16 Mod 10 = 0 Then
                System.Windows.Forms.Application.DoEvents()
            End If
            mDoCount16 = mDoCount16 + 1
            ' On a stop all tables are closed, the message is shown, the cancel control is hidden
            ' and mStop is cleared so the next run starts clean; the function then returns at
            ' once.
            If mStop = True Then
                sx_CloseAll()
                mMsg = "***** Interrompido pelo Operador"
                xWriterBox(mMsg)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If
            Lasernet1.mType = sx_GetString("R_TYPE")
            mTransf = "X"
            ' Only rows typed "R" or "P" are listed; other types are skipped but still advance the
            ' cursor below.
            If Lasernet1.mType = "R" Or Lasernet1.mType = "P" Then
                mDocType = sx_GetString("R_DOC_TP")
                mDate = xx_GetDateString("R_DATE")
                Lasernet1.mCambio = sx_GetDouble("R_CAMBIO")
                mValue = sx_GetDouble("R_VALUE")
                mDesc = sx_GetDouble("R_DESC")
                mDoCount2 = sx_GetString("R_RECNUM")
                mIva = sx_GetString("R_IVACX")
                Lasernet1.mStatus = sx_GetString("R_STATUS")
                ' If the first two characters of R_DATE are blank, mDate (read from the same
                ' field) is used instead of a second conversion.
                If Mid(sx_GetString("R_DATE"), 1, 2) = Space(2) Then
                    mDateDoc = mDate
                Else
                    mDateDoc = xx_GetDateString("R_DATE")
                End If
                mAmount = sx_GetDouble("R_AMOUNT")
                mTotliq = sx_GetDouble("R_TOTLIQ")
                ' Paid share of the document: R_AMOUNT over R_TOTLIQ. Each positive incidence is
                ' scaled by this share and rounded to two places, e.g. incidence 100.00 with
                ' R_AMOUNT 61.50 and R_TOTLIQ 123.00 gives 100 × 0.5 = 50.00.
                mRateIva = mAmount / mTotliq
                mIncid00 = sx_GetDouble("R_INCID00")
                mIncid06 = sx_GetDouble("R_INCID06")
                mIncid13 = sx_GetDouble("R_INCID13")
                mIncid20 = sx_GetDouble("R_INCID20")
                mIncid21 = sx_GetDouble("R_INCID21")
                mIncid23 = sx_GetDouble("R_INCID23")
                Dim mTotTaxCT As Double = 0
                Dim mTotIvaCT As Double = 0
                ' Buckets are added in the order 23, 13, 06, 00; R_INCID20 and R_INCID21 are read
                ' above but take no part in any sum. A document type "C" goes to the second
                ' column, any other type to the first.
                If mIncid23 > 0 Then
                    If mDocType = "C" Then
                        mTotIvaCT = Math.Round(mIncid23 * mRateIva, 2)
                    Else
                        mTotTaxCT = Math.Round(mIncid23 * mRateIva, 2)
                    End If
                End If
                If mIncid13 > 0 Then
                    If mDocType = "C" Then
                        mTotIvaCT = mTotIvaCT + Math.Round(mIncid13 * mRateIva, 2)
                    Else
                        mTotTaxCT = mTotTaxCT + Math.Round(mIncid13 * mRateIva, 2)
                    End If
                End If
                If mIncid06 > 0 Then
                    If mDocType = "C" Then
                        mTotIvaCT = mTotIvaCT + Math.Round(mIncid06 * mRateIva, 2)
                    Else
                        mTotTaxCT = mTotTaxCT + Math.Round(mIncid06 * mRateIva, 2)
                    End If
                End If
                If mIncid00 > 0 Then
                    If mDocType = "C" Then
                        mTotIvaCT = mTotIvaCT + Math.Round(mIncid00 * mRateIva, 2)
                    Else
                        mTotTaxCT = mTotTaxCT + Math.Round(mIncid00 * mRateIva, 2)
                    End If
                End If

                ' So considerar os documentos que nao estejam anulados
                If Lasernet1.mStatus <> "D" Then
                    ' Rows with status "D" are still printed (marked ANULADO below) but add
                    ' nothing to the running totals.
                    If mDocType = "C" Then
                        mTotIvaCC = mTotIvaCC + mTotIvaCT
                    Else
                        mTotTaxCC = mTotTaxCC + mTotTaxCT
                    End If
                End If
                ' Each amount is formatted with group separators and two decimals, then
                ' left-padded to 15 characters so the columns line up; e.g. "1,234.50" is 8
                ' characters and gets 7 leading spaces.
                mStr16 = mTotTaxCT.ToString("###,###,##0.00")
                mStr17 = mTotIvaCT.ToString("###,###,##0.00")
                mLen16 = Len(LTrim(mStr16))
                mStr16 = Space(15 - mLen16) + mStr16
                mLen17 = Len(LTrim(mStr17))
                mStr17 = Space(15 - mLen17) + mStr17
                If Lasernet1.mStatus = "D" Then
                    xWriterBox(mDate + "   " + mDoCount2 + "   " + mStr16 + "      " + mStr17 + "   ANULADO")
                Else
                    xWriterBox(mDate + "   " + mDoCount2 + "   " + mStr16 + "      " + mStr17)
                End If
            End If
            ' Skip first, then test the new row's date; checking for end-of-file first keeps
            ' sx_GetString off a row that does not exist.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("R_DATE") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        ' Closing everything here means the count pass has to reopen both tables and set their
        ' orders again.
        sx_CloseAll()
        mStr16 = mTotTaxCC.ToString("###,###,##0.00")
        mStr17 = mTotIvaCC.ToString("###,###,##0.00")
        mLen16 = Len(LTrim(mStr16))
        mStr16 = Space(15 - mLen16) + mStr16
        mLen17 = Len(LTrim(mStr17))
        mStr17 = Space(15 - mLen17) + mStr17
        xWriterBox("")
        xWriterBox("TOTAIS PCFRPG S/IVA" + Space(6) + mStr16 + "      " + mStr17)
        ' TotalDebit and TotalCredit are summed in the count pass below. Later additions to mTotTaxCC
        ' and mTotIvaCC in the write loop do not change the header.
        mTotTaxCC = Math.Round(mTotTaxCC, 2)
        ' Both running sums are rounded once more because they are sums of doubles, even though
        ' each addend was already rounded.
        mTotIvaCC = Math.Round(mTotIvaCC, 2)
        ' These three fields are reset before the count pass since they feed the TotalDebit and
        ' TotalCredit header and the closing screen line; leftovers from an earlier run would
        ' otherwise carry over.
        mNumberOfEntriesPCFREC = 0
        mTotDebitPCFREC = 0
        mTotCreditPCFREC = 0
        xWriterBox("")
        xWriterBox("FICHEIRO DE RECIBOS PCFREC")
        xWriterBox("==========================")

        Dim mPCFRECsx_Nelist As Object

        ' PCFREC is opened read-write because the write pass stores default times back into blank
        ' R_STAT_HR and R_TIME fields.
        mPCFRECsx_Nelist = xSAFT_USE(fPCFREC, "RW")
        ' PCFREC5 is the order the seek and cutoff rely on; the range test uses R_ENTRY_DT, so
        ' this order is expected to run by entry date.
        sx_SetOrder(sx_TagArea("PCFREC5"))

        xSt = xSAFT_USE(fPCFRPG, "SHARE")
        ' PCFRPG1 is the order used to seek each receipt's lines by R_RECNUM.
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        ' Opening PCFRPG leaves it as the current area, so PCFREC is selected again before it is
        ' positioned.
        sx_Select(mPCFRECsx_Nelist)

        ' Set before the seek so it holds for the whole walk of PCFREC here and again in the write
        ' pass.
        sx_SetDeleted(-1)
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        If sx_GetString("R_ENTRY_DT") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' The count pass has no DoEvents and no stop check, so once started it runs to the end of
        ' the range.
        Do While sx_Eof() = 0
            Lasernet1.mType = sx_GetString("R_TYPE")
            mTransf = sx_GetString("R_TRANSF")
            If Lasernet1.mType = "R" Or Lasernet1.mType = "P" Then
                ' Each "R" or "P" receipt counts once, whatever its status and whether or not it
                ' has any PCFRPG lines.
                mNumberOfEntriesPCFREC = mNumberOfEntriesPCFREC + 1
                mDoCount2 = sx_GetString("R_RECNUM")
                sx_Select(xSt)
                ' The seek runs with soft seek off, so a receipt number with no lines leaves the
                ' cursor where the condition below fails at once.
                sx_Seek(mDoCount2)
                ' Lines of one receipt are adjacent in the PCFRPG1 order, so the walk stops at the
                ' first row with another R_RECNUM or at end-of-file.
                Do While sx_GetString("R_RECNUM") = mDoCount2 And sx_Eof() = 0
                    If sx_GetString("R_STATUS") <> "D" Then
                        ' The same paid share and the same per-bucket rounding as the screen pass
                        ' are used, so these sums match the Line amounts written later for the
                        ' same rows.
                        mRateIva = sx_GetDouble("R_AMOUNT") / sx_GetDouble("R_TOTLIQ")
                        ' Only the four buckets that also get Line elements are summed;
                        ' credit-note lines ("C") go to TotalCredit, all others to TotalDebit.
                        For Each mIncidField As String In New String() {"R_INCID23", "R_INCID13", "R_INCID06", "R_INCID00"}
                            If sx_GetDouble(mIncidField) > 0 Then
                                If sx_GetString("R_DOC_TP") = "C" Then
                                    mTotCreditPCFREC = mTotCreditPCFREC + Math.Round(sx_GetDouble(mIncidField) * mRateIva, 2)
                                Else
                                    mTotDebitPCFREC = mTotDebitPCFREC + Math.Round(sx_GetDouble(mIncidField) * mRateIva, 2)
                                End If
                            End If
                        Next
                    End If
                    sx_Skip(1)
                Loop
                ' PCFREC must be current again before the skip below, or the skip would move the
                ' PCFRPG cursor instead of going to the next receipt.
                sx_Select(mPCFRECsx_Nelist)
            End If
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("R_ENTRY_DT") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        sx_CloseAll()
        ' Rounded again because these are sums of doubles; the rounded values go both to the
        ' header and to the closing screen line.
        mTotDebitPCFREC = Math.Round(mTotDebitPCFREC, 2)
        mTotCreditPCFREC = Math.Round(mTotCreditPCFREC, 2)

        ' These header elements go out before any Payment element, which is why all three totals
        ' have to come from the separate count pass.
        xml1.WriteStartElement("NumberOfEntries")
        xml1.WriteString(mNumberOfEntriesPCFREC.ToString)
        xml1.WriteEndElement()

        ' ToString uses the current culture, so a decimal comma is swapped for a point; e.g.
        ' "1234,5" becomes "1234.5".
        mMiscField = mTotDebitPCFREC.ToString.Replace(",", ".")

        xml1.WriteStartElement("TotalDebit")
        xml1.WriteString(mMiscField)
        xml1.WriteEndElement()

        mMiscField = mTotCreditPCFREC.ToString.Replace(",", ".")

        xml1.WriteStartElement("TotalCredit")
        xml1.WriteString(mMiscField)
        xml1.WriteEndElement()

        ' Pass two closed every table, so both are opened again with the same orders and the same
        ' start position for the write pass.
        mPCFRECsx_Nelist = xSAFT_USE(fPCFREC, "RW")
        sx_SetOrder(sx_TagArea("PCFREC5"))

        xSt = xSAFT_USE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Select(mPCFRECsx_Nelist)

        sx_SetDeleted(-1)
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        If sx_GetString("R_ENTRY_DT") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' The counter restarts so DoEvents runs on the first receipt of this pass and every tenth
        ' after it.
        mDoCount16 = 0

        Do While sx_Eof() = 0
            If mDoCount16 Mod 10 = 0 Then
                System.Windows.Forms.Application.DoEvents()
            End If
            mDoCount16 = mDoCount16 + 1
            ' Stopping here leaves an open Payment only between receipts, since the check runs
            ' before any element for the current row is started.
            If mStop = True Then
                sx_CloseAll()
                mMsg = "***** Interrompido pelo Operador"
                xWriterBox(mMsg)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            Lasernet1.mType = sx_GetString("R_TYPE")
            mTransf = sx_GetString("R_TRANSF")
            mDoCount2 = sx_GetString("R_RECNUM")
            mCreateDate = xx_GetDateString("R_ENTRY_DT")

            If Lasernet1.mType = "R" Or Lasernet1.mType = "P" Then
                mCustomer = Trim(sx_GetString("R_CLIENT"))
                mDoCumentPCFREC = sx_GetString("R_DOCUM")
                mVencimento = xx_GetDateString("R_VENC_DT")
                Lasernet1.mCambio = sx_GetDouble("R_CAMBIO")
                mValue = sx_GetDouble("R_VALUE")
                mDesc = sx_GetDouble("R_DESC")
                mDescr = Trim(sx_GetString("R_DESCR"))
                mRef = Trim(sx_GetString("R_REF"))
                mComm1 = sx_GetString("R_COMM_1")
                mComm2 = sx_GetString("R_COMM_2")
                mComm3 = sx_GetString("R_COMM_3")
                mIva = sx_GetString("R_IVACX")
                Lasernet1.mStatus = sx_GetString("R_STATUS")
                mStatusOper = Trim(sx_GetString("R_STAT_OP"))
                mStDate = xx_GetDateString("R_STAT_DT")
                mTime = sx_GetString("R_STAT_HR")
                mMotivo = Trim(sx_GetString("R_MOTIVO"))
                mMethod = sx_GetString("R_METHOD")
                ' A receipt whose R_DATE begins with blanks falls back to its entry date.
                If Mid(sx_GetString("R_DATE"), 1, 2) = Space(2) Then
                    mDateDoc = mCreateDate
                Else
                    mDateDoc = xx_GetDateString("R_DATE")
                End If
                mTimeOp = sx_GetString("R_TIME")
                mRet_Ind = sx_GetString("R_RET_IND")
                mTipoIsento = sx_GetString("R_ISENTO")
                mTaxExemptionReason = xGetTaxExemptionReason(mTipoIsento)
                mSerie = Trim(sx_GetString("R_SERIE"))

                ' A blank time is written back as "00:00:00" under a record lock and committed,
                ' because PaymentStatusDate and SystemEntryDate below read R_STAT_HR and R_TIME
                ' straight from the record rather than from mTime or mTimeOp.
                If Len(Trim(mTime)) = 0 Then
                    sx_Rlock(sx_RecNo())
                    sx_PutString("R_STAT_HR", "00:00:00")
                    sx_Commit()
                    mTime = sx_GetString("R_STAT_HR")
                End If
                If Len(Trim(mTimeOp)) = 0 Then
                    sx_Rlock(sx_RecNo())
                    sx_PutString("R_TIME", "00:00:00")
                    sx_Commit()
                    mTimeOp = sx_GetString("R_TIME")
                End If

                xml1.WriteStartElement("Payment")

                xml1.WriteStartElement("PaymentRefNo")
                ' The reference is the type, a space, the first three characters of R_RECNUM, a
                ' slash and characters four to eight; e.g. type "R" and R_RECNUM "00112345" give
                ' "R 001/12345".
                xml1.WriteString(Lasernet1.mType + " " + Mid(mDoCount2, 1, 3) + "/" + Mid(mDoCount2, 4, 5))
                xml1.WriteEndElement()

                xml1.WriteStartElement("ATCUD")
                ' The first four characters of DTOS(mCreateDate) decide the branch: from 2023 on,
                ' the text is R_SERIE, a dash and characters four to eight of R_RECNUM; earlier
                ' entries get "0".
                If CDbl(Mid(DTOS(mCreateDate), 1, 4)) >= 2023 Then
                    xml1.WriteString(mSerie + "-" + Mid(mDoCount2, 4, 5))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()

                ' Period is characters five and six of DTOS(mCreateDate).
                mPeriod = Mid(DTOS(mCreateDate), 5, 2)
                xml1.WriteStartElement("Period")
                xml1.WriteString(mPeriod)
                xml1.WriteEndElement()

                xml1.WriteStartElement("TransactionDate")
                xml1.WriteString(Format(CDate(xx_GetDateString("R_ENTRY_DT")), "yyyy-MM-dd"))
                xml1.WriteEndElement()

                xml1.WriteStartElement("PaymentType")
                ' R_IVACX "S" gives type "RC"; any other value, blank included, gives "RG".
                If mIva = "S" Then
                    xml1.WriteString("RC")
                Else
                    xml1.WriteString("RG")
                End If
                xml1.WriteEndElement()

                ' DocumentStatus holds PaymentStatus, PaymentStatusDate, Reason when the status is
                ' "D", SourceID and SourcePayment, and is closed after SourcePayment.
                xml1.WriteStartElement("DocumentStatus")
                xml1.WriteStartElement("PaymentStatus")
                ' Status "D" is written as "A"; every other status is written as "N".
                If Lasernet1.mStatus = "D" Then
                    xml1.WriteString("A")
                Else
                    xml1.WriteString("N")
                End If
                xml1.WriteEndElement()

                ' The status date is R_STAT_DT as yyyy-MM-dd, a "T", then the R_STAT_HR text as
                ' stored, which the step above keeps from being blank.
                mStDate = Format(CDate(xx_GetDateString("R_STAT_DT")), "yyyy-MM-dd") + "T" + sx_GetString("R_STAT_HR")
                xml1.WriteStartElement("PaymentStatusDate")
                xml1.WriteString(mStDate)
                xml1.WriteEndElement()

                If Lasernet1.mStatus = "D" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString("Razão da Anulação - ainda não esta a ser registado")
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("SourceID")
                xml1.WriteString(mStatusOper)
                xml1.WriteEndElement()

                xml1.WriteStartElement("SourcePayment")
                xml1.WriteString("P")
                xml1.WriteEndElement()

                xml1.WriteEndElement()

                ' PaymentMethod wraps the mechanism, the amount and the payment date and is closed
                ' after PaymentDate.
                xml1.WriteStartElement("PaymentMethod")
                Dim mVar
                mVar = ""
                xml1.WriteStartElement("PaymentMechanism")

                Dim mCre As Double = 0
                Dim mDeb As Double = 0
                ' A zero or positive R_VALUE counts as credit for the screen; the mechanism is
                ' "CH" for "R" with R_TRANSF "D" or for "P", "TB" for "R" with "T", and stays
                ' empty for "R" with any other R_TRANSF.
                If mValue >= 0 Then
                    mCre = mValue
                    If Lasernet1.mType = "R" And mTransf = "D" Then
                        mVar = "CH"
                    ElseIf Lasernet1.mType = "R" And mTransf = "T" Then
                        mVar = "TB"
                    ElseIf Lasernet1.mType = "V" Then
                        mVar = "CC"
                    ElseIf Lasernet1.mType = "L" Then
                        mVar = "LC"
                    ElseIf Lasernet1.mType = "P" Then
                        mVar = "CH"
                    ElseIf Lasernet1.mType = "C" Then
                        mVar = "CS"
                    End If
                Else
                    ' A negative R_VALUE counts as debit on screen, is made positive for
                    ' PaymentAmount and always gets mechanism "CS"; e.g. -50 gives a debit of
                    ' -50.00 on screen and 50.00 in the XML.
                    mDeb = mValue
                    mValue = mValue * -1
                    mVar = "CS"
                End If
                xml1.WriteString(mVar)
                xml1.WriteEndElement()

                xml1.WriteStartElement("PaymentAmount")
                Dim mValueRch As Double
                mValueRch = Math.Round(mValue, 2)
                ' The format has no group separator, and any decimal comma from the culture is
                ' swapped for a point, so 1234.5 is written as "1234.50".
                mMiscField = mValueRch.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(mMiscField)
                xml1.WriteEndElement()

                xml1.WriteStartElement("PaymentDate")
                xml1.WriteString(Format(CDate(xx_GetDateString("R_ENTRY_DT")), "yyyy-MM-dd"))
                xml1.WriteEndElement()
                xml1.WriteEndElement()

                ' SourceID is written a second time, here directly under Payment, with the same
                ' operator from R_STAT_OP.
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(mStatusOper)
                xml1.WriteEndElement()

                xml1.WriteStartElement("SystemEntryDate")
                ' mCreateDate is reused for the text "yyyy-MM-ddT" plus R_TIME; the screen line
                ' below takes its first ten characters as the date.
                mCreateDate = Format(CDate(xx_GetDateString("R_ENTRY_DT")), "yyyy-MM-dd") + "T" + sx_GetString("R_TIME")
                xml1.WriteString(mCreateDate)
                xml1.WriteEndElement()

                xml1.WriteStartElement("CustomerID")
                xml1.WriteString(mCustomer)
                xml1.WriteEndElement()

                mStr16 = mDeb.ToString("###,###,##0.00")
                mStr17 = mCre.ToString("###,###,##0.00")
                mLen16 = Len(LTrim(mStr16))
                mStr16 = Space(15 - mLen16) + mStr16
                mLen17 = Len(LTrim(mStr17))
                mStr17 = Space(15 - mLen17) + mStr17

                ' The screen shows the receipt's R_VALUE in the debit or credit column by sign,
                ' unlike the totals lines, which use the tax-based sums from the count pass.
                xWriterBox(Mid(mCreateDate, 1, 10) + "   " + mDoCount2 + "   " + mStr16 + "      " + mStr17)
                mCreditAmount = mCreditAmount + mCre
                mTotDebits = mTotDebits + mDeb

                sx_Select(xSt)
                ' The PCFRPG area is current from here until PCFREC is selected again after the
                ' Payment is closed.
                sx_Seek(mDoCount2)
                If sx_Eof() = True Then
                    MsgBox("Erro: Recibo no PCFREC " & mDoCount2 & " sem dados no PCFRPG")
                End If

                Dim mInd3 As Object
                Dim mIvaLin As Object
                Dim mBaseReceb As Double = 0
                mTotIva = 0
                ' Line numbers restart at 1 for each Payment, and the tax sum is cleared so one
                ' receipt's tax does not carry into the next.
                mInd3 = 0

                ' Each PCFRPG row of the receipt can yield up to four Line elements, one per
                ' positive bucket in the order 23, 13, 06, 00, numbered one after another by
                ' mInd3.
                Do While sx_GetString("R_RECNUM") = mDoCount2 And sx_Eof() = 0
                    mTypeRPG = sx_GetString("R_TYPE")
                    mDocType = sx_GetString("R_DOC_TP")
                    mCliDecimos = Trim(sx_GetString("R_CLIENT"))
                    mDoCumentPCFRPG = sx_GetString("R_DOCUM")
                    mDate = xx_GetDateString("R_DATE")
                    mAmount = sx_GetDouble("R_AMOUNT")
                    mTotliq = sx_GetDouble("R_TOTLIQ")
                    ' Same paid share as in the earlier passes, so each DebitAmount or
                    ' CreditAmount below equals what the count pass added for that bucket.
                    mRateIva = mAmount / mTotliq
                    mIncid00 = sx_GetDouble("R_INCID00")
                    mIncid06 = sx_GetDouble("R_INCID06")
                    mIncid13 = sx_GetDouble("R_INCID13")
                    mIncid20 = sx_GetDouble("R_INCID20")
                    mIncid21 = sx_GetDouble("R_INCID21")
                    mIncid23 = sx_GetDouble("R_INCID23")
                    mRef = Trim(sx_GetString("R_REF"))
                    mDatFat = xx_GetDateString("R_DOC_DT")
                    ' Declared inside the loop so it is zero for every row; each SettlementAmount
                    ' in the Lines is therefore written as zero.
                    Dim mSettlement As Object = 0.0
                    mPagam = 0
                    Dim mDoCountLin As Integer = 0
                    Dim mCurr As Double = 0
                    Dim mReceb As Double = 0
                    If mIncid23 > 0 Then
                        mPagam = mPagam + (mAmount * mRateIva)
                        mInd3 = mInd3 + 1
                        xml1.WriteStartElement("Line")

                        xml1.WriteStartElement("LineNumber")
                        xml1.WriteString(mInd3.ToString)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SourceDocumentID")

                        xml1.WriteStartElement("OriginatingON")
                        xml1.WriteString(mDoCumentPCFRPG)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("InvoiceDate")
                        xml1.WriteString(Format(CDate(mDatFat), "yyyy-MM-dd"))
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SettlementAmount")
                        xml1.WriteString(mSettlement)
                        xml1.WriteEndElement()

                        ' Only the 23% bucket also adds to mTotIvaCC or mTotTaxCC; the 13%, 6% and
                        ' 0% blocks leave those sums alone.
                        If mDocType = "C" Then
                            xml1.WriteStartElement("CreditAmount")
                            ' Line amount is the incidence times the paid share, rounded to two
                            ' places, e.g. 100.00 × 0.5 = 50.00; credit notes write it as
                            ' CreditAmount, all other types as DebitAmount.
                            mCurr = Math.Round(mIncid23 * mRateIva, 2)
                            mMiscField = mCurr.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                            mTotIvaCC = mTotIvaCC + mCurr
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mReceb = Math.Round(mIncid23 * mRateIva, 2)
                            mMiscField = mReceb.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                            mTotTaxCC = mTotTaxCC + mReceb
                        End If

                        xml1.WriteStartElement("Tax")

                        xml1.WriteStartElement("TaxType")
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCountryRegion")
                        xml1.WriteString("PT")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCode")
                        xml1.WriteString("NOR")
                        xml1.WriteEndElement()
                        xml1.WriteStartElement("TaxPercentage")
                        xml1.WriteString("23")
                        xml1.WriteEndElement()

                        ' The line tax is incidence × rate × paid ratio. For example, 100.00 ×
                        ' 0.23 × 0.5 = 11.50. Credit notes subtract from the tax here and from
                        ' the base once per row below.
                        Dim mIvaPer As Double = 23 / 100
                        ' Same value as mRateIva, recomputed for this tax calculation.
                        Dim mRateIvaP = mAmount / mTotliq
                        If mDocType = "C" Then
                            mIvaLin = ((mIncid23 * mIvaPer) * mRateIvaP)
                            mTotIva = mTotIva - mIvaLin
                        Else
                            mIvaLin = ((mIncid23 * mIvaPer) * mRateIvaP)
                            mTotIva = mTotIva + mIvaLin
                        End If
                        ' The first EndElement closes Tax and the second closes Line.
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()


                    End If
                    If mIncid13 > 0 Then
                        mPagam = mPagam + (mAmount * mRateIva)
                        mInd3 = mInd3 + 1
                        xml1.WriteStartElement("Line")

                        xml1.WriteStartElement("LineNumber")
                        xml1.WriteString(mInd3.ToString)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SourceDocumentID")

                        xml1.WriteStartElement("OriginatingON")
                        xml1.WriteString(mDoCumentPCFRPG)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("InvoiceDate")
                        xml1.WriteString(Format(CDate(mDatFat), "yyyy-MM-dd"))
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SettlementAmount")
                        xml1.WriteString(mSettlement)
                        xml1.WriteEndElement()

                        If mDocType = "C" Then
                            xml1.WriteStartElement("CreditAmount")
                            mCurr = Math.Round(mIncid13 * mRateIva, 2)
                            mMiscField = mCurr.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mReceb = Math.Round(mIncid13 * mRateIva, 2)
                            mMiscField = mReceb.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                        End If

                        xml1.WriteStartElement("Tax")

                        xml1.WriteStartElement("TaxType")
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCountryRegion")
                        xml1.WriteString("PT")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCode")
                        ' The 13% bucket is written with tax code "INT" and percentage "13".
                        xml1.WriteString("INT")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxPercentage")
                        xml1.WriteString("13")
                        xml1.WriteEndElement()

                        ' Tax for this bucket is incidence × 0.13 × paid share, e.g. 100.00 × 0.13
                        ' × 0.5 = 6.50, subtracted for credit notes and added otherwise.
                        Dim mIvaPer As Double = 13 / 100
                        Dim mRateIvaP = mAmount / mTotliq
                        If mDocType = "C" Then
                            mIvaLin = ((mIncid13 * mIvaPer) * mRateIvaP)
                            mTotIva = mTotIva - mIvaLin
                        Else
                            mIvaLin = ((mIncid13 * mIvaPer) * mRateIvaP)
                            mTotIva = mTotIva + mIvaLin
                        End If
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()
                    End If
                    If mIncid06 > 0 Then
                        mPagam = mPagam + (mAmount * mRateIva)
                        mInd3 = mInd3 + 1
                        xml1.WriteStartElement("Line")

                        xml1.WriteStartElement("LineNumber")
                        xml1.WriteString(mInd3.ToString)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SourceDocumentID")

                        xml1.WriteStartElement("OriginatingON")
                        xml1.WriteString(mDoCumentPCFRPG)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("InvoiceDate")
                        xml1.WriteString(Format(CDate(mDatFat), "yyyy-MM-dd"))
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SettlementAmount")
                        xml1.WriteString(mSettlement)
                        xml1.WriteEndElement()

                        If mDocType = "C" Then
                            xml1.WriteStartElement("CreditAmount")
                            mCurr = Math.Round(mIncid06 * mRateIva, 2)
                            mMiscField = mCurr.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mReceb = Math.Round(mIncid06 * mRateIva, 2)
                            mMiscField = mReceb.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                        End If

                        xml1.WriteStartElement("Tax")

                        xml1.WriteStartElement("TaxType")
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCountryRegion")
                        xml1.WriteString("PT")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCode")
                        ' The 6% bucket also uses tax code "INT"; its percentage is written as the
                        ' text "06" with a leading zero.
                        xml1.WriteString("INT")
                        xml1.WriteEndElement()
                        xml1.WriteStartElement("TaxPercentage")
                        xml1.WriteString("06")
                        xml1.WriteEndElement()

                        ' Tax for this bucket is incidence × 0.06 × paid share, e.g. 100.00 × 0.06
                        ' × 0.5 = 3.00.
                        Dim mIvaPer As Double = 6 / 100
                        Dim mRateIvaP = mAmount / mTotliq
                        If mDocType = "C" Then
                            mIvaLin = ((mIncid06 * mIvaPer) * mRateIvaP)
                            mTotIva = mTotIva - mIvaLin
                        Else
                            mIvaLin = ((mIncid06 * mIvaPer) * mRateIvaP)
                            mTotIva = mTotIva + mIvaLin
                        End If
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()

                    End If
                    ' The 0% bucket is written as exempt with a fixed reason and code. It adds
                    ' nothing to mTotIva.
                    If mIncid00 > 0 Then
                        mPagam = mPagam + (mAmount * mRateIva)
                        mInd3 = mInd3 + 1
                        xml1.WriteStartElement("Line")

                        xml1.WriteStartElement("LineNumber")
                        xml1.WriteString(mInd3.ToString)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SourceDocumentID")

                        xml1.WriteStartElement("OriginatingON")
                        xml1.WriteString(mDoCumentPCFRPG)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("InvoiceDate")
                        xml1.WriteString(Format(CDate(mDatFat), "yyyy-MM-dd"))
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()

                        xml1.WriteStartElement("SettlementAmount")
                        xml1.WriteString(mSettlement)
                        xml1.WriteEndElement()

                        If mDocType = "C" Then
                            xml1.WriteStartElement("CreditAmount")
                            mCurr = Math.Round(mIncid00 * mRateIva, 2)
                            mMiscField = mCurr.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mReceb = Math.Round(mIncid00 * mRateIva, 2)
                            mMiscField = mReceb.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mMiscField)
                            xml1.WriteEndElement()
                        End If

                        xml1.WriteStartElement("Tax")

                        xml1.WriteStartElement("TaxType")
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCountryRegion")
                        xml1.WriteString("PT")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCode")
                        xml1.WriteString("ISE")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxPercentage")
                        xml1.WriteString("0")
                        xml1.WriteEndElement()

                        ' Tax is closed before the exemption elements, so TaxExemptionReason and
                        ' TaxExemptionCode sit beside Tax inside the Line, not within it.
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxExemptionReason")
                        xml1.WriteString("CIVA Art 14")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxExemptionCode")
                        xml1.WriteString("M05")
                        xml1.WriteEndElement()

                        xml1.WriteEndElement()

                    End If
                    ' A row with several positive buckets still adds its R_AMOUNT only once, and a
                    ' row with no positive bucket adds nothing; e.g. an invoice paid 61.50 and a
                    ' credit note of 20.00 leave a base of 41.50.
                    If mIncid23 > 0 Or mIncid13 > 0 Or mIncid06 > 0 Or mIncid00 > 0 Then
                        If mDocType = "C" Then
                            mBaseReceb = mBaseReceb - mAmount
                        Else
                            mBaseReceb = mBaseReceb + mAmount
                        End If
                    End If
                    mStr16 = mReceb.ToString("###,###,##0.00")
                    mStr17 = mCurr.ToString("###,###,##0.00")
                    mStr18 = mBaseReceb.ToString("###,###,##0.00")
                    mLen16 = Len(LTrim(mStr16))
                    mStr16 = Space(15 - mLen16) + mStr16
                    mLen17 = Len(LTrim(mStr17))
                    mStr17 = Space(15 - mLen17) + mStr17
                    mLen18 = Len(LTrim(mStr18))
                    mStr18 = Space(15 - mLen18) + mStr18

                    ' The skip moves PCFRPG; the loop test then checks whether the next row still
                    ' belongs to this receipt.
                    sx_Skip(1)
                Loop
                Dim mTotIvaP As Double
                Dim mReceb2 As Double
                Dim mCurr2 As Double
                ' Both sums become magnitudes, so a receipt whose credit notes outweigh its
                ' invoices still gets positive totals.
                If mTotIva < 0 Then
                    mTotIva = mTotIva * -1
                End If
                If mBaseReceb < 0 Then
                    mBaseReceb = mBaseReceb * -1
                End If
                ' Net is the gross base minus the tax; e.g. one invoice row with R_AMOUNT 61.50,
                ' R_TOTLIQ 123.00 and a 23% incidence of 100.00 gives tax 11.50, gross 61.50 and
                ' net 50.00.
                mTotIvaP = Math.Round(mBaseReceb - mTotIva, 2)
                mReceb2 = Math.Round(mBaseReceb, 2)

                ' DocumentTotals holds TaxPayable, NetTotal, GrossTotal and a Settlement with a
                ' zero amount; the totals come from the PCFRPG rows, not from R_VALUE.
                xml1.WriteStartElement("DocumentTotals")

                xml1.WriteStartElement("TaxPayable")
                mMiscField = mTotIva.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(mMiscField)
                xml1.WriteEndElement()
                xml1.WriteStartElement("NetTotal")
                mMiscField = mTotIvaP.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(mMiscField)
                xml1.WriteEndElement()
                xml1.WriteStartElement("GrossTotal")
                mMiscField = mReceb2.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(mMiscField)
                xml1.WriteEndElement()
                xml1.WriteStartElement("Settlement")
                xml1.WriteStartElement("SettlementAmount")
                xml1.WriteString("0")
                xml1.WriteEndElement()
                xml1.WriteEndElement()
                xml1.WriteEndElement()

                ' Withholding is written only when R_RET_IND is "R", and its amount is the
                ' receipt's R_DESC with a point as the decimal mark.
                If mRet_Ind = "R" Then
                    pWithHoldingAmount = CDbl(mDesc).ToString("#######0.00").Replace(",", ".")
                    xml1.WriteStartElement("WithholdingTax")
                    xml1.WriteStartElement("WithholdingTaxType")
                    xml1.WriteString("IRC")
                    xml1.WriteEndElement()
                    xml1.WriteStartElement("WithholdingTaxDescription")
                    xml1.WriteString("Nº 4 Artº 94 CIRC")
                    xml1.WriteEndElement()
                    xml1.WriteStartElement("WithholdingTaxAmount")
                    xml1.WriteString(pWithHoldingAmount)
                    xml1.WriteEndElement()
                    xml1.WriteEndElement()

                End If

                ' Closes the Payment element opened for this receipt.
                xml1.WriteEndElement()

            End If
            ' Runs for every PCFREC row, so the skip below always moves PCFREC even after the
            ' PCFRPG lines were walked.
            sx_Select(mPCFRECsx_Nelist)

            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("R_ENTRY_DT") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        ' All tables are closed after the last receipt, so this method leaves no work area open
        ' for the caller.
        sx_CloseAll()

        ' The closing screen totals repeat the header values taken from the count pass.
        mStr16 = mTotDebitPCFREC.ToString("###,###,##0.00")
        mStr17 = mTotCreditPCFREC.ToString("###,###,##0.00")
        mLen16 = Len(LTrim(mStr16))
        mStr16 = Space(15 - mLen16) + mStr16
        mLen17 = Len(LTrim(mStr17))
        mStr17 = Space(15 - mLen17) + mStr17
        xWriterBox("")
        xWriterBox("TOTAIS PCFREC C/IVA" + Space(6) + mStr16 + "      " + mStr17)

    End Function

End Class
