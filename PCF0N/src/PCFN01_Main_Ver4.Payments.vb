' Builds the payments part of the XML export from two xBase-style tables, walked through the sx_
' work-area calls: PCFREC receipt records and PCFRPG rows, matched on R_RECNUM. It also echoes a
' listing to the screen through xWriterBox. Form-level members carry shared state: sDt1 and sDt2
' give the range, mStop is polled for cancellation, and i, mTotIva and the PCFREC count and totals
' are fields reused across passes. Each pass opens its tables with xSAFT_USE and ends with
' sx_CloseAll, so the next pass has to reopen and reposition. The sx_ reads and moves act on the
' selected area, which is why the code calls sx_Select before turning to the other table.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.Win32
Imports C1.C1Excel
Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Imports PCF0N.SAFT1
Imports PCF0N.SAFT2
Imports PureComponents.EntrySet
Imports System.Xml
Imports C1.Win.C1FlexGrid.XImportExport
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes, into the caller's open writer, NumberOfEntries, TotalDebit and TotalCredit, then one
    ''' Payment element per receipt of type R or P whose entry date falls between sDt1 and sDt2. It
    ''' runs three passes in order. The first lists PCFRPG lines on screen, the second reads PCFREC
    ''' for the count and, from their PCFRPG lines, the totals, and the third reads PCFREC again,
    ''' joined to PCFRPG, for the Payments.
    ''' The totals and count are gathered first because the writer is forward-only and they must
    ''' come before the Payments.
    ''' </summary>
    Function xCreatePaymentSection(ByVal xml1 As System.Xml.XmlTextWriter)
        Dim mToday As Date
        mToday = Date.Today()
        ' The range bounds are kept as strings so they can be compared directly with the R_DATE
        ' and R_ENTRY_DT key strings read from the tables.
        mStartDate = xSAFT_DTOS(sDt1.Value)
        mEndDate = xSAFT_DTOS(sDt2.Value)
        xWriterBox("")
        xWriterBox("FICHEIRO DE RECIBOS PCFRPG")
        xWriterBox("==========================")
        ' These cash and cheque accumulators gather across every Payment written in the third
        ' pass.
        Dim mCU_CashAmount As Double = 0
        Dim mCU_ChequeAmount As Double = 0
        Dim mRunningTotalDebit As Double = 0
        Dim mRunningTotalCredit As Double = 0
        ' The first pass opens PCFRPG in shared mode and uses tag PCFRPG3, the order that the date
        ' range checks below walk through.
        xSAFT_USE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG3"))
        ' With soft seek on, a seek that finds no exact key leaves the record on the next higher
        ' key instead of at end of file, so the scan starts at the first row on or after the start
        ' date. Soft seek is then switched off so that later seeks need an exact match.
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        ' The seek may land past the end date. Going to the last record and skipping one more puts
        ' the area at end of file, so the loop below does not run for an empty range.
        If sx_GetString("R_DATE") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        Dim mTextDOC_TP As String
        Dim mTextRECNUM As String
        Dim mTextCredit As String
        Dim mTextDebit As String
        Dim mTotCredit As Double
        Dim mTotDebit As Double
        Dim mLenOfNumber As Integer

        ' i is a shared counter that only paces the DoEvents calls. It is reset before each pass
        ' that polls mStop.
        i = 0
        Do While sx_Eof() = 0
            ' Pending form events are processed once every ten records. The mStop check right
            ' after relies on this to see a cancel request while the scan is running.
            If i Mod 10 = 0 Then : System.Windows.Forms.Application.DoEvents() : End If
            i = i + 1
            ' Cancelling closes every work area, hides the button and leaves mStop set for the
            ' caller. Output already sent to the writer stays there.
            If mStop = True Then
                Call sx_CloseAll()
                Dim mLine = ("***** Interrompido pelo Operador")
                xWriterBox(mLine)
                btnCancel.Visible = False
                Exit Function
            End If
            mTextDOC_TP = sx_GetString("R_TYPE")
            mTextCredit = "X"
            ' Only rows of type R or P are listed. Rows of other types are passed over, but the
            ' scan still moves through them.
            If mTextDOC_TP = "R" Or mTextDOC_TP = "P" Then
                Dim mTextDOP_TP = sx_GetString("R_DOC_TP")
                Dim mDtDate = xx_GetDateString("R_DATE")
                Dim mDecCambio = sx_GetDouble("R_CAMBIO")
                Dim mDecValue = sx_GetDouble("R_VALUE")
                Dim mDecDesc = sx_GetDouble("R_DESC")
                mTextRECNUM = sx_GetString("R_RECNUM")
                Dim mTextIvaCx = sx_GetString("R_IVACX")
                Dim mTextStatus = sx_GetString("R_STATUS")
                Dim mDtDocDate As Date
                If Mid(sx_GetString("R_DATE"), 1, 2) = Space(2) Then
                    mDtDocDate = mDtDate
                Else
                    mDtDocDate = xx_GetDateString("R_DATE")
                End If
                Dim mR_AMOUNT = sx_GetDouble("R_AMOUNT")
                Dim mR_TOTLIQ = sx_GetDouble("R_TOTLIQ")
                ' The ratio scales each rate base to the part this row settles. For example,
                ' R_AMOUNT 50 and R_TOTLIQ 200 give 0.25, so an R_INCID23 of 100 contributes
                ' 25.00.
                Dim mTaxPercent = (mR_AMOUNT / mR_TOTLIQ)
                Dim mR_INCID00 = sx_GetDouble("R_INCID00")
                Dim mR_INCID06 = sx_GetDouble("R_INCID06")
                Dim mR_INCID13 = sx_GetDouble("R_INCID13")
                Dim mR_INCID20 = sx_GetDouble("R_INCID20")
                Dim mR_INCID21 = sx_GetDouble("R_INCID21")
                Dim mR_INCID23 = sx_GetDouble("R_INCID23")
                Dim mTextDdebit As Double = 0
                Dim mTextCredit2 As Double = 0
                ' The bases are taken in the order 23, 13, 06, 00. Each is scaled, rounded to two
                ' places on its own and added to credit when R_DOC_TP is C, or to debit otherwise.
                ' Bases of zero or less are skipped.
                If (mR_INCID23 > 0) Then
                    If (mTextDOP_TP = "C") Then
                        mTextCredit2 = Math.Round(mR_INCID23 * mTaxPercent, 2)
                    Else
                        mTextDdebit = Math.Round(mR_INCID23 * mTaxPercent, 2)
                    End If
                End If
                If (mR_INCID13 > 0) Then
                    If (mTextDOP_TP = "C") Then
                        mTextCredit2 = mTextCredit2 + Math.Round(mR_INCID13 * mTaxPercent, 2)
                    Else
                        mTextDdebit = mTextDdebit + Math.Round(mR_INCID13 * mTaxPercent, 2)
                    End If
                End If
                If (mR_INCID06 > 0) Then
                    If (mTextDOP_TP = "C") Then
                        mTextCredit2 = mTextCredit2 + Math.Round(mR_INCID06 * mTaxPercent, 2)
                    Else
                        mTextDdebit = mTextDdebit + Math.Round(mR_INCID06 * mTaxPercent, 2)
                    End If
                End If
                If (mR_INCID00 > 0) Then
                    If (mTextDOP_TP = "C") Then
                        mTextCredit2 = mTextCredit2 + Math.Round(mR_INCID00 * mTaxPercent, 2)
                    Else
                        mTextDdebit = mTextDdebit + Math.Round(mR_INCID00 * mTaxPercent, 2)
                    End If
                End If
                ' Rows with status D still appear in the listing, marked ANULADO, but they add
                ' nothing to the pass totals.
                If mTextStatus <> "D" Then
                    If (mTextDOP_TP = "C") Then
                        mTotCredit = mTotCredit + mTextCredit2
                    Else
                        mTotDebit = mTotDebit + mTextDdebit
                    End If
                End If
                ' The amounts are formatted with group separators and left-padded to fifteen
                ' characters so the columns line up. For example, "1,234.56" has eight characters
                ' and gets seven spaces.
                mTextDebit = mTextDdebit.ToString("###,###,##0.00")
                mTextCredit = mTextCredit2.ToString("###,###,##0.00")
                mLenOfNumber = Len(LTrim(mTextDebit))
                mTextDebit = Space(15 - mLenOfNumber) + mTextDebit
                mLenOfNumber = Len(LTrim(mTextCredit))
                mTextCredit = Space(15 - mLenOfNumber) + mTextCredit
                If mTextStatus = "D" Then
                    xWriterBox(mDtDate + "   " + mTextRECNUM + "   " + mTextDebit + "      " + mTextCredit + "   ANULADO")
                Else
                    xWriterBox(mDtDate + "   " + mTextRECNUM + "   " + mTextDebit + "      " + mTextCredit)
                End If
            End If
            ' After each step the date check is repeated. The first row past mEndDate forces end
            ' of file, so the scan stops there.
            Call sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("R_DATE") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        ' The work areas are closed before the PCFRPG totals line is printed. The second pass then
        ' starts from freshly opened tables.
        Call sx_CloseAll()
        mTextDebit = mTotDebit.ToString("###,###,##0.00")
        mTextCredit = mTotCredit.ToString("###,###,##0.00")
        mLenOfNumber = Len(LTrim(mTextDebit))
        mTextDebit = Space(15 - mLenOfNumber) + mTextDebit
        mLenOfNumber = Len(LTrim(mTextCredit))
        mTextCredit = Space(15 - mLenOfNumber) + mTextCredit
        xWriterBox("")
        xWriterBox("TOTAIS PCFRPG S/IVA" + Space(6) + mTextDebit + "      " + mTextCredit)
        ' These shared fields collect the figures that must be written before any Payment, so they
        ' are cleared before the counting pass.
        mNumberOfEntriesPCFREC = 0
        mTotDebitPCFREC = 0
        mTotCreditPCFREC = 0
        xWriterBox("")
        xWriterBox("FICHEIRO DE RECIBOS PCFREC")
        xWriterBox("==========================")
        ' The second pass opens PCFREC under tag PCFREC5, whose range checks use R_ENTRY_DT, and
        ' PCFRPG under tag PCFRPG1, which is seeked by receipt number. The handles returned by
        ' xSAFT_USE let the code switch between the two areas.
        Dim fPCFREC1 = xSAFT_USE(fPCFREC, "RW")
        sx_SetOrder(sx_TagArea("PCFREC5"))
        Dim fPCFRPG0 = xSAFT_USE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        ' Each order call follows its open. PCFREC is then selected explicitly because the seek
        ' and field reads below act on the selected area.
        sx_Select((fPCFREC1))
        sx_SetDeleted(-1)
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        ' This range check tests the receipt's entry date. The first pass tests the PCFRPG row
        ' date instead.
        If sx_GetString("R_ENTRY_DT") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        ' This counting pass does not poll mStop. A cancel request is only seen in the first and
        ' third passes.
        Do While sx_Eof() = 0

            mTextDOC_TP = sx_GetString("R_TYPE")
            mTextCredit = sx_GetString("R_TRANSF")
            If mTextDOC_TP = "R" Or mTextDOC_TP = "P" Then
                ' Every R or P receipt in the range is counted, whatever its status. The status
                ' filter applies only to the PCFRPG rows summed below.
                mNumberOfEntriesPCFREC = mNumberOfEntriesPCFREC + 1
                mTextRECNUM = sx_GetString("R_RECNUM")
                ' The code switches to the PCFRPG area and seeks the receipt number. It then reads
                ' that receipt's consecutive rows until the number changes or the file ends.
                sx_Select((fPCFRPG0))
                sx_Seek(mTextRECNUM)
                Do While sx_GetString("R_RECNUM") = mTextRECNUM And sx_Eof() = 0
                    If sx_GetString("R_STATUS") <> "D" Then
                        ' This uses the same R_AMOUNT over R_TOTLIQ ratio and per-rate rounding as
                        ' the first pass, so the same rows give the same rounded amounts.
                        Dim mTaxPercent0 = sx_GetDouble("R_AMOUNT") / sx_GetDouble("R_TOTLIQ")
                        For Each mIncidField As String In New String() {"R_INCID23", "R_INCID13", "R_INCID06", "R_INCID00"}
                            If sx_GetDouble(mIncidField) > 0 Then
                                If sx_GetString("R_DOC_TP") = "C" Then
                                    mTotCreditPCFREC = mTotCreditPCFREC + Math.Round(sx_GetDouble(mIncidField) * mTaxPercent0, 2)
                                Else
                                    mTotDebitPCFREC = mTotDebitPCFREC + Math.Round(sx_GetDouble(mIncidField) * mTaxPercent0, 2)
                                End If
                            End If
                        Next
                    End If
                    sx_Skip(1)
                Loop
                ' The code selects PCFREC again before skipping. Otherwise the skip would move the
                ' PCFRPG area instead of the receipt scan.
                sx_Select((fPCFREC1))
            End If
            Call sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("R_ENTRY_DT") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        Call sx_CloseAll()
        ' Rounding the sums to two places removes floating-point drift from adding many rounded
        ' parts before they are written.
        mTotDebitPCFREC = Math.Round(mTotDebitPCFREC, 2)
        mTotCreditPCFREC = Math.Round(mTotCreditPCFREC, 2)

        Dim mStringTotCredit As String
        Dim mStringTotDebit As String

        ' NumberOfEntries, TotalDebit and TotalCredit are written straight into the element the
        ' caller has open. Nothing here starts or ends an enclosing element.
        xml1.WriteStartElement("NumberOfEntries")

        xml1.WriteString(mNumberOfEntriesPCFREC.ToString())

        xml1.WriteEndElement() ' NumberOfEntries
        ' TotalDebit and TotalCredit come from the PCFRPG lines of the receipts counted above,
        ' skipping status D, not from the Line amounts of the Payments. ToString without a format
        ' has no group separators, so replacing the comma only turns a culture decimal comma into
        ' the dot the XML needs.
        mStringTotCredit = mTotDebitPCFREC.ToString().Replace(",", ".")
        xml1.WriteStartElement("TotalDebit")
        xml1.WriteString(mStringTotCredit)

        xml1.WriteEndElement() ' TotalDebit
        ' TotalCredit carries mTotCreditPCFREC, converted the same way as TotalDebit.
        mStringTotDebit = mTotCreditPCFREC.ToString().Replace(",", ".")
        xml1.WriteStartElement("TotalCredit")

        xml1.WriteString(mStringTotDebit)

        xml1.WriteEndElement() ' TotalCredit


        ' The tables closed after the counting pass are reopened with the same modes and orders,
        ' and the scan is positioned again from the start date.
        fPCFREC1 = xSAFT_USE(fPCFREC, "RW")
        sx_SetOrder(sx_TagArea("PCFREC5"))
        Dim fPCFRPG1 = xSAFT_USE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Select((fPCFREC1))
        sx_SetDeleted(-1)
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        If sx_GetString("R_ENTRY_DT") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' The counter is reset so DoEvents pacing and cancellation polling start again for the
        ' output pass.
        i = 0
        Do While sx_Eof() = 0
            If i Mod 10 = 0 Then : System.Windows.Forms.Application.DoEvents() : End If
            i = i + 1
            ' A cancel here stops after any complete Payments already written. The caller still
            ' has to handle the writer's open elements.
            If mStop = True Then
                Call sx_CloseAll()
                Dim mLine = ("***** Interrompido pelo Operador")
                xWriterBox(mLine)
                btnCancel.Visible = False
                Exit Function
            End If
            mTextDOC_TP = sx_GetString("R_TYPE")
            mTextCredit = sx_GetString("R_TRANSF")
            mTextRECNUM = sx_GetString("R_RECNUM")
            ' The entry date drives the range, Period, TransactionDate, PaymentDate,
            ' SystemEntryDate and the ATCUD year test.
            Dim mR_ENTRY_DT = xx_GetDateString("R_ENTRY_DT")
            If mTextDOC_TP = "R" Or mTextDOC_TP = "P" Then
                Dim mVTIPO = Trim(sx_GetString("R_CLIENT"))
                Dim mVRECIBO2 = sx_GetString("R_DOCUM")
                Dim mVVENC2 = xx_GetDateString("R_VENC_DT")
                Dim mVCAMBIO = sx_GetDouble("R_CAMBIO")
                Dim mVVALOR2 = sx_GetDouble("R_VALUE")
                Dim mVDESC2 = sx_GetDouble("R_DESC")
                Dim mVREF2 = Trim(sx_GetString("R_DESCR"))
                Dim mVCHAVE = Trim(sx_GetString("R_REF"))
                Dim mVCOMM1 = sx_GetString("R_COMM_1")
                Dim mVCOMM2 = sx_GetString("R_COMM_2")
                Dim mVCOMM31 = sx_GetString("R_COMM_3")
                Dim mTextIvaCx2 As String = sx_GetString("R_IVACX")
                Dim mTextStatus2 = sx_GetString("R_STATUS")
                Dim mR_STAT_OP_2 = Trim(sx_GetString("R_STAT_OP"))
                Dim mR_STAT_DT_2 = xx_GetDateString("R_STAT_DT")
                Dim mR_STAT_HR_2 = sx_GetString("R_STAT_HR")
                Dim mR_MOTIVO_2 = Trim(sx_GetString("R_MOTIVO"))
                Dim mVMETODO2 = sx_GetString("R_METHOD")
                Dim mD2DocDate As Date
                ' When the first two characters of R_DATE are blank, the entry date is used as the
                ' document date instead of converting the blank field.
                If Mid(sx_GetString("R_DATE"), 1, 2) = Space(2) Then
                    mD2DocDate = mR_ENTRY_DT
                Else
                    mD2DocDate = xx_GetDateString("R_DATE")
                End If
                Dim mVDATA_H2 As String = sx_GetString("R_TIME")
                Dim mR_RET_IND_2 = sx_GetString("R_RET_IND")
                Dim mR_ISENTO = sx_GetString("R_ISENTO")
                Dim mR_ISENTO_STR = xGetTaxExemptionReason(mR_ISENTO)
                Dim mR_SERIE_2 = Trim(sx_GetString("R_SERIE"))
                ' An empty status time is filled with 00:00:00 in the PCFREC record itself, under
                ' a record lock and committed. This is why PCFREC is opened in RW mode, and it
                ' gives PaymentStatusDate a time part.
                If Len(Trim(mR_STAT_HR_2)) = 0 Then
                    Call sx_Rlock(sx_RecNo())
                    Call sx_PutString("R_STAT_HR", "00:00:00")
                    Call sx_Commit()
                    mR_STAT_HR_2 = sx_GetString("R_STAT_HR")
                End If
                ' R_TIME is filled the same way, so SystemEntryDate always has a date and a time
                ' joined by T.
                If Len(Trim(mVDATA_H2)) = 0 Then
                    Call sx_Rlock(sx_RecNo())
                    Call sx_PutString("R_TIME", "00:00:00")
                    Call sx_Commit()
                    mVDATA_H2 = sx_GetString("R_TIME")
                End If
                xml1.WriteStartElement("Payment")
                ' Payment fields

                xml1.WriteStartElement("PaymentRefNo") ' mandatory field - single value

                ' The reference is the receipt type, a space, the first three characters of the
                ' receipt number, a slash and the next five characters. For example, type R with
                ' number 12345678 gives "R 123/45678".
                xml1.WriteString(mTextDOC_TP + " " + Mid(mTextRECNUM, 1, 3) + "/" + Mid(mTextRECNUM, 4, 5))

                xml1.WriteEndElement() ' PaymentRefNo
                xml1.WriteStartElement("ATCUD") ' mandatory field - single value
                ' When the year in the first four characters of DTOS of the entry date reaches the
                ' threshold, ATCUD is the trimmed R_SERIE, a dash and characters four to eight of
                ' the receipt number. Earlier receipts get "0".
                If (CDbl(Mid(DTOS(mR_ENTRY_DT), 1, 4)) >= 2023) Then

                    xml1.WriteString(mR_SERIE_2 + "-" + Mid(mTextRECNUM, 4, 5))
                Else
                    xml1.WriteString("0")
                End If

                xml1.WriteEndElement() ' ATCUD
                ' Period is taken from characters five and six of the DTOS string of the entry
                ' date.
                Dim mPeriod = Mid(DTOS(mR_ENTRY_DT), 5, 2)
                xml1.WriteStartElement("Period") ' optional field - single value

                xml1.WriteString(mPeriod)

                xml1.WriteEndElement() ' Period

                xml1.WriteStartElement("TransactionDate") ' optional field - single value

                xml1.WriteString(Format(CDate(xx_GetDateString("R_ENTRY_DT")), "yyyy-MM-dd"))

                xml1.WriteEndElement() ' TransactionDate

                xml1.WriteStartElement("PaymentType") ' mandatory field - single value
                ' PaymentType is RC when R_IVACX is S, and RG for any other value.
                If mTextIvaCx2 = "S" Then
                    xml1.WriteString("RC")
                Else
                    xml1.WriteString("RG")
                End If
                xml1.WriteEndElement() ' PaymentType

                xml1.WriteStartElement("DocumentStatus") ' Contains 5 fields
                xml1.WriteStartElement("PaymentStatus") ' mandatory field - single value
                ' Status D is written as A, and every other status is written as N.
                If mTextStatus2 = "D" Then
                    xml1.WriteString("A")
                Else
                    xml1.WriteString("N")
                End If
                xml1.WriteEndElement() ' PaymentStatus

                ' The status date is rebuilt from the record here. It reads R_STAT_HR again, so a
                ' time just filled in with 00:00:00 is picked up.
                mR_STAT_DT_2 = Format(CDate(xx_GetDateString("R_STAT_DT")), "yyyy-MM-dd") + "T" + sx_GetString("R_STAT_HR")
                xml1.WriteStartElement("PaymentStatusDate") ' mandatory field - single value
                xml1.WriteString(mR_STAT_DT_2)
                xml1.WriteEndElement() ' PaymentStatusDate
                ' The Reason element is only written for status D, and its text is fixed.
                If mTextStatus2 = "D" Then

                    xml1.WriteStartElement("Reason") ' mandatory field - single value
                    xml1.WriteString("Razão da Anulação - ainda não esta a ser registado")
                    xml1.WriteEndElement() ' Reason
                End If
                ' SourceID inside DocumentStatus and the later SourceID both carry the trimmed
                ' R_STAT_OP.
                xml1.WriteStartElement("SourceID") ' mandatory field - single value
                xml1.WriteString(mR_STAT_OP_2)
                xml1.WriteEndElement() ' SourceID

                xml1.WriteStartElement("SourcePayment") ' mandatory field - single value
                xml1.WriteString("P")
                xml1.WriteEndElement() ' SourcePayment

                xml1.WriteEndElement() ' DocumentStatus
                xml1.WriteStartElement("PaymentMethod") ' mandatory field - multiple value


                Dim mTextPayMechanism As String = ""
                xml1.WriteStartElement("PaymentMechanism") ' mandatory field - single value
                Dim mBD_CashAmount As Double = 0
                Dim mBD_ChequeAmount As Double = 0
                ' For a non-negative value, the mechanism comes from the type and R_TRANSF. R with
                ' D gives CH, R with T gives TB, and P gives CH. Type R with any other R_TRANSF
                ' leaves the mechanism empty.
                If mVVALOR2 >= 0 Then
                    mBD_CashAmount = mVVALOR2
                    If mTextDOC_TP = "R" And mTextCredit = "D" Then
                        mTextPayMechanism = "CH"
                    ElseIf mTextDOC_TP = "R" And mTextCredit = "T" Then
                        mTextPayMechanism = "TB"
                    ElseIf mTextDOC_TP = "V" Then
                        mTextPayMechanism = "CC"
                    ElseIf mTextDOC_TP = "L" Then
                        mTextPayMechanism = "LC"
                    ElseIf mTextDOC_TP = "P" Then
                        mTextPayMechanism = "CH"
                    ElseIf mTextDOC_TP = "C" Then
                        mTextPayMechanism = "CS"
                    End If
                Else
                    mBD_ChequeAmount = mVVALOR2
                    mVVALOR2 = mVVALOR2 * -1
                    mTextPayMechanism = "CS"
                End If
                xml1.WriteString(mTextPayMechanism)
                xml1.WriteEndElement() ' PaymentMechanism
                xml1.WriteStartElement("PaymentAmount") ' mandatory field - single value

                ' The amount is rounded, formatted with no group separators and given a dot as
                ' decimal mark whatever the culture.
                xml1.WriteString(CDbl(Math.Round(mVVALOR2, 2)).ToString("#######0.00").Replace(",", "."))


                xml1.WriteEndElement() ' PaymentAmount
                xml1.WriteStartElement("PaymentDate") ' mandatory field - single value
                xml1.WriteString(Format(CDate(xx_GetDateString("R_ENTRY_DT")), "yyyy-MM-dd"))
                xml1.WriteEndElement() ' PaymentDate
                xml1.WriteEndElement() ' PaymentMethod

                xml1.WriteStartElement("SourceID") ' optional field - single value
                xml1.WriteString(mR_STAT_OP_2)

                xml1.WriteEndElement() ' SourceID
                xml1.WriteStartElement("SystemEntryDate") ' mandatory field - single value

                ' mR_ENTRY_DT is reused here to hold the combined date and R_TIME text written as
                ' SystemEntryDate.
                mR_ENTRY_DT = Format(CDate(xx_GetDateString("R_ENTRY_DT")), "yyyy-MM-dd") + "T" + sx_GetString("R_TIME")
                xml1.WriteString(mR_ENTRY_DT)


                xml1.WriteEndElement() ' SystemEntryDate

                xml1.WriteStartElement("CustomerID") ' mandatory field - single value

                xml1.WriteString(mVTIPO)

                xml1.WriteEndElement() ' CustomerID

                Dim mValCre As String
                Dim mValDeb As String
                ' The screen line shows the cheque column for negative receipts and the cash
                ' column for the rest. Both are padded to fifteen characters like the other
                ' listings.
                mValCre = mBD_ChequeAmount.ToString("###,###,##0.00")
                mValDeb = mBD_CashAmount.ToString("###,###,##0.00")
                mLenOfNumber = Len(LTrim(mValCre))
                mValCre = Space(15 - mLenOfNumber) + mValCre
                mLenOfNumber = Len(LTrim(mValDeb))
                mValDeb = Space(15 - mLenOfNumber) + mValDeb
                xWriterBox(Mid(mR_ENTRY_DT, 1, 10) + "   " + mTextRECNUM + "   " + mValCre + "      " + mValDeb)
                mCU_CashAmount = mCU_CashAmount + mBD_CashAmount
                mCU_ChequeAmount = mCU_ChequeAmount + mBD_ChequeAmount
                ' The receipt's PCFRPG rows are read from the third pass's own PCFRPG area, opened
                ' under tag PCFRPG1 and seeked by receipt number.
                sx_Select(fPCFRPG1)
                sx_Seek(mTextRECNUM)
                ' A receipt with no PCFRPG rows only raises a message box. Its Payment is still
                ' written, with no Line elements.
                If sx_Eof() = -1 Then
                    Call MsgBox("Erro: Recibo no PCFREC " & mTextRECNUM & " sem dados no PCFRPG")
                End If
                ' mRunningVatCre builds the gross and mTotIva the tax for this one Payment. Both
                ' start at zero for each receipt, while i2 numbers the Lines across all of the
                ' receipt's rows.
                Dim mRunningVatCre As Double = 0
                mTotIva = 0
                Dim i2 = 0
                Dim mtotVatCre
                Do While sx_GetString("R_RECNUM") = mTextRECNUM And sx_Eof() = 0
                    Dim mDOC_TYPE = sx_GetString("R_TYPE")
                    Dim mTextDOP_TP2 = sx_GetString("R_DOC_TP")
                    Dim mClient = Trim(sx_GetString("R_CLIENT"))
                    Dim mDocumPCFRPG = sx_GetString("R_DOCUM")
                    Dim mEntryDateRPG = xx_GetDateString("R_DATE")
                    Dim mRpgAmount = sx_GetDouble("R_AMOUNT")
                    Dim mRpgTotLiq = sx_GetDouble("R_TOTLIQ")
                    ' The same settled-part ratio as in the earlier passes scales each rate base
                    ' into the Line's debit or credit amount.
                    Dim mRPGTaxPercent = (mRpgAmount / mRpgTotLiq)
                    Dim mR_INCID00_2 = sx_GetDouble("R_INCID00")
                    Dim mR_INCID06_2 = sx_GetDouble("R_INCID06")
                    Dim mR_INCID13_2 = sx_GetDouble("R_INCID13")
                    Dim mR_INCID20_2 = sx_GetDouble("R_INCID20")
                    Dim mR_INCID21_2 = sx_GetDouble("R_INCID21")
                    Dim mR_INCID23_2 = sx_GetDouble("R_INCID23")
                    Dim mReference = Trim(sx_GetString("R_REF"))
                    Dim mDocDateForInvoice = xx_GetDateString("R_DOC_DT")
                    Dim mRunningSettlementAmount As Double = 0
                    Dim mRunningLiquidValue = 0
                    Dim mRunningTotalCreditRPG As Double = 0
                    Dim mRunningTotalDebitRPG As Double = 0

                    ' The 23 rate Line is written with tax code NOR. Its amount is the base times
                    ' the ratio, rounded to two places.
                    If (mR_INCID23_2 > 0) Then
                        mRunningLiquidValue = mRunningLiquidValue + (mRpgAmount * mRPGTaxPercent)

                        i2 = i2 + 1
                        xml1.WriteStartElement("Line") ' mandatory field - multiple value
                        xml1.WriteStartElement("LineNumber") ' mandatory field - single value
                        xml1.WriteString(i2.ToString())
                        xml1.WriteEndElement() ' LineNumber
                        xml1.WriteStartElement("SourceDocumentID") ' mandatory field - single value

                        xml1.WriteStartElement("OriginatingON") ' mandatory field - single value
                        xml1.WriteString(mDocumPCFRPG)
                        xml1.WriteEndElement() ' OriginatingON
                        xml1.WriteStartElement("InvoiceDate") ' mandatory field - single value
                        ' The invoice date comes from the row's R_DOC_DT, not from the receipt's
                        ' dates.
                        xml1.WriteString(Format(CDate(mDocDateForInvoice), "yyyy-MM-dd"))
                        xml1.WriteEndElement() ' InvoiceDate
                        xml1.WriteEndElement() ' SourceDocumentID

                        xml1.WriteStartElement("SettlementAmount") ' mandatory field - single value
                        ' mRunningSettlementAmount is still zero at this point, so each Line's
                        ' SettlementAmount is written as 0.
                        xml1.WriteString(mRunningSettlementAmount)
                        xml1.WriteEndElement() ' SettlementAmount
                        ' An R_DOC_TP of C gives a CreditAmount. Every other document type gives a
                        ' DebitAmount.
                        If (mTextDOP_TP2 = "C") Then
                            xml1.WriteStartElement("CreditAmount")
                            mRunningTotalCreditRPG = Math.Round(mR_INCID23_2 * mRPGTaxPercent, 2)
                            Dim mStringtestCredit23 = mRunningTotalCreditRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestCredit23)
                            xml1.WriteEndElement() ' CreditAmount
                            mRunningTotalCredit = mRunningTotalCredit + mRunningTotalCreditRPG
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mRunningTotalDebitRPG = Math.Round(mR_INCID23_2 * mRPGTaxPercent, 2)
                            Dim mStringtestDebit23 = mRunningTotalDebitRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestDebit23)
                            xml1.WriteEndElement() ' DebitAmount
                            mRunningTotalDebit = mRunningTotalDebit + mRunningTotalDebitRPG
                        End If
                        xml1.WriteStartElement("Tax") ' optional field - multiple value
                        xml1.WriteStartElement("TaxType") ' mandatory field - single value
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement() ' TaxType
                        xml1.WriteStartElement("TaxCountryRegion") ' mandatory field - single value
                        xml1.WriteString("PT")
                        xml1.WriteEndElement() ' TaxCountryRegion
                        xml1.WriteStartElement("TaxCode") ' mandatory field - single value
                        xml1.WriteString("NOR")
                        xml1.WriteEndElement() ' TaxCode

                        xml1.WriteStartElement("TaxPercentage") ' mandatory field - single value
                        xml1.WriteString("23")
                        xml1.WriteEndElement() ' TaxPercentage
                        ' The tax is base times rate times ratio. For example, a base of 100 at
                        ' 0.23 with a ratio of 0.25 adds 5.75 to mTotIva. Type C subtracts it
                        ' instead, and its R_AMOUNT is taken off the gross.
                        Dim VatTaxTotal23 As Double = 0.23
                        Dim mRunningTaxPercent = mRpgAmount / mRpgTotLiq
                        If (mTextDOP_TP2 = "C") Then

                            mRunningVatCre = mRunningVatCre - mRpgAmount
                            mtotVatCre = (mR_INCID23_2 * VatTaxTotal23) * mRunningTaxPercent

                            mTotIva = mTotIva - mtotVatCre
                        Else
                            mRunningVatCre = mRunningVatCre + mRpgAmount
                            mtotVatCre = (mR_INCID23_2 * VatTaxTotal23) * mRunningTaxPercent
                            mTotIva = mTotIva + mtotVatCre
                        End If
                        xml1.WriteEndElement() ' Tax
                        xml1.WriteEndElement() ' Line

                    End If

                    ' The 13 rate Line has the same layout, with tax code INT and percentage 13.
                    If (mR_INCID13_2 > 0) Then
                        mRunningLiquidValue = mRunningLiquidValue + (mRpgAmount * mRPGTaxPercent)
                        i2 = i2 + 1
                        xml1.WriteStartElement("Line") ' mandatory field - multiple value
                        xml1.WriteStartElement("LineNumber") ' mandatory field - single value
                        xml1.WriteString(i2.ToString())
                        xml1.WriteEndElement() ' LineNumber
                        xml1.WriteStartElement("SourceDocumentID") ' mandatory field - single value

                        xml1.WriteStartElement("OriginatingON") ' mandatory field - single value
                        xml1.WriteString(mDocumPCFRPG)
                        xml1.WriteEndElement() ' OriginatingON
                        xml1.WriteStartElement("InvoiceDate") ' mandatory field - single value
                        xml1.WriteString(Format(CDate(mDocDateForInvoice), "yyyy-MM-dd"))
                        xml1.WriteEndElement() ' InvoiceDate
                        xml1.WriteEndElement() ' SourceDocumentID

                        xml1.WriteStartElement("SettlementAmount") ' mandatory field - single value
                        xml1.WriteString(mRunningSettlementAmount)
                        xml1.WriteEndElement() ' SettlementAmount
                        If (mTextDOP_TP2 = "C") Then
                            xml1.WriteStartElement("CreditAmount")
                            mRunningTotalCreditRPG = Math.Round(mR_INCID13_2 * mRPGTaxPercent, 2)
                            Dim mStringtestCredit13 = mRunningTotalCreditRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestCredit13)
                            xml1.WriteEndElement() ' CreditAmount
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mRunningTotalDebitRPG = Math.Round(mR_INCID13_2 * mRPGTaxPercent, 2)
                            Dim mStringtestDebit13 = mRunningTotalDebitRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestDebit13)
                            xml1.WriteEndElement() ' DebitAmount
                        End If
                        xml1.WriteStartElement("Tax") ' optional field - multiple value
                        xml1.WriteStartElement("TaxType") ' mandatory field - single value
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement() ' TaxType
                        xml1.WriteStartElement("TaxCountryRegion") ' mandatory field - single value
                        xml1.WriteString("PT")
                        xml1.WriteEndElement() ' TaxCountryRegion
                        xml1.WriteStartElement("TaxCode") ' mandatory field - single value
                        xml1.WriteString("INT")
                        xml1.WriteEndElement() ' TaxCode

                        xml1.WriteStartElement("TaxPercentage") ' mandatory field - single value
                        xml1.WriteString("13")
                        xml1.WriteEndElement() ' TaxPercentage
                        Dim VatTaxTotal13 As Double = 0.13
                        Dim mRunningTaxPercent = mRpgAmount / mRpgTotLiq
                        ' The row's amount counts once in the gross, on the first of its rates.
                        If (mTextDOP_TP2 = "C") Then

                            ' The row amount counts toward the gross only if no 23 base has
                            ' already counted it for this row.
                            If Not (mR_INCID23_2 > 0) Then mRunningVatCre = mRunningVatCre - mRpgAmount
                            mtotVatCre = (mR_INCID13_2 * VatTaxTotal13) * mRunningTaxPercent

                            mTotIva = mTotIva - mtotVatCre
                        Else
                            If Not (mR_INCID23_2 > 0) Then mRunningVatCre = mRunningVatCre + mRpgAmount
                            mtotVatCre = (mR_INCID13_2 * VatTaxTotal13) * mRunningTaxPercent
                            mTotIva = mTotIva + mtotVatCre
                        End If
                        xml1.WriteEndElement() ' Tax
                        xml1.WriteEndElement() ' Line

                    End If


                    ' The 06 rate Line has the same layout, with tax code INT and percentage 06.
                    If (mR_INCID06_2 > 0) Then
                        mRunningLiquidValue = mRunningLiquidValue + (mRpgAmount * mRPGTaxPercent)
                        i2 = i2 + 1
                        xml1.WriteStartElement("Line") ' mandatory field - multiple value
                        xml1.WriteStartElement("LineNumber") ' mandatory field - single value
                        xml1.WriteString(i2.ToString())
                        xml1.WriteEndElement() ' LineNumber
                        xml1.WriteStartElement("SourceDocumentID") ' mandatory field - single value

                        xml1.WriteStartElement("OriginatingON") ' mandatory field - single value
                        xml1.WriteString(mDocumPCFRPG)
                        xml1.WriteEndElement() ' OriginatingON
                        xml1.WriteStartElement("InvoiceDate") ' mandatory field - single value
                        xml1.WriteString(Format(CDate(mDocDateForInvoice), "yyyy-MM-dd"))
                        xml1.WriteEndElement() ' InvoiceDate
                        xml1.WriteEndElement() ' SourceDocumentID

                        xml1.WriteStartElement("SettlementAmount") ' mandatory field - single value
                        xml1.WriteString(mRunningSettlementAmount)
                        xml1.WriteEndElement() ' SettlementAmount
                        If (mTextDOP_TP2 = "C") Then
                            xml1.WriteStartElement("CreditAmount")
                            mRunningTotalCreditRPG = Math.Round(mR_INCID06_2 * mRPGTaxPercent, 2)
                            Dim mStringtestCredit06 = mRunningTotalCreditRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestCredit06)
                            xml1.WriteEndElement() ' CreditAmount
                        Else
                            xml1.WriteStartElement("DebitAmount")
                            mRunningTotalDebitRPG = Math.Round(mR_INCID06_2 * mRPGTaxPercent, 2)
                            Dim mStringtestDebit06 = mRunningTotalDebitRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestDebit06)
                            xml1.WriteEndElement() ' DebitAmount
                        End If
                        xml1.WriteStartElement("Tax") ' optional field - multiple value
                        xml1.WriteStartElement("TaxType") ' mandatory field - single value
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement() ' TaxType
                        xml1.WriteStartElement("TaxCountryRegion") ' mandatory field - single value
                        xml1.WriteString("PT")
                        xml1.WriteEndElement() ' TaxCountryRegion
                        xml1.WriteStartElement("TaxCode") ' mandatory field - single value
                        xml1.WriteString("INT")
                        xml1.WriteEndElement() ' TaxCode

                        xml1.WriteStartElement("TaxPercentage") ' mandatory field - single value
                        xml1.WriteString("06")
                        xml1.WriteEndElement() ' TaxPercentage
                        Dim VatTaxTotal06 As Double = 0.06
                        Dim mRunningTaxPercent = mRpgAmount / mRpgTotLiq
                        If (mTextDOP_TP2 = "C") Then

                            ' The row amount enters the gross here only when neither the 23 nor
                            ' the 13 base was above zero.
                            If Not (mR_INCID23_2 > 0 Or mR_INCID13_2 > 0) Then mRunningVatCre = mRunningVatCre - mRpgAmount
                            mtotVatCre = (mR_INCID06_2 * VatTaxTotal06) * mRunningTaxPercent

                            mTotIva = mTotIva - mtotVatCre
                        Else
                            If Not (mR_INCID23_2 > 0 Or mR_INCID13_2 > 0) Then mRunningVatCre = mRunningVatCre + mRpgAmount
                            mtotVatCre = (mR_INCID06_2 * VatTaxTotal06) * mRunningTaxPercent
                            mTotIva = mTotIva + mtotVatCre
                        End If
                        xml1.WriteEndElement() ' Tax
                        xml1.WriteEndElement() ' Line

                    End If


                    ' The zero-rate line is exempt. It writes a fixed exemption reason and code
                    ' and adds nothing to mTotIva; a row with no taxed base adds its amount to
                    ' mRunningVatCre here.
                    If (mR_INCID00_2 > 0) Then
                        mRunningLiquidValue = mRunningLiquidValue + (mRpgAmount * mRPGTaxPercent)
                        i2 = i2 + 1
                        xml1.WriteStartElement("Line") ' mandatory field - multiple value
                        xml1.WriteStartElement("LineNumber") ' mandatory field - single value
                        xml1.WriteString(i2.ToString())
                        xml1.WriteEndElement() ' LineNumber
                        xml1.WriteStartElement("SourceDocumentID") ' mandatory field - single value

                        xml1.WriteStartElement("OriginatingON") ' mandatory field - single value
                        xml1.WriteString(mDocumPCFRPG)
                        xml1.WriteEndElement() ' OriginatingON
                        xml1.WriteStartElement("InvoiceDate") ' mandatory field - single value
                        xml1.WriteString(Format(CDate(mDocDateForInvoice), "yyyy-MM-dd"))
                        xml1.WriteEndElement() ' InvoiceDate
                        xml1.WriteEndElement() ' SourceDocumentID

                        xml1.WriteStartElement("SettlementAmount") ' mandatory field - single value
                        xml1.WriteString(mRunningSettlementAmount)
                        xml1.WriteEndElement() ' SettlementAmount
                        If (mTextDOP_TP2 = "C") Then
                            ' The amount enters the gross here only when the row has no 23, 13 or
                            ' 06 base. This keeps each row's amount counted once.
                            If Not (mR_INCID23_2 > 0 Or mR_INCID13_2 > 0 Or mR_INCID06_2 > 0) Then mRunningVatCre = mRunningVatCre - mRpgAmount
                            xml1.WriteStartElement("CreditAmount")
                            mRunningTotalCreditRPG = Math.Round(mR_INCID00_2 * mRPGTaxPercent, 2)
                            Dim mStringtestCredit00 = mRunningTotalCreditRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestCredit00)
                            xml1.WriteEndElement() ' CreditAmount
                        Else
                            If Not (mR_INCID23_2 > 0 Or mR_INCID13_2 > 0 Or mR_INCID06_2 > 0) Then mRunningVatCre = mRunningVatCre + mRpgAmount
                            xml1.WriteStartElement("DebitAmount")
                            mRunningTotalDebitRPG = Math.Round(mR_INCID00_2 * mRPGTaxPercent, 2)
                            Dim mStringtestDebit00 = mRunningTotalDebitRPG.ToString("#######0.00").Replace(",", ".")
                            xml1.WriteString(mStringtestDebit00)
                            xml1.WriteEndElement() ' DebitAmount

                        End If
                        xml1.WriteStartElement("Tax") ' optional field - multiple value
                        xml1.WriteStartElement("TaxType") ' mandatory field - single value
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement() ' TaxType
                        xml1.WriteStartElement("TaxCountryRegion") ' mandatory field - single value
                        xml1.WriteString("PT")
                        xml1.WriteEndElement() ' TaxCountryRegion
                        xml1.WriteStartElement("TaxCode") ' mandatory field - single value
                        xml1.WriteString("ISE")
                        xml1.WriteEndElement() ' TaxCode
                        xml1.WriteStartElement("TaxPercentage") ' mandatory field - single value
                        xml1.WriteString("0")
                        xml1.WriteEndElement() ' TaxPercentage
                        xml1.WriteEndElement() ' Tax
                        ' Every zero-rate Line carries the same fixed exemption reason and code.
                        ' The value looked up from R_ISENTO is not used here.
                        xml1.WriteStartElement("TaxExemptionReason") ' mandatory field - single value
                        xml1.WriteString("CIVA Art 14")
                        xml1.WriteEndElement() ' TaxExemptionReason
                        xml1.WriteStartElement("TaxExemptionCode") ' mandatory field - single value
                        xml1.WriteString("M05")
                        xml1.WriteEndElement() ' TaxExemptionCode

                        xml1.WriteEndElement() ' Line
                    End If

                    Dim mWCreRPG = mRunningTotalDebitRPG.ToString("###,###,##0.00")
                    Dim mWDebRPG = mRunningTotalCreditRPG.ToString("###,###,##0.00")
                    Dim mWTotVatRPG = mRunningVatCre.ToString("###,###,##0.00")
                    mLenOfNumber = Len(LTrim(mWCreRPG))
                    mWCreRPG = Space(15 - mLenOfNumber) + mWCreRPG
                    mLenOfNumber = Len(LTrim(mWDebRPG))
                    mWDebRPG = Space(15 - mLenOfNumber) + mWDebRPG
                    mLenOfNumber = Len(LTrim(mWTotVatRPG))
                    mWTotVatRPG = Space(15 - mLenOfNumber) + mWTotVatRPG

                    ' The loop moves to the next PCFRPG row and stops at the first row with
                    ' another receipt number or at end of file.
                    sx_Skip(1)
                Loop

                ' Credit rows can leave the sums negative. Both are turned positive, so a receipt
                ' made only of credit notes reports positive totals.
                If mTotIva < 0 Then
                    mTotIva = mTotIva * -1
                End If
                If mRunningVatCre < 0 Then
                    mRunningVatCre = mRunningVatCre * -1
                End If
                ' Net is gross minus tax after both are made positive. For example, a gross of 50
                ' with tax 5.75 gives a net of 44.25.
                Dim mTotalNet As Double = Math.Round(mRunningVatCre - mTotIva, 2)
                Dim mTotalGross As Double = Math.Round(mRunningVatCre, 2)
                ' DocumentTotals come from the sums built over the rows. They are not taken from
                ' the receipt's own R_VALUE.
                xml1.WriteStartElement("DocumentTotals") ' optional field - multiple value
                xml1.WriteStartElement("TaxPayable") ' mandatory field - single value

                xml1.WriteString(mTotIva.ToString("#######0.00").Replace(",", "."))

                xml1.WriteEndElement() ' TaxPayable
                xml1.WriteStartElement("NetTotal") ' mandatory field - single value

                xml1.WriteString(mTotalNet.ToString("#######0.00").Replace(",", "."))

                xml1.WriteEndElement() ' NetTotal

                xml1.WriteStartElement("GrossTotal") ' mandatory field - single value
                xml1.WriteString(mTotalGross.ToString("#######0.00").Replace(",", "."))
                xml1.WriteEndElement() ' GrossTotal

                ' The Settlement block is written with a fixed amount of 0.
                xml1.WriteStartElement("Settlement") ' optional field - multiple value
                xml1.WriteStartElement("SettlementAmount") ' mandatory field - single value
                xml1.WriteString(0)
                xml1.WriteEndElement() ' SettlementAmount
                xml1.WriteEndElement() ' Settlement
                xml1.WriteEndElement() ' DocumentTotals
                ' A receipt whose R_RET_IND is R gets a WithholdingTax block. Its amount is the
                ' receipt's R_DESC, formatted with a dot as decimal mark.
                If (mR_RET_IND_2 = "R") Then
                    Dim mTotVatText As String
                    mTotVatText = (CDbl(mVDESC2).ToString("#######0.00").Replace(",", "."))
                    xml1.WriteStartElement("WithholdingTax")

                    xml1.WriteStartElement("WithholdingTaxType") ' mandatory field - single value
                    xml1.WriteString("IRC")
                    xml1.WriteEndElement() ' WithholdingTaxType
                    xml1.WriteStartElement("WithholdingTaxDescription") ' mandatory field - single value
                    xml1.WriteString("Nº 4 Artº 94 CIRC")
                    xml1.WriteEndElement() ' WithholdingTaxDescription
                    xml1.WriteStartElement("WithholdingTaxAmount") ' mandatory field - single value
                    xml1.WriteString(mTotVatText)
                    xml1.WriteEndElement() ' WithholdingTaxAmount
                    xml1.WriteEndElement() ' WithholdingTax
                End If

                xml1.WriteEndElement() ' Payment


            End If

            ' The code selects PCFREC again because the row loop left PCFRPG selected. Skipping
            ' without this would move the wrong area.
            sx_Select((fPCFREC1))

            sx_Skip(1)
            ' The end-date check repeats after each step, ending the scan at the first receipt
            ' entered after mEndDate.
            If sx_Eof() = 0 Then
                If sx_GetString("R_ENTRY_DT") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        ' All work areas are closed once the last Payment is written, before the closing totals
        ' line is printed.
        Call sx_CloseAll()
        ' These are the rounded count-pass figures, the same ones written to TotalDebit and
        ' TotalCredit.
        mTextDebit = mTotDebitPCFREC.ToString("###,###,##0.00")
        mTextCredit = mTotCreditPCFREC.ToString("###,###,##0.00")
        mLenOfNumber = Len(LTrim(mTextDebit))
        mTextDebit = Space(15 - mLenOfNumber) + mTextDebit
        mLenOfNumber = Len(LTrim(mTextCredit))
        mTextCredit = Space(15 - mLenOfNumber) + mTextCredit
        xWriterBox("")
        ' The closing screen line pairs the debit and credit totals in the same fifteen-character
        ' columns as the receipt lines above it.
        xWriterBox("TOTAIS PCFREC C/IVA" + Space(6) + mTextDebit + "      " + mTextCredit)

    End Function

End Class
