' Recalculates every quotation dated within the period set by sDt1 and sDt2. Each header in range
' gets default tax, rounding and exchange fields, and these are copied onto its items. Each item
' is then revalued through xSAFT_CalcItem, and the item totals are written back to the header and
' logged through xWriterBox. The tables share work areas switched with sx_Select, so each read,
' write, seek or skip acts on whichever area was selected last, and all areas are closed at the
' end. The recalc button runs the recalculation first and the hash check second, so the check sees
' the rewritten records.
Imports Microsoft.VisualBasic.ApplicationServices
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports PureComponents.EntrySet
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.FileIO
Imports System.Net.Mime.MediaTypeNames
Imports Apollo.ApolloAPI

Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

#Region "Auxiliary Functions"

    ''' <summary>
    ''' Matches the code by exact string comparison. M03, M17, M18 and any other code not listed
    ''' fall to the Else branch, as do Nothing and codes with extra spaces. For example, "M30" to
    ''' "M43" all return the same self-assessment text, so a caller can't recover the code from the
    ''' text.
    ''' </summary>
    Public Function xGetTaxExemptionReason(mIsento)

        'Tax Exemption Reason

        'M01: Artigo 16.º n.º 6 do CIVA (ou similar)
        'M02: Artigo 6.º Do Decreto-Lei n.º 198/90, de 19 de Junho
        'M04: Isento Artigo 13.º do CIVA (ou similar)
        'M05: Isento Artigo 14.º do CIVA (ou similar)
        'M06: Isento Artigo 15.º do CIVA (ou similar)
        'M07: Isento Artigo 9.º do CIVA (ou similar)
        'M08: Autoliquidação (código antigo)
        'M09: IVA - não confere direito a dedução
        'M10: IVA – Regime de isenção
        'M11: Regime particular do tabaco
        'M12: Regime da margem de lucro – Agências de viagens
        'M13: Regime da margem de lucro – Bens em segunda mão
        'M14: Regime da margem de lucro – Objetos de arte
        'M15: Regime da margem de lucro – Objetos de coleção e antiguidades
        'M16: Isento Artigo 14.º do RITI (ou similar)
        'M19: Outras isenções
        'M20: IVA - Regime forfetário
        'M21: IVA - não confere direito à dedução (ou expressão similar)
        'M25: Mercadorias à consignação
        'M30: IVA - autoliquidação
        'M31: IVA - autoliquidação
        'M32: IVA - autoliquidação
        'M33: IVA - autoliquidação
        'M40: IVA - autoliquidação
        'M41: IVA - autoliquidação
        'M42: IVA - autoliquidação
        'M43: IVA - autoliquidação
        'M99: Não sujeito; não tributado (ou similar)

        Dim mExemptionReason1 = "Artigo 16.º n.º 6 do CIVA (ou similar)"
        Dim mExemptionReason2 = "Artigo 6.º Do Decreto-Lei n.º 198/90, de 19 de Junho"
        Dim mExemptionReason3 = "Isento Artigo 13.º do CIVA (ou similar)"
        Dim mExemptionReason4 = "Isento Artigo 14.º do CIVA (ou similar)"
        Dim mExemptionReason5 = "Isento Artigo 15.º do CIVA (ou similar)"
        Dim mExemptionReason6 = "Isento Artigo 9.º do CIVA (ou similar)"
        Dim mExemptionReason7 = "Autoliquidação (código antigo)"
        Dim mExemptionReason8 = "IVA - não confere direito a dedução"
        Dim mExemptionReason9 = "IVA – Regime de isenção"
        Dim mExemptionReason10 = "Regime particular do tabaco"
        Dim mExemptionReason11 = "Regime da margem de lucro – Agências de viagens"
        Dim mExemptionReason12 = "Regime da margem de lucro – Bens em segunda mão"
        Dim mExemptionReason13 = "Regime da margem de lucro – Objetos de arte"
        Dim mExemptionReason14 = "Regime da margem de lucro – Objetos de coleção e antiguidades"
        Dim mExemptionReason15 = "Isento Artigo 14.º do RITI (ou similar)"
        Dim mExemptionReason16 = "Outras isenções"
        Dim mExemptionReason17 = "IVA - Regime forfetário"
        Dim mExemptionReason18 = "IVA - não confere direito à dedução (ou expressão similar)"
        Dim mExemptionReason19 = "Mercadorias à consignação"
        Dim mExemptionReason20 = "IVA - autoliquidação"
        Dim mExemptionReason21 = "IVA - autoliquidação"
        Dim mExemptionReason22 = "IVA - autoliquidação"
        Dim mExemptionReason23 = "IVA - autoliquidação"
        Dim mExemptionReason24 = "IVA - autoliquidação"
        Dim mExemptionReason25 = "IVA - autoliquidação"
        Dim mExemptionReason26 = "IVA - autoliquidação"
        Dim mExemptionReason27 = "IVA - autoliquidação"
        Dim mExemptionReason28 = "Não sujeito; não tributado (ou similar)"



        If mIsento = "M01" Then
            xGetTaxExemptionReason = mExemptionReason1
        ElseIf mIsento = "M02" Then
            xGetTaxExemptionReason = mExemptionReason2
        ElseIf mIsento = "M04" Then
            xGetTaxExemptionReason = mExemptionReason3
        ElseIf mIsento = "M05" Then
            xGetTaxExemptionReason = mExemptionReason4
        ElseIf mIsento = "M06" Then
            xGetTaxExemptionReason = mExemptionReason5
        ElseIf mIsento = "M07" Then
            xGetTaxExemptionReason = mExemptionReason6
        ElseIf mIsento = "M08" Then
            xGetTaxExemptionReason = mExemptionReason7
        ElseIf mIsento = "M09" Then
            xGetTaxExemptionReason = mExemptionReason8
        ElseIf mIsento = "M10" Then
            xGetTaxExemptionReason = mExemptionReason9
        ElseIf mIsento = "M11" Then
            xGetTaxExemptionReason = mExemptionReason10
        ElseIf mIsento = "M12" Then
            xGetTaxExemptionReason = mExemptionReason11
        ElseIf mIsento = "M13" Then
            xGetTaxExemptionReason = mExemptionReason12
        ElseIf mIsento = "M14" Then
            xGetTaxExemptionReason = mExemptionReason13
        ElseIf mIsento = "M15" Then
            xGetTaxExemptionReason = mExemptionReason14
        ElseIf mIsento = "M16" Then
            xGetTaxExemptionReason = mExemptionReason15
        ElseIf mIsento = "M19" Then
            xGetTaxExemptionReason = mExemptionReason16
        ElseIf mIsento = "M20" Then
            xGetTaxExemptionReason = mExemptionReason17
        ElseIf mIsento = "M21" Then
            xGetTaxExemptionReason = mExemptionReason18
        ElseIf mIsento = "M25" Then
            xGetTaxExemptionReason = mExemptionReason19
        ElseIf mIsento = "M30" Then
            xGetTaxExemptionReason = mExemptionReason20
        ElseIf mIsento = "M31" Then
            xGetTaxExemptionReason = mExemptionReason21
        ElseIf mIsento = "M32" Then
            xGetTaxExemptionReason = mExemptionReason22
        ElseIf mIsento = "M33" Then
            xGetTaxExemptionReason = mExemptionReason23
        ElseIf mIsento = "M40" Then
            xGetTaxExemptionReason = mExemptionReason24
        ElseIf mIsento = "M41" Then
            xGetTaxExemptionReason = mExemptionReason25
        ElseIf mIsento = "M42" Then
            xGetTaxExemptionReason = mExemptionReason26
        ElseIf mIsento = "M43" Then
            xGetTaxExemptionReason = mExemptionReason27
        ElseIf mIsento = "M99" Then
            xGetTaxExemptionReason = mExemptionReason28
        Else
            ' Unknown codes give three spaces rather than an empty string, so a caller testing for
            ' a blank result must trim it first.
            xGetTaxExemptionReason = Space(3)
        End If

    End Function

#End Region


    ''' <summary>
    ''' The order matters: the hash check runs after the recalculation has rewritten header and item
    ''' fields.
    ''' </summary>
    Private Sub btnRecalc_Click(sender As Object, e As EventArgs) Handles btnRecalc.Click

        xRecalcOrc()
        xVerify_Hash_ORC()

    End Sub

    ''' <summary>
    ''' Only hides the panel; no records are touched.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.NicePanel2.Hide()
    End Sub

    ''' <summary>
    ''' Rewrites header and item fields for each quotation of the period. It logs one line per
    ''' quotation and a grand total line.
    ''' </summary>
    Public Function xRecalcOrc()


        ' The period bounds are converted once. They are later compared as strings with K_ORC_DT,
        ' so the bounds only hold if that format sorts in date order.
        mStartDate = xSAFT_DTOS(sDt1.Value)
        mEndDate = xSAFT_DTOS(sDt2.Value)

        ' Headers and items are opened exclusively because both are rewritten below. The other two
        ' tables are opened shared.
        Dim mArea = xSAFT_USE(fPCFORC, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFORC3"))

        Dim marea1 = xSAFT_USE(fPCFITE, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFITE1"))

        Dim marea2 = xSAFT_USE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim marea3 = xSAFT_USE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        ' Soft seek lands on the first header at or after the start date, even when no quotation
        ' has that exact date. It is switched off again, so the item seek below needs an exact
        ' key.
        sx_Select(mArea)
        sx_SetSoftSeek(-1)
        sx_Seek(mStartDate)
        sx_SetSoftSeek(0)
        ' If the first header found is already past the end date, skipping beyond the last record
        ' puts the area at end of file, so the loop never runs.
        If sx_GetString("K_ORC_DT") > mEndDate Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        ' These grand totals collect the unrounded per-quotation totals for the closing TOTAIS
        ' line.
        Dim mTotalTotdes As Double = 0.0
        Dim mTotalGross As Double = 0.0
        Dim mTotalvalsemiva As Double = 0.0


        Dim r, z, y
        i = 0
        While Not sx_Eof()

            mNumber = sx_GetString("K_ORCAM")
            Dim mClient = sx_GetString("K_CLIENT")
            Dim mVend = sx_GetString("K_VEND")
            ' An empty operator is filled from the salesperson before anything else is written.
            If Len(Trim(sx_GetString("K_OPER"))) = 0 Then sx_PutString("K_OPER", mVend)
            Dim mStatus = sx_GetString("K_STATUS")
            Dim mOrcDate = xx_GetDateString("K_ORC_DT")
            Dim mSin = sx_GetString("K_SIN")
            Dim mRecno = sx_RecNo()
            Dim mOrdTaxa = "T"
            Dim mOrdCambio = 1.0
            Dim mOrdRound = Val(mDec)

            ' The defaults are written before K_TAXA and K_CAMBIO are read back, so each item
            ' later receives "T" and 1.0 whatever the header held before. K_MOEDA is read
            ' unchanged.
            sx_PutString("K_TAXA", mOrdTaxa)
            sx_PutString("K_ROUND", mOrdRound)
            sx_PutString("K_CAMBIO", mOrdCambio)

            Dim mMoeda = sx_GetString("K_MOEDA")
            Dim mTaxa = sx_GetString("K_TAXA")
            Dim mCambio = sx_GetString("K_CAMBIO")
            sx_Select(marea1)
            ' The per-rate net buckets are reset for each quotation and feed only the VAT sum
            ' computed after the item loop.
            Dim mValSemIVa0 = 0
            Dim mValSemIVa5 = 0
            Dim mValSemIVa6 = 0
            Dim mValSemIVa12 = 0
            Dim mValSemIVa13 = 0
            Dim mValSemIVa16 = 0
            Dim mValSemIVa17 = 0
            Dim mValSemIVa18 = 0
            Dim mValSemIVa19 = 0
            Dim mValSemIVa20 = 0
            Dim mValSemIVa21 = 0
            Dim mValSemIVa23 = 0
            Dim mValSemIVaOther = 0
            Dim mValorIva = 0
            Dim mValorBase = 0
            Dim mValorTotal = 0
            Dim mWorkNo

            Dim mGrossTotal As Double = 0.0
            Dim mTotDesTotal As Double = 0.0
            Dim mValSemVatTotal As Double = 0.0
            Dim mValComIvaTotal As Double = 0.0
            Dim mPCMTotal As Double = 0.0
            Dim mEcoTotal As Double = 0.0

            Dim mProd = Space(1)

            ' This is an exact seek on the item order to the first line of this quotation. The
            ' loop below stops at the first item with a different number or at end of file.
            sx_Seek(mNumber)

            While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()

                ' This test runs on every item. Items of "ZZ" quotations or of status "A" are
                ' still walked, but they are neither rewritten nor counted.
                If Mid(mNumber, 1, 2) = "ZZ" Or mStatus = "A" Then
                    GoTo nextOrcamento
                End If

                mProduct = sx_GetString("I_PRODUCT")
                mDate = xx_GetDateString("I_DATE")
                Dim mPMC = 0
                ' The trimmed length acts as a boolean, so any non-blank product triggers the
                ' lookup.
                If Len(Trim(mProduct)) Then
                    sx_Select(marea3)
                    sx_SetSoftSeek(-1)
                    ' With soft seek on, this finds the first movement key at or after product
                    ' plus item date. A_PMC is read only if the seek did not run past the end of
                    ' the table.
                    sx_Seek(mProduct + DTOS(mDate))
                    If Not sx_Eof() Then
                        mPMC = sx_GetDouble("A_PMC")
                    End If
                    sx_SetSoftSeek(0)
                End If


                sx_Select(marea1)

                ' Each item inherits the header's salesperson, tax, exchange rate and currency,
                ' plus the rounding taken from mDec. These values are then read back for the
                ' calculation.
                sx_PutString("I_VEND", mVend)
                mWorkNo = sx_GetString("I_OBRA")
                sx_PutString("I_OBRA", mWorkNo)
                sx_PutString("I_TAXA", mTaxa)
                sx_PutString("I_CAMBIO", mCambio)
                sx_PutString("I_MOEDA", mMoeda)
                sx_PutString("I_ROUND", Val(mDec))
                Dim mSaleDate = xx_GetDateString("I_DATE")
                Dim mPvp = sx_GetDouble("I_UNIT")
                Dim mCusto = sx_GetDouble("I_CUSTO")
                Dim mITEMoeda = sx_GetString("I_MOEDA")
                ' The exchange rate and rounding read here replace the header values for the rest
                ' of this quotation's pass.
                mOrdCambio = sx_GetDouble("I_CAMBIO")
                mOrdRound = sx_GetDouble("I_ROUND")
                Dim mITEQuant = sx_GetDouble("I_QUANT")
                Dim mITEDesct = sx_GetDouble("I_DESCT")
                Dim mITEDesct2 = sx_GetDouble("I_DESCT2")
                Dim mITEDesct3 = sx_GetDouble("I_DESCT3")
                Dim mITEDesct4 = sx_GetDouble("I_DESCT4")
                Dim mTaxaIva = sx_GetString("I_IVA_TP")
                Dim mClassIva = sx_GetDouble("I_IVA")


                Dim mITEECOVALOR = sx_GetDouble("I_ECOVALOR")
                Dim mITELINHA = sx_GetString("I_LINHA")


                ' This only logs a warning. The line is still processed and totalled.
                If Len(Trim(mProduct)) = 0 And mITEQuant <> 0 And mPvp <> 0 Then xWriterBox(mNumber + "/" + mITELINHA + " Linha valorizada sem código de produto dá erro na submissão do SAFT")

                Dim mProdgrupId = Space(1)
                ' The shared amounts are zeroed before the call. Their values after it, together
                ' with mUnitAfterDiscount, are taken as the item's results.
                mValComIva = 0.0
                mValSemIva = 0.0
                mIvaAmt = 0.0
                xSAFT_CalcItem(mITEQuant, mPvp, mITEDesct, mITEDesct2, mITEDesct3, mITEDesct4, mTaxaIva, mClassIva, mITEMoeda, mOrdCambio, 5)
                ' The discount is gross minus quantity times the discounted unit. For example,
                ' quantity 2 at 10.00 with a discounted unit of 9.00 gives gross 20 and discount
                ' 2.
                mGross = Math.Round(mITEQuant * mPvp, 5)
                Dim mTotalDesct = mGross - mITEQuant * mUnitAfterDiscount

                ' Net is the rounded with-VAT amount minus the rounded VAT. For example, 12.30 -
                ' 2.30 = 10.00, so it matches the two-decimal figures exactly.
                mValSemIva = xSAFT_Round(mValComIva, 2) - xSAFT_Round(mIvaAmt, 2)

                ' Items of type "S" are still rewritten above but are excluded from the buckets
                ' and from every total.
                If sx_GetString("I_TYPE") <> "S" Then

                    ' Select Case True takes the first case whose test is true. Rates not listed,
                    ' such as 7 or 22, go to the Other bucket.
                    Select Case True

                        Case mClassIva = 0       'sem iva
                            mValSemIVa0 += mValSemIva

                        Case mClassIva = 5
                            mValSemIVa5 += mValSemIva

                        Case mClassIva = 6
                            mValSemIVa6 += mValSemIva

                        Case mClassIva = 12
                            mValSemIVa12 += mValSemIva

                        Case mClassIva = 13
                            mValSemIVa13 += mValSemIva

                        Case mClassIva = 16
                            mValSemIVa16 += mValSemIva

                        Case mClassIva = 17
                            mValSemIVa17 += mValSemIva

                        Case mClassIva = 18
                            mValSemIVa18 += mValSemIva

                        Case mClassIva = 19
                            mValSemIVa19 += mValSemIva

                        Case mClassIva = 20
                            mValSemIVa20 += mValSemIva

                        Case mClassIva = 21
                            mValSemIVa21 += mValSemIva

                        Case mClassIva = 23
                            mValSemIVa23 += mValSemIva

                        Case Else


                            Dim mIvaId = mClassIva

                            mValSemIVaOther += mValSemIva

                    End Select

                    ' The eco-value and cost totals are quantity times the per-unit item fields.
                    ' They are accumulated but are neither written nor logged here.
                    mGrossTotal += mGross
                    mTotDesTotal += mTotalDesct
                    mValSemVatTotal += mValSemIva
                    mValComIvaTotal += mValComIva
                    mEcoTotal += mITEQuant * mITEECOVALOR
                    mPCMTotal += mITEQuant * mCusto
                End If

nextOrcamento:
                sx_Skip(1)
            End While
            ' The header area is positioned back on the saved record before its totals are written
            ' and the loop advances.
            sx_Select(mArea)
            sx_Go(mRecno)
            ' "ZZ" and status "A" quotations, whose items were skipped above, get no header update,
            ' no log line and no share of the grand total.
            If Mid(mNumber, 1, 2) <> "ZZ" And mStatus <> "A" Then
                mValComIvaTotal = xSAFT_Round(mValComIvaTotal, 2)

                ' This sums the VAT due per rate from the net buckets. For example, 100 at 23%
                ' plus 50 at 6% gives 23 + 3 = 26.00. The Other bucket and rate 0 add nothing.
                Dim mValBase = xSAFT_Round(Math.Round(mValSemIVa17 * 0.17 + mValSemIVa18 * 0.18 + mValSemIVa5 * 0.05 + mValSemIVa19 * 0.19 + mValSemIVa21 * 0.21 + mValSemIVa20 * 0.2, 5) + Math.Round(mValSemIVa12 * 0.12 + mValSemIVa13 * 0.13 + mValSemIVa16 * 0.16 + mValSemIVa6 * 0.06 + mValSemIVa23 * 0.23, 5), 2)


                ' Only gross and discount are stored on the header. The net total appears only in
                ' the log line.
                sx_PutDouble("K_GROSS", Math.Round(mGrossTotal, 2))
                sx_PutDouble("K_TOTDES", Math.Round(mTotDesTotal, 2))

                ' Columns are padded to 10 characters. This holds while the formatted value fits,
                ' up to 999,999.99. A longer value is left unpadded.
                Dim stringmGrossTotal As String = mGrossTotal.ToString("###,###,##0.00")
                Dim stringmTotDesTotal As String = mTotDesTotal.ToString("###,##0.00")
                Dim stringmValsemIvaTotal As String = mValSemVatTotal.ToString("###,###,##0.00")
                ' For example, 1234.5 formats as "1,234.50", eight characters, so two spaces are
                ' prepended.
                r = Len(Microsoft.VisualBasic.LTrim((stringmGrossTotal)))
                stringmGrossTotal = Space(Math.Max(0, 10 - r)) & stringmGrossTotal
                z = Len(Microsoft.VisualBasic.LTrim((stringmTotDesTotal)))
                stringmTotDesTotal = Space(Math.Max(0, 10 - z)) & stringmTotDesTotal
                y = Len(Microsoft.VisualBasic.LTrim((stringmValsemIvaTotal)))
                stringmValSemIvaTotal = Space(Math.Max(0, 10 - y)) & stringmValsemIvaTotal

                xWriterBox(mNumber & " Gross: " & stringmGrossTotal & "    Disct: " & stringmTotDesTotal & "    Val Sem IVA: " & stringmValSemIvaTotal)

                ' Grand totals add the unrounded values, so TOTAIS can differ by cents from the
                ' sum of the logged lines.
                mTotalGross += mGrossTotal
                mTotaltotdes += mTotDesTotal
                mTotalvalsemiva += mValSemVatTotal
            End If

            ' The header moves to the next record. Once one dated after the end date is reached,
            ' the area is forced to end of file and the outer loop ends.
            sx_Select(mArea)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If sx_GetString("K_ORC_DT") > mEndDate Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        End While

        ' Every opened area, the shared ones included, is closed before the summary is written.
        sx_CloseAll()

        Dim stringmTotalGross As String = mTotalGross.ToString("###,###,##0.00")
        Dim stringmTotalTotDes As String = mtotaltotdes.ToString("###,##0.00")
        Dim stringmTotalValsemiva As String = mtotalvalsemiva.ToString("###,###,##0.00")
        r = Len(Microsoft.VisualBasic.LTrim((stringmTotalGross)))
        ' The summary columns are right-aligned to 15 characters, computed from each value's
        ' formatted length.
        stringmTotalGross = Space(15 - r) & stringmTotalGross
        z = Len(Microsoft.VisualBasic.LTrim((stringmtotaltotdes)))
        stringmTotalTotDes = Space(15 - z) & stringmTotalTotDes
        y = Len(Microsoft.VisualBasic.LTrim((stringmTotalvalsemiva)))
        stringmTotalvalSemIva = Space(15 - y) & stringmTotalvalsemiva

        xWriterBox(" ")
        ' A blank line separates the per-quotation lines from the totals line. The fixed gaps line
        ' the totals up under the columns above.
        xWriterBox("TOTAIS" & Space(18) & stringmTotalGross & "           " & stringmTotalTotDes & "                 " & stringmTotalvalsemiva)


    End Function

    ''' <summary>
    ''' Opens Windows Explorer on the current user's Documents folder.
    ''' </summary>
    Private Sub btnMyDocuments_Click(sender As Object, e As EventArgs) Handles btnMyDocuments.Click

        Dim MyDocuments As String
        MyDocuments = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        System.Diagnostics.Process.Start("explorer.exe", MyDocuments)

    End Sub

    Private Sub TestScreenbtn_Click(sender As Object, e As EventArgs) Handles TestScreenbtn.Click

        ' Only shows a fixed message. No data is read or written.
        MsgBox("Só para Teste")
    End Sub
End Class
