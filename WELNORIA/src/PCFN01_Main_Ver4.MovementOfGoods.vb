' Writes the stock-movement part of a SAF-T style XML export for goods documents dated inside the
' range picked on the form's two date pickers. A first pass over the movement table, in date
' order, counts the qualifying lines and sums their quantities for the NumberOfMovementLines and
' TotalQuantityIssued elements. A second pass walks the document-header table in invoice-date
' order. For each G or T document with status B, C or D it writes one StockMovement element,
' taking the customer address from a customer table and the lines from the movement table by type
' and number. All reads go through Apollo's current-area model, so each field read depends on
' which area was last selected, and every loop honours the form's mStop flag.
Imports System.Xml

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only elements are written to xml1, starting with NumberOfMovementLines, so they land inside
    ''' whatever element the caller has open; xml1 is neither flushed nor closed here. With no As
    ''' clause the result is an Object: True after both passes, or Nothing when the operator stops
    ''' the run.
    ''' </summary>
    Public Function xCreateMovementOfGoods(ByVal xml1 As XmlTextWriter)

        ' Nearly all locals are declared As Object, so arithmetic, Mod and comparisons on them are
        ' resolved at run time from the value they hold. Per-document values are overwritten, not
        ' cleared, when the next document is read.
        Dim xWrite As Object
        Dim xFileDtFrom As Object
        Dim xFileDtTo As Object
        Dim xNq As Object
        Dim xDocCount As Object
        Dim xqQty As Object
        Dim xQty As Object
        Dim xCd_On As Object
        Dim xCd_Ln As Object
        Dim xCd_Pos As Object
        Dim mFree1 As Object
        Dim mFree2 As Object
        Dim mFree3 As Object
        Dim xData1 As Object
        Dim xFine As Object
        Dim xFile8 As Object
        Dim mStr As Object
        Dim mStatus As String
        Dim mQty As Double
        Dim mTotDocItem As Object
        Dim mGrupo As Object
        Dim mFt As Object
        Dim xCliFor As Object
        Dim mDataInvoice As Object
        Dim mPeriodo As Object
        Dim mEntradaSistema As Object
        Dim mHora As Object
        Dim mEstadoOp As Object
        Dim mOper As Object
        Dim mDataEstado As Object
        Dim mHash As Object
        Dim mHashRef As Object
        Dim mIva As Object
        Dim mMoTipo As Object
        Dim mMotivo As Object
        Dim mValDesc As Object
        Dim mDownX As Object
        Dim mLocal As Object
        Dim mLAddr1 As Object
        Dim mLAddr2 As Object
        Dim mLCity As Object
        Dim mLPostal As Object
        Dim mLPtlNm As Object
        Dim mLCountry As Object
        Dim mCarga As Object
        Dim mCargDt As Object
        Dim mDCarg As Object
        Dim mDCargDt As Object
        Dim mDCargHr As String
        Dim mMovEndTime As String
        Dim mTemp As Object
        Dim mAt As Object
        Dim mSerie As Object
        Dim mCAddr1 As Object
        Dim mCCity As Object
        Dim mCPostal As Object
        Dim mCCountry As Object
        Dim mTemLinhas As Object
        Dim mAno As Object
        Dim mNumDoc As Object
        Dim mMyLen As Object
        Dim mMovComments As Object
        Dim mWarCity As Object
        Dim mWarPctl As Object
        Dim mWarAdress As Object
        Dim mQtyItems As Object
        Dim mLine As Object
        Dim mDscProd As Object
        Dim mGuia As Object
        Dim mEncn As Object
        Dim mIvaTable As Object
        Dim xIva As Object
        Dim mEcoMontante As Object
        Dim mUnit As Object
        Dim mDocTp As Object
        Dim mCsgt As Object
        Dim mObs As Object
        Dim mIsento As Object
        Dim mTotUnit As Object
        Dim mCompDt As Object
        Dim xItSoft As Object
        Dim mDesctCliTotal As Object
        Dim mMoCambioEsc As Object
        Dim mTotNet As Double
        Dim mGrossTotal As Double

        ' SAFT1.xSAFT_DTOS converts both range ends. The from-value is the seek key for each pass,
        ' and the to-value is compared as a string with A_DATE and F_INV_DT, so that test depends
        ' on both sides having the same sortable text form.
        xFileDtFrom = SAFT1.xSAFT_DTOS(sDt1.Value)
        xFileDtTo = SAFT1.xSAFT_DTOS(sDt2.Value)
        ' xNq counts movement lines and xQty sums their quantities during the first pass.
        xNq = 0
        xDocCount = 0
        xQty = 0
        xqQty = 0
        xCd_On = ""
        xCd_Ln = ""
        xCd_Pos = ""
        mFree1 = ""
        mFree2 = ""
        mFree3 = ""

        ' First pass: the movement table is opened and set to the PCFMOV5 order, then positioned
        ' by the from-date.
        xData1 = SAFT1.xSAFT_USE(Dranovik1.fPCFMOV, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOV5"))

        ' Soft seek is on for this one seek only, so a from-date with no exact key lands on the
        ' next higher key instead of end of file. It is turned off again so later exact seeks go
        ' to end of file when a key is missing.
        Apollo.ApolloAPI.sx_SetSoftSeek(-1)
        Apollo.ApolloAPI.sx_Seek(xFileDtFrom)
        Apollo.ApolloAPI.sx_SetSoftSeek(0)

        ' If the first record found is already past the to-date, GoBottom followed by Skip(1) puts
        ' the area at end of file and the loop body never runs. The same idiom ends the loop once
        ' the date passes the range.
        If Apollo.ApolloAPI.sx_GetString("A_DATE") > xFileDtTo Then
            Apollo.ApolloAPI.sx_GoBottom()
            Apollo.ApolloAPI.sx_Skip(1)
        End If

        ' y is an Object pacing counter. It is reused by both passes and is reset to zero by the
        ' line loop inside the second pass.
        Dim y As Object = 0
        Do While Apollo.ApolloAPI.sx_Eof() = 0

            ' Every tenth record Application.DoEvents lets pending form events run, which keeps
            ' the window responsive and lets a change to mStop be seen at the next check.
            If y Mod 10 = 0 Then Application.DoEvents()
            y = y + 1

            ' On stop, every area is closed, the message goes to the writer box, the cancel button
            ' is hidden and mStop is reset so a later run starts clean. Exit Function leaves the
            ' result unset, so the caller gets Nothing rather than True. The same block is
            ' repeated in each loop.
            If mStop = True Then
                Apollo.ApolloAPI.sx_CloseAll()
                xWrite = "***** Interrompido pelo Operador"
                xWriterBox(xWrite)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            ' Dranovik1 fields serve as scratch holders here and are overwritten again during the
            ' second pass.
            Dranovik1.mType = Apollo.ApolloAPI.sx_GetString("A_TYPE")
            Dranovik1.mDocTp = Apollo.ApolloAPI.sx_GetString("A_DOC_TP")
            mStatus = Apollo.ApolloAPI.sx_GetString("A_STATUS")
            mQty = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
            Dranovik1.mProduct = Apollo.ApolloAPI.sx_GetString("A_PRODUCT")

            ' A line is counted only when all hold: type 2, document type G or T, status B, C or
            ' D, non-zero quantity, and a product code that is not blank. For example, a type 2 T
            ' line in status C with quantity 3 adds 1 to xNq and 3 to xQty.
            If Dranovik1.mType = "2" And InStr("GT", Dranovik1.mDocTp) > 0 And InStr("BCD", mStatus) > 0 And mQty <> 0 And Len(Trim(Dranovik1.mProduct)) > 0 Then
                xQty = xQty + Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                xNq = xNq + 1
            End If

            ' The area advances first, and Eof is tested before the date check so A_DATE is read
            ' only on a real record.
            Apollo.ApolloAPI.sx_Skip(1)
            If Apollo.ApolloAPI.sx_Eof() = 0 Then
                If Apollo.ApolloAPI.sx_GetString("A_DATE") > xFileDtTo Then
                    Apollo.ApolloAPI.sx_GoBottom()
                    Apollo.ApolloAPI.sx_Skip(1)
                End If
            End If
        Loop

        ' All areas are closed between the passes, so the movement table is reopened below under a
        ' different order.
        Apollo.ApolloAPI.sx_CloseAll()

        ' The progress bar is moved to 60 once the counting pass is done.
        pBar1.Value = 60
        pBar1.Refresh()

        '<NumberOfMovementLines>
        mStr = xNq.ToString
        xml1.WriteStartElement("NumberOfMovementLines")
        xml1.WriteString(mStr)
        xml1.WriteEndElement()

        '<TotalQuantityIssued>
        mStr = xQty.ToString.Replace(",", ".")
        xml1.WriteStartElement("TotalQuantityIssued")
        xml1.WriteString(mStr)
        xml1.WriteEndElement()

        ' Second pass: the header table in PCFFCT3 order drives the loop, the customer table in
        ' NORVALIA1 order supplies addresses, and the movement table in PCFMOVB order is sought
        ' with "2" plus the document number to reach its lines.
        xFine = SAFT1.xSAFT_USE(Dranovik1.fPCFFCT, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT3"))

        xFile8 = SAFT1.xSAFT_USE(Dranovik1.fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))

        xData1 = SAFT1.xSAFT_USE(Dranovik1.fPCFMOV, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOVB"))

        ' The header area must be current before the seek, because Seek, Skip and field reads act
        ' on the selected area.
        Apollo.ApolloAPI.sx_Select(xFine)

        Apollo.ApolloAPI.sx_SetSoftSeek(-1)
        Apollo.ApolloAPI.sx_Seek(xFileDtFrom)
        Apollo.ApolloAPI.sx_SetSoftSeek(0)

        ' Unlike the first pass, Eof is checked before F_INV_DT is read, so a from-date beyond the
        ' last key ends the pass without a read at end of file.
        If Apollo.ApolloAPI.sx_Eof() = 0 Then
            If Apollo.ApolloAPI.sx_GetString("F_INV_DT") > xFileDtTo Then
                Apollo.ApolloAPI.sx_GoBottom()
                Apollo.ApolloAPI.sx_Skip(1)
            End If
        End If

        y = 0
        Do While Apollo.ApolloAPI.sx_Eof() = 0

            If y Mod 10 = 0 Then Application.DoEvents()
            y = y + 1

            If mStop = True Then
                Apollo.ApolloAPI.sx_CloseAll()
                xWrite = "***** Interrompido pelo Operador"
                xWriterBox(xWrite)
                btnCancel.Visible = False
                mStop = False
                Exit Function
            End If

            ' Per-document values are reset here. mTotLiquido and mtipoReferencia are declared
            ' inside the loop and start at 0 and empty for each header record.
            xWrite = ""

            mTotDocItem = 0
            mDocTp = ""

            Dranovik1.mDocTp = Apollo.ApolloAPI.sx_GetString("F_TYPE")
            mStatus = Apollo.ApolloAPI.sx_GetString("F_STATUS")
            mGrupo = Apollo.ApolloAPI.sx_GetString("F_GROUP")
            Dim mTotLiquido As Double = 0
            Dim mtipoReferencia As String = ""

            ' Only document types G and T with status B, C or D produce output, and mFt carries
            ' that decision to the writing block below.
            If InStr("GT", Dranovik1.mDocTp) > 0 And InStr("BCD", mStatus) > 0 Then
                mFt = True
                ' MovementType: G gives GR; T gives GD when the group is DF and GT otherwise. GD
                ' later switches the party element from CustomerID to SupplierID.
                If Dranovik1.mDocTp = "G" Then
                    mtipoReferencia = "GR"
                ElseIf Dranovik1.mDocTp = "T" And mGrupo = "DF" Then
                    mtipoReferencia = "GD"
                ElseIf Dranovik1.mDocTp = "T" And mGrupo <> "DF" Then
                    mtipoReferencia = "GT"
                End If
                xCliFor = Trim(Apollo.ApolloAPI.sx_GetString("F_CLIENT"))
                Dranovik1.mCliName = Trim(Apollo.ApolloAPI.sx_GetString("F_NAME"))
                Dranovik1.mNumber = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                ' Dates are read through Dranovik4.xx_GetDateString, converted with CDate and
                ' formatted yyyy-MM-dd. Period is the two-digit month, taken from characters 6 and
                ' 7 of that text.
                mDataInvoice = Format(CDate(Dranovik4.xx_GetDateString("F_INV_DT")), "yyyy-MM-dd")
                mPeriodo = Mid(mDataInvoice, 6, 2)
                mEntradaSistema = Apollo.ApolloAPI.sx_GetString("F_DATE")
                mHora = Apollo.ApolloAPI.sx_GetString("F_TIME")
                ' When F_TIME starts with a blank, the status hour F_STAT_HR is used as the entry
                ' time instead.
                If Mid(mHora, 1, 1) = Space(1) Then
                    mHora = Apollo.ApolloAPI.sx_GetString("F_STAT_HR")
                End If
                ' SystemEntryDate is a date, "T" and the hour. When the first two characters of
                ' F_DATE are blank, the invoice date stands in for the entry date.
                If Mid(mEntradaSistema, 1, 2) = Space(2) Then
                    mEntradaSistema = mDataInvoice & "T" & mHora
                Else
                    mEntradaSistema = Format(CDate(Dranovik4.xx_GetDateString("F_DATE")), "yyyy-MM-dd") + "T" & mHora
                End If
                mStatus = Trim(Apollo.ApolloAPI.sx_GetString("F_STATUS"))
                mEstadoOp = Trim(Apollo.ApolloAPI.sx_GetString("F_STAT_OP"))
                mOper = Trim(Apollo.ApolloAPI.sx_GetString("F_OPER"))
                ' The status date-time joins the formatted F_STAT_DT with the raw F_STAT_HR text,
                ' with no seconds or zone added.
                mDataEstado = Format(CDate(Dranovik4.xx_GetDateString("F_STAT_DT")), "yyyy-MM-dd") + "T" + Apollo.ApolloAPI.sx_GetString("F_STAT_HR")
                mHash = Apollo.ApolloAPI.sx_GetString("F_HASH")
                mHashRef = Trim(Apollo.ApolloAPI.sx_GetString("F_HASH_STR"))

                ' F_TOTLIQ and F_IVA later give GrossTotal, TaxPayable and NetTotal; the totals do
                ' not use the line amounts.
                mTotLiquido = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ")
                mIva = Apollo.ApolloAPI.sx_GetDouble("F_IVA")
                mMoTipo = Apollo.ApolloAPI.sx_GetString("F_MOEDA")
                ' Dranovik1.mCambio holds this header rate only until the line loop overwrites it
                ' with each line's A_CAMBIO. When any line is written, the currency conversion in
                ' the totals therefore uses the last line's rate.
                Dranovik1.mCambio = Apollo.ApolloAPI.sx_GetDouble("F_CAMBIO")
                mMotivo = Trim(Apollo.ApolloAPI.sx_GetString("F_MOTIVO"))
                Dranovik1.mDownTp = Apollo.ApolloAPI.sx_GetString("F_DOWN_TP")
                Dranovik1.mDown = Apollo.ApolloAPI.sx_GetDouble("F_DOWN")
                ' F_DOWN is kept in Dranovik1.mDown and applied as a percentage to every line's
                ' unit price below.
                mValDesc = Dranovik1.mDown
                mDownX = Apollo.ApolloAPI.sx_GetString("F_DOWN_X")
                mLocal = Trim(Apollo.ApolloAPI.sx_GetString("F_LOCAL"))
                mGrupo = Trim(Apollo.ApolloAPI.sx_GetString("F_GROUP"))
                ' Delivery-address fields are read only when the local code is not 00. With 00 the
                ' customer's address is written instead, and these variables keep an earlier
                ' document's values without being used.
                If mLocal <> "00" Then
                    mLAddr1 = Trim(Apollo.ApolloAPI.sx_GetString("F_LADDR_1"))
                    mLAddr2 = Trim(Apollo.ApolloAPI.sx_GetString("F_LADDR_2"))
                    mLCity = Trim(Apollo.ApolloAPI.sx_GetString("F_LCITY"))
                    mLPostal = Trim(Apollo.ApolloAPI.sx_GetString("F_LPOSTAL"))
                    mLPtlNm = Trim(Apollo.ApolloAPI.sx_GetString("F_LPTL_NM"))
                    mLCountry = Trim(Apollo.ApolloAPI.sx_GetString("F_LCOUNTRY"))
                End If
                Dranovik1.mMatricula = Trim(Apollo.ApolloAPI.sx_GetString("F_TRANSP"))
                mCarga = Trim(Apollo.ApolloAPI.sx_GetString("F_CARG"))
                mDCarg = Trim(Apollo.ApolloAPI.sx_GetString("F_DCARG"))
                ' A blank F_CARG_DT makes mCargDt fall back to the invoice date.
                If Mid(Apollo.ApolloAPI.sx_GetString("F_CARG_DT"), 1, 2) = Space(2) Then
                    mCargDt = Format(CDate(Dranovik4.xx_GetDateString("F_INV_DT")), "yyyy-MM-dd")
                Else
                    mCargDt = Format(CDate(Dranovik4.xx_GetDateString("F_CARG_DT")), "yyyy-MM-dd")
                End If

                'Hora de Carga
                mDCargHr = Format(CDate(Dranovik4.xx_GetDateString("F_CARG_DT")), "yyyy-MM-dd") + "T" + Apollo.ApolloAPI.sx_GetString("F_CARG_HR") + ":00Z"
                ' The start time is built from F_CARG_DT and F_CARG_HR with ":00Z" appended, and
                ' dots become colons; for example an hour of 14.30 gives ...T14:30:00Z. Whether it
                ' is written depends on the check before MovementStartTime.
                mDCargHr = Replace(mDCargHr, ".", ":")

                ' A blank unload date leaves mDCargDt empty. That suppresses MovementEndTime and
                ' makes ShipTo use the invoice date as its DeliveryDate.
                If Mid(Apollo.ApolloAPI.sx_GetString("F_DCARG_DT"), 1, 2) = Space(2) Then
                    mDCargDt = ""
                Else
                    mDCargDt = Format(CDate(Dranovik4.xx_GetDateString("F_DCARG_DT")), "yyyy-MM-dd")
                End If
                If Len(Trim(mDCargDt)) = 0 Then
                    mMovEndTime = ""
                Else
                    mTemp = Apollo.ApolloAPI.sx_GetString("F_DCARG_HR")
                    ' A blank unload hour defaults to 00:00, so the end time becomes
                    ' ...T00:00:00Z.
                    If Len(Trim(mTemp)) = 0 Then
                        mTemp = "00:00"
                    End If
                    mMovEndTime = Format(CDate(Dranovik4.xx_GetDateString("F_DCARG_DT")), "yyyy-MM-dd") + "T" & mTemp & ":00Z"
                    mMovEndTime = Replace(mMovEndTime, ".", ":")
                End If
                mAt = Apollo.ApolloAPI.sx_GetString("F_AT_CODE")
                mSerie = Trim(Apollo.ApolloAPI.sx_GetString("F_SERIE"))
                ' Customer lookup by F_CLIENT in NORVALIA1 order, done while the header values are
                ' already held, then the invoice area is reselected.
                Apollo.ApolloAPI.sx_Select(xFile8)
                ' The seek's found flag is not tested; the address fields are read from whichever
                ' record the seek leaves current.
                Apollo.ApolloAPI.sx_Seek(xCliFor)
                mCAddr1 = Trim(Apollo.ApolloAPI.sx_GetString("C_ADDR_1")) + " " + Trim(Apollo.ApolloAPI.sx_GetString("C_ADDR_2"))
                mCCity = Trim(Apollo.ApolloAPI.sx_GetString("C_CITY"))
                ' Postal code and place name are joined with a space, then padded with spaces and
                ' cut to exactly 20 characters, so longer text is truncated and shorter text gets
                ' trailing blanks.
                mCPostal = Trim(Apollo.ApolloAPI.sx_GetString("C_POSTAL")) + " " + Trim(Apollo.ApolloAPI.sx_GetString("C_PTL_NM"))
                mCPostal = Mid(mCPostal + Space(20), 1, 20)
                mCCountry = Trim(Apollo.ApolloAPI.sx_GetString("C_COUNTRY"))

                ' The header area is reselected so its fields and record pointer are current
                ' again.
                Apollo.ApolloAPI.sx_Select(xFine)

            Else
                mFt = False
            End If

            If mFt = True Then

                ' For a status D document this pre-scan sets mTemLinhas True only when none of its
                ' lines has a product code, a non-zero quantity and a non-zero unit price
                ' together. It leaves the movement area selected.
                If mStatus = "D" Then
                    mTemLinhas = True
                    Apollo.ApolloAPI.sx_Select(xData1)
                    Apollo.ApolloAPI.sx_Seek("2" + Dranovik1.mNumber)
                    ' Lines are read from the seek point while the type is 2 and A_NUMBER matches.
                    ' If the seek misses, soft seek being off, the area sits at end of file and
                    ' the loop does not run.
                    Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "2" And Apollo.ApolloAPI.sx_GetString("A_NUMBER") = Dranovik1.mNumber And _
                    Apollo.ApolloAPI.sx_Eof() = 0
                        Dranovik1.mProduct = Trim(Apollo.ApolloAPI.sx_GetString("A_PRODUCT"))
                        mQty = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                        Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("A_UNIT")
                        If Len(Trim(Dranovik1.mProduct)) > 0 And mQty <> 0 And Dranovik1.mUnit <> 0 Then
                            mTemLinhas = False
                        End If
                        Apollo.ApolloAPI.sx_Skip(1)
                    Loop
                End If
                xml1.WriteStartElement("StockMovement")
                xml1.WriteStartElement("DocumentNumber")
                ' DocumentNumber is built from the first two characters, a space, the third
                ' character as year (or sAno.Text when it is "-"), a slash, and characters 4 to 8.
                ' For example, GT400012 gives "GT 4/00012", and GT-00012 with sAno.Text 7 gives
                ' "GT 7/00012".
                mAno = Mid(Dranovik1.mNumber, 3, 1)
                If mAno = "-" Then
                    mAno = sAno.Text
                End If
                mNumDoc = Trim(Mid(Dranovik1.mNumber, 1, 2) + Space(1) & mAno & "/" & Mid(Dranovik1.mNumber, 4, 5))
                xml1.WriteString(mNumDoc)
                xml1.WriteEndElement() '<DocumentNumber></DocumentNumber>
                xml1.WriteStartElement("ATCUD")
                ' From the year threshold in the code onward, ATCUD is the series, a dash and
                ' characters 4 to 8 of the number; earlier documents get "0". The year text is
                ' compared with an integer, so the comparison is numeric.
                If Mid(mDataInvoice, 1, 4) >= 2023 Then
                    xml1.WriteString(mSerie + "-" + Mid(Dranovik1.mNumber, 4, 5))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement() '<ATCUD></ATCUD>
                xml1.WriteStartElement("DocumentStatus")
                ' Status D is written as MovementStatus A and followed by a Reason from F_MOTIVO;
                ' B and C are written as N with no Reason.
                If mStatus = "D" Then
                    xml1.WriteStartElement("MovementStatus")
                    xml1.WriteString("A")
                    xml1.WriteEndElement() '<MovementStatus>/<MovementStatus>
                Else
                    xml1.WriteStartElement("MovementStatus")
                    xml1.WriteString("N")
                    xml1.WriteEndElement() '<MovementStatus>/<MovementStatus>
                End If
                xml1.WriteStartElement("MovementStatusDate")
                xml1.WriteString(mDataEstado)
                xml1.WriteEndElement() '<MovementStatusDate></MovementStatusDate>
                If mStatus = "D" Then
                    xml1.WriteStartElement("Reason")
                    xml1.WriteString(mMotivo)
                    xml1.WriteEndElement() '<Reason></Reason>
                End If
                ' This SourceID comes from F_STAT_OP, while the document-level SourceID further
                ' down comes from F_OPER.
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(mEstadoOp)
                xml1.WriteEndElement() '<SourceID></SourceID>
                xml1.WriteStartElement("SourceBilling")
                xml1.WriteString("P")
                xml1.WriteEndElement() '<SourceBilling></SourceBilling>
                xml1.WriteEndElement() '</DocumentStatus>

                mMyLen = Len(Trim(mHash))

                ' A blank hash is written as 0, and HashControl is always 1.
                xml1.WriteStartElement("Hash")
                If Len(Trim(mHash)) > 0 Then
                    xml1.WriteString(Trim(mHash))
                Else
                    xml1.WriteString("0")
                End If
                xml1.WriteEndElement() '<Hash></Hash>
                xml1.WriteStartElement("HashControl")
                xml1.WriteString("1")
                xml1.WriteEndElement() '</HashControl>

                xml1.WriteStartElement("Period")
                xml1.WriteString(mPeriodo)
                xml1.WriteEndElement() '</Period>
                xml1.WriteStartElement("MovementDate")
                xml1.WriteString(mDataInvoice)
                xml1.WriteEndElement() '</MovementDate>
                xml1.WriteStartElement("MovementType")
                xml1.WriteString(mtipoReferencia)
                xml1.WriteEndElement() '<MovementType></MovementType>
                xml1.WriteStartElement("SystemEntryDate")
                xml1.WriteString(mEntradaSistema)
                xml1.WriteEndElement() '</SystemEntryDate>
                ' Only GD documents name the party as a supplier; GR and GT use the same F_CLIENT
                ' value as CustomerID.
                If mtipoReferencia = "GD" Then
                    xml1.WriteStartElement("SupplierID")
                    xml1.WriteString(Trim(xCliFor))
                    xml1.WriteEndElement() '<SupplierID></SupplierID>
                Else
                    xml1.WriteStartElement("CustomerID")
                    xml1.WriteString(Trim(xCliFor))
                    xml1.WriteEndElement() '<CustomerID></CustomerID>
                End If
                xml1.WriteStartElement("SourceID")
                xml1.WriteString(Trim(mOper))
                xml1.WriteEndElement() '<SourceID></SourceID>
                ' MovementComments is the same fixed text for every document.
                mMovComments = "Envio de material"
                xml1.WriteStartElement("MovementComments")
                xml1.WriteString(Trim(mMovComments))
                xml1.WriteEndElement() '<MovementComments></MovementComments>
                xml1.WriteStartElement("ShipTo")
                ' ShipTo's DeliveryID is the trimmed F_DCARG value, or a fixed text when that
                ' field is blank.
                If Len(Trim(mDCarg)) > 0 Then
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString(mDCarg)
                    xml1.WriteEndElement() '<DeliveryID></DeliveryID>
                Else
                    xml1.WriteStartElement("DeliveryID")
                    xml1.WriteString("Morada do Cliente")
                    xml1.WriteEndElement() '<DeliveryID></DeliveryID>
                End If
                If Len(Trim(mDCargDt)) > 0 Then
                    xml1.WriteStartElement("DeliveryDate")
                    xml1.WriteString(mDCargDt)
                    xml1.WriteEndElement() '<DeliveryDate></DeliveryDate>
                Else
                    xml1.WriteStartElement("DeliveryDate")
                    xml1.WriteString(mDataInvoice)
                    xml1.WriteEndElement() '<DeliveryDate></DeliveryDate>
                End If
                ' Local 00 ships to the customer's address from the customer table. Any other
                ' local joins the two delivery lines with no separator and the postal code with
                ' the place name by a space, without the 20-character cut applied to the customer
                ' postal text.
                If mLocal = "00" Then
                    xml1.WriteStartElement("Address")
                    GravaAddressDetails(xml1, mCAddr1, mCCity, mCPostal, mCCountry)
                    xml1.WriteEndElement() '<Address></Address>
                Else
                    Dim W_Laddr1 As Object
                    W_Laddr1 = Trim(mLAddr1) + Trim(mLAddr2)

                    Dim W_Lpostal As Object
                    W_Lpostal = Trim(mLPostal) + " " + Trim(mLPtlNm)

                    xml1.WriteStartElement("Address")
                    GravaAddressDetails(xml1, W_Laddr1, mLCity, W_Lpostal, mLCountry)
                    xml1.WriteEndElement() '<Address></Address>
                End If
                xml1.WriteEndElement() '<ShipTo></ShipTo>

                ' ShipFrom is fixed: IDs of 0, the invoice date as DeliveryDate, and the address
                ' held in the form's mOur fields with country PT.
                xml1.WriteStartElement("ShipFrom")
                xml1.WriteStartElement("DeliveryID")
                xml1.WriteString("0")
                xml1.WriteEndElement() '<DeliveryID></DeliveryID>
                xml1.WriteStartElement("DeliveryDate")
                xml1.WriteString(mDataInvoice)
                xml1.WriteEndElement() '<DeliveryDate></DeliveryDate>
                xml1.WriteStartElement("WarehouseID")
                xml1.WriteString("0")
                xml1.WriteEndElement() '<WarehouseID></WarehouseID>
                xml1.WriteStartElement("LocationID")
                xml1.WriteString("0")
                xml1.WriteEndElement() '<LocationID></LocationID>
                xml1.WriteStartElement("Address")
                GravaAddressDetails(xml1, mOurAddr, mOurCity, mOurPostal, "PT")
                xml1.WriteEndElement() '<Address></Address>
                xml1.WriteEndElement() '<ShipFrom></ShipFrom>

                ' MovementEndTime is present only when an unload date exists.
                If Len(Trim(mMovEndTime)) > 0 Then
                    xml1.WriteStartElement("MovementEndTime")
                    xml1.WriteString(mMovEndTime)
                    xml1.WriteEndElement() '<MovementEndTime></MovementEndTime>
                End If

                ' MovementStartTime is left out when the text is empty or starts with 0001, the
                ' year a minimum DateTime value formats to.
                If Not (Mid(mDCargHr, 1, 4) = "0001" Or Len(Trim(mDCargHr)) = 0) Then
                    xml1.WriteStartElement("MovementStartTime")
                    xml1.WriteString(mDCargHr)
                    xml1.WriteEndElement() '<MovementStartTime></MovementStartTime>
                End If

                ' ATDocCodeID is the raw F_AT_CODE text, written without trimming.
                xml1.WriteStartElement("ATDocCodeID")
                xml1.WriteString(mAt)
                xml1.WriteEndElement() '<ATDocCodeID></ATDocCodeID>

                mTemLinhas = False
                If Not (mStatus = "D" And mTemLinhas = True) Then

                    ' Line output: the movement area is repositioned on "2" plus the number, and
                    ' the same key range as the pre-scan is walked.
                    Apollo.ApolloAPI.sx_Select(xData1)
                    Apollo.ApolloAPI.sx_Seek("2" + Dranovik1.mNumber)
                    y = 0
                    ' y restarts at zero for each document, so the DoEvents pacing restarts too.
                    mQtyItems = 1000
                    Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "2" And Apollo.ApolloAPI.sx_GetString("A_NUMBER") = Dranovik1.mNumber And _
                        Apollo.ApolloAPI.sx_Eof() = 0
                        If y Mod 10 = 0 Then Application.DoEvents()
                        y = y + 1

                        If mStop = True Then
                            Apollo.ApolloAPI.sx_CloseAll()
                            xWrite = "***** Interrompido pelo Operador"
                            xWriterBox(xWrite)
                            btnCancel.Visible = False
                            mStop = False
                            Exit Function
                        End If

                        Dranovik1.mProduct = Trim(Apollo.ApolloAPI.sx_GetString("A_PRODUCT"))
                        mQty = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")

                        ' Lines with a blank product or zero quantity are skipped and use no line
                        ' number; unlike the pre-scan, a zero unit price does not skip a line.
                        If Len(Trim(Dranovik1.mProduct)) = 0 Or mQty = 0 Then
                            'skip
                        Else
                            mDscProd = Trim(Apollo.ApolloAPI.sx_GetString("A_DESC_1"))
                            mLine = Trim(Apollo.ApolloAPI.sx_GetString("A_LINHA"))
                            mGuia = Apollo.ApolloAPI.sx_GetString("A_GUIANUM")
                            mEncn = Apollo.ApolloAPI.sx_GetString("A_ENCNUM")
                            mQty = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                            Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("A_UNIT")
                            Dranovik1.mDesct1 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT")
                            Dranovik1.mDesct2 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT2")
                            Dranovik1.mDesct3 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT3")
                            Dranovik1.mDesct4 = Apollo.ApolloAPI.sx_GetDouble("A_DESCT4")
                            mIvaTable = Apollo.ApolloAPI.sx_GetString("A_IVA_TP")
                            Dranovik1.mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("A_IVA")
                            xIva = Apollo.ApolloAPI.sx_GetString("A_IVA")
                            Dranovik1.mRound = Apollo.ApolloAPI.sx_GetInteger("A_ROUND")
                            Dranovik1.mMoeda = Apollo.ApolloAPI.sx_GetString("A_MOEDA")
                            Dranovik1.mCambio = Apollo.ApolloAPI.sx_GetDouble("A_CAMBIO")
                            mEcoMontante = Apollo.ApolloAPI.sx_GetDouble("A_ECOVALOR")
                            mUnit = Trim(Apollo.ApolloAPI.sx_GetString("A_UN"))
                            mDocTp = Apollo.ApolloAPI.sx_GetString("A_DOC_TP")
                            Dranovik1.mStockTp = Apollo.ApolloAPI.sx_GetString("A_STOCK_TP")
                            mCsgt = Apollo.ApolloAPI.sx_GetString("A_INV_CR")
                            mObs = Apollo.ApolloAPI.sx_GetString("A_OBS")
                            mIsento = Apollo.ApolloAPI.sx_GetString("A_ISENTO")
                            mTotUnit = mQty * mEcoMontante
                            mCompDt = xGetTaxExemptionReason(mIsento)
                            ' mQtyItems starts at 1000 and goes up once per written line, and
                            ' characters 2 to 4 of its text form LineNumber: 1001 gives 001, and
                            ' 1012 gives 012.
                            mQtyItems = mQtyItems + 1
                            mLine = Mid(mQtyItems, 2, 3)
                            ' xSAFT_CalcItem receives the quantity, price, four discounts, tax
                            ' class and rate, currency and rate, and 5 as the last argument.
                            ' UnitPrice and SettlementAmount below read mUnitAfterDiscount and
                            ' mDesctAmt from Dranovik1 after this call.
                            xItSoft = SAFT1.xSAFT_CalcItem(mQty, Dranovik1.mUnit, Dranovik1.mDesct1, Dranovik1.mDesct2, Dranovik1.mDesct3, Dranovik1.mDesct4, mIvaTable, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio, 5)

                            xml1.WriteStartElement("Line")

                            '<LineNumber>
                            xml1.WriteStartElement("LineNumber")
                            xml1.WriteString(mLine)
                            xml1.WriteEndElement() '<LineNumber></LineNumber>

                            '<OrderReferences>
                            If Len(Trim(mGuia)) > 0 Or Len(Trim(mEncn)) Then
                                xml1.WriteStartElement("OrderReferences")
                                xml1.WriteStartElement("OriginatingON")
                                If Len(Trim(mGuia)) > 0 Then
                                    xml1.WriteString(Trim(mGuia))
                                Else
                                    xml1.WriteString(Trim(mEncn))
                                End If
                                xml1.WriteEndElement() '<OriginatingON></OriginatingON>
                                xml1.WriteStartElement("OrderDate")
                                xml1.WriteString(mDataInvoice)
                                xml1.WriteEndElement() '<OrderDate></OrderDate>
                                xml1.WriteEndElement() '</OrderReferences>
                            End If
                            '<ProductCode>
                            xml1.WriteStartElement("ProductCode")
                            xml1.WriteString(Trim(Dranovik1.mProduct))
                            xml1.WriteEndElement() '<ProductCode>

                            xml1.WriteStartElement("ProductDescription")
                            xml1.WriteString(Trim(mDscProd))
                            xml1.WriteEndElement() '</ProductDescription>

                            xml1.WriteStartElement("Quantity")
                            ' Default ToString is used, so the quantity carries only the decimals
                            ' it needs, with a dot as separator.
                            mStr = mQty.ToString.Replace(",", ".")
                            xml1.WriteString(mStr)
                            xml1.WriteEndElement() '</Quantity>

                            xml1.WriteStartElement("UnitOfMeasure")
                            ' A blank unit of measure is written as UN.
                            If Len(Trim(mUnit)) > 0 Then
                                xml1.WriteString(Trim(mUnit))
                            Else
                                xml1.WriteString("UN")
                            End If
                            xml1.WriteEndElement() '</UnitOfMeasure>

                            'Desconto global
                            Dranovik1.mDesctGlobal = Dranovik1.mUnitAfterDiscount * Dranovik1.mDown / 100
                            ' The header's global discount percent is taken off the discounted
                            ' unit price. For example, mUnitAfterDiscount 10.00 and mDown 5 give
                            ' mDesctGlobal 0.50 and mDesctArtUnit 9.50. mTotDesct2 is added to but
                            ' never reset in this function, so it grows over every line of the
                            ' run.
                            Dim mDesctArtUnit As Double = Dranovik1.mUnitAfterDiscount - Dranovik1.mDesctGlobal
                            Dranovik1.mTotDesct2 = Dranovik1.mTotDesct2 + Dranovik1.mDesctGlobal

                            '<UnitPrice>
                            xml1.WriteStartElement("UnitPrice")
                            ' UnitPrice is the price before the global discount, with five
                            ' decimals; for example 10 becomes 10.00000.
                            mStr = Dranovik1.mUnitAfterDiscount.ToString("#####0.00000").Replace(",", ".")
                            xml1.WriteString(mStr)
                            xml1.WriteEndElement() '<UnitPrice></UnitPrice>

                            xml1.WriteStartElement("Description")
                            xml1.WriteString(Trim(mDscProd))
                            xml1.WriteEndElement() '</Description>

                            ' With the example above and a quantity of 3, mTotItem is 28.5,
                            ' written as 28.50000.
                            Dim mTotItem As Double = mDesctArtUnit * mQty
                            mTotDocItem = mTotDocItem + mTotItem

                            '<DebitAmount>
                            If mDocTp = "C" Then
                                xml1.WriteStartElement("DebitAmount")
                                mStr = mTotItem.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(mStr)
                                xml1.WriteEndElement() '<DebitAmount></DebitAmount>
                            Else
                                xml1.WriteStartElement("CreditAmount")
                                mStr = mTotItem.ToString("#####0.00000").Replace(",", ".")
                                xml1.WriteString(mStr)
                                xml1.WriteEndElement() '<CreditAmount></CreditAmount>
                            End If

                            '<Tax>
                            xml1.WriteStartElement("Tax")
                            xml1.WriteStartElement("TaxType")
                            xml1.WriteString("IVA")
                            xml1.WriteEndElement() '<TaxType></TaxType>

                            xml1.WriteStartElement("TaxCountryRegion")
                            xml1.WriteString("PT")
                            xml1.WriteEndElement() '</TaxCountryRegion>
                            ' Rates map to codes as follows: 20, 21 and 23 to NOR; 13 and 12 to
                            ' INT; 6 and 5 to RED; 0 to ISE. Any other rate is reported in the
                            ' writer box, and the Tax element is closed with only TaxType and
                            ' TaxCountryRegion.
                            If Dranovik1.mTaxaIva = 20 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("20")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 21 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("21")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 23 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("NOR")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("23")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 13 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("13")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 12 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("INT")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("12")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 6 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("6")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 5 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("RED")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("5")
                                xml1.WriteEndElement() '</TaxPercentage>

                            ElseIf Dranovik1.mTaxaIva = 0 Then

                                xml1.WriteStartElement("TaxCode")
                                xml1.WriteString("ISE")
                                xml1.WriteEndElement() '</TaxCode>
                                xml1.WriteStartElement("TaxPercentage")
                                xml1.WriteString("0")
                                xml1.WriteEndElement() '</TaxPercentage>

                            Else
                                xWriterBox("Item de " + Dranovik1.mNumber + " com Iva inválido a " & Dranovik1.mTaxaIva)
                            End If
                            xml1.WriteEndElement() '</Tax>

                            '<SettlementAmount>
                            mDesctCliTotal = Dranovik1.mDesctGlobal * mQty
                            ' SettlementAmount adds Dranovik1.mDesctAmt to the global discount for
                            ' the whole quantity; in the example, 0.50 × 3 = 1.50 is added.
                            ' Default ToString is used, so the number of decimals varies.
                            Dim mSettlement As Double = Dranovik1.mDesctAmt + mDesctCliTotal
                            xml1.WriteStartElement("SettlementAmount")
                            mStr = mSettlement.ToString.Replace(",", ".")
                            xml1.WriteString(mStr)
                            xml1.WriteEndElement() '</SettlementAmount>

                            xml1.WriteEndElement() '</Line>

                        End If

                        ' Skip runs for skipped and written lines alike, so the walk always
                        ' advances to the next line.
                        Apollo.ApolloAPI.sx_Skip(1)
                    Loop

                End If

                ' TaxPayable is F_IVA, GrossTotal is F_TOTLIQ, and NetTotal is their difference
                ' rounded to 2 places; for example, 123 and 23 give NetTotal 100.00 and GrossTotal
                ' 123.00. TaxPayable uses default ToString, so 23 is written as 23.
                xml1.WriteStartElement("DocumentTotals")
                xml1.WriteStartElement("TaxPayable")
                mStr = mIva.ToString.Replace(",", ".")
                xml1.WriteString(mStr)
                xml1.WriteEndElement() '</TaxPayable>
                xml1.WriteStartElement("NetTotal")
                mTotNet = Math.Round(mTotLiquido - mIva, 2)
                mStr = mTotNet.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(mStr)
                xml1.WriteEndElement() '<NetTotal></NetTotal>
                xml1.WriteStartElement("GrossTotal")
                mGrossTotal = mTotLiquido
                mStr = mGrossTotal.ToString("#####0.00").Replace(",", ".")
                xml1.WriteString(mStr)
                xml1.WriteEndElement() '</GrossTotal>
                ' Any currency other than EUR adds a Currency block holding the gross total
                ' divided by Dranovik1.mCambio, rounded to 5 places by SAFT1.xSAFT_Round. It goes
                ' on the debit side when mDocTp is C and on the credit side otherwise; mDocTp is
                ' empty when no line was written, which gives the credit side.
                If mMoTipo <> "EUR" Then
                    xml1.WriteStartElement("Currency")
                    xml1.WriteStartElement("CurrencyCode")
                    xml1.WriteString(mMoTipo)
                    xml1.WriteEndElement() '</CurrencyCode>
                    mMoCambioEsc = SAFT1.xSAFT_Round(mTotLiquido / Dranovik1.mCambio, 5).ToString.Replace(",", ".")

                    If mDocTp = "C" Then
                        xml1.WriteStartElement("CurrencyDebitAmount")
                        xml1.WriteString(mMoCambioEsc)
                        xml1.WriteEndElement() '</CurrencyDebitAmount>
                    Else
                        xml1.WriteStartElement("CurrencyCreditAmount")
                        xml1.WriteString(mMoCambioEsc)
                        xml1.WriteEndElement() '</CurrencyCreditAmount>
                    End If
                    xml1.WriteEndElement() '</Currency>
                End If
                xml1.WriteEndElement() '</DocumentTotals>
                xml1.WriteEndElement() '</StockMovement>

            End If

            ' The line loop leaves the movement area selected, so the header area is reselected
            ' before advancing; the end-of-range check matches the one before the loop.
            Apollo.ApolloAPI.sx_Select(xFine)
            Apollo.ApolloAPI.sx_Skip(1)
            If Apollo.ApolloAPI.sx_Eof() = 0 Then
                If Apollo.ApolloAPI.sx_GetString("F_INV_DT") > xFileDtTo Then
                    Apollo.ApolloAPI.sx_GoBottom()
                    Apollo.ApolloAPI.sx_Skip(1)
                End If
            End If
        Loop

        ' All areas are closed before the function reports success.
        Apollo.ApolloAPI.sx_CloseAll()

        xCreateMovementOfGoods = True

        Exit Function

    End Function

End Class
