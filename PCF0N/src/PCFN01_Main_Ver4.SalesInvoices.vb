' Writes the invoice part of a SAF-T (PT) style XML export for the date range chosen on the form,
' reading records through the Apollo table API. It makes two passes over the invoice table in date
' order. The first pass counts the documents and adds up debit and credit totals for
' NumberOfEntries, TotalDebit and TotalCredit. The second pass writes one Invoice element per
' counted document, with its lines taken from the movement table and its ship-to address from the
' customer table. Both passes call DoEvents so the cancel button can set SAFT2.mStop, and they
' share SAFT2 fields and form-level totals with the rest of the form. Option Strict Off lets the
' many Object locals below take numbers, strings and Booleans and convert between them implicitly.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports Apollo.ApolloAPI


Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The caller must already have written the enclosing element, because the first thing written
    ''' here is NumberOfEntries. The function returns True only when both passes run to the end.
    ''' Every path that stops early closes all tables through sx_CloseAll.
    ''' </summary>
    Function xCreateInvoicesFile(ByVal xml1 As XmlTextWriter)
        Dim sTmp As Object
        Dim sStatus As String
        Dim sValor As Object
        Dim mDesctStr, mDescontos As Object
        Dim mLiquido As Object
        Dim mIVA_Amt, mBrutoLiquido As Double
        Dim sExchangeRate, mRECVD As Double
        Dim sDocStr, sPeriod, sSystemEntryDate, sSourceID, sSourceBill, sProcDt, sHash, sHashString As Object
        Dim sCurrency, sReason, sLocation, mDownX, sBITS, sSerie, sDescription As Object
        Dim sTmpRETIVA, sRetencaoPercentagem, sRetencaoDescricao, sRetencao As Object
        Dim sShipFromaddr1, sShipFromaddr2, sShipFromcity, sShipFrompostal, sShipFrompt_nm, sShipFromcountry As Object
        Dim sShipToaddr1, sEndereco, sShipTocity, sShipTopostal, sShipTocountry As Object
        Dim sFromAddress, sFromCity As Object
        Dim sTmpCARG_DT, sTmpCARG_HR, sCargMov As Object
        Dim sTmpDCARG_DT, sTmpDCARG_HR, sDCargMov, sDCargMovTm As Object
        Dim sRECVD_DT, sPREV_DT As Object
        Dim rsNORVALIA, sTrDPT, sTr1 As Object
        Dim sCustomerID, sCodDes As Object
        Dim sInvoiceType As Object
        Dim sPCFFCTIVA, sDocumentNumber As Object
        Dim iCount As Object
        Dim iQuant, iUnit As Object
        Dim iLineNumber, sLineNumber As Object
        Dim sLinha, sOriginatingON, sEncNum As Object
        Dim mDescontoDeLinha, mDescontoDeLinha2, mDescontoDeLinha3, mDescontoDeLinha4 As Object
        Dim sIvaLine, mIvaPercent, sIVA, mRound, sMoeda, sEcovalor, sUnit, sDocTp, sAlterType As Object
        Dim sEco, sMotivoExencaoIVA, sObs, sIsento As Object
        Dim mnDebitAmount, mnSettlementAmount As Double
        Dim mDesctValue, sTotalDiscount1 As Object
        Dim mTaxPayable, mNetTotal, mGrossTotal As Double
        Dim sNetTotal As Object
        Dim sCurrencyAmount, sExchangeStr, sPaymentAmount As Object


        'Vendas
        SAFT2.mStartDate = xSAFT_DTOS(sDt1.Value)
        SAFT2.mEndDate = xSAFT_DTOS(sDt2.Value)

        ' These counters and totals live outside this method, so they are cleared here before the
        ' first pass adds to them.
        mNumberOfEntriesPCFFCT = 0
        SAFT2.mTotLiq = 0
        mTotalDebit = 0
        mTotDescontos = 0
        mTotalCredit = 0
        mTotalLiquido = 0
        mTotalIva1 = 0

        'Calculate Number Of Entries and Lines and Total debit and Credit
        sTmp = xSAFT_USE(SAFT2.fPCFFCT, "SHARE")
        ' The loops below depend on PCFFCT3 keeping records in ascending F_INV_DT order, because
        ' each loop stops at the first date past mEndDate.
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        ' With soft seek on, a seek that finds no exact key leaves the pointer on the next higher
        ' key, which is the first document dated on or after the start. Soft seek is turned off
        ' straight after so that later exact seeks, such as the customer and movement lookups, are
        ' not affected.
        sx_SetSoftSeek(-1)
        sx_Seek(SAFT2.mStartDate)
        sx_SetSoftSeek(False)

        ' The comparison is between strings. If the first record reached is already past the end
        ' date, moving to the bottom and skipping once puts the table at end of file, so the loop
        ' never runs and zero entries are reported.
        If sx_GetString("F_INV_DT") > SAFT2.mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        SAFT2.i = 0

        While sx_Eof() = 0
            ' Because i starts at 0, the first record also yields to the message loop, and after
            ' that every tenth record does. This is when a click on cancel can set mStop.
            If SAFT2.i Mod 10 = 0 Then
                System.Windows.Forms.Application.DoEvents()
            End If
            SAFT2.i += 1
            ' Tables are closed and mStop stays set, so the sections after this one are skipped. The
            ' function then ends with Nothing instead of True, leaving xml1 as written so far.
            If SAFT2.mStop = True Then
                sx_CloseAll()
                sTmp = "***** Interrompido pelo Operador"
                xWriterBox(sTmp)
                btnCancel.Visible = False
                Exit Function
            End If

            SAFT2.mDocTp = sx_GetString("F_TYPE")       'tipo documento Sales Invoice

            ' InStr returns 1 for an empty search string, so a blank type or status would also
            ' pass these tests. The same holds for the tests used in the second pass.
            If InStr("FCD$X", SAFT2.mDocTp) > 0 Then
                ' Only statuses B, C, D and X are counted, as in the record pass, and numbers
                ' starting "ZZ" are left out. Cancelled (D) documents are still counted, but the
                ' empty Case "D" keeps their amounts out of every total.
                If Not (InStr("BCDX", sx_GetString("F_STATUS")) = 0 Or Mid(sx_GetString("F_NUMBER"), 1, 2) = "ZZ") Then
                    mNumberOfEntriesPCFFCT += 1
                    ' The net amount is the gross minus the VAT. Example: F_TOTLIQ 123.00 and
                    ' F_IVA 23.00 give mLiquido 100.00.
                    mBrutoLiquido = sx_GetDouble("F_TOTLIQ")
                    mIVA_Amt = sx_GetDouble("F_IVA")
                    mLiquido = mBrutoLiquido - mIVA_Amt

                    mDescontos = sx_GetDouble("F_TOTDES")

                    mDesctStr = sx_GetDouble("F_DESCT")
                    sStatus = sx_GetString("F_STATUS")
                    Select Case sStatus
                        Case "D" 'Anulado
                        Case Else
                            ' Credit notes (C and X) subtract their net and VAT from the running
                            ' totals, while F, D and $ add to credit. mTotLiq and the discounts
                            ' add up for every type. Example: one invoice with net 100 and one
                            ' credit note with net 40 leave mTotalCredit at 100, mTotalDebit at
                            ' -40 and mTotalLiquido at 60.
                            If (SAFT2.mDocTp = "C") Or (SAFT2.mDocTp = "X") Then
                                SAFT2.mTotLiq += mBrutoLiquido
                                mTotalDebit -= mLiquido
                                mTotDescontos += mDescontos
                                mTotalCredit += 0
                                mTotalLiquido -= mLiquido
                                mTotalIva1 -= mIVA_Amt
                            Else
                                SAFT2.mTotLiq += mBrutoLiquido
                                mTotalDebit += 0
                                mTotDescontos += mDescontos
                                mTotalCredit += mLiquido
                                mTotalLiquido += mLiquido
                                mTotalIva1 += mIVA_Amt
                            End If
                    End Select
                End If
            End If
            ' After each skip the date is checked again, and the pointer is moved to end of file
            ' once a record falls past the range. This keeps the loop test down to a single Eof
            ' check.
            sx_Skip(1)

            If sx_Eof() = 0 Then
                If sx_GetString("F_INV_DT") > SAFT2.mEndDate Then
                    sx_GoBottom()           'To Force a Quit on next loop
                    sx_Skip(1)
                End If
            End If
        End While
        ' The invoice table is closed here and opened again for the second pass, which starts over
        ' from the range start.
        sx_CloseAll()

        pBar1.Value = 60 : Me.pBar1.Refresh()

        ' Credit-note amounts were subtracted during the pass, so changing the sign reports
        ' TotalDebit as a positive figure. Example: -40 becomes 40.
        mTotalDebit = mTotalDebit * (-1)

        xml1.WriteStartElement("NumberOfEntries")
        ' The Integer count reaches WriteString through the implicit conversion that Option Strict
        ' Off allows.
        xml1.WriteString(mNumberOfEntriesPCFFCT)
        xml1.WriteEndElement()

        ' Double.ToString with no format uses no group separator, so the only comma it can hold is
        ' a decimal comma under the current culture. The Replace turns that into the point that
        ' XML numbers need.
        sValor = mTotalDebit.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalDebit")
        xml1.WriteString(sValor)
        xml1.WriteEndElement()

        ' Write Total Credit:
        sValor = mTotalCredit.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalCredit")
        xml1.WriteString(sValor)
        xml1.WriteEndElement()

        ' Now output each line (PCFFCT)
        sTmp = xSAFT_USE(SAFT2.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        rsNORVALIA = xSAFT_USE(SAFT2.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sTrDPT = xSAFT_USE(SAFT2.fPCF999, "SHARE")
        sx_SetOrder(sx_TagArea("PCF9991"))

        sTr1 = xSAFT_USE(SAFT2.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))

        ' The invoice table is made current again before seeking, since the movement table was the
        ' last one opened. The handle is kept as an Object and converted to Short for sx_Select.
        sx_Select(CShort(sTmp))
        sx_SetSoftSeek(-1)
        sx_Seek(SAFT2.mStartDate)
        sx_SetSoftSeek(False)
        If sx_GetString("F_INV_DT") > SAFT2.mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' These SAFT2 totals are cleared for the second pass. mTotLiq was also used in the first
        ' pass, so its first-pass sum is dropped here.
        SAFT2.mTotGross = 0
        SAFT2.mTotDesct1 = 0
        SAFT2.mTotDesct2 = 0
        SAFT2.mTotLiq = 0
        SAFT2.mTotIva = 0

        SAFT2.mAccumDescontoDeLinha1 = 0
        SAFT2.mAccumDescontoGlobal1 = 0

        SAFT2.i = 0

        While sx_Eof() = 0
            If SAFT2.i Mod 10 = 0 Then
                System.Windows.Forms.Application.DoEvents()
            End If
            SAFT2.i += 1
            If SAFT2.mStop = True Then
                sx_CloseAll()
                sTmp = "***** Interrompido pelo Operador"
                xWriterBox(sTmp)
                btnCancel.Visible = False
                Exit Function
            End If

            ' mMovTotal adds up the written line amounts of the current document only, and it is
            ' cleared for each record read.
            SAFT2.mMovTotal = 0

            '--- Factura ---

            sCustomerID = ""
            sCodDes = ""

            SAFT2.mDocTp = sx_GetString("F_TYPE")       'Tipo de Documento
            sStatus = sx_GetString("F_STATUS")

            ' Only statuses B, C, D and X are written as Invoice elements, and numbers starting
            ' "ZZ" are left out, as in the first pass, so NumberOfEntries matches the elements
            ' written.
            If InStr("FCD$X", SAFT2.mDocTp) > 0 And InStr("BCDX", sStatus) > 0 And Mid(sx_GetString("F_NUMBER"), 1, 2) <> "ZZ" Then        'Só inclui os documentos com estado em "BCD ou X"
                ' sInvoiceType holds a Boolean inside an Object, and it decides at 353 whether
                ' anything is written for this record.
                sInvoiceType = True
                ' Both C and X map to the credit-note code NC. Only the five types let through by
                ' the filter are mapped, so sDocStr is always set for a written document.
                If SAFT2.mDocTp = "F" Then sDocStr = "FT"
                If SAFT2.mDocTp = "C" Then sDocStr = "NC"
                If SAFT2.mDocTp = "D" Then sDocStr = "ND"
                If SAFT2.mDocTp = "$" Then sDocStr = "FR"
                If SAFT2.mDocTp = "X" Then sDocStr = "NC"
                sCustomerID = Trim(sx_GetString("F_CLIENT"))        'Entidade
                sDescription = Trim(sx_GetString("F_NAME"))         'Descrição
                SAFT2.mNumber = sx_GetString("F_NUMBER")            'Número do documento
                sCodDes = Trim(sx_GetString("F_SIN"))
                ' mDate is always in yyyy-MM-dd form, so characters 6 and 7 give the two-digit
                ' month that is written as Period.
                SAFT2.mDate = Format(CDate(xx_GetDateString("F_INV_DT")), "yyyy-MM-dd")
                sPeriod = Mid(SAFT2.mDate, 6, 2)                     'Mês
                sSystemEntryDate = sx_GetString("F_DATE")           'Data de Criação na base de dados do documento
                ' A creation date with two leading blanks counts as empty, and the invoice date is
                ' then used with the stored F_TIME to build the yyyy-MM-ddThh:mm value.
                If Mid(sSystemEntryDate, 1, 2) = Space(2) Then
                    sSystemEntryDate = SAFT2.mDate & "T" & sx_GetString("F_TIME")
                Else
                    sSystemEntryDate = Format(CDate(xx_GetDateString("F_DATE")), "yyyy-MM-dd") & "T" & sx_GetString("F_TIME")
                End If
                sStatus = Trim(sx_GetString("F_STATUS"))            'Estado do documento
                sSourceID = Trim(sx_GetString("F_OPER"))            'Operador que aprovou o documento
                sSourceBill = Trim(sx_GetString("F_STAT_OP"))       'Utilizador que alterou o documento de estado
                ' The status-change date and user fill InvoiceStatusDate and the SourceID inside
                ' DocumentStatus. The approving operator from F_OPER goes into the document-level
                ' SourceID.
                sProcDt = Format(CDate(xx_GetDateString("F_STAT_DT")), "yyyy-MM-dd") & "T" & sx_GetString("F_STAT_HR")      'Data de alteração
                sHash = sx_GetString("F_HASH")

                sHashString = Trim(sx_GetString("F_HASH_STR"))

                mBrutoLiquido = sx_GetDouble("F_TOTLIQ")            'Total do documento
                mIVA_Amt = sx_GetDouble("F_IVA")                    'Total do IVA do documento
                mLiquido = mBrutoLiquido - mIVA_Amt

                sCurrency = sx_GetString("F_MOEDA")                 'Código da moeda
                sExchangeRate = sx_GetDouble("F_CAMBIO")            'Cambio
                sReason = Trim(sx_GetString("F_MOTIVO"))            'Motivo de anulação
                mRECVD = sx_GetDouble("F_RECVD")                    'Valor de recebimento
                SAFT2.mDownTp = sx_GetString("F_DOWN_TP")           'Tipo de desconto
                SAFT2.mDown = sx_GetDouble("F_DOWN")                'Valor de desconto global
                ' mDescontoGlobal starts out with the raw F_DOWN value. For each line that goes
                ' through xSAFT_CalcItem it is set back to zero first.
                SAFT2.mDescontoGlobal = SAFT2.mDown
                mDownX = sx_GetString("F_DOWN_X")

                'Morada de carga Delivery
                sLocation = Trim(sx_GetString("F_LOCAL"))

                'Retenções
                sTmpRETIVA = sx_GetString("F_RET_IND")
                sRetencaoPercentagem = sx_GetDouble("F_RET_PCT")      'Percentagem da retenção na fonte (ex: 11.5 ou 16.5)
                sRetencaoDescricao = sx_GetString("F_RET_DESC")       'Descrição da retenção na fonte

                sSerie = Trim(sx_GetString("F_SERIE"))

                sBITS = Trim(sx_GetString("F_BITS"))

                'Morada de carga Delivery
                If sLocation <> "00" Then
                    sShipFromaddr1 = Trim(sx_GetString("F_LADDR_1"))
                    sShipFromaddr2 = Trim(sx_GetString("F_LADDR_2"))
                    sShipFromcity = Trim(sx_GetString("F_LCITY"))
                    sShipFrompostal = Trim(sx_GetString("F_LPOSTAL"))
                    sShipFrompt_nm = Trim(sx_GetString("F_LPTL_NM"))
                    sShipFromcountry = Trim(sx_GetString("F_LCOUNTRY"))
                End If

                ' A blank F_CARG_DT is replaced by xNodate. That value, and any date string that
                ' starts with two blanks and a slash, is treated as no date, which leaves sCargMov
                ' empty.
                sTmpCARG_DT = If(Len(Trim(sx_GetString("F_CARG_DT"))) = 0, xNodate, xx_GetDateString("F_CARG_DT"))
                If Mid(sTmpCARG_DT, 1, 3) <> "  /" Then
                    sTmpCARG_HR = sx_GetString("F_CARG_HR")
                    If Len(Trim(sTmpCARG_HR)) = 0 Then sTmpCARG_HR = "00:00"
                    ' Single-digit hours get a leading zero. Example: "9:30" becomes "09:30", and
                    ' Mid keeps the first five characters.
                    If Mid(sTmpCARG_HR, 2, 1) = ":" Then
                        sTmpCARG_HR = Mid("0" + sTmpCARG_HR, 1, 5)
                    End If
                    ' The result is yyyy-MM-ddThh:mm:00Z. The Replace also turns a time stored
                    ' with a dot, such as "09.30", into "09:30".
                    sCargMov = Format(CDate(sTmpCARG_DT), "yyyy-MM-dd") & "T" & sTmpCARG_HR & ":" & "00" & "Z"
                    sCargMov = Replace(CStr(sCargMov), ".", ":")
                Else
                    sCargMov = ""
                End If

                ' The unloading date goes through the same no-date test. When there is a date,
                ' sDCargMov gets the plain date for DeliveryDate and sDCargMovTm gets the full
                ' timestamp for MovementEndTime. An unloading time that is blank becomes 00:00.
                sTmpDCARG_DT = If(Len(Trim(sx_GetString("F_DCARG_DT"))) = 0, xNodate, xx_GetDateString("F_DCARG_DT"))
                If Mid(sTmpDCARG_DT, 1, 3) <> "  /" Then
                    If Mid(sTmpDCARG_DT, 1, 2) = Space(2) Then
                        sDCargMov = ""
                    Else
                        sDCargMov = Format(CDate(sTmpDCARG_DT), "yyyy-MM-dd")
                    End If
                    If Len(Trim(sDCargMov)) = 0 Then
                        sDCargMovTm = ""
                    Else
                        sTmpDCARG_HR = sx_GetString("F_DCARG_HR")
                        If Len(Trim(sTmpDCARG_HR)) = 0 Then
                            sTmpDCARG_HR = "00:00"
                        End If
                        sDCargMovTm = (Format(CDate(xx_GetDateString("F_DCARG_DT")), "yyyy-MM-dd") & "T" & sTmpDCARG_HR) & ":" & "00" & "Z"
                        sDCargMovTm = Replace(CStr(sDCargMovTm), ".", ":")
                    End If
                Else
                    sDCargMov = ""
                    sDCargMovTm = ""
                End If

                ' Type "2" marks the global discount as a percentage of the net. Example: a gross
                ' of 123.00 with VAT of 23.00 and F_DOWN 5 gives 100.00 × 0.05 = 5.00000. Any
                ' other type, or a zero F_DOWN, gives no document-level discount.
                If SAFT2.mDownTp = "2" And SAFT2.mDown <> 0 Then
                    SAFT2.mDesctGlobal = xSAFT_Round(((mBrutoLiquido - mIVA_Amt) * (SAFT2.mDown / 100)), 5)
                Else
                    SAFT2.mDesctGlobal = 0
                End If

                ' A receipt date is formatted only when an amount was received and the stored date
                ' is not blank. Otherwise PaymentDate is written as an empty string.
                If mRECVD <> 0 Then
                    If Mid(sx_GetString("F_RECVD_DT"), 1, 2) = Space(2) Then
                        sRECVD_DT = ""
                    Else
                        sRECVD_DT = Format(CDate(xx_GetDateString("F_RECVD_DT")), "yyyy-MM-dd")
                    End If
                Else
                    sRECVD_DT = ""
                End If

                If Mid(sx_GetString("F_PREV_DT"), 1, 2) = Space(2) Then
                    sPREV_DT = ""
                Else
                    sPREV_DT = Format(CDate(xx_GetDateString("F_PREV_DT")), "yyyy-MM-dd")
                End If

                ' Documents other than $ and X, and any document with location "00", read the
                ' customer record for the ship-to address.
                If ((SAFT2.mDocTp = "$") Or (SAFT2.mDocTp = "X")) And sLocation <> "00" Then
                    sx_Select(CShort(sTrDPT))
                Else
                    sx_Select(CShort(rsNORVALIA))
                    ' This is an exact seek on the customer code, because soft seek was switched
                    ' off after the range seek.
                    sx_Seek(sCustomerID)

                    sEndereco = Trim(sx_GetString("C_ADDR_1")) & " " & Trim(sx_GetString("C_ADDR_2"))
                    sShipTocity = Trim(sx_GetString("C_CITY"))
                    sShipTopostal = Trim(sx_GetString("C_POSTAL")) & " " & Trim(sx_GetString("C_PTL_NM"))
                    ' The postal code and place name are padded with blanks or cut to exactly 20
                    ' characters. Example: "1000-001 Lisboa" gets five trailing blanks.
                    sShipTopostal = Mid(sShipTopostal + Space(20), 1, 20)
                    sShipTocountry = Trim(sx_GetString("C_COUNTRY"))
                End If

                ' The invoice table is made current again so that later code which relies on it
                ' works on the document table.
                sx_Select(CShort(sTmp))             'Volta à tabela de documentos

            Else
                sInvoiceType = False                'Não são documentos do estado B,C,D ou X
            End If

            If sInvoiceType = True Then
                '************************** INVOICE NO *************************************************
                If sStatus = "D" Then
                    SAFT2.mAnuladoSemLinhas = True
                    sx_Select(CShort(sTr1))
                    sx_Seek("2" & SAFT2.mNumber)
                    While (sx_GetString("A_TYPE") = "2") And (sx_GetString("A_NUMBER") = SAFT2.mNumber) And (sx_Eof() = 0)
                        SAFT2.mProduct = Trim(sx_GetString("A_PRODUCT"))
                        iQuant = sx_GetDouble("A_QUANT")
                        iUnit = sx_GetDouble("A_UNIT")
                        If (Len(Trim(SAFT2.mProduct)) > 0) And (iQuant <> 0) And (iUnit <> 0) Then SAFT2.mAnuladoSemLinhas = False
                        If Len(Trim(SAFT2.mProduct)) > 0 Then SAFT2.mAnuladoSemLinhas = False
                        sx_Skip(1)
                    End While
                End If

                xml1.WriteStartElement("Invoice")
                xml1.WriteStartElement("InvoiceNo")

                ' The third character of the number is kept as the series letter. A "-" there is
                ' replaced by the text of the sAno box. Example: "FTA00012" gives "FT A/00012",
                ' where characters 4 to 8 are the sequence.
                sPCFFCTIVA = Mid(SAFT2.mNumber, 3, 1)
                If sPCFFCTIVA = "-" Then sPCFFCTIVA = sAno.Text

                sDocumentNumber = Trim(Mid(SAFT2.mNumber, 1, 2) + Space(1) & sPCFFCTIVA & "/" & Mid(SAFT2.mNumber, 4, 5))

                xml1.WriteString(sDocumentNumber)                   '-- Prefixo da série mais o nº Doc.
                xml1.WriteEndElement()

                xml1.WriteStartElement("ATCUD")
                ' The year is taken from the first four characters of mDate. From the year in the
                ' test onward, ATCUD is F_SERIE, a dash and the five-digit sequence, such as
                ' "ABC-00012". Earlier documents get "0".
                If CDbl(Mid(SAFT2.mDate, 1, 4)) >= 2023 Then
                    xml1.WriteString(sSerie + "-" + Mid(SAFT2.mNumber, 4, 5))         'ATCUD = Serie + "-" + Sequencia
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()

                xml1.WriteStartElement("DocumentStatus")
                ' Only status D is reported as cancelled ("A"). Every other status that passes the
                ' filter is written as normal ("N"). The Reason element is written only for
                ' cancelled documents.
                If sStatus = "D" Then                           'Anulado 
                    xml1.WriteStartElement("InvoiceStatus")
                    xml1.WriteString("A")                           'Anulado
                    xml1.WriteEndElement()
                Else                                            'Criado/Aprovado
                    xml1.WriteStartElement("InvoiceStatus")
                    xml1.WriteString("N")                           'Normal
                    xml1.WriteEndElement()
                End If

                xml1.WriteStartElement("InvoiceStatusDate")
                xml1.WriteString(sProcDt)
                xml1.WriteEndElement()

                If sStatus = "D" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString(sReason)
                    xml1.WriteEndElement()
                End If
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(sSourceBill)
                xml1.WriteEndElement()

                xml1.WriteStartElement("SourceBilling")
                xml1.WriteString("P")
                xml1.WriteEndElement()

                xml1.WriteEndElement()

                '****************************************************************
                iCount = Len(Trim(sHash))
                ' A blank stored hash is written as "0", so the Hash element is never empty.
                ' HashControl is always "1".
                xml1.WriteStartElement("Hash")
                If Len(Trim(sHash)) > 0 Then
                    xml1.WriteString(Trim(sHash))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()

                xml1.WriteStartElement("HashControl")
                xml1.WriteString("1")
                xml1.WriteEndElement()

                xml1.WriteStartElement("Period")                   'Mês
                xml1.WriteString(sPeriod)
                xml1.WriteEndElement()

                xml1.WriteStartElement("InvoiceDate")               'Data FT
                xml1.WriteString(SAFT2.mDate)
                xml1.WriteEndElement()

                xml1.WriteStartElement("InvoiceType")
                xml1.WriteString(sDocStr)
                xml1.WriteEndElement()

                'INICIO SpecialRegimes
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
                'FIM SpecialRegimes

                xml1.WriteStartElement("SourceID")
                xml1.WriteString(sSourceID)                     'Aprovador
                xml1.WriteEndElement()

                xml1.WriteStartElement("SystemEntryDate")
                xml1.WriteString(sSystemEntryDate)
                xml1.WriteEndElement()

                ' For the customer code "99999999", the tax number in F_SIN is written as
                ' CustomerID instead. This does not happen when F_SIN is "999999990", and then the
                ' code itself is kept.
                If sCustomerID = "99999999" And sCodDes <> "999999990" Then
                    xml1.WriteStartElement("CustomerID")
                    xml1.WriteString(Trim(sCodDes))
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("CustomerID")
                    xml1.WriteString(Trim(sCustomerID))
                    xml1.WriteEndElement()
                End If

                'INICIO ShipTo
                xml1.WriteStartElement("ShipTo")

                If Len(Trim(sShipToaddr1)) > 0 Then
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString(sShipToaddr1)
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString("Morada do Cliente")
                    xml1.WriteEndElement()
                End If

                ' DeliveryDate is the unloading date when there is one, and otherwise the invoice
                ' date.
                If Len(Trim(sDCargMov)) > 0 Then
                    xml1.WriteStartElement("DeliveryDate")      'Data de carga ou data de descarga
                    xml1.WriteString(sDCargMov)
                    xml1.WriteEndElement()
                Else
                    xml1.WriteStartElement("DeliveryDate")      'Data fatura
                    xml1.WriteString(SAFT2.mDate)
                    xml1.WriteEndElement()
                End If

                ' Location "00" uses the customer address read at 340. Other locations use the
                ' document's loading address, where the two address lines are joined with no
                ' separator and the postal code and place name are joined with a space.
                If sLocation = "00" Then
                    xml1.WriteStartElement("Address")
                    GravaAddressDetails(xml1, sEndereco, sShipTocity, sShipTopostal, sShipTocountry)
                    xml1.WriteEndElement()
                Else
                    sFromAddress = Trim(sShipFromaddr1) & Trim(sShipFromaddr2)
                    sFromCity = Trim(sShipFrompostal) & " " & Trim(sShipFrompt_nm)

                    xml1.WriteStartElement("Address")
                    GravaAddressDetails(xml1, sFromAddress, sShipFromcity, sFromCity, sShipFromcountry)
                    xml1.WriteEndElement()
                End If
                xml1.WriteEndElement()
                'FIM ShipTo

                'INICIO ShipFrom
                xml1.WriteStartElement("ShipFrom")
                xml1.WriteStartElement("DeliveryID")
                xml1.WriteString("0")
                xml1.WriteEndElement()

                xml1.WriteStartElement("DeliveryDate")
                xml1.WriteString(SAFT2.mDate)
                xml1.WriteEndElement()

                xml1.WriteStartElement("Address")
                ' ShipFrom always uses the company address kept in SAFT2, with a fixed country of
                ' PT and DeliveryID "0".
                GravaAddressDetails(xml1, SAFT2.mOurAddr, SAFT2.mOurCity, SAFT2.mOurPostal, "PT")
                xml1.WriteEndElement()

                xml1.WriteEndElement()
                'FIM ShipFrom

                If Len(Trim(sDCargMovTm)) > 0 Then
                    xml1.WriteStartElement("MovementEndTime")
                    xml1.WriteString(sDCargMovTm)
                    xml1.WriteEndElement()
                End If

                If Mid(sCargMov, 1, 4) <> "0001" And Len(Trim(sCargMov)) > 0 Then      'para evitar data = 0001-01-01 em documentos de venda com estado=D sem data de criação
                    xml1.WriteStartElement("MovementStartTime")
                    xml1.WriteString(sCargMov)
                    xml1.WriteEndElement()
                End If

                ' A cancelled document that has no product lines gets no Line elements, but its
                ' DocumentTotals are still written below from the header amounts.
                If sStatus = "D" And SAFT2.mAnuladoSemLinhas = True Then
                    'Não faz nada se anulado sem linhas
                Else
                    sx_Select(CShort(sTr1))
                    sx_Seek("2" & SAFT2.mNumber)                                        'PCFMOVB = "2" & Documento & Produto & Loc

                    ' SAFT2.i is shared with the document loop, so the DoEvents count starts again
                    ' for each document's lines.
                    SAFT2.i = 0
                    ' Numbering starts at 1000 so that Mid(…, 2, 3) gives three digits with zero
                    ' padding. The first line becomes "001", then "002", and so on. The 1000th
                    ' line of a document would give 2000 and so "000".
                    iLineNumber = 1000
                    While (sx_GetString("A_TYPE") = "2") And (sx_GetString("A_NUMBER") = SAFT2.mNumber) And (sx_Eof() = 0)
                        If SAFT2.i Mod 10 = 0 Then
                            System.Windows.Forms.Application.DoEvents()
                        End If
                        SAFT2.i += 1
                        If SAFT2.mStop = True Then
                            sx_CloseAll()
                            sTmp = "***** Interrompido pelo Operador"
                            xWriterBox(sTmp)
                            btnCancel.Visible = False
                            Exit Function
                        End If

                        ' Write Products Sold:
                        'INICIO Line
                        SAFT2.mProduct = Trim(sx_GetString("A_PRODUCT"))
                        mDesctStr = Trim(sx_GetString("A_DESC_1"))      'Descrição
                        sLinha = Trim(sx_GetString("A_LINHA"))
                        sOriginatingON = sx_GetString("A_GUIANUM")                      'Nº de guia de transporte Originating On
                        sEncNum = sx_GetString("A_ENCNUM")                              'Nº de encomenda Order Reference

                        iQuant = sx_GetDouble("A_QUANT")            'quantidade
                        iUnit = sx_GetDouble("A_UNIT")              'preço unitário
                        mDescontoDeLinha = sx_GetDouble("A_DESCT")
                        mDescontoDeLinha2 = sx_GetDouble("A_DESCT2")
                        mDescontoDeLinha3 = sx_GetDouble("A_DESCT3")
                        mDescontoDeLinha4 = sx_GetDouble("A_DESCT4")
                        sIvaLine = sx_GetString("A_IVA_TP")
                        mIvaPercent = sx_GetDouble("A_IVA")
                        ' The VAT rate is read twice, as a number for the rate comparisons and as
                        ' text.
                        sIVA = sx_GetString("A_IVA")
                        mRound = sx_GetInteger("A_ROUND")
                        sMoeda = sx_GetString("A_MOEDA")
                        Dim sLineExchangeRate As Double = sx_GetDouble("A_CAMBIO")
                        sEcovalor = sx_GetDouble("A_ECOVALOR")
                        sUnit = Trim(sx_GetString("A_UN"))          'Unidade de medida

                        sDocTp = sx_GetString("A_DOC_TP")            'B - Consignação em armazém
                        sAlterType = sx_GetString("A_STOCK_TP")      'S - Saída de artigos de um armazém  ; E - Entrada de artigos de um armazém

                        sMotivoExencaoIVA = sx_GetString("A_INV_CR")    'Código regra de creditar (simples)
                        sObs = sx_GetString("A_OBS")
                        sIsento = sx_GetString("A_ISENTO")
                        sEco = (iQuant * sEcovalor)
                        ' The value read from A_OBS is replaced by the text that
                        ' xGetTaxExemptionReason looks up from the A_ISENTO code. That looked-up
                        ' text is what TaxExemptionReason writes.
                        sObs = xGetTaxExemptionReason(sIsento)          'Motivo da isenção

                        iLineNumber = iLineNumber + 1
                        sLineNumber = Mid(CStr(iLineNumber), 2, 3)

                        ' A line with no product and a zero quantity or a zero price is taken as a
                        ' text-only line. No Line element is written, and it adds zero amounts and
                        ' zero VAT to the totals at 836.
                        If (Len(Trim(SAFT2.mProduct)) = 0) And ((iQuant = 0) Or (iUnit = 0)) Then
                            SAFT2.mGross = 0 : SAFT2.mDesctAmt = 0 : SAFT2.mLiq = 0 : mIVAamtINV = 0
                        Else
                            ' These fields are cleared before xSAFT_CalcItem. The values read
                            ' after the call (mIvaAmt, mDescontoGlobal, mUnitAfterDiscount,
                            ' mDesctAmt, mGross, mLiq) are those it leaves. The rounding argument
                            ' comes from the sRound box on the form, not from the line's A_ROUND.
                            SAFT2.mDescontoDeLinha = 0
                            SAFT2.mDescontoGlobal = 0
                            SAFT2.mIvaAmt = 0
                            xSAFT_CalcItem(CDbl(iQuant), CDbl(iUnit), CDbl(mDescontoDeLinha), CDbl(mDescontoDeLinha2), CDbl(mDescontoDeLinha3), CDbl(mDescontoDeLinha4), CStr(sIvaLine), CDbl(mIvaPercent), CStr(sMoeda), sLineExchangeRate, CInt(sRound.Text))
                            mIVAamtINV = SAFT2.mIvaAmt

                            ' The global discount is added up over all written lines of the run
                            ' and rounded to two decimals at each step.
                            SAFT2.mAccumDescontoGlobal1 = xSAFT_Round(SAFT2.mAccumDescontoGlobal1 + SAFT2.mDescontoGlobal, 2)

                            xml1.WriteStartElement("Line")
                            xml1.WriteStartElement("LineNumber")
                            xml1.WriteString((sLineNumber))
                            xml1.WriteEndElement()

                            '----------------------------------------------------------------------------------------------------
                            'Order References
                            '----------------------------------------------------------------------------------------------------
                            '--<OrderReferences>
                            '--  <OriginatingON>Encomenda</OriginatingON>
                            '--  <OrderDate>2019-01-01</OrderDate>
                            '--</OrderReferences>
                            '----------------------------------------------------------------------------------------------------

                            If (Len(Trim(sOriginatingON)) > 0) Or (Len(Trim(sEncNum)) > 0) Then
                                xml1.WriteStartElement("OrderReferences")
                                xml1.WriteStartElement("OriginatingON")
                                If Len(Trim(sOriginatingON)) > 0 Then
                                    xml1.WriteString(Trim(sOriginatingON))       'Nº de guia de transporte
                                Else
                                    xml1.WriteString(Trim(sEncNum))          'Nº da encomenda de cliente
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
                            xml1.WriteString(Trim(mDesctStr))
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("Quantity")          'quantidade a faturar
                            ' iQuant holds a Double inside an Object, so ToString gives its
                            ' culture-formatted text, and the decimal comma is then turned into a
                            ' point.
                            sValor = iQuant.ToString.Replace(",", ".")
                            xml1.WriteString(sValor)
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("UnitOfMeasure")
                            ' A blank unit of measure is written as "UN".
                            If Len(Trim(sUnit)) > 0 Then
                                xml1.WriteString(Trim(sUnit))
                            Else
                                xml1.WriteString("UN")
                            End If
                            xml1.WriteEndElement()

                            'Desconto Global
                            If SAFT2.mDownTp = "2" Then
                                SAFT2.mDesctGlobal = Math.Round(SAFT2.mUnitAfterDiscount * (SAFT2.mDown / 100), 2)
                            Else
                                SAFT2.mDesctGlobal = 0
                            End If

                            ' For down type "2" (a percentage), the global discount is taken per
                            ' unit, to 2 decimals, from the price after line discounts. Example:
                            ' 10.00 with F_DOWN 5 gives 0.50, so UnitPrice is 9.50. Any other type
                            ' gives no discount. This recomputation replaces the document-level
                            ' value set at 303, so after any written line mDesctGlobal holds that
                            ' line's per-unit figure.
                            Dim sSAFT_UnitPrice As Double = SAFT2.mUnitAfterDiscount - SAFT2.mDesctGlobal

                            xml1.WriteStartElement("UnitPrice")     'preço unitário
                            ' The format gives five decimals and at least one integer digit.
                            ' Example: 9.5 becomes "9.50000".
                            sValor = sSAFT_UnitPrice.ToString("#####0.00000").Replace(",", ".")
                            xml1.WriteString(sValor)
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("TaxPointDate")
                            xml1.WriteString(SAFT2.mDate)
                            xml1.WriteEndElement()

                            ' References is written only for lines with an A_INV_CR code. A stock
                            ' type of "S" gives the return reason, and any other type gives the
                            ' price-adjustment reason.
                            If Len(Trim(sMotivoExencaoIVA)) > 0 Then
                                xml1.WriteStartElement("References")
                                xml1.WriteStartElement("Reference")
                                xml1.WriteString(sMotivoExencaoIVA)             'Consignação/Devoluções/Acerto de Preço
                                xml1.WriteEndElement()
                                xml1.WriteStartElement("Reason")
                                If sAlterType = "S" Then
                                    xml1.WriteString("Devolução")
                                Else
                                    xml1.WriteString("Acerto de Preços")
                                End If
                                xml1.WriteEndElement()
                                xml1.WriteEndElement()
                            End If


                            xml1.WriteStartElement("Description")
                            xml1.WriteString(Trim(mDesctStr))      'item description
                            xml1.WriteEndElement()

                            ' Serial numbers are not kept, so this element is always set to zero
                            xml1.WriteStartElement("ProductSerialNumber")
                            xml1.WriteStartElement("SerialNumber")
                            xml1.WriteString("0")
                            xml1.WriteEndElement()
                            xml1.WriteEndElement()

                            ' The line amount is the unit price after line and global discounts
                            ' multiplied by the quantity. Example: 9.50 × 3 = 28.5, written as
                            ' "28.50000".
                            mnDebitAmount = sSAFT_UnitPrice * iQuant   'gross Total
                            SAFT2.mMovTotal += mnDebitAmount

                            ' The side is chosen by the line's own A_DOC_TP. A line of type "C"
                            ' goes to DebitAmount and every other line goes to CreditAmount,
                            ' whatever the document type.
                            If sDocTp = "C" Then
                                ' for notas de Credito and Quantidade Negativa
                                xml1.WriteStartElement("DebitAmount")
                                sValor = mnDebitAmount.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(sValor)
                                xml1.WriteEndElement()
                            Else
                                ' for notas de Debito and Quantidade Positiva
                                xml1.WriteStartElement("CreditAmount")
                                sValor = mnDebitAmount.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(sValor)
                                xml1.WriteEndElement()
                            End If

                            xml1.WriteStartElement("Tax")
                            xml1.WriteStartElement("TaxType")
                            xml1.WriteString("IVA")
                            xml1.WriteEndElement()
                            xml1.WriteStartElement("TaxCountryRegion")
                            xml1.WriteString("PT")
                            xml1.WriteEndElement()

                            ' Rates 20, 21 and 23 map to NOR, 13 and 12 to INT, 6 and 5 to RED,
                            ' and 0 to ISE. For any other rate the message box is told and no
                            ' TaxCode or TaxPercentage is written, but the Tax element is still
                            ' closed.
                            If mIvaPercent = 20 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("20")                             'iva
                                xml1.WriteEndElement()

                            ElseIf mIvaPercent = 21 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("21")                             'iva
                                xml1.WriteEndElement()
                            ElseIf mIvaPercent = 23 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("23")                             'iva
                                xml1.WriteEndElement()

                            ElseIf mIvaPercent = 13 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("13")                             'iva
                                xml1.WriteEndElement()
                            ElseIf mIvaPercent = 12 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("12")                             'iva
                                xml1.WriteEndElement()

                            ElseIf mIvaPercent = 6 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("6")                             'iva
                                xml1.WriteEndElement()
                            ElseIf mIvaPercent = 5 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("5")                             'iva
                                xml1.WriteEndElement()
                            ElseIf mIvaPercent = 0 Then
                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("ISE")
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("0")
                                xml1.WriteEndElement()
                            Else
                                xWriterBox("Item de " & SAFT2.mNumber & " com Iva inválido a " & mIvaPercent)
                            End If

                            xml1.WriteEndElement()

                            ' Exemption reason and code are written only for lines at 0% VAT.
                            If mIvaPercent = 0 Then
                                xml1.WriteStartElement("TaxExemptionReason")
                                xml1.WriteString(Trim(sObs))   'Motivo de isenção
                                xml1.WriteEndElement()

                                xml1.WriteStartElement("TaxExemptionCode")
                                xml1.WriteString(sIsento)
                                xml1.WriteEndElement()
                            End If

                            ' The settlement amount is the line discount amount plus the per-unit
                            ' global discount times the quantity. Example: mDesctAmt 2.00 with
                            ' 0.50 × 3 gives 3.5.
                            mDesctValue = SAFT2.mDesctGlobal * iQuant
                            mnSettlementAmount = SAFT2.mDesctAmt + mDesctValue

                            xml1.WriteStartElement("SettlementAmount")
                            sValor = mnSettlementAmount.ToString.Replace(",", ".")
                            xml1.WriteString(sValor)
                            xml1.WriteEndElement()

                            xml1.WriteEndElement()
                        End If
                        'FIM Line

                        If sStatus <> "D" Then
                            If sDocTp = "C" Then
                                SAFT2.mTotGross = SAFT2.mTotGross - SAFT2.mGross
                                SAFT2.mTotDesct1 -= sTotalDiscount1
                                SAFT2.mTotLiq = SAFT2.mTotLiq - SAFT2.mLiq
                                mIVAtotINV = mIVAtotINV - mIVAamtINV
                            Else
                                SAFT2.mTotGross = SAFT2.mTotGross + SAFT2.mGross
                                SAFT2.mTotDesct1 += sTotalDiscount1
                                SAFT2.mTotLiq = SAFT2.mTotLiq + SAFT2.mLiq
                                mIVAtotINV = mIVAtotINV + mIVAamtINV
                            End If
                        End If
                        sx_Skip(1)
                    End While
                End If

                ' The document totals come from the header fields, not from the sums of the lines,
                ' and are rounded to two decimals. Example: 123.00 gross and 23.00 VAT give
                ' TaxPayable 23.00, NetTotal 100.00 and GrossTotal 123.00.
                xml1.WriteStartElement("DocumentTotals")

                'INICIO TaxPayable
                xml1.WriteStartElement("TaxPayable")
                mTaxPayable = Math.Round(mIVA_Amt, 2)
                sValor = mTaxPayable.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(sValor)
                xml1.WriteEndElement()
                'FIM TaxPayable

                xml1.WriteStartElement("NetTotal")
                sNetTotal = mBrutoLiquido - mIVA_Amt
                mNetTotal = Math.Round(sNetTotal, 2)
                sValor = mNetTotal.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(sValor)
                xml1.WriteEndElement()

                xml1.WriteStartElement("GrossTotal")
                mGrossTotal = Math.Round(mBrutoLiquido, 2)
                sValor = mGrossTotal.ToString("#######0.00").Replace(",", ".")
                xml1.WriteString(sValor)
                xml1.WriteEndElement()

                ' sExchangeRate holds F_CAMBIO, a Double, so a zero rate gives Infinity rather
                ' than an error. Example: 123.00 / 1.1 gives 111.81818.
                If sCurrency <> "EUR" Then
                    xml1.WriteStartElement("Currency")
                    xml1.WriteStartElement("CurrencyCode")
                    xml1.WriteString(sCurrency)
                    xml1.WriteEndElement()
                    sCurrencyAmount = xSAFT_Round(mBrutoLiquido / sExchangeRate, 5).ToString.Replace(",", ".")
                    xml1.WriteStartElement("CurrencyAmount")
                    xml1.WriteString(sCurrencyAmount)
                    xml1.WriteEndElement()
                    sExchangeStr = sExchangeRate.ToString.Replace(",", ".")
                    xml1.WriteStartElement("ExchangeRate")
                    xml1.WriteString(sExchangeStr)
                    xml1.WriteEndElement()
                    sCurrencyAmount = xSAFT_Round(mBrutoLiquido / sExchangeRate, 5).ToString.Replace(",", ".")
                    xml1.WriteStartElement("CurrencyDebitAmount")
                    xml1.WriteString(sCurrencyAmount)
                    xml1.WriteEndElement()

                    xml1.WriteEndElement()
                End If

                'Inicio Payment
                If (mRECVD > 0) Then
                    xml1.WriteStartElement("Payment")
                    xml1.WriteStartElement("PaymentMechanism")
                    xml1.WriteString("CH")
                    xml1.WriteEndElement()

                    sPaymentAmount = mRECVD.ToString.Replace(",", ".")
                    xml1.WriteStartElement("PaymentAmount")
                    xml1.WriteString(sPaymentAmount)
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("PaymentDate")
                    xml1.WriteString(sRECVD_DT)
                    xml1.WriteEndElement()
                    xml1.WriteEndElement()
                End If
                'Fim payment

                xml1.WriteEndElement()

                ' The withholding is charged on the net, not the gross. Example: a net of 200.00
                ' at 16.5% gives 33.00. It is written only when F_RET_IND is "S".
                If sTmpRETIVA = "S" Then
                    sRetencao = CDbl(Math.Round(((mLiquido * sRetencaoPercentagem) / 100), 2)).ToString("#######0.00").Replace(",", ".")
                    xml1.WriteStartElement("WithholdingTax")
                    xml1.WriteStartElement("WithholdingTaxType")
                    xml1.WriteString("IRC")
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("WithholdingTaxDescription")
                    xml1.WriteString(sRetencaoDescricao)
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("WithholdingTaxAmount")
                    xml1.WriteString(sRetencao)
                    xml1.WriteEndElement()

                    xml1.WriteEndElement()
                End If

                ' This closes the Invoice element opened at 369.
                xml1.WriteEndElement()

            End If
            ' This runs for every record read, written or not. For a written document with written
            ' lines, mDesctGlobal holds the last line's per-unit figure. For a skipped record it
            ' still holds whatever the last handled record left.
            SAFT2.mTotDesct2 = SAFT2.mTotDesct2 + SAFT2.mDesctGlobal

            ' The line loop left the movement table current, so the invoice table is selected
            ' again before the skip. The date check then stops the loop at the first record past
            ' the range.
            sx_Select(CShort(sTmp))
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("F_INV_DT") > SAFT2.mEndDate Then
                    sx_GoBottom()           'To Force a Quit on next loop
                    sx_Skip(1)
                End If
            End If

        End While
        sx_CloseAll()

        ' Reaching this point means both passes finished without a cancel, so the caller receives
        ' True.
        Return True

    End Function
End Class
