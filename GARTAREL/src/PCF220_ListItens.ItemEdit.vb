' Edits one line of the PCFMOV movement table inside the PCF220 list form. xGetItem moves to the
' chosen record and copies its fields into form-level members and edit controls. It then closes
' the table and keeps the record number in mMovRec. btnConfirm later reopens the table for
' writing, returns to that record, and stores the edited values. Both methods call xCalcItem and
' then read mUnitAfterDiscount, mDesctAmt and mLiq for the totals they display. xGetItem must run
' before btnConfirm, because it sets mMovRec, mIvaTp, mMoeda, mCambio and mType, which the confirm
' step reuses.
Imports Apollo

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    Function xGetItem(ByVal mCurrentRec As Object)
        Dim mData, mLoc, mBonus
        ' The table is opened in shared mode before sx_Go, so the positioning and every field read
        ' below apply to this newly opened area until sx_Close.
        Dim mMov As Object = DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
        ApolloAPI.sx_Go(mCurrentRec)
        ' A_CABO equal to "S" shows the packaging field and its label; any other value hides both.
        If ApolloAPI.sx_GetString("A_CABO") = "S" Then
            sEmbala.Visible = True
            lblEmbala.Visible = True
        Else
            sEmbala.Visible = False
            lblEmbala.Visible = False
        End If
        mNumber = ApolloAPI.sx_GetString("A_NUMBER")
        mCliCode = ApolloAPI.sx_GetString("A_CLIENT")
        mStatus = ApolloAPI.sx_GetString("A_STATUS")
        mQuant = ApolloAPI.sx_GetDouble("A_QUANT")
        mQuant = ApolloAPI.sx_GetDouble("A_QUANT")
        mUnit = ApolloAPI.sx_GetDouble("A_UNIT")
        mDesct1 = ApolloAPI.sx_GetDouble("A_DESCT")
        mDesct2 = ApolloAPI.sx_GetDouble("A_DESCT2")
        mDesct3 = ApolloAPI.sx_GetDouble("A_DESCT3")
        mDesct4 = ApolloAPI.sx_GetDouble("A_DESCT4")
        mIvaTp = ApolloAPI.sx_GetString("A_IVA_TP")
        mTaxaIva = ApolloAPI.sx_GetDouble("A_IVA")
        mMoeda = ApolloAPI.sx_GetString("A_MOEDA")
        mCambio = ApolloAPI.sx_GetDouble("A_CAMBIO")
        mData = xx_GetDateString("A_DATE")
        mLoc = ApolloAPI.sx_GetString("A_LOC")
        mBonus = ApolloAPI.sx_GetDouble("A_BONUS")
        mType = ApolloAPI.sx_GetString("A_DOC_TP")
        ' The values loaded into the members are recalculated here, so the mUnitAfterDiscount,
        ' mDesctAmt and mLiq used further down reflect this record.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

        sProd.Text = ApolloAPI.sx_GetString("A_PRODUCT")
        sDesc1.Text = ApolloAPI.sx_GetString("A_DESC_1")
        sDesc2.Text = ApolloAPI.sx_GetString("A_DESC_2")
        sDesc3.Text = ApolloAPI.sx_GetString("A_DESC_3")
        sDesc4.Text = ApolloAPI.sx_GetString("A_DESC_4")
        sQuant.Text = mQuant
        sEmbala.EditText = ApolloAPI.sx_GetString("A_EMBALA")

        lblMoeda.Text = mMoeda
        Label20.Text = mMoeda
        sUnitSemDesconto.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sBonus.Text = mBonus
        ' The VAT rate is set both as edit text and as display text; btnConfirm later reads back
        ' EditText.
        sTaxaIva.EditText = mTaxaIva
        sTaxaIva.Text = ApolloAPI.sx_GetDouble("A_IVA")
        ' A VAT type of "-" is shown as a checked box; btnConfirm writes "-" or "+" back from this
        ' box.
        If ApolloAPI.sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sArm.EditText = mLoc
        sUn.EditText = ApolloAPI.sx_GetString("A_UN")
        sObra.EditText = ApolloAPI.sx_GetString("A_OBRA")
        Dim mLinha = ApolloAPI.sx_GetString("A_LINHA")
        sLinha.Text = mLinha
        sEncNum.Text = ApolloAPI.sx_GetString("A_ENCNUM")
        sEncLin.Text = ApolloAPI.sx_GetString("A_ENCLIN")
        If ApolloAPI.sx_GetString("A_STOCK_TP") = "S" Then
            Label23.Text = "Actualiza Stocks"
        Else
            Label23.Text = "Não Actualiza Stocks"
        End If
        ' Every field is read before the table is closed; after this point only members and
        ' controls are used.
        ApolloAPI.sx_Close()
        ' The record number is kept so btnConfirm can return to the same row after reopening the
        ' table.
        mMovRec = mCurrentRec
        ' The second set of columns, converted to euros, is shown only when the line's currency is
        ' not EUR.
        If mMoeda = "EUR" Then
            Hdr2.Visible = False
            sUnitSem2.Visible = False
            sUnitCom2.Visible = False
            sLiqSemDesc2.Visible = False
            sDesconto2.Visible = False
            sLiqComDesc2.Visible = False
            Label16.Visible = False
        Else
            Hdr2.Visible = True
            sUnitSem2.Visible = True
            sUnitCom2.Visible = True
            sLiqSemDesc2.Visible = True
            sDesconto2.Visible = True
            sLiqComDesc2.Visible = True
            Label16.Visible = True
        End If
        ' Unit prices use 2 decimals when mDec is 2 and 5 otherwise, and the unit entry control
        ' follows the same setting; line totals always use 2.
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
            sUnitSemDesconto.NumberOfDecimalDigits = 2
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
            sUnitSemDesconto.NumberOfDecimalDigits = 5
        End If
        ' The gross total is the quantity read back from the control times the unit price, for
        ' example 3 × 12.5 giving "37.50".
        sLiqSemDesc.Text = Format(CDbl(sQuant.Text) * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")
        If mMoeda = "EUR" Then
            Hdr1.Text = "Euros"
        Else
            Hdr1.Text = mMoeda
            Hdr2.Text = "Euros"
            If mDec = 2 Then
                ' Converting to euros divides by the stored rate: a unit price of 11 at a rate of
                ' 1.1 is shown as 10.00.
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format(CDbl(sQuant.Text) * mUnit / mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt / mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq / mCambio, "###,##0.00")
        End If
        ' Product, first description, bonus and the order number and line stay read-only; the
        ' description and bonus are still written back on confirm with their loaded values.
        sProd.Enabled = False
        sLinha.Enabled = True
        sDesc1.Enabled = False
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sEmbala.Enabled = True
        sUnitSemDesconto.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sBonus.Enabled = False
        sTaxaIva.Enabled = True
        sEncNum.Enabled = False
        sEncLin.Enabled = False
        sIvaTp.Enabled = True
        sArm.Enabled = True
        sUn.Enabled = True
        sObra.Enabled = True
    End Function

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        MsgBox("Imprime")
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        ' Recalculates from the values currently in the controls. The VAT type comes from mIvaTp
        ' as loaded, so the checkbox changes only what is stored, not this calculation.
        xCalcItem(sQuant.Text, sUnitSemDesconto.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        ' mUnit is updated after the recalculation so the displays below use the edited price.
        mUnit = sUnitSemdesconto.Text
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If
        sLiqSemDesc.Text = Format(CDbl(sQuant.Text) * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")
        If mMoeda <> "EUR" Then
            If mDec = 2 Then
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00")
            Else
                sUnitSem2.Text = Format(mUnit / mCambio, "###,##0.00000")
                sUnitCom2.Text = Format(mUnitAfterDiscount / mCambio, "###,##0.00000")
            End If
            sLiqSemDesc2.Text = Format(CDbl(sQuant.Text) * mUnit / mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt / mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq / mCambio, "###,##0.00")
        End If
        ' The table is opened again, this time read-write, because xGetItem closed its shared
        ' copy.
        mMov = DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")
        ApolloAPI.sx_Go(mMovRec)
        ' The old quantity is read before it is overwritten, because xUpdatePro receives it
        ' alongside the new one.
        Dim oQuant As Double = ApolloAPI.sx_GetDouble("A_QUANT")
        ' The current record is locked before any field is written, and sx_Commit below stores the
        ' changes.
        ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo)
        ApolloAPI.sx_PutString("A_DESC_1", sDesc1.Text)
        ApolloAPI.sx_PutString("A_DESC_2", sDesc2.Text)
        ApolloAPI.sx_PutString("A_DESC_3", sDesc3.Text)
        ApolloAPI.sx_PutString("A_DESC_4", sDesc4.Text)
        ' Quantity and price controls hold text, which is converted to Double when passed to
        ' sx_PutDouble.
        ApolloAPI.sx_PutDouble("A_QUANT", sQuant.Text)
        ApolloAPI.sx_PutString("A_EMBALA", sEmbala.EditText)
        ApolloAPI.sx_PutDouble("A_UNIT", sUnitSemDesconto.Text)
        ApolloAPI.sx_PutDouble("A_DESCT", sDesct1.Text)
        ApolloAPI.sx_PutDouble("A_DESCT2", sDesct2.Text)
        ApolloAPI.sx_PutDouble("A_DESCT3", sDesct3.Text)
        ApolloAPI.sx_PutDouble("A_DESCT4", sDesct4.Text)
        ApolloAPI.sx_PutDouble("A_BONUS", sBonus.Text)
        ApolloAPI.sx_PutDouble("A_IVA", sTaxaIva.EditText)
        ' The checkbox is mapped back to the "-" or "+" code that xGetItem read.
        If sIvaTp.Checked = True Then
            ApolloAPI.sx_PutString("A_IVA_TP", "-")
        Else
            ApolloAPI.sx_PutString("A_IVA_TP", "+")
        End If
        ApolloAPI.sx_PutString("A_LOC", sArm.EditText)
        ApolloAPI.sx_PutString("A_UN", sUn.EditText)
        ApolloAPI.sx_PutString("A_OBRA", sObra.EditText)
        ApolloAPI.sx_PutString("A_LINHA", sLinha.Text)
        ApolloAPI.sx_Commit()
        ApolloAPI.sx_Close()
        ' Stock moves by the change of quantity, as the line's purchase moved it (see PCF222_AddItem).
        If mStockTp = "S" And Trim(sProd.Text) <> "" Then xUpdatePro("Mod", Trim(sProd.Text), IIf(mType = "C", "3", "0"), CDbl(sQuant.Text), sArm.EditText, mInvDt, oQuant, "")
        ' Called after the commit and close, so anything it reads from the table includes this
        ' edit.
        Get_PcfMov_Items()
        MsgBox("Item actualizado", MsgBoxStyle.Information)
    End Sub

    Private Sub NicePanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel4.Click

    End Sub

End Class
