' Writes the stock-movement section of a SAF-T style XML export through an XmlTextWriter, reading
' xBase tables through the sx_ work-area calls of the Apollo API. xCreateMovementOfGoods makes two
' passes over the date range taken from sDt1 and sDt2. The first scans movement lines only to
' count them and total their quantities. The second walks document headers, looks up each
' document's customer, and writes one StockMovement element with its lines and totals. Both passes
' share SAFT2 module state (range dates, loop counter, current document, discount results) and the
' currently selected work area, so each sx_Select must come before the reads that depend on it.
Imports Apollo.ApolloAPI
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel
Imports C1.Win.C1FlexGrid
Imports Microsoft.VisualBasic
Imports PureComponents.NicePanel
Imports C1.Win.C1FlexGrid.ImportExport
Imports C1.C1Excel
Imports PureComponents.EntrySet
Imports System.Xml

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region " xCreateMovementOfGoods "

    ''' <summary>
    ''' Returns True only when both passes reach the end; a stop request jumps to Salta past that
    ''' assignment, so the untyped function then returns Nothing and the caller can tell the export
    ''' did not finish.
    ''' </summary>
    Function xCreateMovementOfGoods(ByVal xml1 As System.Xml.XmlTextWriter)

        ' Both range bounds are stored in SAFT2 as strings and later compared as strings against
        ' A_DATE and F_INV_DT, so they must sort in date order for the range cutoffs to work.
        SAFT2.mStartDate = xSAFT_DTOS(sDt1.Value)
        SAFT2.mEndDate = xSAFT_DTOS(sDt2.Value)
        Dim mNumberOfLinesMovementOfGoods As Object = 0
        Dim mLinesTotalQuantityIssued As Object = 0
        Dim Sinal As Object = 0
        Dim mTot21perc As Object = 0

        Dim Text As String
        ' The handle from this open is reused in the second pass, but sx_CloseAll further down
        ' closes this area, so the table is opened again before the document loop.
        Dim mSAFTMov As Object = xSAFT_USE(SAFT2.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        ' xBase soft seek: with it on, a seek with no exact match lands on the next key after the
        ' start date instead of EOF. It is switched off straight after so that later exact seeks,
        ' such as the per-document line seeks, fail rather than drift to a neighbouring record.
        sx_SetSoftSeek(-1)
        sx_Seek(SAFT2.mStartDate)
        sx_SetSoftSeek(0)
        ' When the first record found already lies past the end date, going to the bottom and
        ' skipping one more forces EOF, so the loop below runs zero times.
        If sx_GetString("A_DATE") > SAFT2.mEndDate Then
            sx_GoBottom()
            Call sx_Skip(1)
        End If
        SAFT2.i = 0
        ' First pass: counts qualifying movement lines and sums their quantities for the
        ' NumberOfMovementLines and TotalQuantityIssued elements, written before any StockMovement
        ' element.
        Do While sx_Eof() = 0

            ' Gestão de ciclo
            If SAFT2.i Mod 10 = 0 Then
                ' The stop flag checked just below is not set inside this loop, so it can only
                ' change while pending form events run here; every 10th record keeps that cost low
                ' while the window stays responsive.
                Application.DoEvents()
            End If
            SAFT2.i += 1

            ' Gestão "STOP"
            If SAFT2.mStop Then
                ' Closing all areas before leaving releases every table this method opened,
                ' including those of the second pass when the stop comes later.
                Call sx_CloseAll()
                Text = "***** Interrompido pelo Operador"
                Call xWriterBox(Text)
                btnCancel.Visible = False
                GoTo Salta
            End If

            Dim StkType As String = sx_GetString("A_TYPE")
            SAFT2.mDocTp = sx_GetString("A_DOC_TP")
            Dim Str1 As String = sx_GetString("A_STATUS")
            Dim Quant1 As Double = sx_GetDouble("A_QUANT")
            SAFT2.mProduct = sx_GetString("A_PRODUCT")

            ' A line counts only when it has A_TYPE 2, a document type found in "GT", a status
            ' found in "BCD", a non-zero quantity and a non-blank product. These are the tests the
            ' second pass applies to headers and lines, here read from the line record's own type
            ' and status fields.
            If StkType = "2" And InStr("GT", SAFT2.mDocTp) > 0 And InStr("BCD", Str1) > 0 And Quant1 <> 0 And Len(Trim(SAFT2.mProduct)) > 0 Then
                mLinesTotalQuantityIssued += sx_GetDouble("A_QUANT")
                mNumberOfLinesMovementOfGoods += 1
            End If
            ' After each skip the date is checked again; the first date past the end date is
            ' turned into EOF the same way as after the initial seek, so the scan stops at the
            ' range end without reading the rest of the file.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("A_DATE") > SAFT2.mEndDate Then
                    sx_GoBottom()
                    Call sx_Skip(1)
                End If
            End If
        Loop
        Call sx_CloseAll()
        ' The progress bar is set to a fixed point between the two passes; Refresh repaints it at
        ' once because this loop does not yield until DoEvents.
        pBar1.Value = 60
        pBar1.Refresh()

        Text = mNumberOfLinesMovementOfGoods.ToString
        xml1.WriteStartElement("NumberOfMovementLines")
        xml1.WriteString(Text)
        xml1.WriteEndElement()
        ' ToString follows the current culture, which may use a decimal comma; replacing it with a
        ' dot gives the XML a decimal point, e.g. 12,5 becomes 12.5.
        Text = mLinesTotalQuantityIssued.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalQuantityIssued")
        xml1.WriteString(Text)
        xml1.WriteEndElement()

        ' SAVÊ STOCK MOVEMENT

        Dim mSFact As Object
        Dim mSCli As Object

        ' Inicializações
        mSFact = xSAFT_USE(SAFT2.fPCFFCT, "SHARE")
        ' Three areas are used together: the header table drives the loop, the client table
        ' answers one seek per document, and the movement table supplies the lines. Each
        ' sx_SetOrder applies to the area just opened, and the PCFMOVB order is the one searched
        ' with a key of "2" plus the document number.
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        mSCli = xSAFT_USE(SAFT2.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1")) 'Código
        mSAFTMov = xSAFT_USE(SAFT2.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        ' The header area must be selected before the seek, since the last open left the movement
        ' area current.
        sx_Select(mSFact)
        sx_SetSoftSeek(-1)
        sx_Seek(SAFT2.mStartDate)
        sx_SetSoftSeek(0)
        If sx_GetString("F_INV_DT") > SAFT2.mEndDate Then
            sx_GoBottom()
            Call sx_Skip(1)
        End If

        SAFT2.i = 0
        Dim mClient As Object
        Dim mDocHdr As Object
        Dim mPeriod As Object
        Dim mDocDate As Object
        Dim mDocTime As Object
        Dim mStatOp As Object
        Dim mOper As Object
        Dim mStatusDate As Object
        Dim SAFTRef As Object
        Dim mHashStr As Object
        Dim mT1 As Object
        Dim mCurCode As Object
        Dim mExR As Object
        Dim mDerObs As Object
        Dim mDownX As Object
        Dim mP As Object
        Dim mInvDt As Object
        Dim mAddr As Object
        Dim mLAddr1 As Object
        Dim mLAddr2 As Object
        Dim mLCity As Object
        Dim mLPostal As Object
        Dim mLPostalName As Object
        Dim mLCountry As Object
        Dim mTransp As Object
        Dim mCarg As Object
        Dim mDCarg As Object
        Dim mC2 As Object
        Dim mC3 As String
        Dim mC5 As Object
        Dim mC6 As String
        Dim mC7 As Object
        Dim mC13 As Object
        Dim mC17 As Object
        Dim mCInc As Object
        Dim mC21 As Object
        Dim mC22 As Object
        Dim mC23 As Object
        Dim mSAFTDoc As Object
        Dim mDocQty As Double
        Dim mDocTot As Object
        Dim mDesc1 As Object
        Dim mDesc2 As Object
        Dim mGuiaNum As Object
        Dim mEncNum As Object
        Dim mDesc1p As Object
        Dim mDesc2p As Object
        Dim mDesc3p As Object
        Dim mDesc4p As Object
        Dim mVatCode2 As Object
        Dim mVATrate1 As Object
        Dim mVatRate2 As Object
        Dim Str7 As Object
        Dim mLineDocTp As Object
        Dim mStkTp As Object
        Dim mInvCr As Object
        Dim mExemption As Object

        ' Second pass: one iteration per header record in the date range; headers that pass the
        ' type and status test become StockMovement elements, the rest only advance the loop.
        Do While sx_Eof() = 0

            ' Gestão de ciclo
            If SAFT2.i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            SAFT2.i += 1

            ' Gestão "STOP"
            If SAFT2.mStop Then
                Call sx_CloseAll()
                Text = "***** Interrompido pelo Operador"
                Call xWriterBox(Text)
                btnCancel.Visible = False
                GoTo Salta
            End If

            ' SAFT2.mMovTotal is reset per header and then summed from the line amounts written
            ' below.
            SAFT2.mMovTotal = 0

            SAFT2.mDocTp = sx_GetString("F_TYPE")
            Dim Str9 As String = sx_GetString("F_STATUS")
            mInvDt = sx_GetString("F_GROUP")

            Dim mDocNetTotal As Double = 0
            Dim mSAFTTp As String = ""

            ' Movement type comes from the header type and group: type G gives GR; type T with
            ' group DF gives GD (written later with SupplierID instead of CustomerID); any other T
            ' gives GT.
            If InStr("GT", SAFT2.mDocTp) > 0 And InStr("BCD", Str9) > 0 Then
                mSAFTDoc = True
                If SAFT2.mDocTp = "G" Then
                    mSAFTTp = "GR"
                Else
                    If SAFT2.mDocTp = "T" And mInvDt = "DF" Then
                        mSAFTTp = "GD"
                    Else
                        If SAFT2.mDocTp = "T" And mInvDt <> "DF" Then
                            mSAFTTp = "GT"
                        End If
                    End If
                End If
                mClient = Trim(sx_GetString("F_CLIENT"))
                mAddr = Trim(sx_GetString("F_NAME"))
                SAFT2.mNumber = sx_GetString("F_NUMBER")
                ' SAFT2.mDate is the document date in yyyy-MM-dd form; characters 6 and 7 are the
                ' month digits, used as the Period element.
                SAFT2.mDate = Format(CDate(Lasernet4.xx_GetDateString("F_INV_DT")), "yyyy-MM-dd")
                mPeriod = Mid(SAFT2.mDate, 6, 2)
                mDocDate = sx_GetString("F_DATE")
                mDocTime = sx_GetString("F_TIME")
                ' A blank first character means the stored time is empty, so the status hour is
                ' used instead.
                If Mid(mDocTime, 1, 1) = Space(1) Then
                    mDocTime = sx_GetString("F_STAT_HR")
                End If
                ' When F_DATE is blank, the system entry date falls back to the movement date
                ' joined to the chosen time with a "T".
                If Mid(mDocDate, 1, 2) = Space(2) Then
                    mDocDate = SAFT2.mDate & "T" & mDocTime
                Else
                    mDocDate = Format(CDate(Lasernet4.xx_GetDateString("F_DATE")), "yyyy-MM-dd") & "T" & mDocTime
                End If
                Str9 = Trim(sx_GetString("F_STATUS"))
                mStatOp = Trim(sx_GetString("F_STAT_OP"))
                mOper = Trim(sx_GetString("F_OPER"))
                mStatusDate = Format(CDate(Lasernet4.xx_GetDateString("F_STAT_DT")), "yyyy-MM-dd") + "T" + sx_GetString("F_STAT_HR")
                SAFTRef = sx_GetString("F_HASH")
                mHashStr = Trim(sx_GetString("F_HASH_STR"))
                mDocNetTotal = sx_GetDouble("F_TOTLIQ")
                mT1 = sx_GetDouble("F_IVA")
                mCurCode = sx_GetString("F_MOEDA")
                mExR = sx_GetDouble("F_CAMBIO")
                mDerObs = Trim(sx_GetString("F_MOTIVO"))
                SAFT2.mDownTp = sx_GetString("F_DOWN_TP")
                SAFT2.mDown = sx_GetDouble("F_DOWN")
                ' The header's global discount percentage is kept both in SAFT2.mDown and
                ' SAFT2.mDescontoGlobal; mDown is the one the line loop uses to compute the
                ' per-unit global discount.
                SAFT2.mDescontoGlobal = SAFT2.mDown
                mDownX = sx_GetString("F_DOWN_X")
                mP = Trim(sx_GetString("F_LOCAL"))
                mInvDt = Trim(sx_GetString("F_GROUP"))
                ' A loading place other than "00" means the header carries its own delivery
                ' address; those fields are read only in that case, and the ShipTo block uses them
                ' under the same test.
                If mP <> "00" Then
                    mLAddr1 = Trim(sx_GetString("F_LADDR_1"))
                    mLAddr2 = Trim(sx_GetString("F_LADDR_2"))
                    mLCity = Trim(sx_GetString("F_LCITY"))
                    mLPostal = Trim(sx_GetString("F_LPOSTAL"))
                    mLPostalName = Trim(sx_GetString("F_LPTL_NM"))
                    mLCountry = Trim(sx_GetString("F_LCOUNTRY"))
                End If
                mTransp = Trim(sx_GetString("F_TRANSP"))
                mCarg = Trim(sx_GetString("F_CARG"))
                mDCarg = Trim(sx_GetString("F_DCARG"))
                If Mid(sx_GetString("F_CARG_DT"), 1, 2) = Space(2) Then
                    mC2 = Format(CDate(Lasernet4.xx_GetDateString("F_INV_DT")), "yyyy-MM-dd")
                Else
                    mC2 = Format(CDate(Lasernet4.xx_GetDateString("F_CARG_DT")), "yyyy-MM-dd")
                End If
                ' The start time is built as date, "T", hour and ":00Z"; a blank hour becomes
                ' 00:00. The following Replace turns a dotted hour into a colon form, e.g. an hour
                ' of 09.15 gives T09:15:00Z.
                mC3 = Format(CDate(Lasernet4.xx_GetDateString("F_CARG_DT")), "yyyy-MM-dd") + "T" + If(Len(Trim(sx_GetString("F_CARG_HR"))) = 0, "00:00", sx_GetString("F_CARG_HR")) + ":00Z"
                mC3 = Replace(mC3, ".", ":")
                ' The delivery date stays empty when F_DCARG_DT is blank; that empty value later
                ' makes ShipTo use the movement date and suppresses MovementEndTime.
                If Mid(sx_GetString("F_DCARG_DT"), 1, 2) = Space(2) Then
                    mC5 = ""
                Else
                    mC5 = Format(CDate(Lasernet4.xx_GetDateString("F_DCARG_DT")), "yyyy-MM-dd")
                End If
                If Len(Trim(mC5)) = 0 Then
                    mC6 = ""
                Else
                    mC7 = sx_GetString("F_DCARG_HR")
                    If Len(Trim(mC7)) = 0 Then
                        mC7 = "00:00"
                    End If
                    mC6 = Format(CDate(Lasernet4.xx_GetDateString("F_DCARG_DT")), "yyyy-MM-dd") + "T" & mC7 & ":00Z"
                    mC6 = Replace(mC6, ".", ":")
                End If

                mC13 = sx_GetString("F_AT_CODE")
                mC17 = Trim(sx_GetString("F_SERIE"))

                ' Switches to the client area for one exact seek on the trimmed client code, reads
                ' the address parts, then reselects the header area so the rest of the iteration
                ' reads header fields again.
                sx_Select(mSCli)
                sx_Seek(mClient)
                mCInc = Trim(sx_GetString("C_ADDR_1")) + " " + Trim(sx_GetString("C_ADDR_2"))
                mC21 = Trim(sx_GetString("C_CITY"))
                mC22 = Trim(sx_GetString("C_POSTAL")) + " " + Trim(sx_GetString("C_PTL_NM"))
                ' Padding with 20 spaces and cutting at 20 gives a postal text of exactly 20
                ' characters, truncating longer values.
                mC22 = Mid(mC22 + Space(20), 1, 20)
                mC23 = Trim(sx_GetString("C_COUNTRY"))
                sx_Select(mSFact)
            Else
                mSAFTDoc = False
            End If
            If mSAFTDoc = True Then

                ' For a cancelled document (status D) the lines are scanned first: the flag starts
                ' True and is cleared as soon as one line has a product, a non-zero quantity and a
                ' non-zero unit price. The scan leaves the movement area positioned past this
                ' document's lines.
                If Str9 = "D" Then
                    SAFT2.mAnuladoSemLinhas = True
                    sx_Select(mSAFTMov)
                    sx_Seek("2" + SAFT2.mNumber)
                    Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = SAFT2.mNumber And sx_Eof() = 0
                        SAFT2.mProduct = Trim(sx_GetString("A_PRODUCT"))
                        mDocQty = sx_GetDouble("A_QUANT")
                        mDocTot = sx_GetDouble("A_UNIT")

                        If Len(Trim(SAFT2.mProduct)) > 0 And mDocQty <> 0 And mDocTot <> 0 Then
                            SAFT2.mAnuladoSemLinhas = False

                        End If
                        sx_Skip(1)
                    Loop
                End If

                ' SAFTMovementOfGoods

                xml1.WriteStartElement("StockMovement")

                xml1.WriteStartElement("DocumentNumber")
                ' The third character of the stored number is treated as a year or series mark; a
                ' "-" there is replaced by the year shown in sAno. For a number such as GRA00012
                ' the result is "GR A/00012": the first two characters, a space, the mark, a slash
                ' and characters 4 to 8.
                Dim XAno As Object = Mid(SAFT2.mNumber, 3, 1)
                If XAno = "-" Then
                    XAno = sAno.Text
                End If
                mDocHdr = Trim(Mid(SAFT2.mNumber, 1, 2) + Space(1) & XAno & "/" & Mid(SAFT2.mNumber, 4, 5))
                xml1.WriteString(mDocHdr)
                xml1.WriteEndElement()

                '' ATCUD 

                xml1.WriteStartElement("ATCUD")

                ' The year part of the movement date is compared with 2023 numerically; from that
                ' year on ATCUD is the series code, a dash and characters 4 to 8 of the number,
                ' before it the placeholder "0".
                If Mid(SAFT2.mDate, 1, 4) >= 2023 Then
                    xml1.WriteString(mC17 + "-" + Mid(SAFT2.mNumber, 4, 5))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()


                xml1.WriteStartElement("DocumentStatus")
                ' Status D is exported as cancelled (A) and gets a Reason from F_MOTIVO; every
                ' other accepted status is exported as N.
                If Str9 = "D" Then
                    xml1.WriteStartElement("MovementStatus")
                    xml1.WriteString("A")
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("MovementStatus")
                    xml1.WriteString("N")
                    xml1.WriteEndElement()
                End If
                xml1.WriteStartElement("MovementStatusDate")
                xml1.WriteString(mStatusDate)
                xml1.WriteEndElement()
                If Str9 = "D" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString(mDerObs)
                    xml1.WriteEndElement()
                End If
                ' The status block's SourceID is the status operator (F_STAT_OP), while the
                ' movement-level SourceID further down uses F_OPER.
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(mStatOp)
                xml1.WriteEndElement()
                xml1.WriteStartElement("SourceBilling")
                xml1.WriteString("P")
                xml1.WriteEndElement()
                xml1.WriteEndElement()

                Dim LEN1 As Object = Len(Trim(SAFTRef))
                xml1.WriteStartElement("Hash")
                ' A blank stored hash is exported as "0", so the Hash element is never empty.
                If Len(Trim(SAFTRef)) > 0 Then
                    xml1.WriteString(Trim(SAFTRef))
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
                xml1.WriteStartElement("MovementDate")
                xml1.WriteString(SAFT2.mDate)
                xml1.WriteEndElement()
                xml1.WriteStartElement("MovementType")
                xml1.WriteString(mSAFTTp)
                xml1.WriteEndElement()
                xml1.WriteStartElement("SystemEntryDate")
                xml1.WriteString(mDocDate)
                xml1.WriteEndElement()

                If mSAFTTp = "GD" Then ' Devolucao
                    xml1.WriteStartElement("SupplierID")
                    xml1.WriteString(Trim(mClient))
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("CustomerID")
                    xml1.WriteString(Trim(mClient))
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("SourceID")
                xml1.WriteString(Trim(mOper))
                xml1.WriteEndElement()

                Dim mMovementComments As Object = "Envio de material"

                xml1.WriteStartElement("MovementComments")
                xml1.WriteString(Trim(mMovementComments))
                xml1.WriteEndElement()

                xml1.WriteStartElement("ShipTo")
                ' ShipTo uses the unloading field as DeliveryID when present, else a fixed text
                ' naming the customer's address.
                If Len(Trim(mDCarg)) > 0 Then
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString(mDCarg)
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString("Morada do Cliente")
                    xml1.WriteEndElement()
                End If

                If Len(Trim(mC5)) > 0 Then
                    xml1.WriteStartElement("DeliveryDate")
                    xml1.WriteString(mC5)
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("DeliveryDate")
                    xml1.WriteString(SAFT2.mDate)
                    xml1.WriteEndElement()
                End If

                ' Loading place "00" ships to the client table's address; any other value uses the
                ' header's own address fields, with the two address lines joined with no
                ' separator.
                If mP = "00" Then
                    xml1.WriteStartElement("Address")
                    GravaAddressDetails(xml1, mCInc, mC21, mC22, mC23)
                    xml1.WriteEndElement()
                Else
                    Dim MadA As Object = Trim(mLAddr1) + Trim(mLAddr2)
                    Dim Loc As Object = Trim(mLPostal) + " " + Trim(mLPostalName)
                    xml1.WriteStartElement("Address")
                    GravaAddressDetails(xml1, MadA, mLCity, Loc, mLCountry)
                    xml1.WriteEndElement()
                End If
                xml1.WriteEndElement()

                ' ShipFrom is fixed: zero IDs, the movement date as delivery date, and the company
                ' address held in SAFT2 with country PT.
                xml1.WriteStartElement("ShipFrom")
                xml1.WriteStartElement("DeliveryID")
                xml1.WriteString("0")
                xml1.WriteEndElement()
                xml1.WriteStartElement("DeliveryDate")
                xml1.WriteString(SAFT2.mDate)
                xml1.WriteEndElement()
                xml1.WriteStartElement("WarehouseID")
                xml1.WriteString("0")
                xml1.WriteEndElement()
                xml1.WriteStartElement("LocationID")
                xml1.WriteString("0")
                xml1.WriteEndElement()
                xml1.WriteStartElement("Address")
                GravaAddressDetails(xml1, SAFT2.mOurAddr, SAFT2.mOurCity, SAFT2.mOurPostal, "PT")
                xml1.WriteEndElement()
                xml1.WriteEndElement()

                If Len(Trim(mC6)) > 0 Then
                    xml1.WriteStartElement("MovementEndTime")
                    xml1.WriteString(mC6)
                    xml1.WriteEndElement()
                End If

                ' The start time is written unless it is empty or its year part is 0001, which is
                ' what an unset .NET Date formats to.
                If Not (Mid(mC3, 1, 4) = "0001" Or Len(Trim(mC3)) = 0) Then
                    xml1.WriteStartElement("MovementStartTime")
                    xml1.WriteString(mC3)
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("ATDocCodeID")
                xml1.WriteString(mC13)
                xml1.WriteEndElement()

                SAFT2.mAnuladoSemLinhas = False

                If Not (Str9 = "D" And SAFT2.mAnuladoSemLinhas = True) Then
                    sx_Select(mSAFTMov)
                    ' Positions on the first line of this document; the loop continues while type
                    ' and number still match, so it reads exactly this document's lines in index
                    ' order.
                    sx_Seek("2" + SAFT2.mNumber)
                    ' SAFT2.i is the same counter the header loop uses, so resetting it here also
                    ' restarts the DoEvents cadence of the outer loop.
                    SAFT2.i = 0
                    Dim mLineNumber As Object = 1000
                    Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = SAFT2.mNumber And sx_Eof() = 0

                        ' Gestão de ciclo
                        If SAFT2.i Mod 10 = 0 Then
                            Application.DoEvents()
                        End If
                        SAFT2.i += 1

                        ' Gestão "STOP"
                        If SAFT2.mStop Then
                            Call sx_CloseAll()
                            Text = "***** Interrompido pelo Operador"
                            Call xWriterBox(Text)
                            btnCancel.Visible = False
                            GoTo Salta
                        End If

                        SAFT2.mProduct = Trim(sx_GetString("A_PRODUCT"))
                        mDocQty = sx_GetDouble("A_QUANT")
                        ' Lines with a blank product or zero quantity are skipped entirely, so
                        ' they get no Line element and do not use up a line number.
                        If Len(Trim(SAFT2.mProduct)) = 0 Or mDocQty = 0 Then
                        Else
                            mDesc1 = Trim(sx_GetString("A_DESC_1"))
                            mDesc2 = Trim(sx_GetString("A_LINHA"))

                            mGuiaNum = sx_GetString("A_GUIANUM")
                            mEncNum = sx_GetString("A_ENCNUM")

                            mDocQty = sx_GetDouble("A_QUANT")
                            mDocTot = sx_GetDouble("A_UNIT")
                            mDesc1p = sx_GetDouble("A_DESCT")
                            mDesc2p = sx_GetDouble("A_DESCT2")
                            mDesc3p = sx_GetDouble("A_DESCT3")
                            mDesc4p = sx_GetDouble("A_DESCT4")
                            mVatCode2 = sx_GetString("A_IVA_TP")
                            mVATrate1 = sx_GetDouble("A_IVA")
                            mVatRate2 = sx_GetString("A_IVA")
                            Dim mRound1 As Object = sx_GetInteger("A_ROUND")
                            Dim mCurCode1 As Object = sx_GetString("A_MOEDA")
                            ' This overwrites the header's exchange rate, so after the loop mExR
                            ' holds the last written line's A_CAMBIO, which the Currency amount in
                            ' DocumentTotals then divides by.
                            mExR = sx_GetDouble("A_CAMBIO")
                            Dim mERate1 As Object = sx_GetDouble("A_ECOVALOR")


                            Str7 = Trim(sx_GetString("A_UN"))
                            mLineDocTp = sx_GetString("A_DOC_TP")
                            mStkTp = sx_GetString("A_STOCK_TP")
                            mInvCr = sx_GetString("A_INV_CR")
                            Dim mObs1 As Object = sx_GetString("A_OBS")
                            mExemption = sx_GetString("A_ISENTO")
                            Dim mRetQty As Object = mDocQty * mERate1
                            xGetTaxExemptionReason(mExemption)
                            mLineNumber += 1
                            ' The counter starts at 1000 so that characters 2 to 4 give a
                            ' zero-padded number: the first written line is 1001, giving "001";
                            ' the twelfth is 1012, giving "012".
                            Dim StrM As Object = Mid(mLineNumber, 2, 3)

                            ' The UnitPrice, line amount and SettlementAmount below are taken from
                            ' SAFT2.mUnitAfterDiscount and SAFT2.mDesctAmt, which are read only
                            ' after this call, so it must stay ahead of them.
                            xSAFT_CalcItem(mDocQty, mDocTot, mDesc1p, mDesc2p, mDesc3p, mDesc4p, mVatCode2, mVATrate1, mCurCode1, mExR, 5)

                            xml1.WriteStartElement("Line")
                            xml1.WriteStartElement("LineNumber")
                            xml1.WriteString(StrM)
                            xml1.WriteEndElement()

                            ' The order reference is written when either the delivery-note or the
                            ' order number is present; the note number wins when both are, and the
                            ' movement date serves as OrderDate. The bare Len test counts any
                            ' non-zero length as True.
                            If Len(Trim(mGuiaNum)) > 0 Or Len(Trim(mEncNum)) Then '' order references

                                xml1.WriteStartElement("OrderReferences")
                                xml1.WriteStartElement("OriginatingON")
                                If Len(Trim(mGuiaNum)) > 0 Then
                                    xml1.WriteString(Trim(mGuiaNum))
                                Else
                                    xml1.WriteString(Trim(mEncNum))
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
                            xml1.WriteString(Trim(mDesc1))
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("Quantity")
                            Text = mDocQty.ToString.Replace(",", ".")
                            xml1.WriteString(Text)
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("UnitOfMeasure")
                            If Len(Trim(Str7)) > 0 Then
                                xml1.WriteString(Trim(Str7))
                            Else
                                xml1.WriteString("UN")
                            End If
                            xml1.WriteEndElement()

                            ' The header's global discount is applied on top of the line price: a
                            ' unit price of 10.00 with mDown 5 gives a per-unit discount of 0.50
                            ' and a net price of 9.50. UnitPrice still shows 10.00000, while the
                            ' line amount uses 9.50.
                            SAFT2.mDesctGlobal = (SAFT2.mUnitAfterDiscount) * SAFT2.mDown / 100
                            Dim mNetP As Double = SAFT2.mUnitAfterDiscount - SAFT2.mDesctGlobal

                            xml1.WriteStartElement("UnitPrice")
                            Text = SAFT2.mUnitAfterDiscount.ToString("#####0.00000").Replace(",", ".")
                            xml1.WriteString(Text)
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("Description")
                            xml1.WriteString(Trim(mDesc1))
                            xml1.WriteEndElement()

                            ' Line amount is net price times quantity, e.g. 9.50 times 3 gives
                            ' 28.50000; it is added to the document's movement total.
                            Dim mDocTot1 = mNetP * mDocQty
                            SAFT2.mMovTotal += mDocTot1

                            ' The line's own document type picks the side: C writes DebitAmount,
                            ' any other value CreditAmount.
                            If mLineDocTp = "C" Then
                                xml1.WriteStartElement("DebitAmount")
                                Text = mDocTot1.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(Text)
                                xml1.WriteEndElement()
                            Else
                                xml1.WriteStartElement("CreditAmount")
                                Text = mDocTot1.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(Text)
                                xml1.WriteEndElement()
                            End If

                            '' TAX INIT

                            xml1.WriteStartElement("Tax")
                            xml1.WriteStartElement("TaxType")
                            xml1.WriteString("IVA")
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("TaxCountryRegion")
                            xml1.WriteString("PT")
                            xml1.WriteEndElement()

                            ' The rate maps to a tax code: 20, 21 and 23 give NOR; 13 and 12 give
                            ' INT; 6 and 5 give RED; 0 gives ISE. The percentage is written as the
                            ' plain integer text.
                            If mVATrate1 = 20 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("20")
                                xml1.WriteEndElement()
                            Else
                                If mVATrate1 = 21 Then
                                    xml1.WriteStartElement("TaxCode")
                                    xml1.WriteString("NOR")
                                    xml1.WriteEndElement()
                                    xml1.WriteStartElement("TaxPercentage")
                                    xml1.WriteString("21")
                                    xml1.WriteEndElement()
                                Else
                                    If mVATrate1 = 23 Then
                                        xml1.WriteStartElement("TaxCode")
                                        xml1.WriteString("NOR")
                                        xml1.WriteEndElement()
                                        xml1.WriteStartElement("TaxPercentage")
                                        xml1.WriteString("23")
                                        xml1.WriteEndElement()
                                    Else
                                        If mVATrate1 = 13 Then
                                            xml1.WriteStartElement("TaxCode")
                                            xml1.WriteString("INT")
                                            xml1.WriteEndElement()
                                            xml1.WriteStartElement("TaxPercentage")
                                            xml1.WriteString("13")
                                            xml1.WriteEndElement()
                                        Else
                                            If mVATrate1 = 12 Then
                                                xml1.WriteStartElement("TaxCode")
                                                xml1.WriteString("INT")
                                                xml1.WriteEndElement()
                                                xml1.WriteStartElement("TaxPercentage")
                                                xml1.WriteString("12")
                                                xml1.WriteEndElement()
                                            Else
                                                If mVATrate1 = 6 Then
                                                    xml1.WriteStartElement("TaxCode")
                                                    xml1.WriteString("RED")
                                                    xml1.WriteEndElement()
                                                    xml1.WriteStartElement("TaxPercentage")
                                                    xml1.WriteString("6")
                                                    xml1.WriteEndElement()
                                                Else
                                                    If mVATrate1 = 5 Then
                                                        xml1.WriteStartElement("TaxCode")
                                                        xml1.WriteString("RED")
                                                        xml1.WriteEndElement()
                                                        xml1.WriteStartElement("TaxPercentage")
                                                        xml1.WriteString("5")
                                                        xml1.WriteEndElement()
                                                    Else
                                                        If mVATrate1 = 0 Then
                                                            xml1.WriteStartElement("TaxCode")
                                                            xml1.WriteString("ISE")
                                                            xml1.WriteEndElement()
                                                            xml1.WriteStartElement("TaxPercentage")
                                                            xml1.WriteString("0")
                                                            xml1.WriteEndElement()
                                                        Else
                                                            ' Any other rate is reported to the operator box
                                                            ' with the document number and rate, and the Tax
                                                            ' element then closes holding only TaxType and
                                                            ' TaxCountryRegion.
                                                            xWriterBox("Item de " + SAFT2.mNumber + " com Iva inválido a " + CStr(mVATrate1))
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            xml1.WriteEndElement()
                            '' TAX END

                            '' settlement amount
                            Dim mDescontoN As Object
                            If mVATrate1 = 0 Then
                                mDescontoN = 0
                            Else
                                mDescontoN = 0
                            End If

                            ' SettlementAmount adds the global discount for the whole line to
                            ' SAFT2.mDesctAmt; with 0.50 per unit and quantity 3 that adds 1.50.
                            ' It is formatted with default ToString, so the decimal count is not
                            ' fixed.
                            Dim mDescontoG As Object = SAFT2.mDesctGlobal * mDocQty
                            Dim mDescontoAcumulado As Double = SAFT2.mDesctAmt + mDescontoG
                            xml1.WriteStartElement("SettlementAmount")
                            Text = mDescontoAcumulado.ToString.Replace(",", ".")
                            xml1.WriteString(Text)
                            xml1.WriteEndElement()
                            '' end linha

                            xml1.WriteEndElement()
                        End If
                        sx_Skip(1)
                    Loop

                End If

                xml1.WriteStartElement("DocumentTotals")

                xml1.WriteStartElement("TaxPayable")
                Text = mT1.ToString.Replace(",", ".")
                xml1.WriteString(Text)
                xml1.WriteEndElement()

                xml1.WriteStartElement("NetTotal")
                ' F_TOTLIQ is treated as the tax-inclusive total: with F_TOTLIQ 123.00 and F_IVA
                ' 23.00, NetTotal is 100.00 and GrossTotal 123.00.
                Dim mNetTotal As Double = Math.Round(mDocNetTotal - mT1, 2)
                Text = mNetTotal.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(Text)
                xml1.WriteEndElement()

                xml1.WriteStartElement("GrossTotal")

                Dim mDocGross As Double = mDocNetTotal
                Text = mDocGross.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(Text)
                xml1.WriteEndElement()

                ' Documents in another currency get a Currency block: the header total divided by
                ' the exchange rate, rounded to 5 decimals. Debit or credit follows mLineDocTp,
                ' which is the value left by the last line read.
                If mCurCode <> "EUR" Then
                    xml1.WriteStartElement("Currency")
                    xml1.WriteStartElement("CurrencyCode")
                    xml1.WriteString(mCurCode)
                    xml1.WriteEndElement()

                    Text = xSAFT_Round(mDocNetTotal / mExR, 5).ToString.Replace(",", ".")

                    If mLineDocTp = "C" Then
                        xml1.WriteStartElement("CurrencyDebitAmount")
                        xml1.WriteString(Text)
                        xml1.WriteEndElement()
                    Else
                        xml1.WriteStartElement("CurrencyCreditAmount")
                        xml1.WriteString(Text)
                        xml1.WriteEndElement()
                    End If

                    xml1.WriteEndElement()
                End If

                xml1.WriteEndElement()  '' end DocumentTotals

                xml1.WriteEndElement()  '' end StockMovement

            End If

            ' The running discount total gets whatever SAFT2.mDesctGlobal holds after this
            ' iteration, on every header record read.
            SAFT2.mTotDesct2 += SAFT2.mDesctGlobal

            ' The line loop left the movement area selected, so the header area must be reselected
            ' before skipping, or the skip would move the wrong table.
            sx_Select(mSFact)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                ' Same end-date cutoff as the first pass: the first header past SAFT2.mEndDate is
                ' turned into EOF so the loop ends there.
                If sx_GetString("F_INV_DT") > SAFT2.mEndDate Then
                    sx_GoBottom()
                    Call sx_Skip(1)
                End If
            End If
        Loop

        ' Closes the header, client and movement areas opened for the second pass before reporting
        ' success.
        Call sx_CloseAll()

        xCreateMovementOfGoods = True
Salta:
    End Function

#End Region

End Class
