' Computes a supplier order's totals from its line records and writes them onto the order's header
' record. xCalcEncFor reads each line of the order and passes its fields to xCalcItem, which
' returns nothing and instead sets module-level results such as mGross and mLiq, so xCalcEncFor
' reads them straight after each call. Net amounts are summed per VAT rate, VAT is charged once
' per rate, and the totals, discount, cost, profit and margin are then derived and stored. Round
' is the half-up rounding used throughout, and xKey turns Enter and arrow keys into Tab
' navigation.
Imports Apollo.ApolloAPI

Partial Module Lasernet1

    ' (these globals are declared once, in Lasernet1.vb)


    Function xCalcEncFor(EncNum) As Object
        ' Each of these sums the net (taxable base) of lines at one VAT rate and is written to the
        ' matching E_INCIDnn field of the header.
        Dim mIvaE23 As Object = 0
        Dim mIvaE21 As Object = 0
        Dim mIvaE18 As Object = 0
        Dim mIvaE17 As Object = 0
        Dim mIvaE16 As Object = 0
        Dim mIvaE13 As Object = 0
        Dim mIvaE12 As Object = 0
        Dim mIvaE05 As Object = 0
        Dim mIvaE06 As Object = 0
        Dim mIvaE00 As Object = 0
        Dim mIvaE19 As Object = 0
        Dim mIvaE20 As Object = 0

        ' The module-level totals keep their values between calls, so they are reset here;
        ' mTotComIva, mTotLucro and mMargem are simply overwritten further down.
        mTotGross = 0
        mTotLiq = 0
        mTotDesct = 0
        mTotCusto = 0
        mTotIva = 0

        ' Opens the line table shared and seeks to the first line of the order on index PCFEIT4.
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT4"))
        sx_Seek(EncNum)

        ' Both keys are trimmed so padded numbers still match. The loop stops at the first record
        ' with a different number, and if the seek finds nothing it never runs, leaving every
        ' total at zero.
        While (Trim(EncNum) = Trim(sx_GetString("I_NUMBER"))) And Not sx_Eof()

            Dim mxQuant = sx_GetDouble("I_QUANT")          'Quantidade
            Dim mxUnit = sx_GetDouble("I_UNIT")            'Valor unitário
            Dim mxDesct1 = sx_GetDouble("I_DESCT")         'Desconto I
            Dim mxDesct2 = sx_GetDouble("I_DESCT2")         'Desconto II
            Dim mxDesct3 = sx_GetDouble("I_DESCT3")         'Desconto III
            Dim mxDesct4 = sx_GetDouble("I_DESCT4")         'Desconto IV
            Dim mxIvaTp = sx_GetString("I_IVA_TP")          'Sinal do iva (-)
            Dim mxTaxaIva = sx_GetDouble("I_IVA")          'Taxa do iva
            Dim mxRound = sx_GetInteger("I_ROUND")          'Casas decimais valor
            Dim mxCusto = sx_GetDouble("I_CUSTOS")
            Dim mxMoeda = sx_GetString("I_MOEDA")          'Moeda
            Dim mxCambio = sx_GetDouble("I_CAMBIO")          'Cambio
            xCalcItem(mxQuant, mxUnit, mxDesct1, mxDesct2, mxDesct3, mxDesct4, mxIvaTp, mxTaxaIva, mxMoeda, mxCambio)
            ' Each line's net is rounded to 2 places before it is added, so totals and rate sums
            ' add rounded line values whatever mDec is.
            mLiq = Round(mLiq, 2)
            mTotGross = mTotGross + mGross


            mTotLiq = mTotLiq + mLiq
            mTotCusto = mTotCusto + (mxQuant * mxCusto)

            ' Rates are matched by exact equality. A line with a rate not listed here shows a
            ' message, and its net stays in mTotLiq without entering any rate sum, so no VAT is
            ' charged on it.
            If mxTaxaIva = 23 Then
                mIvaE23 = mIvaE23 + mLiq
            ElseIf mxTaxaIva = 21 Then
                mIvaE21 = mIvaE21 + mLiq
            ElseIf mxTaxaIva = 20 Then
                mIvaE20 = mIvaE20 + mLiq
            ElseIf mxTaxaIva = 19 Then
                mIvaE19 = mIvaE19 + mLiq
            ElseIf mxTaxaIva = 18 Then
                mIvaE18 = mIvaE18 + mLiq
            ElseIf mxTaxaIva = 17 Then
                mIvaE17 = mIvaE17 + mLiq
            ElseIf mxTaxaIva = 16 Then
                mIvaE16 = mIvaE16 + mLiq
            ElseIf mxTaxaIva = 13 Then
                mIvaE13 = mIvaE13 + mLiq
            ElseIf mxTaxaIva = 12 Then
                mIvaE12 = mIvaE12 + mLiq
            ElseIf mxTaxaIva = 5 Then
                mIvaE05 = mIvaE05 + mLiq
            ElseIf mxTaxaIva = 6 Then
                mIvaE06 = mIvaE06 + mLiq
            ElseIf mxTaxaIva = 0 Then
                mIvaE00 = mIvaE00 + mLiq
            Else
                MsgBox("Taxa de IVA inválida" & mxTaxaIva)
            End If

            sx_Skip(1)
        End While
        sx_Close()

        ' VAT is rounded once per rate over the summed net, not per line: two lines of net 1.02 at
        ' 23% give 2.04 * 0.23 = 0.4692, which becomes 0.47, where per-line rounding would give
        ' 0.23 + 0.23 = 0.46. The 0% sum adds nothing and is left out.
        mTotIva = mTotIva + Round(mIvaE23 * 0.23, 2)
        mTotIva = mTotIva + Round(mIvaE21 * 0.21, 2)
        mTotIva = mTotIva + Round(mIvaE20 * 0.2, 2)
        mTotIva = mTotIva + Round(mIvaE19 * 0.19, 2)
        mTotIva = mTotIva + Round(mIvaE18 * 0.18, 2)
        mTotIva = mTotIva + Round(mIvaE17 * 0.17, 2)
        mTotIva = mTotIva + Round(mIvaE16 * 0.16, 2)
        mTotIva = mTotIva + Round(mIvaE13 * 0.13, 2)
        mTotIva = mTotIva + Round(mIvaE12 * 0.12, 2)
        mTotIva = mTotIva + Round(mIvaE05 * 0.05, 2)
        mTotIva = mTotIva + Round(mIvaE06 * 0.06, 2)

        mTotGross = Round(mTotGross, 2)
        ' The discount is derived as gross minus net, so it also absorbs any rounding differences.
        mTotDesct = Round(mTotGross - mTotLiq, 2)
        mTotComIva = Round(mTotLiq + mTotIva, 2)
        mTotCusto = mTotCusto
        ' For example, net 200 and cost 150 give a profit of 50 and a margin of 25. The check
        ' below keeps a zero or negative net from being divided by.
        mTotLucro = mTotLiq - mTotCusto

        If mTotLiq > 0 Then
            mMargem = mTotLucro / mTotLiq * 100
        Else
            mMargem = 0
        End If

        ' If no header matches the order, nothing is written, but the computed totals stay in the
        ' module variables.
        XUSE(fPCFENC, "RW")
        sx_SetOrder(sx_TagArea("PCFENC1"))
        sx_Seek(EncNum)
        If Not sx_Eof() Then
            sx_Rlock(sx_RecNo())
            ' E_TOTAL stores the sum of net and VAT directly rather than the rounded mTotComIva.
            sx_PutDouble("E_TOTAL", (mTotLiq + mTotIva))
            sx_PutDouble("E_IVA", mTotIva)
            sx_PutDouble("E_GROSS", mTotGross)
            sx_PutDouble("E_TOTDES", mTotDesct)
            sx_PutDouble("E_INCID23", mIvaE23)
            sx_PutDouble("E_INCID21", mIvaE21)
            sx_PutDouble("E_INCID20", mIvaE20)
            sx_PutDouble("E_INCID19", mIvaE19)
            sx_PutDouble("E_INCID18", mIvaE18)
            sx_PutDouble("E_INCID17", mIvaE17)
            sx_PutDouble("E_INCID16", mIvaE16)
            sx_PutDouble("E_INCID13", mIvaE13)
            sx_PutDouble("E_INCID12", mIvaE12)
            sx_PutDouble("E_INCID05", mIvaE05)
            sx_PutDouble("E_INCID06", mIvaE06)
            sx_PutDouble("E_INCID00", mIvaE00)
            sx_Commit()
        End If
        sx_Close()
    End Function



    Function xCalcItem(ByVal mxQuant As Double, ByVal mxUnit As Double, ByVal mxDesct1 As Double, ByVal mxDesct2 As Double, ByVal mxDesct3 As Double, ByVal mxDesct4 As Double, ByVal mxIvaTp As String, ByVal mxTaxaIva As Double, ByVal mxMoeda As String, ByVal mxCambio As Double)
        ' A blank currency is treated as EUR at rate 1. The parameters are ByVal, so this change
        ' stays local.
        If Trim(mxMoeda) = "" Then mxMoeda = "EUR" : mxCambio = 1 'Moeda

        ' A "-" sign means the unit price includes VAT, which is removed here: 123 at 23% gives
        ' 123 * 100 / 123 = 100.
        If mxIvaTp = "-" Then mxUnit = mxUnit * 100 / (100 + mxTaxaIva)

        ' In mode "G", discounts cascade on the line total, with each step rounded to mDec: 100
        ' less 10% and then 5% gives 90 and then 85.50. Because the checks are nested, a discount
        ' counts only if every earlier one is non-zero, so a zero first discount skips all the
        ' others.
        If mTipodeCalculo = "G" Then
            mGross = Round(mxQuant * mxUnit, mDec)
            mLiq = mGross
            If mLiq <> 0 Then
                If mxDesct1 <> 0 Then
                    mLiq = Round(mLiq * (1 - mxDesct1 / 100), mDec)
                    If mxDesct2 <> 0 Then
                        mLiq = Round(mLiq * (1 - mxDesct2 / 100), mDec)
                        If mxDesct3 <> 0 Then
                            mLiq = Round(mLiq * (1 - mxDesct3 / 100), mDec)
                            If mxDesct4 <> 0 Then
                                mLiq = Round(mLiq * (1 - mxDesct4 / 100), mDec)
                            End If
                        End If
                    End If
                End If
                mDesctAmt = mGross - mLiq
                mIvaAmt = Round(mLiq * mxTaxaIva / 100, mDec)
                mValComIva = mLiq + mIvaAmt
            Else
                mDesctAmt = 0
                mIvaAmt = 0
                mValComIva = 0
            End If
            ' With a zero net or zero quantity, the unit price after discount cannot be derived by
            ' division, so it is cascaded from the unit price instead.
            If mLiq <> 0 And mxQuant <> 0 Then
                mUnitAfterDiscount = Round(mLiq / mxQuant, mDec)
            Else
                mUnitAfterDiscount = mxUnit
                If mxDesct1 <> 0 Then
                    mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct1 / 100), mDec)
                    If mxDesct2 <> 0 Then
                        mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct2 / 100), mDec)
                        If mxDesct3 <> 0 Then
                            mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct3 / 100), mDec)
                            If mxDesct4 <> 0 Then
                                mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct4 / 100), mDec)
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf mTipodeCalculo = "U" Then
            ' Mode "U" discounts the unit price first and then multiplies by quantity, so its
            ' rounding can differ from mode "G". Any other mode leaves the results set by the
            ' previous call.
            mGross = Round(mxQuant * mxUnit, mDec)
            mUnitAfterDiscount = mxUnit
            If mxDesct1 <> 0 Then
                mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct1 / 100), mDec)
                If mxDesct2 <> 0 Then
                    mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct2 / 100), mDec)
                    If mxDesct3 <> 0 Then
                        mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct3 / 100), mDec)
                        If mxDesct4 <> 0 Then
                            mUnitAfterDiscount = Round(mUnitAfterDiscount * (1 - mxDesct4 / 100), mDec)
                        End If
                    End If
                End If
            End If
            mLiq = Round(mxQuant * mUnitAfterDiscount, mDec)
            mDesctAmt = mGross - mLiq
            mIvaAmt = Round(mLiq * mxTaxaIva / 100, mDec)
            mValComIva = mLiq + mIvaAmt
        End If

        ' ESC and PTS prices are divided by mEscEcu, and other currencies by the line's exchange
        ' rate.
        If mxMoeda = "ESC" Then
            mxUnit = mxUnit / mEscEcu
        ElseIf mxMoeda = "PTS" Then
            mxUnit = mxUnit / mEscEcu
        Else
            mxUnit = mxUnit / mxCambio
        End If
    End Function

    ''' <summary>
    ''' Rounds half up by adding 0.5 and truncating with Int, which floors. So 1.5 at 0 places
    ''' becomes 2, while -1.5 becomes -1, because halves move toward positive infinity.
    ''' </summary>
    Public Function Round(Valor As Double, DecimalPlaces As Integer) As Double
        Dim f As Double = 10 ^ DecimalPlaces
        Return Int((Valor * f) + 0.5) / f
    End Function

    Function xKey(tecla) As Object
        ' Enter and Down arrow move to the next field; Up arrow moves back.
        If tecla = Keys.Enter Or tecla = Keys.Down Then
            ' SendKeys sends Tab to the active control, so focus follows the form's tab order; "+"
            ' means Shift, which moves backwards.
            SendKeys.Send("{TAB}")
        ElseIf tecla = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Function


End Module
