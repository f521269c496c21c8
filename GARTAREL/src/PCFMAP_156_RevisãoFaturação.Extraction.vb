' Extracts invoice lines from the PCFMOV movement table over a chosen date range and writes one
' priced row per qualifying line into the exclusive Temp table. Each line is enriched with the
' client name and rappel from NORVALIA, and with the product reference, group, weight and up to
' three checked list prices from PCFPRO. Unit, NRP and total figures are computed from these
' values. The sx_ calls act on whichever table area was last opened or selected, so the scan
' reselects fPCFMOV before each skip. After the scan, Temp rows whose product prefix appears in
' the exclusion text are deleted and packed, and the remaining count is shown on the form.
Imports System
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI

Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one pass: validate the price checkboxes, scan PCFMOV from the start date, append
    ''' rows to Temp, apply exclusions, pack, then report. It writes many form-level fields that are
    ''' not declared here, such as mDocTp, mPrcX and mHdr1a, so their values outlive each call.
    ''' </summary>
    Function xExtraiDados()
        Dim mCliente, mProduto, mRegiao, mNome, mFam, mVend, nProd, nCli As String
        Dim mData As Date
        Dim mPrcvi As Double

        Dim mExclude, xDate_From, xDate_To As String
        Dim fPCFMOV, fPCFTAB, fNORVALIA, fPCFPRO As Object
        Dim mCli, mCode, mIVaTp As String
        Dim mAddLiq, xContinue, mQtOfer, mOferta, mVInd, P1, P2, P3, P4, P5, P6, PMC As Object
        Dim fTemp, mCredNum, xOk, mItems, xDao, mCliNome As Object

        Dim mGrupoErp As String
        Dim mPrc1, mPrc2, mPrc3, mPrc4, mPrc5, mPrc6, mPrcpmc As Double

        Dim mCodCli, rRegCli As String
        Dim mRapel, mPeso As Double, mRapelF, lenx As Integer, mCabo, mProdEsp, mNomeEsp As String

        ' The exclusion text is read before the tables are opened and is used only in the
        ' exclusion pass after the scan.
        mExclude = VB.Trim(sExclude.Text)
        btnExtract.Enabled = False

        ' Dates are formatted as yyyyMMdd so they can be used as seek keys on the date-ordered
        ' PCFMOV5 index.
        xDate_From = VB.Format(sDateFrom.Value, "yyyyMMdd")
        xDate_To = VB.Format(sDateTo.Value, "yyyyMMdd")

        'check if any of the preço boxes are checked if not cancel
        mCheckedIndices = 0
        ' Counts how many of the seven price boxes are ticked, where sP7 stands for PMC; the count
        ' drives the validation below.
        If sP1.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If
        If sP2.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If
        If sP3.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If
        If sP4.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If
        If sP5.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If
        If sP6.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If
        If sP7.Checked Then
            mCheckedIndices = mCheckedIndices + 1
        End If

        ' When the map type index is 1, exactly one price may be chosen; for example, ticking P1
        ' and PMC gives a count of 2 and stops the extraction.
        If sTipoMapa.CheckedIndex = 1 Then
            If mCheckedIndices = 0 Then
                MsgBox("Tem de seleccionar um dos preços P1 a P6 ou PMC", MsgBoxStyle.Critical, mSystemName)
                Exit Function
            Else
                If mCheckedIndices > 1 Then
                    MsgBox("Apenas pode seleccionar um dos Preços P1 a P6 ou PMC", MsgBoxStyle.Critical, mSystemName)
                    Exit Function
                End If
            End If
        Else
            ' Any other map type accepts one to three prices, which matches the three price slots
            ' filled per product further down.
            If mCheckedIndices < 1 Or mCheckedIndices > 3 Then
                MsgBox("Tem de seleccionar entre um a tres dos preços P1 a P6 e PMC", MsgBoxStyle.Critical, mSystemName)
                Exit Function
            End If
        End If


        ' PCFMOV is opened shared and ordered by PCFMOV5, the index that is seeked by the yyyyMMdd
        ' start date.
        fPCFMOV = XUSE(Dranovik1.fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        Dim mStartDate As String
        Dim i As Object
        mStartDate = VB.Format(sDateFrom.Value, "yyyyMMdd")

        i = sx_RecCount()
        ' Soft seek is switched on so that a date with no exact match positions on the next higher
        ' key instead of failing.
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)

        ' End of file after a soft seek means no record is dated on or after the start date, so
        ' the extraction stops and the table is closed.
        If sx_Eof() = -1 Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Exit Function
        End If

        ' Reselects PCFMOV and seeks the start date again, then turns soft seek off so the later
        ' client and product lookups need exact matches.
        sx_Select(fPCFMOV)
        Dim sStartDate As String

        sStartDate = VB.Format(sDateFrom.Value, "yyyyMMdd")
        sx_SetSoftSeek(-1)
        sx_Seek(sStartDate)
        sx_SetSoftSeek(0)

        ' NORVALIA and PCFPRO are opened shared and ordered so that they can be seeked by client
        ' code and by product code.
        fNORVALIA = XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        fPCFPRO = XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' Temp is opened exclusively and receives the extracted rows; fPCFMOV is reselected last
        ' because the scan loop reads the current area.
        fTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx"))
        sx_Select(fPCFMOV)

        i = 0

        ' The loop runs until end of file; it can also be ended early by the date check at the
        ' bottom of the loop.
        While sx_Eof() = 0

            mDocTp = sx_GetString("A_DOC_TP")

            mType = sx_GetString("A_TYPE")
            mNumber = sx_GetString("A_NUMBER")
            mStatus = sx_GetString("A_STATUS")

            xOk = True
            ' A non-blank document box restricts the scan to that exact document number.
            If Len(VB.Trim(sDocument.Text)) > 0 Then
                If mNumber <> VB.Trim(sDocument.Text) Then
                    xOk = False
                End If
            End If

            ' Rows with status A, D or X are always skipped, whatever the document filter says.
            If mStatus = "A" Or mStatus = "D" Or mStatus = "X" Then
                xOk = False
            End If

            ' Only rows with document type F and type 2 that passed the filters above are
            ' processed.
            If (mDocTp = "F" And mType = "2") And xOk = True Then

                mProduto = sx_GetString("A_PRODUCT")
                mNome = sx_GetString("A_DESC_1")
                mCliente = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")
                ' A date field that starts with a space is treated as empty and replaced by
                ' xNodate, so it is never parsed.
                If VB.Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    mData = xNodate
                Else
                    mData = xx_GetDateString("A_DATE")
                End If

                mStatus = sx_GetString("A_STATUS")
                mRegiao = sx_GetString("A_REGION")
                mMoeda = sx_GetString("A_MOEDA")
                mCambio = sx_GetDouble("A_CAMBIO")

                mUnit = sx_GetDouble("A_UNIT")
                mQuant = sx_GetDouble("A_QUANT")

                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")

                mIVaTp = sx_GetString("A_IVA_TP")
                mTaxaIva = sx_GetDouble("A_IVA")
                mCusto = sx_GetDouble("A_CUSTOS")

                ' The family is the first mClassLen characters of the product code; the family
                ' filter and the exclusion pass both work on this prefix.
                mFam = VB.Mid(mProduto, 1, mClassLen)
                'if no customer or no item jump it

                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIVaTp, mTaxaIva, mMoeda, mCambio)
                ' mLiq is the quantity times mUnitAfterDiscount, rounded to 2 decimals; this
                ' method never assigns mUnitAfterDiscount, so it relies on the xCalcItem call just
                ' above. For example, 500 units at 1.2 gives 600.
                mLiq = Round(mQuant * mUnitAfterDiscount, 2)
                xOk = True
                ' And binds tighter than Or, so a row is dropped when the product is blank or when
                ' the quantity is zero. This also guarantees that mQuant is non-zero for the
                ' divisions below.
                If xOk = True And VB.Trim(mProduto) = "" Or mQuant = 0 Then xOk = False

                ' When the family box has text, a row is dropped if its family prefix contains
                ' that text.
                If sFam.EditText <> "" Then
                    If InStr(mFam, VB.Trim(sFam.EditText)) > 0 Then xOk = False
                End If

                If xOk = True Then
                    sx_Select(fNORVALIA)
                    sx_Seek(mCliente)
                    ' A found client supplies its trimmed name and rappel percentage; an unknown
                    ' client is written as "???" with no rappel.
                    If sx_Eof() = 0 Then
                        mCliNome = VB.Trim(sx_GetString("C_NAME"))
                        mRapel = sx_GetDouble("C_RAPEL")
                        If mRapel > 0 Then
                            mRapelF = 1
                        End If
                    Else
                        mCliNome = "???"
                        mRapel = 0
                    End If
                    mPeso = 0

                    If VB.Trim(mProduto) <> "" Then
                        sx_Select(fPCFPRO)
                        sx_Seek(mProduto)
                        If sx_Eof() = 0 Then
                            mCabo = sx_GetString("P_CABO")

                            mProdEsp = sx_GetString("P_REF")
                            mNomeEsp = sx_GetString("P_NAME_ENG")

                            mGrupo = sx_GetString("P_GRUPO")

                            ' Weight and list prices are loaded only for products whose P_CABO is
                            ' S; other products keep zero prices and weight but keep their
                            ' reference, name and group.
                            If mCabo = "S" Then

                                ' P_WEIGHT is divided by 100 to give mPeso, so a stored 25 becomes
                                ' 0.25.
                                mPeso = sx_GetDouble("P_WEIGHT") / 100
                                mPrcX = 0
                                mPrcY = 0
                                mPrcZ = 0
                                P1 = sP1.Checked
                                P2 = sP2.Checked
                                P3 = sP3.Checked
                                P4 = sP4.Checked
                                P5 = sP5.Checked
                                P6 = sP6.Checked
                                PMC = sP7.Checked

                                ' Each pass fills the first slot still at zero with the next
                                ' ticked price and clears that price's flag so it is not used
                                ' again. A ticked price that reads as zero leaves its slot empty,
                                ' so the next pass tries that same slot again.
                                For kk = 1 To 3


                                    If mPrcX = 0 Then ' first price
                                        ' P4 takes priority for the first slot and is labelled as
                                        ' the large-distribution minimum; the order then continues
                                        ' P1, P2, P3, P5, P6, PMC.
                                        If P4 = True Then
                                            mPrcX = sx_GetDouble("P_VEN4E")
                                            P4 = False
                                            mHdr1a = "Min Grande Dist"
                                            mHdr1b = "NRP versus GD"
                                        ElseIf P1 = True Then
                                            mPrcX = sx_GetDouble("P_VEN1E")
                                            P1 = False
                                            mHdr1a = "Preço P1"
                                            mHdr1b = "NRP versus P1"
                                        ElseIf P2 = True Then
                                            mPrcX = sx_GetDouble("P_VEN2E")
                                            P2 = False
                                            mHdr1a = "Preço P2"
                                            mHdr1b = "NRP versus P2"
                                        ElseIf P3 = True Then
                                            mPrcX = sx_GetDouble("P_VEN3E")
                                            P3 = False
                                            mHdr1a = "Preço P3"
                                            mHdr1b = "NRP versus P3"

                                        ElseIf P5 = True Then
                                            mPrcX = sx_GetDouble("P_VEN5E")
                                            mHdr1a = "Preço P5"
                                            mHdr1b = "NRP versus P5"
                                            P5 = False

                                        ElseIf P6 = True Then
                                            mPrcX = sx_GetDouble("P_VEN6E")
                                            P6 = False
                                            mHdr1a = "Preço P6"
                                            mHdr1b = "NRP versus P6"
                                        ElseIf PMC = True Then
                                            mPrcX = sx_GetDouble("P_EPMC")
                                            PMC = False
                                            mHdr1a = "PMC"
                                            mHdr1b = "NRP versus PMC"
                                        End If

                                    ElseIf mPrcY = 0 Then ' second price
                                        ' The second and third slots take ticked prices in the
                                        ' plain order P1 to P6, then PMC, and record the matching
                                        ' header texts.
                                        If P1 = True Then
                                            mPrcY = sx_GetDouble("P_VEN1E")
                                            P1 = False
                                            mHdr2a = "Preço P1"
                                            mHdr2b = "NRP versus P1"
                                        ElseIf P2 = True Then
                                            mPrcY = sx_GetDouble("P_VEN2E")
                                            P2 = False
                                            mHdr2a = "Preço P2"
                                            mHdr2b = "NRP versus P2"
                                        ElseIf P3 = True Then
                                            mPrcY = sx_GetDouble("P_VEN3E")
                                            P3 = False
                                            mHdr2a = "Preço P3"
                                            mHdr2b = "NRP versus P3"
                                        ElseIf P4 = True Then
                                            mPrcY = sx_GetDouble("P_VEN4E")
                                            P4 = False
                                            mHdr2a = "Preço P4"
                                            mHdr2b = "NRP versus P4"
                                        ElseIf P5 = True Then
                                            mPrcY = sx_GetDouble("P_VEN5E")
                                            P5 = False
                                            mHdr2a = "Preço P5"
                                            mHdr2b = "NRP versus P5"
                                        ElseIf P6 = True Then
                                            mPrcY = sx_GetDouble("P_VEN6E")
                                            P6 = False
                                            mHdr2a = "Preço P6"
                                            mHdr2b = "NRP versus P6"
                                        ElseIf PMC = True Then
                                            mPrcY = sx_GetDouble("P_EPMC")
                                            PMC = False
                                            mHdr2a = "PMC"
                                            mHdr2b = "NRP versus PMC"
                                        End If

                                    ElseIf mPrcZ = 0 Then ' third price
                                        If P1 = True Then
                                            mPrcZ = sx_GetDouble("P_VEN1E")
                                            P1 = False
                                            mHdr3a = "Preço P1"
                                            mHdr3b = "NRP versus P1"
                                        ElseIf P2 = True Then
                                            mPrcZ = sx_GetDouble("P_VEN2E")
                                            P2 = False
                                            mHdr3a = "Preço P2"
                                            mHdr3b = "NRP versus P2"
                                        ElseIf P3 = True Then
                                            mPrcZ = sx_GetDouble("P_VEN3E")
                                            P3 = False
                                            mHdr3a = "Preço P3"
                                            mHdr3b = "NRP versus P3"
                                        ElseIf P4 = True Then
                                            mPrcZ = sx_GetDouble("P_VEN4E")
                                            P4 = False
                                            mHdr3a = "Preço P4"
                                            mHdr3b = "NRP versus P4"
                                        ElseIf P5 = True Then
                                            mPrcZ = sx_GetDouble("P_VEN5E")
                                            P5 = False
                                            mHdr3a = "Preço P5"
                                            mHdr3b = "NRP versus P5"
                                        ElseIf P6 = True Then
                                            mPrcZ = sx_GetDouble("P_VEN6E")
                                            P6 = False
                                            mHdr3a = "Preço P6"
                                            mHdr3b = "NRP versus P6"
                                        ElseIf PMC = True Then
                                            mPrcZ = sx_GetDouble("P_EPMC")
                                            PMC = False
                                            mHdr3a = "PMC"
                                            mHdr3b = "NRP versus PMC"
                                        End If
                                    End If
                                Next
                            Else
                                ' A product without cable weight, or one missing from PCFPRO, gets
                                ' zero prices and weight; a missing product also gets blank
                                ' reference and name and group "?".
                                mPeso = 0
                                mPrcX = 0
                                mPrcY = 0
                                mPrcZ = 0
                                mProdEsp = ""
                                mNomeEsp = ""
                                mGrupo = "?"
                            End If

                        Else
                            mPeso = 0
                            mPrcX = 0
                            mPrcY = 0
                            mPrcZ = 0
                            mProdEsp = ""
                            mNomeEsp = ""
                            mGrupo = "?"
                        End If
                    End If
                    Dim mPeso_T
                    ' mPeso_T is the row's total weight, for example 500 times 0.25 gives 125.
                    mPeso_T = mQuant * mPeso

                    sx_Select(fTemp)
                    ' A blank record is appended to Temp and its fields are filled one by one
                    ' before the commit below.
                    sx_AppendBlank()

                    sx_PutString("GRUPO", mGrupo)

                    sx_PutString("PRODUTO", mProduto)
                    sx_PutString("NOME", mNome)
                    sx_PutString("PROD_ESP", mProdEsp)
                    sx_PutString("NOME_ESP", mNomeEsp)
                    sx_PutString("DOC", mDocTp)

                    sx_PutString("CLIENTE", mCliente)
                    sx_PutString("NOMBRE_CLI", mCliNome)

                    sx_PutDouble("RAPPEL", mRapel)
                    sx_PutString("NUM_DOC", mNumber)

                    sx_PutDateString("DATA", mData)
                    sx_PutString("REGIAO", mRegiao)

                    sx_PutDouble("QUANT", mQuant)

                    sx_PutDouble("PESO", mPeso_T)
                    ' List prices are stored multiplied by 1000, so 1.1 is written as 1100.
                    sx_PutDouble("PRCX", mPrcX * 1000)
                    sx_PutDouble("PRCY", mPrcY * 1000)
                    sx_PutDouble("PRCZ", mPrcZ * 1000)

                    sx_PutDouble("LIQUIDO", mLiq)
                    Dim myPrcUnR, PrcUnR, myPrcUnSC, PrcUnSC, myPrcUnSRD, PrcUnSRD, mNRP, mNRP_vs_GIT, mNRP_vs_Y As Object
                    ' EUR_POR_KG divides the net value by the total weight and is zero when there
                    ' is no weight; for example, 600 divided by 125 gives 4.8.
                    myPrcUnR = If(mPeso <> 0, mLiq / mPeso_T, 0)
                    ' PRC_EUR_KM scales the net value per unit by 1000; for example, 600 divided
                    ' by 500, times 1000, gives 1200.
                    PrcUnR = mLiq / mQuant * 1000
                    ' The NRP price removes the client's rappel percentage; for example, 1200
                    ' minus 2 percent gives 1176.
                    myPrcUnSC = PrcUnR - (PrcUnR * (mRapel / 100))
                    myPrcUnSRD = mPrcX * 1000
                    ' The NRP ratio compares the NRP price with the first price slot and is zero
                    ' when that slot is empty. For example, (1176 - 1100) / 1100 gives about
                    ' 0.0691.
                    mNRP = If(mPrcX <> 0, ((myPrcUnSC - myPrcUnSRD) / myPrcUnSRD), 0)

                    PrcUnSC = mPrcY * 1000
                    PrcUnSRD = mPrcZ * 1000

                    ' PERCENT2 and PERCENT3 apply the same ratio against the second and third
                    ' price slots, each guarded against a zero price.
                    mNRP_vs_GIT = If(mPrcY <> 0, ((myPrcUnSC - PrcUnSC) / PrcUnSC), 0)
                    mNRP_vs_Y = If(mPrcZ <> 0, ((myPrcUnSC - PrcUnSRD) / PrcUnSRD), 0)

                    sx_PutDouble("PERCENT2", mNRP_vs_GIT)
                    sx_PutDouble("PERCENT3", mNRP_vs_Y)

                    sx_PutDouble("EUR_POR_KG", myPrcUnR)
                    sx_PutDouble("PRC_EUR_KM", PrcUnR)

                    sx_PutDouble("PRC_NRP", myPrcUnSC)
                    sx_PutDouble("MIN_GRA_DST", myPrcUnSRD)
                    sx_PutDouble("NRP_VS_GDIT", mNRP)

                    Dim myTotFact, myTotNrp, myKgCuKm, myKgCu, myPrcEurKg As Object

                    ' TOT_FACT works out to the net value again, and TOT_NRP is the NRP price
                    ' times the quantity divided by 1000; for example, 1176 times 500 divided by
                    ' 1000 gives 588.
                    myTotFact = (PrcUnR * mQuant) / 1000 'total facturação
                    myTotNrp = (myPrcUnSC * mQuant) / 1000  'total nrp
                    ' KG_CU_KM is the weight per unit times 1000 and KG_CU is weight times
                    ' quantity. For example, 0.25 gives 250 and 125, so PRC_EUR_KG is 588 divided
                    ' by 125, which gives 4.704.
                    myKgCuKm = mPeso * 1000
                    myKgCu = (myKgCuKm * mQuant) / 1000
                    myPrcEurKg = If(mPeso <> 0, myTotNrp / myKgCu, 0)

                    sx_PutDouble("TOT_FACT", myTotFact)
                    sx_PutDouble("TOT_NRP", myTotNrp)
                    sx_PutDouble("KG_CU_KM", myKgCuKm)
                    sx_PutDouble("KG_CU", myKgCu)
                    sx_PutDouble("PRC_EUR_KG", myPrcEurKg)


                    ' The count i is increased only after a row is committed to Temp.
                    sx_Commit()
                    i = i + 1

                End If

                ' PCFMOV must be current again before the skip, otherwise the skip would move
                ' through Temp or a lookup table.
                sx_Select(fPCFMOV)
            End If

            sx_Skip(1)
            If sx_Eof() = 0 Then
                If VB.Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    mData = mNodate
                Else
                    mData = xx_GetDateString("A_DATE")
                End If

                ' Because PCFMOV5 runs in date order, the first record past the end date ends the
                ' scan; moving to the bottom and skipping once forces end of file.
                If mData > sDateTo.Value Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While

        ' All tables are closed before Temp is reopened for the exclusion pass and the pack.
        sx_CloseAll()
        ' The exclusion pass runs only when an exclusion list is given.
        If VB.Trim(mExclude) <> "" Then
            If InStr(mExclude, ",") - 1 < 0 Then
                lenx = Len(VB.Trim(mExclude))
            End If
            fTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx"))
            ' Deleted-record filtering is set before the walk from the top of Temp, and each
            ' matching row is marked deleted.
            sx_SetDeleted(-1)
            sx_GoTop()
            While sx_Eof() = 0
                mProduto = VB.Mid(sx_GetString("PRODUTO"), 1, mClassLen)
                ' The match is a substring test against the whole exclusion text; for example,
                ' with "AB1,CD2" a row whose prefix is AB1 is marked deleted.
                If InStr(mExclude, mProduto) > 0 Then sx_Delete()
                sx_Skip(1)
            End While
            sx_Close()
        End If

        ' Temp is packed on every run, which physically removes the rows marked deleted, so the
        ' record count that follows only includes the rows that remain.
        fTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Pack()
        mItems = sx_RecCount()
        sx_Close()


        Label3.Text = "Processamento"
        Label2.Text = "Completo"
        ' The label shows the final Temp record count, after the exclusions and the pack, as the
        ' number of selected records.
        Label5.Text = mItems.ToString & " registos seleccionados"
        Label3.Refresh()
        Label2.Refresh()
    End Function

End Class
