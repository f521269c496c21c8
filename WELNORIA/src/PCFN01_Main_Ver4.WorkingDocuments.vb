' Writes the quotes in the PCFORC/PCFITE tables to the XML writer as SAF-T style working-document
' elements, with a progress log shown in the form's box. The first pass reads only the PCFORC
' headers in the date range from sDt1 to sDt2 and writes NumberOfEntries, TotalDebit and
' TotalCredit. The second pass reopens both tables and writes one WorkDocument per included
' header, with its items read from PCFITE by quote number. Both passes skip numbers starting "ZZ"
' and status "A". They share form fields (mStop, mNumber, mProduct, mUnit and the mDesct fields),
' and each pass checks mStop so the operator can cancel.
Imports System.Xml

Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes into whatever element xml1 currently has open, the three summary elements first and
    ''' then the WorkDocument elements. It leaves xml1's open element unchanged unless the operator
    ''' cancels.
    ''' </summary>
    Public Function xCreateWorkingDocuments(ByVal xml1 As Xml.XmlTextWriter)

        '
        'WORKING DOCUMENTS
        '
        Dim sTemp, sTemp2, sTemp3, sTemp4, sTemp5, vStatus As Object
        Dim vStatusDoc As String
        Dim vWorkDocument As Object

        Dim vDocumentNumber As Object
        Dim sLine, sLinha, sMes As Object
        Dim sDocType As String
        Dim sData, sCliente, sSystemEntryDate, sOperador, sSourceID, sStatDate, sHash, sHashNumber, sSerie As Object

        Dim dTotLiq, dIva, dCambio As Double

        Dim vBrotal As Object
        Dim vTotLiq As Double
        Dim vCurrencyAmount As Object

        'LINHAS
        Dim sDescr, sUnidade, sIsento, dIvaLin As Object
        Dim dQuant, dSubTotal, dTotal As Double
        Dim sMotivo, vMotivoLin As Object
        Dim vIsento, vExemption As Object
        Dim vMoeda As Object
        Dim mLinhas As Object
        Dim vOrigOn As Object, vProduto As Object

        Dim vBool As Object

        'Special Header
        Dim vGrossTotal As Double
        Dim vGrossTotal_Eur As Object
        Dim wTot As Object

        Dim vConserta As Object
        '
        ' Choose Store Date
        '
        Dim pData01 As Object = SAFT1.xSAFT_DTOS(sDt1.Value)
        ' These two bounds are compared with K_ORC_DT in both passes, so the PCFORC3 order must
        ' sort headers by that date for the range checks to end the loops.
        Dim pData02 As Object = SAFT1.xSAFT_DTOS(sDt2.Value)

        '

        mNumberOfEntriesPCFORC = 0
        ' mTotalDebitPCFORC is not added to anywhere in this method, so TotalDebit is written as
        ' this reset value of 0.
        mTotalCreditPCFORC = 0
        mTotalDebitPCFORC = 0
        mLinhas = 0
        sTemp5 = 0

        Me.xWriterBox(" ")
        Me.xWriterBox("CABEÇALHO DOS ORÇAMENTOS")
        Me.xWriterBox("========================")

        '
        'Look at Cabeçalho of PCFORC
        '
        Dim pFile01 As Object = SAFT1.xSAFT_USE(fPCFORC, "SHARE")
        ' Soft seek puts the cursor on the first header whose key is at or after pData01 when no
        ' exact match exists, so the scan starts at the beginning of the range.
        sx_SetOrder(sx_TagArea("PCFORC3"))
        sx_SetSoftSeek(True)
        sx_Seek(pData01)
        sx_SetSoftSeek(False)

        ' If the first header found is already past the end date, GoBottom followed by Skip(1)
        ' moves to EOF, and the loop below does not run.
        If sx_GetString("K_ORC_DT") > pData02 Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        Dim mCont1 As Object = 0
        Do While sx_Eof() = 0
            ' Yielding to the message loop every tenth record is what lets a click on the cancel
            ' button set mStop while this loop is running.
            If mCont1 Mod 10 = 0 Then System.Windows.Forms.Application.DoEvents()
            mCont1 = mCont1 + 1
            ' On cancel, mStop is reset to False so the next run starts clean, and the method ends
            ' before any total is written.
            If mStop = True Then
                sx_CloseAll()
                sTemp = "***** Interrompido pelo Operador"
                Me.xWriterBox(sTemp)
                btnCancel.Visible = False
                mStop = False

                Exit Function
            End If

            'Orçamentos canceladas
            '2. Orçamentos Canceladas
            'ZZ = Distribuição

            If Not (Mid(sx_GetString("K_ORCAM"), 1, 2) = "ZZ" Or sx_GetString("K_STATUS") = "A") Then

                ' Only included headers are tested against the end date, so an excluded header
                ' past pData02 is skipped and the loop ends at the next included one.
                If sx_GetString("K_ORC_DT") > pData02 Then
                    sx_GoBottom()
                    sx_Skip(1)
                    Exit Do
                End If
                mNumberOfEntriesPCFORC = mNumberOfEntriesPCFORC + 1
                mNumber = sx_GetString("K_ORCAM")
                sData = Dranovik4.xx_GetDateString("K_ORC_DT")
                mGross = sx_GetDouble("K_GROSS")   'Brutal
                sTemp2 = sx_GetDouble("K_TOTDES")   'Desc1
                ' Gross minus total discount, without tax, is the amount counted. For example,
                ' K_GROSS 100 and K_TOTDES 15 add 85 to mTotalCreditPCFORC.
                sTemp3 = mGross - sTemp2
                sTemp4 = sx_GetDouble("K_IVA")

                Me.xWriterBox(mNumber + " " + sData + ": " + sTemp3.ToString)
                mTotalCreditPCFORC = mTotalCreditPCFORC + sTemp3

            End If

            sx_Skip(1)

        Loop

        '
        sx_CloseAll()

        Me.xWriterBox(" ")
        ' This pass-one total is logged so it can be compared with the "2." total logged at the
        ' end of the second pass.
        Me.xWriterBox("1. TOTAL s/IVA " & Math.Round(mTotalCreditPCFORC, 2).ToString)
        pBar1.Value = 60
        pBar1.Refresh()

        xml1.WriteStartElement("NumberOfEntries")
        xml1.WriteString(Me.mNumberOfEntriesPCFORC)
        xml1.WriteEndElement()

        ' The comma is replaced with a dot so that a comma-decimal culture still gives a
        ' dot-decimal number in the XML.
        vBrotal = Me.mTotalDebitPCFORC.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalDebit")
        xml1.WriteString(vBrotal)
        xml1.WriteEndElement()


        vBrotal = Me.mTotalCreditPCFORC.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalCredit")
        xml1.WriteString(vBrotal)
        xml1.WriteEndElement()

        '
        'Invoice Line
        '
        pFile01 = SAFT1.xSAFT_USE(fPCFORC, "RW")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        Dim pFile02 As Object = SAFT1.xSAFT_USE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))

        ' PCFITE is current after it was opened, so PCFORC must be selected again before the soft
        ' seek on the date.
        sx_Select(pFile01)
        sx_SetSoftSeek(True)
        sx_Seek(pData01)
        sx_SetSoftSeek(False)
        If sx_GetString("K_ORC_DT") > pData02 Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' Both control totals add the same line amount, and only the debit total is logged at the
        ' end.
        Dim vControlLineCredit As Object = 0
        Dim vControlLineDebit As Object = 0
        Dim mContLin As Object = 0

        Me.xWriterBox(" ")
        Me.xWriterBox("LINHAS DOS ORÇAMENTOS")
        Me.xWriterBox("=====================")

        mCont1 = 0
        Do While sx_Eof() = 0
            If mCont1 Mod 10 = 0 Then System.Windows.Forms.Application.DoEvents()
            mCont1 = mCont1 + 1
            If mStop = True Then
                sx_CloseAll()
                sTemp = "***** Interrompido pelo Operador"
                Me.xWriterBox(sTemp)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            mNumber = sx_GetString("K_ORCAM")
            vStatusDoc = sx_GetString("K_STATUS")
            '2. Orçamentos Canceladas
            'ZZ = Distribuição

            sDocType = "OR"
            ' Excluded headers set vStatus to False and produce no WorkDocument. Status "X"
            ' headers are still written, with WorkStatus "A".
            If Mid(mNumber, 1, 2) = "ZZ" Or vStatusDoc = "A" Then
                vStatus = False

            Else
                sCliente = Trim(sx_GetString("K_CLIENT"))
                mCliName = Trim(sx_GetString("K_NAME"))
                sData = Format(CDate(Dranovik4.xx_GetDateString("K_ORC_DT")), "yyyy-MM-dd")
                ' Chars 6–7 of the yyyy-MM-dd date give the month with its leading zero, e.g.
                ' "03", which is written as Period.
                sMes = Mid(sData, 6, 2)
                sSystemEntryDate = sx_GetString("K_DATE")
                ' A K_DATE that starts with two spaces is treated as blank, and the document date
                ' is used as the entry date instead.
                If Mid(sSystemEntryDate, 1, 2) = Space(2) Then
                    '2024-11-11T000119
                    sSystemEntryDate = sData & "T" & sx_GetString("K_TIME")
                Else
                    sSystemEntryDate = Format(CDate(Dranovik4.xx_GetDateString("K_DATE")), "yyyy-MM-dd") & "T" & sx_GetString("K_TIME")
                End If

                ' The status operator is written as SourceID inside DocumentStatus, while K_OPER
                ' is written as the document-level SourceID.
                sOperador = Trim(sx_GetString("K_STAT_OP"))
                sSourceID = Trim(sx_GetString("K_OPER"))
                sStatDate = Format(CDate(Dranovik4.xx_GetDateString("K_STAT_DT")), "yyyy-MM-dd") & "T" & sx_GetString("K_STAT_HR")
                sHash = sx_GetString("K_HASH")
                sHashNumber = Trim(sx_GetString("K_HASH_STR"))
                dTotLiq = sx_GetDouble("K_TOTLIQ")
                dIva = sx_GetDouble("K_IVA")
                vMoeda = sx_GetString("K_MOEDA")
                dCambio = sx_GetDouble("K_CAMBIO")
                sMotivo = Trim(sx_GetString("K_MOTIVO"))
                sSerie = Trim(sx_GetString("K_SERIE"))
                vStatus = True

            End If

            If vStatus = True Then

                '
                'Create WorkDocument
                '
                'vWorkDocument
                If vStatusDoc = "X" Then
                    ' This pre-scan clears vBool when any item has a product code and a positive
                    ' quantity × unit. It leaves PCFITE past this quote's items, which is why the
                    ' line loop seeks again.
                    vBool = True
                    sx_Select(pFile02)
                    sx_Seek(mNumber)
                    Do While sx_GetString("I_ORCAM") = mNumber And sx_Eof() = 0
                        mProduct = Trim(sx_GetString("I_PRODUCT"))
                        dQuant = sx_GetDouble("I_QUANT")
                        mUnit = sx_GetDouble("I_UNIT")
                        If Len(Trim(mProduct)) > 0 And (dQuant * mUnit) > 0 Then vBool = False
                        sx_Skip(1)
                    Loop
                End If

                xml1.WriteStartElement("WorkDocument")

                'vDocumentNumber
                xml1.WriteStartElement("DocumentNumber")
                ' The third char of the number decides the middle part, and "-" there is replaced
                ' by the sAno text. For example, "AB700123" becomes "AB 7/00123", and "AB-00123"
                ' becomes "AB " plus sAno plus "/00123".
                vDocumentNumber = Mid(mNumber, 3, 1)
                If vDocumentNumber = "-" Then
                    vDocumentNumber = sAno.Text
                End If
                vWorkDocument = Trim(Mid(mNumber, 1, 2) & Space(1) & vDocumentNumber & "/" & Mid(mNumber, 4, 5))
                xml1.WriteString(vWorkDocument)
                xml1.WriteEndElement()

                xml1.WriteStartElement("ATCUD")
                ' The year part of sData is compared with the threshold. From that year on, ATCUD
                ' is the series plus the number's chars 4–8 (K_SERIE "S1" with "AB-00123" gives
                ' "S1-00123"); earlier documents get "0".
                If Mid(sData, 1, 4) >= 2023 Then
                    xml1.WriteString(sSerie + "-" + Mid(mNumber, 4, 5))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()

                'vDocumentStatus
                xml1.WriteStartElement("DocumentStatus")

                If vStatusDoc = "X" Then
                    xml1.WriteStartElement("WorkStatus")
                    xml1.WriteString("A")
                    xml1.WriteEndElement()

                Else
                    xml1.WriteStartElement("WorkStatus")
                    xml1.WriteString("N")
                    xml1.WriteEndElement()
                End If

                'vWorkStatusDate
                xml1.WriteStartElement("WorkStatusDate")
                xml1.WriteString(sStatDate)
                xml1.WriteEndElement()

                ' Only status "X" documents carry a Reason, taken from K_MOTIVO.
                If vStatusDoc = "X" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString(sMotivo)
                    xml1.WriteEndElement()
                End If

                'vSourceID
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(sOperador)
                xml1.WriteEndElement()

                'vSourceBilling
                xml1.WriteStartElement("SourceBilling")
                xml1.WriteString("P")
                xml1.WriteEndElement()
                ' This second end closes DocumentStatus, which was opened before WorkStatus.
                xml1.WriteEndElement()

                vDocumentNumber = Len(Trim(sHash))

                'Hash
                xml1.WriteStartElement("Hash")
                ' A blank K_HASH is written as "0" so that the Hash element is never empty.
                If Len(Trim(sHash)) > 0 Then
                    xml1.WriteString(Trim(sHash))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement()

                'HashControl
                xml1.WriteStartElement("HashControl")
                xml1.WriteString("1")
                xml1.WriteEndElement()

                'Period
                xml1.WriteStartElement("Period")
                xml1.WriteString(sMes)
                xml1.WriteEndElement()

                'Work Date   (GerarFaturaReal)
                xml1.WriteStartElement("WorkDate")
                xml1.WriteString(sData)
                xml1.WriteEndElement()

                'WorkType   (GerarFaturaReal)
                xml1.WriteStartElement("WorkType")
                xml1.WriteString(sDocType)
                xml1.WriteEndElement()

                'SourceID   (GerarFaturaReal)
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(sSourceID)
                xml1.WriteEndElement()

                'SystemEntryDate   (GerarFaturaReal)
                xml1.WriteStartElement("SystemEntryDate")
                xml1.WriteString(sSystemEntryDate)
                xml1.WriteEndElement()

                'Information about customer or supplier

                xml1.WriteStartElement("CustomerID")
                xml1.WriteString(Trim(sCliente))
                xml1.WriteEndElement()

                ' vBool is set to False here, so the test below always takes the Else branch, and
                ' items are written for every emitted document, status "X" included.
                vBool = False
                If vStatusDoc = "X" And vBool = True Then
                    'Status= A
                Else
                    sx_Select(pFile02)
                    sx_Seek(mNumber)

                    mCont1 = 0
                    ' Starting at 1000 lets Mid take three digits as a zero-padded line number:
                    ' the first item gives 1001, which is "001". The count restarts for each
                    ' document and only counts items that are written.
                    mLinhas = 1000

                    Do While sx_GetString("I_ORCAM") = mNumber And sx_Eof() = 0
                        If mCont1 Mod 10 = 0 Then System.Windows.Forms.Application.DoEvents()
                        mCont1 = mCont1 + 1

                        If mStop = True Then
                            sx_CloseAll()
                            sTemp = "***** Interrompido pelo Operador"
                            Me.xWriterBox(sTemp)
                            btnCancel.Visible = False
                            mStop = False
                            Exit Function
                        End If

                        mProduct = Trim(sx_GetString("I_PRODUCT"))
                        dQuant = sx_GetDouble("I_QUANT")
                        mUnit = sx_GetDouble("I_UNIT")

                        'Corrigir valores
                        If vConserta = "500000000" Then
                            If Len(Trim(mProduct)) = 0 AndAlso (dQuant * mUnit) > 0 Then
                                mProduct = "9999999998"
                                sx_Rlock(sx_RecNo())
                                sx_PutString("I_PRODUCT", mProduct)
                                sx_Commit()
                                sx_Unlock(sx_RecNo())
                                Me.xWriterBox("ORÇAMENTO " & mNumber & " LINHA SEM CODIGO C/VALOR - CORRIGIDO")
                            End If
                        End If

                        ' Items with a blank product or zero quantity produce no Line element and
                        ' do not advance the line number.
                        If Len(Trim(mProduct)) = 0 Or dQuant = 0 Then
                            GoTo Invoice_Next_Line_PCFORC

                        End If

                        sDescr = Trim(sx_GetString("I_DESC_1"))
                        sLinha = Trim(sx_GetString("I_LINHA"))       'Número de linha

                        '
                        'Desconto 1
                        '
                        mDesct1 = sx_GetDouble("I_DESCT")
                        '
                        'Desconto 2
                        '
                        mDesct2 = sx_GetDouble("I_DESCT2")
                        '
                        'Desconto 3
                        '
                        mDesct3 = sx_GetDouble("I_DESCT3")
                        '
                        'Desconto 4
                        '
                        mDesct4 = sx_GetDouble("I_DESCT4")
                        '
                        'Ausência de Iva
                        '
                        vIsento = sx_GetString("I_IVA_TP")
                        mTaxaIva = sx_GetDouble("I_IVA")
                        vExemption = sx_GetString("I_IVA")
                        '
                        'Números de casas decimais
                        '
                        mRound = sx_GetInteger("I_ROUND")
                        '
                        'Moeda estrangeira
                        '
                        mMoeda = sx_GetString("I_MOEDA")
                        dCambio = sx_GetDouble("I_CAMBIO")

                        'vUnit
                        sUnidade = Trim(sx_GetString("I_UN"))

                        '
                        'Total carregado em funcao de quantidades devolvidas por modelo antigo
                        '
                        dIvaLin = sx_GetDouble("I_IVA")
                        sIsento = sx_GetString("I_ISENTO")
                        vMotivoLin = sx_GetString("I_OBS_EXT")


                        'vItemNumber
                        mLinhas = mLinhas + 1
                        ' Past 999 written items the numbering wraps: 2000 gives "000".
                        sLine = Mid(mLinhas, 2, 3)

                        SAFT1.xSAFT_CalcItem(dQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, vIsento, mTaxaIva, mMoeda, dCambio, 5)


                        xml1.WriteStartElement("Line")

                        xml1.WriteStartElement("LineNumber")
                        xml1.WriteString(sLine)
                        xml1.WriteEndElement()

                        ' The order reference is written only when one of the two values is
                        ' non-blank, and vOrigOn takes priority over vProduto. The document date
                        ' is used as OrderDate.
                        If (Len(Trim(vOrigOn)) > 0) Or (Len(Trim(vProduto)) > 0) Then
                            xml1.WriteStartElement("OrderReferences")

                            xml1.WriteStartElement("OriginatingOn")
                            If Len(Trim(vOrigOn)) > 0 Then
                                xml1.WriteString(Trim(vOrigOn))
                            Else
                                xml1.WriteString(Trim(vProduto))
                            End If
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("OrderDate")
                            xml1.WriteString(sData)
                            xml1.WriteEndElement()

                            xml1.WriteEndElement()
                        End If

                        xml1.WriteStartElement("ProductCode")
                        xml1.WriteString(Trim(mProduct))
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("ProductDescription")
                        xml1.WriteString(Trim(sDescr))
                        xml1.WriteEndElement()

                        'vQuantity
                        xml1.WriteStartElement("Quantity")
                        vBrotal = dQuant.ToString.Replace(",", ".")
                        xml1.WriteString(vBrotal)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("UnitOfMeasure")
                        ' A blank unit falls back to "UN".
                        If Len(Trim(sUnidade)) > 0 Then
                            xml1.WriteString(Trim(sUnidade))
                        Else
                            xml1.WriteString("UN")
                        End If

                        xml1.WriteEndElement()

                        'vUnitPrice
                        mDesctGlobal = mUnitAfterDiscount * mDown / 100
                        dSubTotal = mUnitAfterDiscount - mDesctGlobal

                        xml1.WriteStartElement("UnitPrice")
                        ' UnitPrice is the price before the global discount, written with five
                        ' decimals and at least one integer digit, so 9.5 becomes "9.50000".
                        vBrotal = mUnitAfterDiscount.ToString("#####0.00000").Replace(",", ".")
                        xml1.WriteString(vBrotal)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxPointDate")
                        xml1.WriteString(sData)
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("Description")
                        xml1.WriteString(Trim(sDescr))
                        xml1.WriteEndElement()

                        'mTotal
                        dTotal = dSubTotal * dQuant
                        vControlLineCredit = vControlLineCredit + dTotal

                        xml1.WriteStartElement("CreditAmount")
                        vBrotal = dTotal.ToString("#####0.00000").Replace(",", ".")
                        xml1.WriteString(vBrotal)
                        xml1.WriteEndElement()

                        'vNetTotal
                        vControlLineDebit = vControlLineDebit + dTotal

                        'vTax
                        xml1.WriteStartElement("Tax")

                        xml1.WriteStartElement("TaxType")
                        xml1.WriteString("IVA")
                        xml1.WriteEndElement()

                        xml1.WriteStartElement("TaxCountryRegion")
                        xml1.WriteString("PT")
                        xml1.WriteEndElement()

                        'vTaxCode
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
                            Me.xWriterBox("Item de " & mNumber & " com Iva inválido a " & mTaxaIva)
                        End If

                        xml1.WriteEndElement()

                        ' Exemption details are written only for a 0 rate: the reason comes from
                        ' the trimmed I_OBS_EXT and the code from I_ISENTO as read.
                        If mTaxaIva = 0 Then
                            xml1.WriteStartElement("TaxExemptionReason")
                            xml1.WriteString(Trim(vMotivoLin))
                            xml1.WriteEndElement()

                            xml1.WriteStartElement("TaxExemptionCode")
                            xml1.WriteString(sIsento)
                            xml1.WriteEndElement()

                        End If

                        xml1.WriteEndElement()
' Skipped items jump here, so the detail cursor always advances and the loop stops once I_ORCAM no
' longer equals mNumber or PCFITE reaches EOF.
Invoice_Next_Line_PCFORC:
                        'skip in detail
                        sx_Skip(1)
                    Loop
                End If

                'DocumentTotals
                xml1.WriteStartElement("DocumentTotals")
                ' The totals come from the header fields, not from summing the written lines, so
                ' they can differ from the line amounts.
                xml1.WriteStartElement("TaxPayable")
                vBrotal = dIva.ToString.Replace(",", ".")
                xml1.WriteString(vBrotal)
                xml1.WriteEndElement()

                xml1.WriteStartElement("NetTotal")
                ' NetTotal is the header total minus the header tax. For example, K_TOTLIQ 123.00
                ' and K_IVA 23.00 give a NetTotal of 100.00, while GrossTotal stays at 123.00.
                vTotLiq = Math.Round(dTotLiq - dIva, 2)
                vBrotal = vTotLiq.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(vBrotal)
                xml1.WriteEndElement()
                Me.xWriterBox(mNumber + " " + sData + ": " + vTotLiq.ToString)

                wTot = wTot + dTotLiq

                xml1.WriteStartElement("GrossTotal")

                vGrossTotal = dTotLiq
                vBrotal = vGrossTotal.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(vBrotal)
                xml1.WriteEndElement()

                ' The Currency block is written for any K_MOEDA other than exactly "EUR", compared
                ' without trimming.
                If vMoeda <> "EUR" Then
                    'Currency
                    xml1.WriteStartElement("Currency")

                    xml1.WriteStartElement("CurrencyCode")
                    xml1.WriteString(vMoeda)
                    xml1.WriteEndElement()

                    ' dCambio holds the I_CAMBIO of the last written item when the document had
                    ' one; otherwise it holds the header's K_CAMBIO. A zero rate makes this Double
                    ' division give infinity instead of raising an error.
                    vGrossTotal_Eur = SAFT1.xSAFT_Round(dTotLiq / dCambio, 5)
                    vBrotal = vGrossTotal_Eur.ToString.Replace(",", ".")

                    xml1.WriteStartElement("CurrencyAmount")
                    xml1.WriteString(vBrotal)
                    xml1.WriteEndElement()

                    xml1.WriteStartElement("ExchangeRate ")
                    xml1.WriteString(dCambio.ToString.Replace(",", "."))
                    xml1.WriteEndElement()

                    xml1.WriteEndElement()
                End If

                ' The first end closes DocumentTotals and the second closes WorkDocument. These
                ' closes must match the opens above, or later documents nest inside this one.
                xml1.WriteEndElement()

                xml1.WriteEndElement()

            End If
            ' This runs for every header, excluded ones too, and adds whatever mDesctGlobal the
            ' most recently written item left.
            mTotDesct2 = mTotDesct2 + mDesctGlobal
            ' The header table is selected again because the line loop left PCFITE current.
            ' Without this, Skip would move the wrong table.
            sx_Select(pFile01)
            sx_Skip(1)
            ' AndAlso keeps K_ORC_DT from being read at EOF. A header past the end date forces
            ' EOF, so the outer loop stops.
            If sx_Eof() = 0 AndAlso sx_GetString("K_ORC_DT") > pData02 Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop

        sx_CloseAll()

        Me.xWriterBox(" ")
        ' This total is the sum of the written line amounts, logged to compare with the
        ' header-based total from the first pass.
        Me.xWriterBox("2. TOTAL s/IVA " & Math.Round(vControlLineDebit, 2).ToString)

    End Function

End Class
