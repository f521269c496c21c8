' Recalculates the stored gross and discount totals of quotes dated within the range chosen in
' sDt1 and sDt2, and logs a line per quote plus grand totals through xWriterBox. xRecalcOrc walks
' quote headers in date order. For each header it seeks the item lines, stamps the header's
' currency, rate and rounding onto them, prices each line through xSAFT_CalcItem, and writes the
' sums back onto the header. The header and item tables are opened exclusively and every table is
' closed in a Finally block, so the tables stay held until the run ends or fails.
' xGetTaxExemptionReason maps an exemption code to its description, and the remaining handlers
' hide a panel, open the Documents folder or show a test message.
Imports Apollo
Imports Apollo.ApolloAPI
Imports EntrySet
Imports System.Security.Permissions
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.Data.OleDb
Imports Infragistics
Imports QRCoder
Imports Rebex.Net
Imports System.Drawing.Imaging
Imports Interop
Imports PureComponents
Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the description for an exemption code by exact string comparison. For example, "M07"
    ''' gives the Artigo 9.º text. Codes M30 to M33 and M40 to M43 share one text. Any code not
    ''' listed, such as M03, M17 or M18, falls to the Else branch and returns three spaces.
    ''' </summary>
    Public Function xGetTaxExemptionReason(ByVal mIsento)
        Const c_M01 As String = "Artigo 16.º n.º 6 do CIVA (ou similar)"
        Const c_M02 As String = "Artigo 6.º Do Decreto-Lei n.º 198/90, de 19 de Junho"
        Const c_M04 As String = "Isento Artigo 13.º do CIVA (ou similar)"
        Const c_M05 As String = "Isento Artigo 14.º do CIVA (ou similar)"
        Const c_M06 As String = "Isento Artigo 15.º do CIVA (ou similar)"
        Const c_M07 As String = "Isento Artigo 9.º do CIVA (ou similar)"
        Const c_M08 As String = "Autoliquidação (código antigo)"
        Const c_M09 As String = "IVA - não confere direito a dedução"
        Const c_M10 As String = "IVA – Regime de isenção"
        Const c_M11 As String = "Regime particular do tabaco"
        Const c_M12 As String = "Regime da margem de lucro – Agências de viagens"
        Const c_M13 As String = "Regime da margem de lucro – Bens em segunda mão"
        Const c_M14 As String = "Regime da margem de lucro – Objetos de arte"
        Const c_M15 As String = "Regime da margem de lucro – Objetos de coleção e antiguidades"
        Const c_M16 As String = "Isento Artigo 14.º do RITI (ou similar)"
        Const c_M19 As String = "Outras isenções"
        Const c_M20 As String = "IVA - Regime forfetário"
        Const c_M21 As String = "IVA - não confere direito à dedução (ou expressão similar)"
        Const c_M25 As String = "Mercadorias à consignação"
        Const c_M30 As String = "IVA - autoliquidação"
        Const c_M31 As String = "IVA - autoliquidação"
        Const c_M32 As String = "IVA - autoliquidação"
        Const c_M33 As String = "IVA - autoliquidação"
        Const c_M40 As String = "IVA - autoliquidação"
        Const c_M41 As String = "IVA - autoliquidação"
        Const c_M42 As String = "IVA - autoliquidação"
        Const c_M43 As String = "IVA - autoliquidação"

        Const c_M99 As String = "Não sujeito; não tributado (ou similar)"
        If mIsento = "M01" Then
            xGetTaxExemptionReason = c_M01
        ElseIf mIsento = "M02" Then
            xGetTaxExemptionReason = c_M02
        ElseIf mIsento = "M04" Then
            xGetTaxExemptionReason = c_M04
        ElseIf mIsento = "M05" Then
            xGetTaxExemptionReason = c_M05
        ElseIf mIsento = "M06" Then
            xGetTaxExemptionReason = c_M06
        ElseIf mIsento = "M07" Then
            xGetTaxExemptionReason = c_M07
        ElseIf mIsento = "M08" Then
            xGetTaxExemptionReason = c_M08
        ElseIf mIsento = "M09" Then
            xGetTaxExemptionReason = c_M09
        ElseIf mIsento = "M10" Then
            xGetTaxExemptionReason = c_M10
        ElseIf mIsento = "M11" Then
            xGetTaxExemptionReason = c_M11
        ElseIf mIsento = "M12" Then
            xGetTaxExemptionReason = c_M12
        ElseIf mIsento = "M13" Then
            xGetTaxExemptionReason = c_M13
        ElseIf mIsento = "M14" Then
            xGetTaxExemptionReason = c_M14
        ElseIf mIsento = "M15" Then
            xGetTaxExemptionReason = c_M15
        ElseIf mIsento = "M16" Then
            xGetTaxExemptionReason = c_M16
        ElseIf mIsento = "M19" Then
            xGetTaxExemptionReason = c_M19
        ElseIf mIsento = "M20" Then
            xGetTaxExemptionReason = c_M20
        ElseIf mIsento = "M21" Then
            xGetTaxExemptionReason = c_M21
        ElseIf mIsento = "M25" Then
            xGetTaxExemptionReason = c_M25
        ElseIf mIsento = "M30" Then
            xGetTaxExemptionReason = c_M30
        ElseIf mIsento = "M31" Then
            xGetTaxExemptionReason = c_M31
        ElseIf mIsento = "M32" Then
            xGetTaxExemptionReason = c_M32
        ElseIf mIsento = "M33" Then
            xGetTaxExemptionReason = c_M33
        ElseIf mIsento = "M40" Then
            xGetTaxExemptionReason = c_M40
        ElseIf mIsento = "M41" Then
            xGetTaxExemptionReason = c_M41
        ElseIf mIsento = "M42" Then
            xGetTaxExemptionReason = c_M42
        ElseIf mIsento = "M43" Then
            xGetTaxExemptionReason = c_M43
        ElseIf mIsento = "M99" Then
            xGetTaxExemptionReason = c_M99
        Else
            xGetTaxExemptionReason = Space(3)
        End If
    End Function

    ''' <summary>
    ''' Runs the recalculation and then xVerify_Hash_ORC. When the second call starts, xRecalcOrc
    ''' has already closed every table through sx_CloseAll.
    ''' </summary>
    Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click

        xRecalcOrc()
        xVerify_Hash_ORC()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Only hides NicePanel2; nothing is recalculated or saved here.
        NicePanel2.Hide()
    End Sub

    ''' <summary>
    ''' Processes one header at a time. It selects the item area to sum that quote's lines, then
    ''' returns to the saved header record to write totals before skipping to the next header. Every
    ''' sx_Get and sx_Put call acts on whichever area was last selected, so each sx_Select must come
    ''' before the reads or writes that belong to its table.
    ''' </summary>
    Public Function xRecalcOrc()
        ' The dates become strings so they can be used as seek keys and compared with K_ORC_DT
        ' strings in the loop condition.
        Dim mDt1 = xSAFT_DTOS(sDt1.Value)
        Dim mDt2 = xSAFT_DTOS(sDt2.Value)
        ' The header and item tables are opened exclusively because this method writes to both.
        ' The seek on mDt1 and the date test in the loop rely on PCFORC3 ordering headers by
        ' K_ORC_DT.
        Dim mHandleK = xSAFT_USE(fPCFORC, "EXCLUSIVE")
        Call sx_SetOrder(sx_TagArea("PCFORC3"))

        ' PCFITE1 is sought by the quote number alone, and the item loop reads forward while
        ' I_ORCAM still matches.
        Dim mHandleI = xSAFT_USE(fPCFITE, "EXCLUSIVE")
        Call sx_SetOrder(sx_TagArea("PCFITE1"))
        Dim mHandleC = xSAFT_USE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' PCFMOV3 is sought by product code followed by a date string.
        Dim mHandleA = xSAFT_USE(fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV3"))

        ' Holds the header's record number so the header can be repositioned with sx_Go after the
        ' item and movement lookups.
        Dim mReg_i = 0
        Dim mUpdateIva
        Call sx_Select(mHandleK)
        ' Soft seek lets a start date with no exact match land on the next later quote. It is
        ' switched off again so the item seek stays exact: a quote with no items reaches EOF or a
        ' different I_ORCAM, and the inner loop does not run.
        Call sx_SetSoftSeek(-1)

        Call sx_Seek(mDt1)
        Call sx_SetSoftSeek(False)
        ' A soft seek lands on the first quote dated on or after mDt1. If that quote is already
        ' past mDt2, GoBottom then Skip(1) moves to EOF, so the loop below runs zero times. The
        ' loop itself stops at EOF or at the first quote dated after mDt2.
        If sx_GetString("K_ORC_DT") > mDt2 Then
            Call sx_GoBottom()
            Call sx_Skip(1)
        End If

        Dim mClient, mDt, mSIN
        Dim mTaxa, mMoedaK, mTaxaK, mCambioK

        Dim mTotGross As Double = 0.0
        Dim mTotDisct As Double = 0.0
        Dim mTotNet As Double = 0.0
        Dim mCount = 0
        Dim mSpace8

        Dim mRg As Double = 0
        Dim mRg1 As Double = 0
        Dim mRg2_6 As Double = 0
        Dim mRg7 As Double = 0
        Dim mRg8 As Double = 0
        Dim mRg9 As Double = 0
        Dim mRg10 As Double = 0
        Dim mRg11 As Double = 0
        Dim mRg12 As Double = 0
        Dim mRg13 As Double = 0
        Dim mRg14 As Double = 0
        Dim mRg15 As Double = 0
        Dim mRg16 As Double = 0
        Dim mRgSub As Double = 0
        Dim mRgIsent As Double = 0
        Dim mValGross As Double = 0
        Dim mValTotDisct As Double = 0
        Dim mValNet As Double = 0
        Dim mValIvaTotal As Double = 0
        Dim mTotCusto As Double = 0
        Dim mTotEco As Double = 0
        Dim mValGross_final As String = ""
        Dim mValTotDisct_final As String = ""
        Dim mValNet_final As String = ""
        Dim mTotGross_final As String = ""
        Dim mTotDisct_final As String = ""
        Dim mTotNet_final As String = ""
        Dim mGross_l, mValTotDisct_l, mValNet_l
        Dim mIVA_AmtTotal
        Dim mNull

        Dim mSpace
        Dim mDtInv = ""
        Dim mDtPrice = ""
        Dim mObra = ""
        Dim mValIva As Double = 0
        Dim mValEco
        Dim mNumLine = ""
        Dim mIvaTP = ""
        Dim mUnitPrice = ""
        Try
        ' Every header in range is visited, but only those whose number does not start with "ZZ"
        ' are logged and totalled.
        While Not (sx_Eof()) AndAlso sx_GetString("K_ORC_DT") <= mDt2
            mNumber = sx_GetString("K_ORCAM")
            mClient = sx_GetString("K_CLIENT")
            mVend = sx_GetString("K_VEND")
            ' A blank operator field is filled with the quote's vendor.
            If Len(Trim(sx_GetString("K_OPER"))) = 0 Then
                Call sx_PutString("K_OPER", mVend)
            End If

            mStatus = sx_GetString("K_STATUS")
            mDt = xx_GetDateString("K_ORC_DT")
            mSIN = sx_GetString("K_SIN")
            mReg_i = sx_RecNo()
            ' Every header in range gets K_TAXA "T" and K_CAMBIO 1. K_ROUND gets mRound, which is
            ' assigned only from I_ROUND inside the item loop, so after the first quote it holds
            ' the last item rounding read in this run.
            mTaxa = "T"
            mCambio = 1
            Call sx_PutString("K_TAXA", mTaxa)
            Call sx_PutString("K_ROUND", mRound)
            Call sx_PutString("K_CAMBIO", mCambio)
            ' The values are read back after writing so the item lines receive what the header now
            ' holds.
            mMoedaK = sx_GetString("K_MOEDA")
            mTaxaK = sx_GetString("K_TAXA")
            mCambioK = sx_GetString("K_CAMBIO")
            Call sx_Select(mHandleI)
            mRg = 0
            mRg1 = 0
            mRg2_6 = 0
            mRg7 = 0
            mRg8 = 0
            mRg9 = 0
            mRg10 = 0
            mRg11 = 0
            mRg12 = 0
            mRg13 = 0
            mRg14 = 0
            mRg15 = 0
            mRg16 = 0
            mRgSub = 0
            mRgIsent = 0
            mSpace = Space(1)
            mDtInv = ""
            mDtPrice = ""
            mUnitPrice = 0
            Call sx_Seek(mNumber)
            mValGross = 0
            mValTotDisct = 0
            mValNet = 0
            mValIvaTotal = 0
            mTotCusto = 0
            mTotEco = 0
            ' The EOF test sits after the number comparison, so the loop stops on either
            ' condition.
            While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()
                ' Lines of "ZZ" quotes and of quotes with status "A" are stepped over without
                ' being rewritten or counted.
                If Mid(mNumber, 1, 2) <> "ZZ" And mStatus <> "A" Then
                    mProduct = sx_GetString("I_PRODUCT")
                    mDtPrice = xx_GetDateString("I_DATE")
                    mUnitPrice = 0
                    If Len(Trim(mProduct)) <> 0 Then
                        Call sx_Select(mHandleA)
                        Call sx_SetSoftSeek(-1)
                        ' With soft seek on, this finds the first movement at or after product
                        ' plus date, and A_PMC is read from it unless the seek reached EOF.
                        Call sx_Seek(mProduct + DTOS(mDtPrice))
                        If Not sx_Eof() Then
                            mUnitPrice = sx_GetDouble("A_PMC")
                        End If
                        Call sx_SetSoftSeek(0)
                    End If
                    ' The item area must be reselected here, because the movement lookup left
                    ' PCFMOV selected and the writes below would otherwise go to it.
                    Call sx_Select(mHandleI)


                    ' Stamps each counted line with the header's vendor, rate, exchange rate and
                    ' currency, and with the rounding taken from mDec.
                    Call sx_PutString("I_VEND", mVend)
                    mObra = sx_GetString("I_OBRA")
                    Call sx_PutString("I_OBRA", mObra)
                    Call sx_PutString("I_TAXA", mTaxaK)
                    Call sx_PutString("I_CAMBIO", mCambioK)
                    Call sx_PutString("I_MOEDA", mMoedaK)
                    Call sx_PutString("I_ROUND", Val(mDec))
                    mDtInv = xx_GetDateString("I_DATE")
                    mUnit = sx_GetDouble("I_UNIT")
                    mCusto = sx_GetDouble("I_CUSTO")
                    mMoeda = sx_GetString("I_MOEDA")
                    mCambio = sx_GetDouble("I_CAMBIO")
                    mRound = sx_GetDouble("I_ROUND")
                    mQuant = sx_GetDouble("I_QUANT")
                    mDesct1 = sx_GetDouble("I_DESCT")
                    mDesct2 = sx_GetDouble("I_DESCT2")
                    mDesct3 = sx_GetDouble("I_DESCT3")
                    mDesct4 = sx_GetDouble("I_DESCT4")
                    mIvaTP = sx_GetString("I_IVA_TP")
                    mTaxaIva = sx_GetDouble("I_IVA")
                    mValEco = sx_GetDouble("I_ECOVALOR")
                    mNumLine = sx_GetString("I_LINHA")
                    ' A priced line with no product code is only reported in the log; it is still
                    ' calculated and totalled.
                    If Len(Trim(mProduct)) = 0 And (mQuant <> 0 And mUnit <> 0) Then
                        xWriterBox(mNumber + "/" + mNumLine + " Linha valorizada sem código de produto dá erro na submissão do SAFT")
                    End If
                    If mNumber = "ORP00055" Then
                        mCount = 1
                    End If
                    mSpace8 = Space(1)
                    mValComIva = 0
                    mValIva = 0
                    mIvaAmt = 0
                    ' The code after this call reads mValComIva, mIvaAmt and mUnitAfterDiscount,
                    ' so it relies on this call setting them. The last argument sets the rounding
                    ' to 5 decimals.
                    Call xSAFT_CalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTP, mTaxaIva, mMoeda, mCambio, 5)


                    ' Example: quantity 2 at unit 10 gives a gross of 20. If the unit after
                    ' discount is 9, the line discount is 20 - 18 = 2.
                    mGross = Math.Round(mQuant * mUnit, 5)
                    mUpdateIva = mGross - (mQuant * mUnitAfterDiscount)

                    ' Each part is rounded to 2 decimals before subtracting. The sum of these
                    ' differences is logged as "Val Sem IVA".
                    mValIva = xSAFT_Round(mValComIva, 2) - xSAFT_Round(mIvaAmt, 2)
                    ' Lines of type "S" are left out of both the rate buckets and the quote
                    ' totals.
                    If sx_GetString("I_TYPE") <> "S" Then
                        ' Sorts the line's amount into a bucket by rate. For example, rate 23 adds
                        ' to mRg15, while a rate not listed, such as 22, adds to mRg16.
                        Select Case True
                            Case mTaxaIva = 0
                                mRg = mRg + mValIva
                            Case mTaxaIva = 5
                                mRg1 = mRg1 + mValIva
                            Case mTaxaIva = 6
                                mRg2_6 = mRg2_6 + mValIva
                            Case mTaxaIva = 12
                                mRg7 = mRg7 + mValIva
                            Case mTaxaIva = 13
                                mRg8 = mRg8 + mValIva
                            Case mTaxaIva = 16
                                mRg9 = mRg9 + mValIva
                            Case mTaxaIva = 17
                                mRg10 = mRg10 + mValIva
                            Case mTaxaIva = 18
                                mRg11 = mRg11 + mValIva
                            Case mTaxaIva = 19
                                mRg12 = mRg12 + mValIva
                            Case mTaxaIva = 20
                                mRg13 = mRg13 + mValIva
                            Case mTaxaIva = 21
                                mRg14 = mRg14 + mValIva
                            Case mTaxaIva = 23
                                mRg15 = mRg15 + mValIva
                            Case Else
                                mNull = mTaxaIva
                                mRg16 = mRg16 + mValIva
                        End Select
                        mValGross = mValGross + mGross
                        mValTotDisct = mValTotDisct + mUpdateIva
                        mValNet = mValNet + mValIva
                        mValIvaTotal = mValIvaTotal + mValComIva
                        mTotEco = mTotEco + (mQuant * mValEco)
                        mTotCusto = mTotCusto + (mQuant * mCusto)
                    End If
                End If
                Call sx_Skip(1)

            End While
            ' Returns to the header record saved before the item scan, so the writes below land on
            ' this quote.
            Call sx_Select(mHandleK)
            Call sx_Go(mReg_i)
            If Mid(mNumber, 1, 2) <> "ZZ" Then
                mValIvaTotal = xSAFT_Round(mValIvaTotal, 2)
                ' Multiplies each rate bucket by its rate, rounds two partial sums to 5 decimals,
                ' and rounds their total to 2. For example, mRg15 = 100 alone gives 23.00. The
                ' rate-0 bucket and the unlisted-rate bucket are not included.
                mIVA_AmtTotal = xSAFT_Round(Math.Round((mRg10 * 0.17) + (mRg11 * 0.18) + (mRg1 * 0.05) + (mRg12 * 0.19) + (mRg14 * 0.21) + (mRg13 * 0.2), 5) + _
                                            Math.Round((mRg7 * 0.12) + (mRg8 * 0.13) + (mRg9 * 0.16) + (mRg2_6 * 0.06) + (mRg15 * 0.23), 5), 2)
                ' Only gross and discount are stored on the header, each rounded to 2 decimals.
                ' The net and VAT figures go only to the log.
                Call sx_PutDouble("K_GROSS", Math.Round(mValGross, 2))
                Call sx_PutDouble("K_TOTDES", Math.Round(mValTotDisct, 2))
                mValGross_final = mValGross.ToString("###,###,##0.00")
                mValTotDisct_final = mValTotDisct.ToString("###,##0.00")
                mValNet_final = mValNet.ToString("###,###,##0.00")
                mGross_l = Len(LTrim(mValGross_final))
                ' Each value is left-padded to 10 characters to line up the log columns. A
                ' formatted value longer than 10 characters, e.g. 1,000,000.00 (12), is left
                ' unpadded.
                mValGross_final = Space(Math.Max(0, 10 - CInt(mGross_l))) & mValGross_final
                mValTotDisct_l = Len(LTrim(mValTotDisct_final))
                mValTotDisct_final = Space(Math.Max(0, 10 - CInt(mValTotDisct_l))) & mValTotDisct_final
                mValNet_l = Len(LTrim(mValNet_final))
                mValNet_final = Space(Math.Max(0, 10 - CInt(mValNet_l))) & mValNet_final

                ' One log line per quote: number, gross, discount and net, each in its padded
                ' column.
                xWriterBox(mNumber & " Gross: " & mValGross_final & "    " &
                           "Disct: " & mValTotDisct_final & "    " &
                           "Val Sem IVA: " & mValNet_final)
                ' The grand totals add the unrounded per-quote sums, so they can differ by cents
                ' from the sum of the stored header values.
                mTotGross += mValGross
                mTotDisct += mValTotDisct
                mTotNet += mValNet
            End If
            Call sx_Select(mHandleK)
            Call sx_Skip(1)
        End While
        Finally
            ' Closes every open table even when the loop throws, which releases the exclusive
            ' locks.
            Call sx_CloseAll()
        End Try
        mTotGross_final = mTotGross.ToString("###,###,##0.00")
        mTotDisct_final = mTotDisct.ToString("###,##0.00")
        mTotNet_final = mTotNet.ToString("###,###,##0.00")
        mGross_l = Len(LTrim(mTotGross_final))
        ' The totals are padded to 15 characters. For example, "1,234,567.89" (12 characters) gets
        ' 3 leading spaces.
        mTotGross_final = Space(15 - mGross_l) & mTotGross_final
        mValTotDisct_l = Len(LTrim(mTotDisct_final))
        mTotDisct_final = Space(15 - mValTotDisct_l) & mTotDisct_final
        mValNet_l = Len(LTrim(mTotNet_final))
        mTotNet_final = Space(15 - mValNet_l) & mTotNet_final
        xWriterBox(" ")
        ' The fixed gaps between the three figures line the totals up under the per-quote columns
        ' in the log.
        xWriterBox("TOTAIS" & Space(18) & mTotGross_final & "           " & mTotDisct_final & "                 " & mTotNet_final)
    End Function

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMyDocuments.Click

        ' SpecialFolder.Personal resolves to the user's Documents folder, which is then opened in
        ' Explorer.
        Dim mWay = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        Process.Start("explorer.exe", mWay)


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestScreenbtn.Click
        ' Only shows a fixed test message.
        MsgBox("Só para Teste")
    End Sub
End Class
