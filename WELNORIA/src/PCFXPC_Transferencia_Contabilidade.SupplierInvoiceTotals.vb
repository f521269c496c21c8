' Totals one supplier invoice. It reads every line record in the Mov work area that matches the
' invoice's type, supplier and number, prices each line through xCalcItem, and sums gross, net and
' cost, plus net per IVA rate. IVA is then taken once per rate on each summed base. Finally it
' locks the current record in the Ent work area and writes the totals and per-rate bases there, so
' Ent must already be on the invoice header. The totals also stay in the shared mTot fields.
Imports Apollo.ApolloAPI

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    Public Function xCalcFactForn(mFornCode As Object, DocNum As Object)

        Dim mQtt, mPrice, mDesc, mDesc2, mDesc3, mDesc4, mIVATp, mIVA, mRO, mCusto, mMoeda, mCambio
        Dim mIncid23, mincid21, mIncid20, mIncid19, mIncid18, mincid17, mincid16, mincid13
        Dim mIncid12, mincid05, mincid06, mIncid0

        ' These totals persist between calls, so they are reset here; otherwise one invoice's
        ' amounts would add to the next.
        mTotGross = 0
        mTotLiq = 0
        mTotDesct = 0
        mTotCusto = 0

        mIncid23 = 0
        mincid21 = 0
        mIncid20 = 0
        mIncid19 = 0
        mIncid18 = 0
        mincid17 = 0
        mincid16 = 0
        mincid13 = 0
        mIncid12 = 0
        mincid05 = 0
        mincid06 = 0
        mIncid0 = 0

        mTotIVA = 0

        sx_Select(Mov)
        ' The key is "1", then the supplier code, then the document number. The loop re-checks
        ' each field because the seek can land on a record that does not match.
        sx_Seek("1" + mForCode & DocNum)

        ' The loop stops at the first line that does not match, so an invoice's lines must be
        ' contiguous in index order. With no matching lines, zeros are written.
        While (sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = DocNum) And Not sx_Eof()

            mQtt = sx_GetDouble("A_QUANT")
            mPrice = sx_GetDouble("A_UNIT")
            mDesc = sx_GetDouble("A_DESCT")
            mDesc2 = sx_GetDouble("A_DESCT2")
            mDesc3 = sx_GetDouble("A_DESCT3")
            mDesc4 = sx_GetDouble("A_DESCT4")
            mIVATp = sx_GetString("A_IVA_TP")
            mIVA = sx_GetDouble("A_IVA")
            mRO = sx_GetInteger("A_ROUND")
            mCusto = sx_GetDouble("A_CUSTOS")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")

            ' xCalcItem leaves the line's gross in mGross and its net in mLiq. Net is rounded to
            ' cents before summing, so each base is a sum of rounded lines.
            xCalcItem(mQtt, mPrice, mDesc, mDesc2, mDesc3, mDesc4, mIVATp, mIVA, mMoeda, mCambio)
            mLiq = Round(mLiq, 2)
            mTotGross = mTotGross + mGross
            mTotLiq = mTotLiq + mLiq
            mTotCusto = mTotCusto + (mQtt * mCusto)

            ' Rates are matched exactly. A rate such as 22 only shows a message: its net still
            ' counts in the totals but falls into no base and gets no IVA.
            If mIVA = 23 Then
                mIncid23 = mIncid23 + mLiq
            ElseIf mIVA = 21 Then
                mincid21 = mincid21 + mLiq
            ElseIf mIVA = 20 Then
                mIncid20 = mIncid20 + mLiq
            ElseIf mIVA = 19 Then
                mIncid19 = mIncid19 + mLiq
            ElseIf mIVA = 18 Then
                mIncid18 = mIncid18 + mLiq
            ElseIf mIVA = 17 Then
                mincid17 = mincid17 + mLiq
            ElseIf mIVA = 16 Then
                mincid16 = mincid16 + mLiq
            ElseIf mIVA = 13 Then
                mincid13 = mincid13 + mLiq
            ElseIf mIVA = 12 Then
                mIncid12 = mIncid12 + mLiq
            ElseIf mIVA = 5 Then
                mincid05 = mincid05 + mLiq
            ElseIf mIVA = 6 Then
                mincid06 = mincid06 + mLiq
            ElseIf mIVA = 0 Then
                mIncid0 = mIncid0 + mLiq
            Else
                MsgBox("Taxa de IVA inválida" & mIVA)
            End If

            sx_Skip(1)
        End While

        ' IVA is rounded per base, not per line. For example, a base of 100.05 at 23% gives
        ' 23.0115, which rounds to 23.01. The zero-rate base adds nothing.
        mTotIVA = mTotIVA + Round(mIncid23 * (23 / 100), 2)
        mTotIVA = mTotIVA + Round(mincid21 * (21 / 100), 2)
        mTotIVA = mTotIVA + Round(mIncid20 * (20 / 100), 2)
        mTotIVA = mTotIVA + Round(mIncid19 * (19 / 100), 2)
        mTotIVA = mTotIVA + Round(mIncid18 * (18 / 100), 2)
        mTotIVA = mTotIVA + Round(mincid17 * (17 / 100), 2)
        mTotIVA = mTotIVA + Round(mincid16 * (16 / 100), 2)
        mTotIVA = mTotIVA + Round(mincid13 * (13 / 100), 2)
        mTotIVA = mTotIVA + Round(mIncid12 * (12 / 100), 2)
        mTotIVA = mTotIVA + Round(mincid05 * (5 / 100), 2)
        mTotIVA = mTotIVA + Round(mincid06 * (6 / 100), 2)

        mTotGross = Round(mTotGross, 2)
        ' Discount is the rounded gross minus net. For example, a gross of 120 and a net of 100
        ' give 20.
        mTotDesct = Round(mTotGross - mTotLiq, 2)
        mTotComIva = mTotLiq + mTotIva
        mTotCusto = mTotCusto
        mTotLucro = mTotLiq - mTotCusto
        ' With zero or negative net, the margin is 0 instead of a division. A net of 200 and a
        ' cost of 150 give a profit of 50 and a margin of 25.
        If mTotLiq > 0 Then
            mMargem = (mTotLucro / mTotLiq) * 100
        Else
            mMargem = 0
        End If

        sx_Select(Ent)
        sx_Rlock(sx_RecNo())
        ' F_TOTLIQ receives net plus IVA, the same amount as mTotComIva.
        sx_PutDouble("F_TOTLIQ", mTotLiq + mTotIVA)
        sx_PutDouble("F_IVA", mTotIVA)
        sx_PutDouble("F_GROSS", mTotGross)
        sx_PutDouble("F_TOTDES", mTotDesct)

        sx_PutDouble("F_INCID23", mIncid23)
        sx_PutDouble("F_INCID21", mincid21)
        sx_PutDouble("F_INCID20", mIncid20)
        sx_PutDouble("F_INCID19", mIncid19)
        sx_PutDouble("F_INCID18", mIncid18)
        sx_PutDouble("F_INCID17", mincid17)
        sx_PutDouble("F_INCID16", mincid16)
        sx_PutDouble("F_INCID13", mincid13)
        sx_PutDouble("F_INCID12", mIncid12)
        sx_PutDouble("F_INCID05", mincid05)
        sx_PutDouble("F_INCID06", mincid06)
        sx_PutDouble("F_INCID00", mIncid0)

        sx_Commit()

    End Function

End Class
