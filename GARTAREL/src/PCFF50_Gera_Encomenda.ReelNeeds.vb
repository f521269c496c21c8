' Builds a reorder suggestion list for every product flagged as cable, one row per reel size that
' falls short of its stocking target. For each such product, remaining reel stock is summed by
' reel-code prefix, open PCFEIT balances by I_SIZE, and open PCFICL balances by I_CORTE. Each
' size's projected balance is stock plus the PCFEIT balance minus the PCFICL balance. That balance
' is compared with capacity times minimum from the product's PCFCAP record, and any shortfall is
' rounded up to a whole multiple of capacity. The work areas share the driver's single "current
' area", so each step re-selects its table before reading, and the temp file is emptied before the
' product loop and filled during it.
Imports Apollo.ApolloAPI

Partial Public Class PCFF50_Gera_Encomenda
    Inherits Form

    ''' <summary>
    ''' Runs the whole analysis in one pass over PCFPRO. It fills the temp table and the progress
    ''' bar as side effects and always returns Nothing, so callers read the results from the temp
    ''' file rather than from the return value.
    ''' </summary>
    Function xAnalisaNecessidades()
        Dim WorkFile
        Dim RecPCFPRO
        Dim CAPA
        Dim WorkFileENC
        Dim CADICL
        Dim CADBOB
        Dim CADCLI
        Dim WorkFileTMP

        Dim xTOT
        Dim xTOT1
        Dim xTOT2

        Dim xCabo
        Dim xSize

        Dim xQT_PCS

        Dim xQT_AAA
        Dim xQT_BBB
        Dim xQT_CBB
        Dim xQT_DBB
        Dim xQT_EBB
        Dim xQT_FBB
        Dim xQT_GBB
        Dim xQT_HBB
        Dim xQT_IBB

        Dim xQT_ABB
        Dim xQT_BBB1
        Dim xQT_BOB

        Dim xPE16
        Dim xPE14
        Dim xPE13
        Dim xPE12
        Dim xPE10
        Dim xPE08
        Dim xPE06
        Dim xPEPEC

        Dim xCorte
        Dim xEntregue
        Dim xSaldo

        Dim xValor

        Dim xTOTENC

        Dim xBarras
        Dim xRefGen

        Dim xBob

        Dim xClient

        Dim xBB16
        Dim xBB14
        Dim xBB13
        Dim xBB12
        Dim xBB10
        Dim xBB08
        Dim xBB06
        Dim xBBPec

        Dim CDPS12
        Dim CDPS32
        Dim CDUAC_28
        Dim CDCAC_30
        Dim CDCAC_32
        Dim CDCAC_34
        Dim CDCAC_36
        Dim CDCAC_38

        Dim CPPS12
        Dim CPPS32
        Dim CPUAC_28
        Dim CPCAC_30
        Dim CPCAC_32
        Dim CPCAC_34
        Dim CPCAC_36
        Dim CPCAC_38

        Dim xNeed16
        Dim xNeed14
        Dim xNeed13
        Dim xNeed12
        Dim xNeed10
        Dim xNeed08
        Dim xNeed06
        Dim xNeedPEC

        Dim xFlag
        Dim xFlag1
        Dim xFlag2
        Dim xFlag3
        Dim xFlag4
        Dim xFlag5
        Dim xFlag6
        Dim xFlag7

        Dim xNeedStp1
        Dim xNeedStp2
        Dim xNeedStp3
        Dim xNeedStp4
        Dim xNeedStp5
        Dim xNeedStp6
        Dim xNeedStp7
        Dim xNeedStp8

        Dim xMMM

        Dim xClInc

        ' Each open table is paired with a named index order, and the seek keys used below depend
        ' on those orders. Changing a tag here changes what every sx_Seek on that area matches.
        WorkFile = XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' Taken while PCFPRO is current, so it counts product records only; it sizes the progress
        ' bar below.
        RecPCFPRO = sx_RecCount()

        ' Opened with the "RW" mode, unlike the other tables, because a missing product record is
        ' appended to it further down.
        CAPA = XUSE(Dranovik1.fPCFCAP, "RW")
        sx_SetOrder(sx_TagArea("PCFCAP1"))

        WorkFileENC = XUSE(Dranovik1.fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))

        CADICL = XUSE(Dranovik1.fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))

        CADBOB = XUSE(Dranovik1.fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB3"))

        CADCLI = XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' The temp file is opened exclusively and zapped, so each run starts from an empty
        ' suggestion list and rows from an earlier run never mix with this one.
        WorkFileTMP = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Zap()

        Dim MM
        MM = 0
        Label1.Text = "Análise de Necessidades"
        Label1.Refresh()
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 20
        UltraProgressBar1.Maximum = 0
        ' Maximum is one above the product count, and Value advances by one per product record,
        ' cable or not. The final assignment after the loop fills the bar to the end.
        UltraProgressBar1.Maximum = RecPCFPRO + 1

        sx_Select(WorkFile)
        sx_GoTop()
        Do Until sx_Eof()

            mProduct = sx_GetString("P_PRODUCT")
            xCabo = sx_GetString("P_CABO")

            mProdName = sx_GetString("P_NAME")
            xRefGen = sx_GetString("P_REF_GEN")
            xBarras = sx_GetString("P_REF")
            mUnit1 = sx_GetDouble("P_VEN6E")

            MM = MM + 1
            UltraProgressBar1.Value = MM
            UltraProgressBar1.Refresh()

            ' Only products whose P_CABO is exactly "S" are analysed; every other product falls
            ' straight through to the skip at the bottom of the loop and gets no rows.
            If xCabo = "S" Then
                ' The per-size stock totals are reset for each product, because they otherwise
                ' carry over from the previous cable product.
                xQT_BBB = 0
                xQT_CBB = 0
                xQT_DBB = 0
                xQT_EBB = 0
                xQT_FBB = 0
                xQT_GBB = 0
                xQT_HBB = 0
                xQT_IBB = 0
                xQT_AAA = 0

                sx_Select(CADBOB)
                ' The seek lands on the first reel with this product key in PCFBOB3 order. The
                ' loop then walks forward while B_PRODUCT still matches, so it relies on a
                ' product's reels being contiguous in that order.
                sx_Seek(mProduct)
                Do While sx_GetString("B_PRODUCT") = mProduct And Not sx_Eof()

                    ' Any reel whose code contains an asterisk is skipped entirely and contributes
                    ' to no total.
                    If InStr(sx_GetString("B_BOBINE"), "*") > 0 Then
                        GoTo SKIP_BOB
                    End If

                    xBob = sx_GetString("B_BOBINE")
                    ' A reel's usable stock is its initial quantity minus what has already been
                    ' cut from it, e.g. 1000 initial and 350 cut leaves 650.
                    xValor = sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES")

                    ' A reel coded "PEÇAS" (after trimming) is ignored. Every other reel is
                    ' bucketed by the first two characters of its code, so "16A3" counts toward
                    ' the B16 stock and "PL07" toward the PEC row's stock.
                    If Trim(xBob) <> "PEÇAS" Then
                        Select Case Mid(xBob, 1, 2)
                            Case "16"
                                xQT_BBB = xQT_BBB + xValor
                            Case "14"
                                xQT_CBB = xQT_CBB + xValor
                            Case "13"
                                xQT_DBB = xQT_DBB + xValor
                            Case "12"
                                xQT_EBB = xQT_EBB + xValor
                            Case "10"
                                xQT_FBB = xQT_FBB + xValor
                            Case "08"
                                xQT_GBB = xQT_GBB + xValor
                            Case "06"
                                xQT_HBB = xQT_HBB + xValor
                            Case "PL"
                                xQT_IBB = xQT_IBB + xValor
                            ' Codes with any other prefix accumulate in xQT_AAA, separately from
                            ' the eight size buckets that feed the comparisons below.
                            Case Else
                                xQT_AAA = xQT_AAA + xValor
                        End Select

                    End If

SKIP_BOB:
                    sx_Skip(1)
                Loop

                ' The PCFEIT balances per size are zeroed per product before the next scan
                ' accumulates into them.
                xBB16 = 0
                xBB14 = 0
                xBB13 = 0
                xBB12 = 0
                xBB10 = 0
                xBB08 = 0
                xBB06 = 0
                xBBPec = 0
                xTOT = 0
                xTOTENC = 0
                xQT_BBB1 = 0
                xQT_ABB = 0

                sx_Select(WorkFileENC)
                ' Deleted records are hidden for this area before the seek, so the scan below only
                ' sees live lines.
                sx_SetDeleted(True)
                ' The PCFEIT8 key starts with the status, so prefixing "A" seeks the first active
                ' line of this product. The loop stops at the first record whose status or product
                ' no longer matches.
                sx_Seek("A" + mProduct)
                Do While sx_Eof() = 0 And sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct
                    xBob = sx_GetString("I_EMBALA")
                    xSize = sx_GetString("I_SIZE")
                    mQuant = sx_GetDouble("I_QUANT")
                    xEntregue = sx_GetDouble("I_ENTREGUE")
                    xSaldo = mQuant - xEntregue
                    ' A line marked "X" in I_FECHO counts as fully settled, so its outstanding
                    ' balance is forced to zero whatever the quantities say.
                    If sx_GetString("I_FECHO") = "X" Then xSaldo = 0
                    ' Lines with packing "PEC" feed xBBPec, which becomes the PEC row's ENC_FORN
                    ' value. Lines with "BOB" only feed xQT_BBB1 here.
                    Select Case Trim(xBob)
                        Case "BOB"
                            xQT_BBB1 = xQT_BBB1 + xSaldo
                        Case "PEC"
                            xQT_ABB = xQT_ABB + xSaldo
                            xBBPec = xBBPec + xSaldo
                    End Select
                    ' Lines with blank or "PEC" packing are kept out of the size buckets, so a PEC
                    ' balance is counted once, in xBBPec, and never again by size.
                    If Not (Trim(xBob) = "" Or Trim(xBob) = "PEC") Then
                        Select Case xSize
                            Case "B16"
                                xBB16 = xBB16 + xSaldo
                            Case "B14"
                                xBB14 = xBB14 + xSaldo
                            Case "B13"
                                xBB13 = xBB13 + xSaldo
                            Case "B12"
                                xBB12 = xBB12 + xSaldo
                            Case "B10"
                                xBB10 = xBB10 + xSaldo
                            Case "B08"
                                xBB08 = xBB08 + xSaldo
                            Case "B06"
                                xBB06 = xBB06 + xSaldo
                            Case "PEC"
                            ' Any size outside B16..B06 (and not "PEC") goes to xTOT instead of a
                            ' size bucket, so it takes no part in any shortfall.
                            Case Else
                                xTOT = xTOT + xSaldo
                        End Select
                    End If
                    sx_Skip(1)
                Loop

                ' The PCFICL balances by cut are reset per product, together with the other totals
                ' of this pass.
                xPE16 = 0
                xPE14 = 0
                xPE13 = 0
                xPE12 = 0
                xPE10 = 0
                xPE08 = 0
                xPE06 = 0
                xPEPEC = 0
                xQT_BOB = 0

                xTOT1 = 0
                xTOT2 = 0
                xQT_PCS = 0

                sx_Select(CADICL)
                sx_SetDeleted(True)
                ' Same key layout as the PCFEIT scan: "A" plus the product seeks the first active
                ' PCFICL line for this product, and the loop ends at the first non-matching status
                ' or product.
                sx_Seek("A" + mProduct)
                Do While sx_Eof() = 0 And sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct

                    ' When cbExclude is ticked, each line's client is looked up in NORVALIA. A
                    ' client with no record, or with C_STATUS "A", keeps the line; any other
                    ' status drops it from the totals. With the box unticked every line counts.
                    If cbExclude.Checked = True Then
                        xClient = sx_GetString("I_CLIENT")
                        sx_Select(CADCLI)
                        sx_Seek(xClient)
                        If sx_Eof() Then
                            xClInc = "s"
                        Else
                            If sx_GetString("C_STATUS") = "A" Then
                                xClInc = "s"
                            Else
                                xClInc = "n"
                            End If
                        End If
                        ' The client lookup moved the current area, so PCFICL must be re-selected
                        ' before its fields are read again or skipped.
                        sx_Select(CADICL)
                    Else
                        xClInc = "s"
                    End If

                    If xClInc = "s" Then
                        xBob = sx_GetString("I_EMBALA")
                        xCorte = sx_GetString("I_CORTE")
                        mQuant = sx_GetDouble("I_QUANT")
                        xEntregue = sx_GetDouble("I_ENTREGUE")
                        xSaldo = mQuant - xEntregue
                        mUnit = sx_GetDouble("I_UNIT")
                        xValor = mQuant * mUnit
                        ' PCFICL lines are bucketed by I_CORTE, not by I_SIZE as in the PCFEIT
                        ' scan. A cut outside the known codes goes to xQT_BOB when the packing is
                        ' "BOB"; otherwise it is added to the PEC bucket.
                        Select Case xCorte
                            Case "B16"
                                xPE16 = xPE16 + xSaldo
                            Case "B14"
                                xPE14 = xPE14 + xSaldo
                            Case "B13"
                                xPE13 = xPE13 + xSaldo
                            Case "B12"
                                xPE12 = xPE12 + xSaldo
                            Case "B10"
                                xPE10 = xPE10 + xSaldo
                            Case "B08"
                                xPE08 = xPE08 + xSaldo
                            Case "B06"
                                xPE06 = xPE06 + xSaldo
                            Case "PEC"
                                xPEPEC = xPEPEC + xSaldo
                            Case Else
                                If xBob = "BOB" Then
                                    xQT_BOB = xQT_BOB + xSaldo
                                Else
                                    xPEPEC = xPEPEC + xSaldo
                                End If
                        End Select
                    End If
                    sx_Skip(1)
                Loop

                ' Looks up the product's capacity and minimum settings. If there is no PCFCAP
                ' record, one is appended with the eight reel labels plus "S/CODIGO", and that new
                ' record stays current for the reads below.
                sx_Select(CAPA)
                sx_Seek(mProduct)
                If sx_Eof() Then
                    sx_AppendBlank()
                    sx_PutString("C_PRODUCT", mProduct)
                    sx_PutString("C_BOB1", "BOBINES16")
                    sx_PutString("C_BOB2", "BOBINES14")
                    sx_PutString("C_BOB3", "BOBINES13")
                    sx_PutString("C_BOB4", "BOBINES12")
                    sx_PutString("C_BOB5", "BOBINES10")
                    sx_PutString("C_BOB6", "BOBINES08")
                    sx_PutString("C_BOB7", "BOBINES06")
                    sx_PutString("C_BOB8", "PALETES")
                    sx_PutString("C_BOB9", "S/CODIGO")
                    sx_Commit()
                End If

                ' Slots 1..8 of C_CAP map in order to B16, B14, B13, B12, B10, B08, B06 and PEC,
                ' matching the eight rows written later. The CP.. variables hold capacities.
                CPPS12 = sx_GetDouble("C_CAP1")
                CPPS32 = sx_GetDouble("C_CAP2")
                CPUAC_28 = sx_GetDouble("C_CAP3")
                CPCAC_30 = sx_GetDouble("C_CAP4")
                CPCAC_32 = sx_GetDouble("C_CAP5")
                CPCAC_34 = sx_GetDouble("C_CAP6")
                CPCAC_36 = sx_GetDouble("C_CAP7")
                CPCAC_38 = sx_GetDouble("C_CAP8")

                ' The matching C_MIN1..8 values go into the CD.. variables, in the same slot order
                ' as the capacities.
                CDPS12 = sx_GetDouble("C_MIN1")
                CDPS32 = sx_GetDouble("C_MIN2")
                CDUAC_28 = sx_GetDouble("C_MIN3")
                CDCAC_30 = sx_GetDouble("C_MIN4")
                CDCAC_32 = sx_GetDouble("C_MIN5")
                CDCAC_34 = sx_GetDouble("C_MIN6")
                CDCAC_36 = sx_GetDouble("C_MIN7")
                CDCAC_38 = sx_GetDouble("C_MIN8")

                ' Projected balance per size equals stock plus the PCFEIT balance minus the PCFICL
                ' balance. For example, 800 stock plus 400 minus 1000 gives 200.
                xNeed16 = xQT_BBB + xBB16 - xPE16
                xNeed14 = xQT_CBB + xBB14 - xPE14
                xNeed13 = xQT_DBB + xBB13 - xPE13
                xNeed12 = xQT_EBB + xBB12 - xPE12
                xNeed10 = xQT_FBB + xBB10 - xPE10
                xNeed08 = xQT_GBB + xBB08 - xPE08
                xNeed06 = xQT_HBB + xBB06 - xPE06
                xNeedPEC = xQT_IBB + xBBPec - xPEPEC

                ' Shortfall equals target minus projected balance, where target is capacity times
                ' minimum. With capacity 500 and minimum 3 the target is 1500, and a projected 200
                ' gives 1300.
                xFlag = (CPPS12 * CDPS12) - xNeed16
                xFlag1 = (CPPS32 * CDPS32) - xNeed14
                xFlag2 = (CPUAC_28 * CDUAC_28) - xNeed13
                xFlag3 = (CPCAC_30 * CDCAC_30) - xNeed12
                xFlag4 = (CPCAC_32 * CDCAC_32) - xNeed10
                xFlag5 = (CPCAC_34 * CDCAC_34) - xNeed08
                xFlag6 = (CPCAC_36 * CDCAC_36) - xNeed06
                xFlag7 = (CPCAC_38 * CDCAC_38) - xNeedPEC

                ' A projected balance at or above target would give a negative shortfall, so it is
                ' clamped to 0 and no row is written for that size.
                If xFlag < 0 Then
                    xFlag = 0
                End If
                If xFlag1 < 0 Then xFlag1 = 0
                If xFlag2 < 0 Then xFlag2 = 0
                If xFlag3 < 0 Then xFlag3 = 0
                If xFlag4 < 0 Then xFlag4 = 0
                If xFlag5 < 0 Then xFlag5 = 0
                If xFlag6 < 0 Then xFlag6 = 0
                If xFlag7 < 0 Then xFlag7 = 0

                xNeedStp1 = 0
                xNeedStp2 = 0
                xNeedStp3 = 0
                xNeedStp4 = 0
                xNeedStp5 = 0
                xNeedStp6 = 0
                xNeedStp7 = 0
                xNeedStp8 = 0

                ' A positive shortfall is rounded up to a whole number of capacity units: 1300/500
                ' = 2.6, Int gives 2, and since 2.6 > 2 it becomes 500 × 3 = 1500. An exact
                ' multiple such as 1000 (2.0) is left unchanged.
                If xFlag > 0 Then
                    Dim xFlag_2
                    xFlag_2 = xFlag / CPPS12
                    xNeedStp1 = Int(xFlag_2)
                    If xFlag_2 > xNeedStp1 Then
                        xFlag = (CPPS12 * (xNeedStp1 + 1))
                        xMMM = xFlag / CPPS12
                    End If
                End If

                ' The same rounding applies to B14 with slot-2 capacity; each of the eight blocks
                ' uses only its own slot's capacity.
                If xFlag1 > 0 Then
                    Dim xFlag_21
                    xFlag_21 = xFlag1 / CPPS32
                    xNeedStp2 = Int(xFlag_21)
                    If xFlag_21 > xNeedStp2 Then
                        xFlag1 = (CPPS32 * (xNeedStp2 + 1))
                        xMMM = xFlag1 / CPPS32
                    End If
                End If

                If xFlag2 > 0 Then
                    Dim xFlag_22
                    xFlag_22 = xFlag2 / CPUAC_28
                    xNeedStp3 = Int(xFlag_22)
                    If xFlag_22 > xNeedStp3 Then
                        xFlag2 = (CPUAC_28 * (xNeedStp3 + 1))
                        xMMM = xFlag2 / CPUAC_28
                    End If
                End If

                If xFlag3 > 0 Then
                    Dim xFlag_23
                    xFlag_23 = xFlag3 / CPCAC_30
                    xNeedStp4 = Int(xFlag_23)
                    If xFlag_23 > xNeedStp4 Then
                        xFlag3 = (CPCAC_30 * (xNeedStp4 + 1))
                        xMMM = xFlag3 / CPCAC_30
                    End If
                End If

                If xFlag4 > 0 Then
                    Dim xFlag_24
                    xFlag_24 = xFlag4 / CPCAC_32
                    xNeedStp5 = Int(xFlag_24)
                    If xFlag_24 > xNeedStp5 Then
                        xFlag4 = (CPCAC_32 * (xNeedStp5 + 1))
                        xMMM = xFlag4 / CPCAC_32
                    End If
                End If

                If xFlag5 > 0 Then
                    Dim xFlag_25
                    xFlag_25 = xFlag5 / CPCAC_34
                    xNeedStp6 = Int(xFlag_25)
                    If xFlag_25 > xNeedStp6 Then
                        xFlag5 = (CPCAC_34 * (xNeedStp6 + 1))
                        xMMM = xFlag5 / CPCAC_34
                    End If
                End If

                If xFlag6 > 0 Then
                    Dim xFlag_26
                    xFlag_26 = xFlag6 / CPCAC_36
                    xNeedStp7 = Int(xFlag_26)
                    If xFlag_26 > xNeedStp7 Then
                        xFlag6 = (CPCAC_36 * (xNeedStp7 + 1))
                        xMMM = xFlag6 / CPCAC_36
                    End If
                End If

                ' The PEC slot rounds with C_CAP8 like the reel sizes do.
                If xFlag7 > 0 Then
                    Dim xFlag_27
                    xFlag_27 = xFlag7 / CPCAC_38
                    xNeedStp8 = Int(xFlag_27)
                    If xFlag_27 > xNeedStp8 Then
                        xFlag7 = (CPCAC_38 * (xNeedStp8 + 1))
                        xMMM = xFlag7 / CPCAC_38
                    End If
                End If

                ' Every size with a positive rounded shortfall gets one temp row. SEL starts at 0,
                ' and both SUGERE and QUANT_ENC start at the same rounded amount. UNIT is the
                ' product's P_VEN6E price read at the top of the loop.
                sx_Select(WorkFileTMP)
                If xFlag > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B16")
                    sx_PutDouble("CAP", CPPS12)
                    sx_PutDouble("MIN", CDPS12)
                    ' STOCK, ENC_CLI and ENC_FORN record the three terms of the projected balance,
                    ' so the row shows how SUGERE was reached.
                    sx_PutDouble("STOCK", xQT_BBB)
                    sx_PutDouble("ENC_CLI", xPE16)
                    sx_PutDouble("ENC_FORN", xBB16)
                    sx_PutDouble("SUGERE", xFlag)
                    sx_PutDouble("QUANT_ENC", xFlag)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                If xFlag1 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B14")
                    sx_PutDouble("CAP", CPPS32)
                    sx_PutDouble("MIN", CDPS32)
                    sx_PutDouble("STOCK", xQT_CBB)
                    sx_PutDouble("ENC_CLI", xPE14)
                    sx_PutDouble("ENC_FORN", xBB14)
                    sx_PutDouble("SUGERE", xFlag1)
                    sx_PutDouble("QUANT_ENC", xFlag1)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                If xFlag2 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B13")
                    sx_PutDouble("CAP", CPUAC_28)
                    sx_PutDouble("MIN", CDUAC_28)
                    sx_PutDouble("STOCK", xQT_DBB)
                    sx_PutDouble("ENC_CLI", xPE13)
                    sx_PutDouble("ENC_FORN", xBB13)
                    sx_PutDouble("SUGERE", xFlag2)
                    sx_PutDouble("QUANT_ENC", xFlag2)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                If xFlag3 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B12")
                    sx_PutDouble("CAP", CPCAC_30)
                    sx_PutDouble("MIN", CDCAC_30)
                    sx_PutDouble("STOCK", xQT_EBB)
                    sx_PutDouble("ENC_CLI", xPE12)
                    sx_PutDouble("ENC_FORN", xBB12)
                    sx_PutDouble("SUGERE", xFlag3)
                    sx_PutDouble("QUANT_ENC", xFlag3)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                If xFlag4 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B10")
                    sx_PutDouble("CAP", CPCAC_32)
                    sx_PutDouble("MIN", CDCAC_32)
                    sx_PutDouble("STOCK", xQT_FBB)
                    sx_PutDouble("ENC_CLI", xPE10)
                    sx_PutDouble("ENC_FORN", xBB10)
                    sx_PutDouble("SUGERE", xFlag4)
                    sx_PutDouble("QUANT_ENC", xFlag4)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                If xFlag5 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B08")
                    sx_PutDouble("CAP", CPCAC_34)
                    sx_PutDouble("MIN", CDCAC_34)
                    sx_PutDouble("STOCK", xQT_GBB)
                    sx_PutDouble("ENC_CLI", xPE08)
                    sx_PutDouble("ENC_FORN", xBB08)
                    sx_PutDouble("SUGERE", xFlag5)
                    sx_PutDouble("QUANT_ENC", xFlag5)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                If xFlag6 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "B06")
                    sx_PutDouble("CAP", CPCAC_36)
                    sx_PutDouble("MIN", CDCAC_36)
                    sx_PutDouble("STOCK", xQT_HBB)
                    sx_PutDouble("ENC_CLI", xPE06)
                    sx_PutDouble("ENC_FORN", xBB06)
                    sx_PutDouble("SUGERE", xFlag6)
                    sx_PutDouble("QUANT_ENC", xFlag6)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

                ' The PEC row takes its stock from reels whose code starts with "PL", its ENC_CLI
                ' from the PCFICL PEC bucket, and its ENC_FORN from PCFEIT lines packed "PEC".
                If xFlag7 > 0 Then
                    sx_AppendBlank()
                    sx_PutInteger("SEL", 0)
                    sx_PutString("PRODUTO", mProduct)
                    sx_PutString("NOME", mProdName)
                    sx_PutString("REF_GEN", xRefGen)
                    sx_PutString("BARRAS", xBarras)
                    sx_PutString("EMBALA", "PEC")
                    sx_PutDouble("CAP", CPCAC_38)
                    sx_PutDouble("MIN", CDCAC_38)
                    sx_PutDouble("STOCK", xQT_IBB)
                    sx_PutDouble("ENC_CLI", xPEPEC)
                    sx_PutDouble("ENC_FORN", xBBPec)
                    sx_PutDouble("SUGERE", xFlag7)
                    sx_PutDouble("QUANT_ENC", xFlag7)
                    sx_PutDouble("UNIT", mUnit1)
                    sx_PutDouble("DESCT", mDesct1)
                    sx_Commit()
                End If

            End If

            ' The analysis left another table current, so PCFPRO must be re-selected before the
            ' skip, or the wrong area would advance and the product loop would misbehave.
            sx_Select(WorkFile)
            sx_Skip(1)
        Loop

        ' All work areas are closed once every product has been processed, including the temp file
        ' holding the suggestions, so later readers must reopen it.
        sx_CloseAll()

        ' Forces the bar to its end, since it is only advanced per product record and the last
        ' step does not reach Maximum.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        Return Nothing

    End Function

End Class
