' Writes the invoice section of a SAF-T style XML export for the invoice dates chosen in sDt1 and
' sDt2. A first pass reads the invoice header table in PCFFCT3 order from the start date until a
' record falls past the end date. It counts the qualifying documents and sums their amounts
' without VAT, which gives NumberOfEntries, TotalDebit and TotalCredit. A second pass reopens that
' table together with the customer, PCF999 and movement tables, and writes one Invoice element per
' qualifying header, with its movement rows as Line elements. Both passes keep totals and current
' values in form fields and poll mStop, leaving early without returning True when it is set.
Imports Apollo
Imports Apollo.ApolloAPI
Imports PureComponents.EntrySet
Imports System.Net.Mail
Imports System.Xml
Imports Outlook = Microsoft.Office.Interop.Outlook

Imports Infragistics

Partial Public Class PCFN01_Main_Ver4

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once both passes finish; a stop request exits earlier without assigning the
    ''' result, so the caller gets Nothing. The elements are written straight into the writer's
    ''' current position with no wrapper of their own, so the caller must already have opened the
    ''' enclosing invoice section.
    ''' </summary>
    Public Function xCreateInvoicesFile(ByVal xml1 As XmlTextWriter)

        ' Both bounds of the range go through xSAFT_DTOS. The loops compare F_INV_DT with the end
        ' key as plain strings, so they rely on those keys sorting in date order.
        Dim xdataI As String = SAFT1.xSAFT_DTOS(sDt1.Value)
        Dim xdataF As String = SAFT1.xSAFT_DTOS(sDt2.Value)

        ' These counters are fields that outlive the call. Without this reset, a second export
        ' from the same form would add its sums to the previous run's values.
        mNumberOfEntriesPCFFCT = 0

        mTotLiq = 0 'impostos
        mTotalDebit = 0
        mTotDescontos = 0 'descontos
        mTotalCredit = 0
        mTotalLiquido = 0
        mTotalIva1 = 0

        ' The header table is opened shared and put in PCFFCT3 order. The seek by date key below
        ' only finds the start of the range if that order is by invoice date.
        Dim xSAR1 As Object = SAFT1.xSAFT_USE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        ' Soft seek is on only for this seek, so a start date with no exact match lands on the
        ' next later key. It is switched off again so that the later exact seeks by customer code
        ' and by document number are not affected.
        sx_SetSoftSeek(-1)
        sx_Seek(xdataI)
        sx_SetSoftSeek(0)
        ' If the first record found already lies past the end date, going to the bottom and
        ' skipping one more forces end of file. The loop then runs zero times for an empty range.
        If sx_GetString("F_INV_DT") > xdataF Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        Dim k As Integer = 0

        Dim xM1, xE1, xE2 As Object
        Dim xE4, xE5, xE6 As Object

        ' The count pass. Each header is tested and, if kept, added to the count and to the
        ' running sums; the pass stops at the first record dated past the range.
        While sx_Eof() = 0

            ' Every tenth record lets pending window messages run. This keeps the form responsive
            ' and gives mStop a chance to change before the check just below.
            If k Mod 10 = 0 Then
                Application.DoEvents()
            End If
            k += 1

            ' On a stop request every area is closed, the cancel button is hidden and the flag is
            ' cleared so the next run starts fresh. The function then leaves without writing
            ' anything further.
            If mStop = True Then
                sx_CloseAll()
                xM1 = "***** Interrompido pelo Operador"
                xWriterBox(xM1)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            mDocTp = sx_GetString("F_TYPE")

            ' A header is kept only when three tests all pass: its type is one of F, C, D, $ or X,
            ' its status is one of B, C, D or X, and its number does not begin with "ZZ". The
            ' empty Then branch is how the rejected case is expressed.
            If InStr("FCD$X", mDocTp) > 0 Then
                If InStr("BCDX", sx_GetString("F_STATUS")) = 0 Or Mid(sx_GetString("F_NUMBER"), 1, 2) = "ZZ" Then
                Else

                    mNumberOfEntriesPCFFCT = mNumberOfEntriesPCFFCT + 1
                    xE4 = sx_GetDouble("F_TOTLIQ")
                    xE5 = sx_GetDouble("F_IVA")
                    ' xE4 is the document total including VAT, xE5 the VAT and xE6 the amount
                    ' without VAT. For example, a total of 123 with 23 of VAT gives xE6 = 100.
                    xE6 = xE4 - xE5

                    xE1 = sx_GetDouble("F_TOTDES")
                    xE2 = sx_GetDouble("F_DESCT")

                    Dim xStatus As String = sx_GetString("F_STATUS")

                    ' Voided documents (status D) still count toward NumberOfEntries but add
                    ' nothing to the sums. Types C and X subtract the net amount from mTotalDebit;
                    ' every other kept type adds it to mTotalCredit. mTotalLiquido and mTotalIva1
                    ' follow the same sign.
                    If xStatus <> "D" Then
                        If mDocTp = "C" Or mDocTp = "X" Then
                            mTotLiq = mTotLiq + xE4
                            mTotalDebit = mTotalDebit - xE6
                            mTotDescontos += xE1
                            mTotalCredit += 0
                            mTotalLiquido = mTotalLiquido - xE6
                            mTotalIva1 = mTotalIva1 - xE5
                        Else
                            mTotLiq = mTotLiq + xE4
                            mTotalDebit += 0
                            mTotDescontos += xE1
                            mTotalCredit = mTotalCredit + xE6
                            mTotalLiquido = mTotalLiquido + xE6
                            mTotalIva1 = mTotalIva1 + xE5
                        End If
                    End If
                End If
            End If

            ' The end date is checked again after every skip. That way the scan stops at the first
            ' record past the range instead of reading the rest of the table.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("F_INV_DT") > xdataF Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While




        ' Every area is closed between the passes. The second pass reopens each table it needs and
        ' keeps the new handles, so none of the first pass's handles are reused.
        sx_CloseAll()

        ' The progress bar shows 60 once counting is done. Refresh paints it at once because this
        ' method keeps the UI thread busy.
        pBar1.Value = 60
        pBar1.Refresh()


        ' Credit-type documents were summed as negatives, and flipping the sign makes TotalDebit
        ' positive. For example, credit notes of 100 and 50 net leave -150, which is written as
        ' 150.
        mTotalDebit = mTotalDebit * -1

        xml1.WriteStartElement("NumberOfEntries")
        xml1.WriteString(mNumberOfEntriesPCFFCT)
        xml1.WriteEndElement()

        ' ToString follows the current culture, so a comma decimal separator is turned into a dot:
        ' 1234,5 becomes 1234.5. The same replace is applied to every number written in this
        ' method.
        Dim mTotalDebitQuestion As String = mTotalDebit.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalDebit")
        xml1.WriteString(mTotalDebitQuestion)
        xml1.WriteEndElement()

        Dim mTotCreditQuestion As String = mTotalCredit.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalCredit")
        xml1.WriteString(mTotCreditQuestion)
        xml1.WriteEndElement()

        ' Each open is followed by SetOrder on that table's own tag, which assumes the table just
        ' opened is the selected one. The header area is selected again afterwards so that the
        ' date seek applies to it.
        xSAR1 = SAFT1.xSAFT_USE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        Dim xSA1 As Object = SAFT1.xSAFT_USE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim xSA2 As Object = SAFT1.xSAFT_USE(fPCF999, "SHARE")
        sx_SetOrder(sx_TagArea("PCF9991"))

        Dim xSA4 As Object = SAFT1.xSAFT_USE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))

        sx_Select(xSAR1)

        sx_SetSoftSeek(-1)
        sx_Seek(xdataI)
        sx_SetSoftSeek(0)
        If sx_GetString("F_INV_DT") > xdataF Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' The record-pass totals start from zero. mTotLiq is reused here: the count pass's value
        ' for it is never written, and from now on it collects line-level net amounts.
        mTotGross = 0
        mTotDesct1 = 0
        mTotDesct2 = 0
        mTotLiq = 0
        mTotIva = 0

        Dim mPerDesctDocGlobal As Object = 0
        Dim mDescontoGlobal As Object = 0

        k = 0

        ' The record pass. It uses the same date bounds and stop handling as the count pass, and
        ' each kept header becomes one Invoice element.
        While sx_Eof() = 0

            If k Mod 10 = 0 Then
                Application.DoEvents()
            End If
            k += 1

            If mStop = True Then
                sx_CloseAll()
                xM1 = "***** Interrompido pelo Operador"
                xWriterBox(xM1)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            Dim mGrossTotal As Object = 0
            Dim mDCli As String = ""
            Dim mNIF As String = ""
            mDocTp = sx_GetString("F_TYPE")
            Dim xStatus As String = sx_GetString("F_STATUS")

            ' In VB, a local declared inside a loop without an initializer keeps its value from
            ' the previous iteration. Fields that are read only on some branches, such as the
            ' local address or the customer address, can therefore still hold an earlier invoice's
            ' data when a later record skips that branch. Locals declared here with = 0 or = ""
            ' are reset on every pass.
            Dim xDTyp As Object
            Dim mF1 As Boolean
            Dim xAP, xAPD, C20, C5, xP1, C6, C18, X1, X4, xM20 As Object
            Dim X3, xP3, X4C, xRVC As Double
            Dim xLoc, xRetInd, xRetDesc, xSERIE As Object
            Dim xRetVal As Double
            Dim xLAD1, xLAD2, xLCity, xLPost, xLPtlName, xLCount As Object
            Dim xDT2, xDC1, xDC3, xAC As Object
            Dim xAC1, xAC2, xAC3, xAC4 As Object
            Dim xMorada As Object
            Dim xFromStreet, xFromCity, xFromPtlNm As Object

            ' The record pass filters like the count pass: status must be B, C, D or X, and
            ' numbers starting with "ZZ" are excluded.
            If InStr("FCD$X", mDocTp) > 0 And (InStr("BCDX", xStatus) > 0) And Mid(sx_GetString("F_NUMBER"), 1, 2) <> "ZZ" Then

                ' F_TYPE is mapped to the exported invoice type: F becomes FT, C and X both become
                ' NC, D becomes ND and $ becomes FR.
                mF1 = True
                If mDocTp = "F" Then
                    xDTyp = "FT"
                ElseIf mDocTp = "C" Then
                    xDTyp = "NC"
                ElseIf mDocTp = "D" Then
                    xDTyp = "ND"
                ElseIf mDocTp = "$" Then
                    xDTyp = "FR"
                ElseIf mDocTp = "X" Then
                    xDTyp = "NC"
                End If

                mDCli = Trim(sx_GetString("F_CLIENT"))
                mCliName = Trim(sx_GetString("F_NAME"))
                mNumber = sx_GetString("F_NUMBER")
                mNIF = Trim(sx_GetString("F_SIN"))
                ' xAP is the invoice date formatted as yyyy-MM-dd. xAPD takes its characters 6 and
                ' 7, which is the two-digit month written later as Period.
                xAP = Format(CDate(xx_GetDateString("F_INV_DT")), "yyyy-MM-dd")
                xAPD = Mid(xAP, 6, 2)

                C20 = sx_GetString("F_DATE")
                ' A blank F_DATE, detected by two leading spaces, falls back to the invoice date.
                ' Either way SystemEntryDate is a date, then "T", then F_TIME.
                If Mid(C20, 1, 2) = Space(2) Then
                    C20 = xAP & "T" & sx_GetString("F_TIME")
                Else
                    C20 = Format(CDate(xx_GetDateString("F_DATE")), "yyyy-MM-dd") & "T" & sx_GetString("F_TIME")
                End If

                xStatus = Trim(sx_GetString("F_STATUS")) 'Status
                C5 = Trim(sx_GetString("F_OPER")) 'Origem
                xP1 = Trim(sx_GetString("F_STAT_OP"))
                ' C6, built from the status date and hour, becomes InvoiceStatusDate. xP1, the
                ' operator who set the status, becomes the SourceID inside DocumentStatus.
                C6 = Format(CDate(xx_GetDateString("F_STAT_DT")), "yyyy-MM-dd") & "T" & sx_GetString("F_STAT_HR")

                C18 = sx_GetString("F_HASH")
                Dim xP2 As Object = Trim(sx_GetString("F_HASH_STR"))
                X1 = sx_GetDouble("F_TOTLIQ") 'Bruto
                X3 = sx_GetDouble("F_IVA")
                ' X1 is the total including VAT and X3 the VAT. xP3 is the amount without VAT and
                ' later serves as the base for the withholding tax.
                xP3 = X1 - X3 'Liquido
                X4 = sx_GetString("F_MOEDA")
                X4C = sx_GetDouble("F_CAMBIO")

                xM20 = Trim(sx_GetString("F_MOTIVO"))

                xRVC = sx_GetDouble("F_RECVD")


                mDownTp = sx_GetString("F_DOWN_TP")
                mDown = sx_GetDouble("F_DOWN")

                Dim mDesctDoc As Object = mDown
                Dim mDescDocX As Object = sx_GetString("F_DOWN_X")

                xLoc = Trim(sx_GetString("F_LOCAL"))

                xRetInd = sx_GetString("F_RET_IND")
                xRetVal = sx_GetDouble("F_RET_PCT")
                xRetDesc = sx_GetString("F_RET_DESC")

                xSERIE = Trim(sx_GetString("F_SERIE"))
                Dim xBits As Object = Trim(sx_GetString("F_BITS"))

                ' The local delivery address fields are read only when F_LOCAL is not "00". For
                ' "00" the ShipTo address comes from the customer table instead.
                If xLoc <> "00" Then
                    xLAD1 = Trim(sx_GetString("F_LADDR_1"))
                    xLAD2 = Trim(sx_GetString("F_LADDR_2"))
                    xLCity = Trim(sx_GetString("F_LCITY"))
                    xLPost = Trim(sx_GetString("F_LPOSTAL"))
                    xLPtlName = Trim(sx_GetString("F_LPTL_NM"))
                    xLCount = Trim(sx_GetString("F_LCOUNTRY"))
                End If

                Dim xCD As Object = xx_GetDateString("F_CARG_DT")
                Dim XHR As Object

                ' A date string beginning with "  /" means there is no load date, which leaves
                ' xDT2 empty. A one-digit hour such as 9:30 is padded to 09:30 and cut to five
                ' characters, so the result ends with "T09:30:00Z". Any dot in the string, as in
                ' 09.30, becomes a colon.
                If Mid(xCD, 1, 3) <> "  /" Then
                    XHR = sx_GetString("F_CARG_HR")

                    If Mid(XHR, 2, 1) = ":" Then
                        XHR = Mid("0" + XHR, 1, 5)
                    End If
                    xDT2 = Format(CDate(xCD), "yyyy-MM-dd") & "T" & XHR & ":00Z"
                    xDT2 = Replace(xDT2, ".", ":")
                Else
                    xDT2 = ""
                End If

                ' The delivery end date yields xDC1, the date alone used as DeliveryDate, and
                ' xDC3, date and time used as MovementEndTime. A blank hour defaults to 00:00. A
                ' blank date leaves both values empty.
                Dim xDC As Object = xx_GetDateString("F_DCARG_DT")
                Dim xDCHR As Object
                If Mid(xDC, 1, 3) <> "  /" Then
                    If Mid(xDC, 1, 2) = Space(2) Then
                        xDC1 = ""
                    Else
                        xDC1 = Format(CDate(xDC), "yyyy-MM-dd")
                    End If

                    If Len(Trim(xDC1)) = 0 Then
                        xDC3 = ""
                    Else
                        xDCHR = sx_GetString("F_DCARG_HR")
                        If Len(Trim(xDCHR)) = 0 Then
                            xDCHR = "00:00"
                        End If
                        xDC3 = Format(CDate(xx_GetDateString("F_DCARG_DT")), "yyyy-MM-dd") & "T" & xDCHR & ":00Z"
                        xDC3 = Replace(xDC3, ".", ":")
                    End If
                Else
                    xDC1 = ""
                    xDC3 = ""
                End If

                ' With discount type "2", the document discount is that percent of the amount
                ' without VAT, rounded to 5 places; for example, 200 at 5 gives 10. Any other type
                ' gives 0. The line loop later overwrites mDesctGlobal with a per-unit value.
                If mDownTp = "2" And mDown <> 0 Then
                    mDesctGlobal = SAFT1.xSAFT_Round(((X1 - X3) * (mDown / 100)), 5)

                Else
                    mDesctGlobal = 0
                End If

                ' xAC, used as PaymentDate, is filled only when an amount was received and
                ' F_RECVD_DT is not blank. Otherwise it is an empty string.
                If xRVC <> 0 Then

                    If Mid(sx_GetString("F_RECVD_DT"), 1, 2) = Space(2) Then
                        xAC = ""
                    Else
                        xAC = Format(CDate(xx_GetDateString("F_RECVD_DT")), "yyyy-MM-dd")
                    End If
                Else
                    xAC = ""
                End If

                Dim xAPPD As Object
                If Mid(sx_GetString("F_PREV_DT"), 1, 2) = Space(2) Then
                Else
                    xAPPD = Format(CDate(xx_GetDateString("F_PREV_DT")), "yyyy-MM-dd")
                End If

                ' For types $ and X with a local address, the PCF999 area is selected but no
                ' customer fields are read, because the local address is what gets written.
                ' Otherwise the customer is sought by code in NORVALIA and the address strings are
                ' built. The postal line is padded with spaces or cut so that it is exactly 20
                ' characters long.
                If (mDocTp = "$" Or mDocTp = "X") And xLoc <> "00" Then
                    sx_Select(xSA2)
                Else
                    sx_Select(xSA1)
                    sx_Seek(mDCli)
                    xAC1 = Trim(sx_GetString("C_ADDR_1")) & " " & Trim(sx_GetString("C_ADDR_2"))
                    xAC2 = Trim(sx_GetString("C_CITY"))
                    xAC3 = Trim(sx_GetString("C_POSTAL")) & " " & Trim(sx_GetString("C_PTL_NM"))
                    xAC3 = Mid(xAC3 + Space(20), 1, 20)
                    xAC4 = Trim(sx_GetString("C_COUNTRY"))
                End If

                ' The header area has to be selected again here, because every later F_ field read
                ' expects it to be current.
                sx_Select(xSAR1)
            Else
                mF1 = False
            End If

            If mF1 = True Then

                'Anulado?
                Dim xAnulado As Object
                ' A voided invoice keeps xAnulado True only when none of its movement rows has a
                ' product code. In that case its Invoice element is written with no Line elements.
                If xStatus = "D" Then
                    xAnulado = True

                    ' verificar se Documento anulado tem linhas
                    sx_Select(xSA4)
                    ' Invoice movement rows carry A_TYPE "2" and are sought by "2" followed by the
                    ' document number. The loop ends when the type or number changes or the table
                    ' ends, so it relies on PCFMOVB keeping each document's rows together.
                    sx_Seek("2" & mNumber)
                    While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                        mProduct = Trim(sx_GetString("A_PRODUCT"))
                        mQuant = sx_GetDouble("A_QUANT")
                        mUnit = sx_GetDouble("A_UNIT")
                        If Len(Trim(mProduct)) > 0 And mQuant <> 0 And mUnit <> 0 Then
                            xAnulado = False
                        End If
                        If Len(Trim(mProduct)) > 0 Then
                            xAnulado = False
                        End If
                        sx_Skip(1)
                    End While


                End If


                xml1.WriteStartElement("Invoice")

                xml1.WriteStartElement("InvoiceNo")

                ' InvoiceNo is built from characters 1-2 of F_NUMBER, a space, character 3, a
                ' slash, and characters 4-8. For example, "FTA00012" becomes "FT A/00012". A "-"
                ' in the third position is replaced by the text of sAno.
                Dim xCh2 As Object = Mid(mNumber, 3, 1)
                If xCh2 = "-" Then
                    xCh2 = sAno.Text
                End If

                Dim xNrFac As Object = Trim(Mid(mNumber, 1, 2) & Space(1) & xCh2 & "/" & (Mid(mNumber, 4, 5)))
                xml1.WriteString(xNrFac)

                xml1.WriteEndElement()

                ' ATCUD
                xml1.WriteStartElement("ATCUD")
                ' ATCUD is the series, a hyphen and characters 4-8 of the number when the invoice
                ' year, taken from the first four characters of xAP, is 2023 or later. For earlier
                ' years it is "0". Series ABCD with number 00012 gives "ABCD-00012".
                If CDbl(Mid(xAP, 1, 4)) >= 2023 Then
                    xml1.WriteString(xSERIE + "-" + Mid(mNumber, 4, 5))
                Else
                    xml1.WriteString("0")
                End If

                xml1.WriteEndElement()

                xml1.WriteStartElement("DocumentStatus")

                ' Voided documents get status A and their F_MOTIVO text as Reason. Every other
                ' document gets status N and no Reason element.
                If xStatus = "D" Then
                    xml1.WriteStartElement("InvoiceStatus")
                    xml1.WriteString("A")
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("InvoiceStatus")
                    xml1.WriteString("N")
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("InvoiceStatusDate")
                xml1.WriteString(C6)
                xml1.WriteEndElement()

                If xStatus = "D" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString(xM20)
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("SourceID")
                xml1.WriteString(xP1)
                xml1.WriteEndElement()

                xml1.WriteStartElement("SourceBilling")
                xml1.WriteString("P")
                xml1.WriteEndElement()

                ' This closes DocumentStatus. The SourceID written after it is a separate element
                ' carrying F_OPER, not the status operator.
                xml1.WriteEndElement()

                Dim xPP As Object = Len(Trim(C18))

                ' A blank F_HASH is written as "0", so the Hash element is never empty.
                ' HashControl is fixed at "1".
                xml1.WriteStartElement("Hash")

                'Para certificado é valor vazio
                If Len(Trim(C18)) > 0 Then
                    xml1.WriteString(Trim(C18))
                Else
                    xml1.WriteString("0")
                End If

                xml1.WriteEndElement()

                xml1.WriteStartElement("HashControl")
                xml1.WriteString("1")
                xml1.WriteEndElement()

                xml1.WriteStartElement("Period")
                xml1.WriteString(xAPD)
                xml1.WriteEndElement()

                xml1.WriteStartElement("InvoiceDate")
                xml1.WriteString(xAP)
                xml1.WriteEndElement()

                xml1.WriteStartElement("InvoiceType")
                xml1.WriteString(xDTyp)
                xml1.WriteEndElement()

                xml1.WriteStartElement("SpecialRegimes")

                xml1.WriteStartElement("SelfBillingIndicator")
                xml1.WriteString("0")
                xml1.WriteEndElement()

                xml1.WriteStartElement("CashVATSchemeIndicator")
                xml1.WriteString("0")
                xml1.WriteEndElement()

                xml1.WriteStartElement("ThirdPartiesBillingIndicator")
                xml1.WriteString("0")
                xml1.WriteEndElement()

                xml1.WriteEndElement()

                xml1.WriteStartElement("SourceID")
                xml1.WriteString(C5)
                xml1.WriteEndElement()

                xml1.WriteStartElement("SystemEntryDate")
                xml1.WriteString(C20)
                xml1.WriteEndElement()

                ' For the generic customer code 99999999, CustomerID carries the document's NIF,
                ' unless that NIF is 999999990, in which case the code itself is written. Every
                ' other customer is exported by code.
                If mDCli = "99999999" And mNIF <> "999999990" Then
                    xml1.WriteStartElement("CustomerID")
                    xml1.WriteString(Trim(mNIF))
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("CustomerID")
                    xml1.WriteString(Trim(mDCli))
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("ShipTo")
                If Len(Trim(xMorada)) > 0 Then
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString(xMorada)
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString("Morada do Cliente")
                    xml1.WriteEndElement()
                End If

                ' DeliveryDate falls back to the invoice date when there is no delivery end date.
                If Len(Trim(xDC1)) > 0 Then
                    xml1.WriteStartElement("DeliveryDate")
                    xml1.WriteString(xDC1)
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("DeliveryDate")
                    xml1.WriteString(xAP)
                    xml1.WriteEndElement()
                End If

                ' A "00" location uses the customer address strings built from NORVALIA. Any other
                ' location uses the local delivery fields read from the header.
                If xLoc = "00" Then

                    xml1.WriteStartElement("Address")

                    Call GravaAddressDetails(xml1, xAC1, xAC2, xAC3, xAC4)

                    xml1.WriteEndElement()

                Else

                    Dim xAM1, xAM2 As String
                    ' The two local address lines are joined with no separator between them. The
                    ' customer branch, by contrast, puts a space between its two lines.
                    xAM1 = Trim(xLAD1) & Trim(xLAD2)
                    xAM2 = Trim(xLPost) & " " & Trim(xLPtlName)

                    xml1.WriteStartElement("Address")
                    Call GravaAddressDetails(xml1, xAM1, xLCity, xAM2, xLCount)

                    xml1.WriteEndElement()


                End If

                xml1.WriteEndElement()

                xml1.WriteStartElement("ShipFrom")

                xml1.WriteStartElement("DeliveryID")
                xml1.WriteString("0")
                xml1.WriteEndElement()

                xml1.WriteStartElement("DeliveryDate")
                xml1.WriteString(xAP)
                xml1.WriteEndElement()

                xml1.WriteStartElement("Address")

                ' ShipFrom uses the form's own address fields with country PT. It takes the
                ' invoice date as DeliveryDate and "0" as DeliveryID.
                Call GravaAddressDetails(xml1, mOurAddr, mOurCity, mOurPostal, "PT")

                xml1.WriteEndElement()

                xml1.WriteEndElement()

                ' MovementEndTime appears only when a delivery end date and time were built above.
                If Len(Trim(xDC3)) > 0 Then


                    xml1.WriteStartElement("MovementEndTime")
                    xml1.WriteString(xDC3)
                    xml1.WriteEndElement()

                End If

                ' MovementStartTime is skipped for an empty load date and for one formatted with
                ' year 0001, which is what an unset date value produces.
                If Not (Mid(xDT2, 1, 4) = "0001" Or Len(Trim(xDT2)) = 0) Then
                    xml1.WriteStartElement("MovementStartTime")
                    xml1.WriteString(xDT2)
                    xml1.WriteEndElement()
                End If

                ' Lines are written for every kept document except a voided one with no product
                ' rows. And does not short-circuit, so xAnulado is evaluated even for documents
                ' that are not voided; there it may hold an earlier value, but it cannot change
                ' the result.
                If Not (xStatus = "D" And xAnulado = True) Then

                    'ler as linhas;
                    sx_Select(xSA4)
                    sx_Seek("2" & mNumber)

                    k = 0

                    ' xNLN counts up from 1000 so that characters 2 to 4 form a zero-padded line
                    ' number. The first row becomes 1001, which is written as 001.
                    Dim xNLN As Object = 1000
                    Dim mDesctLinha As Object

                    While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0

                        If k Mod 10 = 0 Then
                            Application.DoEvents()
                        End If
                        k += 1

                        ' A stop request in the middle of a document leaves the same way as in the
                        ' outer loop: areas closed, flag cleared, no True returned.
                        If mStop = True Then
                            sx_CloseAll()
                            xM1 = "***** Interrompido pelo Operador"
                            xWriterBox(xM1)
                            btnCancel.Visible = False
                            mStop = False
                            Exit Function
                        End If

                        mProduct = Trim(sx_GetString("A_PRODUCT"))
                        Dim mDesc1 As Object = Trim(sx_GetString("A_DESC_1"))
                        Dim mDesc2 As Object = Trim(sx_GetString("A_LINHA"))

                        Dim mGuia As Object = sx_GetString("A_GUIANUM")
                        Dim mEnc As Object = sx_GetString("A_ENCNUM")
                        mQuant = sx_GetDouble("A_QUANT")
                        mUnit = sx_GetDouble("A_UNIT")
                        mDesct1 = sx_GetDouble("A_DESCT")
                        mDesct2 = sx_GetDouble("A_DESCT2")
                        mDesct3 = sx_GetDouble("A_DESCT3")
                        mDesct4 = sx_GetDouble("A_DESCT4")

                        Dim mIv As Object = sx_GetString("A_IVA_TP")
                        mTaxaIva = sx_GetDouble("A_IVA")
                        Dim C13 As String = sx_GetString("A_IVA")

                        mRound = sx_GetInteger("A_ROUND")

                        mMoeda = sx_GetString("A_MOEDA")
                        Dim xLnCambio As Double = sx_GetDouble("A_CAMBIO")

                        Dim C17 As Object = sx_GetDouble("A_ECOVALOR")
                        Dim C19 As Object = Trim(sx_GetString("A_UN"))

                        Dim A20 As Object = sx_GetString("A_DOC_TP")
                        mStockTp = sx_GetString("A_STOCK_TP")
                        Dim xACR As Object = sx_GetString("A_INV_CR")
                        Dim xOBS As Object = sx_GetString("A_OBS")
                        Dim xIS As Object = sx_GetString("A_ISENTO")
                        Dim xQTD As Object = mQuant * C17
                        ' The A_OBS text is replaced by the result of xGetTaxExemptionReason for
                        ' the row's A_ISENTO code. That result is written as TaxExemptionReason
                        ' only when the rate is 0.
                        xOBS = xGetTaxExemptionReason(xIS)

                        xNLN = xNLN + 1
                        Dim mLN As Object = Mid(xNLN, 2, 3)


                        ' A row with no product and a zero quantity or price writes no Line
                        ' element. Its line amounts are set to zero so the accumulation below adds
                        ' nothing for it.
                        If Len(Trim(mProduct)) = 0 And (mQuant = 0 Or mUnit = 0) Then
                            mGross = 0
                            mDesctAmt = 0
                            mLiq = 0
                            mIVAamtINV = 0
                        Else
                            Dim mDesctLin As Object = 0
                            Dim mDesctGlobal1 As Object = 0
                            ' The results of xSAFT_CalcItem are read from fields after the call,
                            ' not from a return value. mIvaAmt is zeroed first so a stale amount
                            ' from the previous row is not picked up. mUnitAfterDiscount,
                            ' mDesctAmt, mGross and mLiq are also read after the call.
                            mIvaAmt = 0
                            Call SAFT1.xSAFT_CalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIv, mTaxaIva, mMoeda, xLnCambio, sRound.Text)

                            mIVAamtINV = mIvaAmt
                            mDescontoGlobal = SAFT1.xSAFT_Round(mDescontoGlobal + mDesctGlobal1, 2)

                            xml1.WriteStartElement("Line")

                            xml1.WriteStartElement("LineNumber")
                            xml1.WriteString(mLN)
                            xml1.WriteEndElement()

                            ' OrderReferences is written when the row has a guide number or an
                            ' order number. The guide number wins when both are present, and
                            ' OrderDate is the invoice date.
                            If (Len(Trim(mGuia)) > 0 = True Or Len(Trim(mEnc)) > 0) = True Then

                                xml1.WriteStartElement("OrderReferences")

                                xml1.WriteStartElement("OriginatingON")
                                If Len(Trim(mGuia)) > 0 Then
                                    xml1.WriteString(Trim(mGuia))
                                Else
                                    xml1.WriteString(Trim(mEnc))
                                End If
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("OrderDate")
                                xml1.WriteString(xAP)
                                xml1.WriteEndElement()

                                xml1.WriteEndElement()

                            End If

                            xml1.WriteStartElement("ProductCode")
                            xml1.WriteString(Trim(mProduct))
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("ProductDescription")
                            xml1.WriteString(Trim(mDesc1))
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("Quantity")
                            Dim mQuantQuestion As String = mQuant.ToString.Replace(",", ".")
                            xml1.WriteString(mQuantQuestion)
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("UnitOfMeasure")
                            If Len(Trim(C19)) > 0 Then
                                xml1.WriteString(Trim(C19))
                            Else
                                xml1.WriteString("UN")
                            End If
                            xml1.WriteEndElement()

                            ' The per-unit global discount is the unit price after line discounts
                            ' times F_DOWN percent, rounded to 2 places. It is applied only when
                            ' F_DOWN_TP is "2", and it replaces the document-level value set
                            ' earlier. For 10.00 and 5 it gives 0.50, so UnitPrice is 9.50000.
                            If mDownTp = "2" Then
                                mDesctGlobal = Math.Round(mUnitAfterDiscount * (mDown / 100), 2)
                            Else
                                mDesctGlobal = 0
                            End If
                            Dim C16P As Double = mUnitAfterDiscount - mDesctGlobal

                            xml1.WriteStartElement("UnitPrice")
                            Dim C16PQuestion As String = C16P.ToString("#####0.00000").Replace(",", ".")
                            xml1.WriteString(C16PQuestion)
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("TaxPointDate")
                            xml1.WriteString(xAP)
                            xml1.WriteEndElement()

                            ' Rows that name a referenced invoice in A_INV_CR get a References
                            ' block. Stock type S is given as a return and anything else as a
                            ' price adjustment.
                            If Len(Trim(xACR)) > 0 Then
                                xml1.WriteStartElement("References")
                                xml1.WriteStartElement("Reference")
                                xml1.WriteString(xACR)
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("Reason")
                                If mStockTp = "S" Then
                                    xml1.WriteString("Devolução")
                                Else
                                    xml1.WriteString("Acerto de Preços")
                                End If
                                xml1.WriteEndElement()
                                xml1.WriteEndElement()

                            End If

                            xml1.WriteStartElement("Description")
                            xml1.WriteString(Trim(mDesc1))
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("ProductSerialNumber")
                            xml1.WriteStartElement("SerialNumber")
                            xml1.WriteString("0")
                            xml1.WriteEndElement()
                            xml1.WriteEndElement()

                            ' The line amount is the net unit price times the quantity: 9.50000 ×
                            ' 3 gives 28.50000. Rows whose A_DOC_TP is C go to DebitAmount; all
                            ' others go to CreditAmount.
                            Dim C161C As Double = C16P * mQuant

                            mGrossTotal += C161C

                            If A20 = "C" Then
                                xml1.WriteStartElement("DebitAmount")
                                Dim mGrossTotQuestion As String = C161C.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(mGrossTotQuestion)
                                xml1.WriteEndElement()
                            Else
                                xml1.WriteStartElement("CreditAmount")
                                Dim mGrossTotQuestion As String = C161C.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(mGrossTotQuestion)
                                xml1.WriteEndElement()
                            End If

                            xml1.WriteStartElement("Tax")

                            xml1.WriteStartElement("TaxType")
                            xml1.WriteString("IVA")
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("TaxCountryRegion")
                            xml1.WriteString("PT")
                            xml1.WriteEndElement()

                            ' Rates are matched by exact value: 20, 21 and 23 map to NOR, 13 and
                            ' 12 to INT, 6 and 5 to RED, and 0 to ISE. Any other rate is reported
                            ' through xWriterBox, and its Tax element closes with only the type
                            ' and region.
                            If mTaxaIva = 20 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("20")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 21 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("21")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 23 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("23")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 13 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("13")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 12 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("12")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 6 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("6")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 5 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("5")
                                xml1.WriteEndElement()

                            ElseIf mTaxaIva = 0 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("ISE")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("0")
                                xml1.WriteEndElement()

                            Else

                                xWriterBox("Item de " + mNumber + " com Iva inválido a " & mTaxaIva)

                            End If

                            xml1.WriteEndElement()

                            ' Only zero-rate rows carry the exemption reason text and the raw
                            ' A_ISENTO code.
                            If mTaxaIva = 0 Then

                                xml1.WriteStartElement("TaxExemptionReason")
                                xml1.WriteString(Trim(xOBS))
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxExemptionCode")
                                xml1.WriteString(xIS)
                                xml1.WriteEndElement()

                            End If

                            Dim mDesctGlobalTot As Object


                            ' SettlementAmount is the row's discount amount plus the per-unit
                            ' global discount times the quantity. A discount amount of 2 with 0.50
                            ' per unit on 3 units gives 3.5. It uses the default ToString, so its
                            ' number of decimals varies.
                            mDesctGlobalTot = mDesctGlobal * mQuant
                            Dim mDesctAmtTot As Double = mDesctAmt + mDesctGlobalTot

                            xml1.WriteStartElement("SettlementAmount")
                            Dim mDesctAmtTotQuestion As String = mDesctAmtTot.ToString.Replace(",", ".")
                            xml1.WriteString(mDesctAmtTotQuestion)
                            xml1.WriteEndElement()

                            xml1.WriteEndElement()
                        End If

                        ' Voided documents add nothing to the running totals. Rows with A_DOC_TP C
                        ' are subtracted and all other rows are added, which mirrors the
                        ' Debit/Credit choice above.
                        If xStatus <> "D" Then
                            'acumula os valores por movimento / cabeçalho documentos
                            If A20 = "C" Then
                                mTotGross = mTotGross - mGross
                                mTotDesct1 = mTotDesct1 - mDesctLinha
                                mTotLiq = mTotLiq - mLiq
                                mIVAtotINV = mIVAtotINV - mIVAamtINV
                            Else
                                mTotGross = mTotGross + mGross
                                mTotDesct1 = mTotDesct1 + mDesctLinha
                                mTotLiq = mTotLiq + mLiq
                                mIVAtotINV = mIVAtotINV + mIVAamtINV
                            End If
                        End If

                        sx_Skip(1)

                    End While
                End If


                ' The totals come from the header, not from the lines: TaxPayable is the VAT,
                ' NetTotal is the total minus the VAT, and GrossTotal is the total, each rounded
                ' to 2 places. A total of 123 with 23 of VAT gives 23.00, 100.00 and 123.00.
                xml1.WriteStartElement("DocumentTotals")

                xml1.WriteStartElement("TaxPayable")
                Dim xTxP As Double = Math.Round(X3, 2)
                Dim xTxPQuestion As String = xTxP.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(xTxPQuestion)
                xml1.WriteEndElement()

                xml1.WriteStartElement("NetTotal")
                Dim xNT As Double = X1 - X3
                Dim xNTQuestion As String = Math.Round(xNT, 2).ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(xNTQuestion)
                xml1.WriteEndElement()

                xml1.WriteStartElement("GrossTotal")
                Dim xGT As Double = Math.Round(X1, 2)
                Dim xGTQuestion As String = xGT.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(xGTQuestion)
                xml1.WriteEndElement()


                ' X4C here holds F_CAMBIO. CurrencyAmount is gross divided by that rate, rounded to 5
                ' places: 123 / 0.85 gives 144.70588. A zero rate divides a Double by zero, which
                ' gives Infinity rather than an error.
                If X4 <> "EUR" Then

                    xml1.WriteStartElement("Currency")

                    xml1.WriteStartElement("CurrencyCode")
                    xml1.WriteString(X4)
                    xml1.WriteEndElement()

                    Dim X5 As Object = (SAFT1.xSAFT_Round(X1 / X4C, 5)).ToString.Replace(",", ".")
                    xml1.WriteStartElement("CurrencyAmount")
                    xml1.WriteString(X5)
                    xml1.WriteEndElement()

                    Dim X4CQuestion As String = X4C.ToString.Replace(",", ".")
                    xml1.WriteStartElement("ExchangeRate")
                    xml1.WriteString(X4CQuestion)
                    xml1.WriteEndElement()

                    ' CurrencyDebitAmount repeats the CurrencyAmount calculation, so both elements
                    ' carry the same value.
                    X5 = (SAFT1.xSAFT_Round(X1 / X4C, 5)).ToString.Replace(",", ".")
                    xml1.WriteStartElement("CurrencyDebitAmount")
                    xml1.WriteString(X5)
                    xml1.WriteEndElement()

                    xml1.WriteEndElement()

                End If

                ' A Payment block is written only for a positive received amount, with mechanism
                ' CH. PaymentDate may be an empty string when F_RECVD_DT was blank.
                If xRVC > 0 Then
                    xml1.WriteStartElement("Payment")
                    xml1.WriteStartElement("PaymentMechanism")
                    xml1.WriteString("CH")
                    xml1.WriteEndElement()

                    Dim xRVCQuestion As String = xRVC.ToString.Replace(",", ".")
                    xml1.WriteStartElement("PaymentAmount")
                    xml1.WriteString(xRVCQuestion)
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("PaymentDate")
                    xml1.WriteString(xAC)
                    xml1.WriteEndElement()

                    xml1.WriteEndElement()

                End If

                xml1.WriteEndElement()

                ' With withholding flag S, the tax is the amount without VAT times F_RET_PCT /
                ' 100, rounded to 2 places. For example, 100 at 25 gives 25.00.
                If xRetInd = "S" Then

                    Dim xRet As String = Math.Round(xP3 * xRetVal / 100, 2).ToString("#######0.00").Replace(",", ".")
                    xml1.WriteStartElement("WithholdingTax")

                    xml1.WriteStartElement("WithholdingTaxType")
                    xml1.WriteString("IRC")
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("WithholdingTaxDescription")
                    xml1.WriteString(xRetDesc)
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("WithholdingTaxAmount")
                    xml1.WriteString(xRet)
                    xml1.WriteEndElement()

                    xml1.WriteEndElement()

                End If

                xml1.WriteEndElement() 'Invoice

            End If


            ' This adds whatever mDesctGlobal holds at this point. That is the document-level
            ' value when no line was written, otherwise the per-unit value from the last written
            ' row. For a header that was filtered out, it is the value left over from the previous
            ' record.
            mTotDesct2 = mTotDesct2 + mDesctGlobal

            ' The line loop left the movement area selected, so the header area is selected again
            ' before skipping. The skip is then followed by the same end-date check as in the
            ' count pass.
            sx_Select(xSAR1)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("F_INV_DT") > xdataF Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        End While

        sx_CloseAll()

        ' True is reached only when both passes have run to the end of the date range.
        xCreateInvoicesFile = True

    End Function

End Class
