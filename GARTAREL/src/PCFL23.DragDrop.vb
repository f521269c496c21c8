' Lets the user add a product to the current order by dragging it onto Grid1, and shows the
' figures for the order line selected in Grid1. DragOver stores in mRecNo the record number from
' Grid2's active row, and DragDrop then reads that product record. DragDrop also reads the order
' header at Dranovik1.mPointer1 and may run a credit-limit check that needs a password. It then
' appends a new line to the items table. State moves between the steps through mRecNo and through
' fields on Dranovik1 and Dranovik2. The search buttons set Dranovik1.mFilter and call xOpenProd,
' which checks the code typed in sProduct before calling xShowProducts.
Imports System.Windows.Forms
Imports Apollo.ApolloAPI

Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works only after DragOver has set mRecNo, because that is the product record read first. If
    ''' the user answers No, or is refused at the password prompt, nothing is written.
    ''' </summary>
    Private Sub Grid1_DragDrop(sender As Object, e As DragEventArgs) Handles Grid1.DragDrop

        Dim mPrazoEnt
        ' mUnit, mCusto and mTaxaIva go onto Dranovik1 and not into locals, because the new line's
        ' I_UNIT, I_CUSTO and I_IVA are later written from those fields.
        DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        Dim mProduct = sx_GetString("P_PRODUCT")
        Dim mName = sx_GetString("P_NAME")
        Dranovik1.mUnit = sx_GetDouble("P_VEN1E")
        Dranovik1.mCusto = sx_GetDouble("P_EPMC")
        Dim mTaxa As String = sx_GetString("P_IVA_TP")
        Dranovik1.mTaxaIva = sx_GetDouble("P_IVA")
        sx_Close()

        Select Case MsgBox("Adiciona " + Trim(mProduct) + " " + Trim(mName) + " à Encomenda?", vbYesNo)
            Case vbYes

                ' The order header at Dranovik1.mPointer1 supplies the number, client, currency,
                ' seller, dates, term and E_ENCNUM that are copied onto the new line.
                DranovikX.XUSE(Dranovik1.fPCFECL, "SHARE")
                sx_Go(Dranovik1.mPointer1)
                Dranovik1.mNumber = sx_GetString("E_NUMBER")
                Dranovik1.mCliCode = sx_GetString("E_CLIENT")
                Dranovik1.mCliName = sx_GetString("E_NAME")
                Dranovik1.mStatus = sx_GetString("E_STATUS")
                Dim mBalTot = sx_GetDouble("E_TOTAL")
                Dranovik1.mMoeda = sx_GetString("E_MOEDA")
                Dranovik1.mVend = sx_GetDouble("E_VEND")
                Dim mDate = xx_GetDateString("E_DATE")
                Dim mDatePrev = xx_GetDateString("E_PREVISTA")
                Dim mPraz = sx_GetDouble("E_PRAZO")
                Dim mEncio = sx_GetString("E_ENCNUM")
                sx_Close()

                ' Once a password has been accepted, mAlreadyAsked is True and later drops skip
                ' the credit check. The check runs only when mWarnings is "S" and the client code
                ' is not the fixed code shown.
                If Dranovik1.mAlreadyAsked = False Then
                    If Dranovik1.mWarnings = "S" And Dranovik1.mCliCode <> "99999999" Then
                        Dranovik1.mBalance = Dranovik1.mBalance1 = Dranovik1.mBalance2 = 0
                        Dranovik2.xBalance(Dranovik1.mCliCode)
                        Dim mEncOpen = Dranovik2.xEncOpen(Dranovik1.mNumber, Dranovik1.mCliCode)
                        Dranovik1.xCalcEncCli(Dranovik1.mNumber)

                        ' For the fixed contributor number, the check uses mBalance2, mPlafond2
                        ' and mPlafInt2. For any other client it uses mBalance, mPlafond and
                        ' mPlafInt. In both cases the total is the balance plus open orders
                        ' (mEncOpen) plus mTotComIva, rounded to 2 places.
                        If Trim(Dranovik1.mContrib) = "502884347" Then
                            Dranovik1.mBalTotal = Dranovik1.Round(Dranovik1.mBalance2 + mEncOpen + Dranovik1.mTotComIva, 2)
                            ' With no extra plafond, the limit is the plafond plus 15%. For
                            ' example, mPlafond2 = 1000 gives mperc 1.15 and a limit of 1150, so a
                            ' total of 1200 asks for the password and a total of 1100 does not.
                            If Dranovik1.mPlafInt2 = 0 Then
                                Dim mPercent = 15
                                Dim mperc = ((mPercent) + 100) / 100
                                Dranovik1.mLimite = Dranovik1.mPlafond2 * mperc
                                If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                                    Dranovik1.mVal1 = Dranovik1.mBalTotal
                                    Dranovik1.mVal2 = Dranovik1.mLimite
                                    Dranovik1.mMsg = "O Cliente " + Trim(Dranovik1.mCliCode) + " excedeu o Limite de Crédito 2 standard em mais de " & mPercent & "%"
                                    Dranovik1.mAutorizado = False
                                    ' The drop continues only if Dranovik1.mAutorizado is True
                                    ' when the modal dialog closes. mVal1, mVal2 and mMsg are set
                                    ' on Dranovik1 just before it opens.
                                    Dim vb As New PCFSYS_Pede_Password
                                    vb.ShowDialog()
                                    If Dranovik1.mAutorizado = False Then
                                        GoTo Exit_Sub
                                    End If
                                    Dranovik1.mAlreadyAsked = True
                                End If
                            Else
                                ' With an extra plafond, the limit is the sum of the two plafonds
                                ' with no percentage. For example, 1000 + 300 gives 1300.
                                Dranovik1.mLimite = Dranovik1.mPlafond2 + Dranovik1.mPlafInt2
                                If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                                    Dranovik1.mVal1 = Dranovik1.mBalTotal
                                    Dranovik1.mVal2 = Dranovik1.mLimite
                                    Dranovik1.mMsg = "O Cliente " + Trim(Dranovik1.mCliCode) + " excedeu o Limite de Crédito 2 standard mais o Plafond Extra"
                                    Dranovik1.mAutorizado = False
                                    Dim vb As New PCFSYS_Pede_Password
                                    vb.ShowDialog()
                                    If Dranovik1.mAutorizado = False Then
                                        GoTo Exit_Sub
                                    End If

                                    Dranovik1.mAlreadyAsked = True
                                End If
                            End If
                        Else
                            Dranovik1.mBalTotal = Dranovik1.Round(Dranovik1.mBalance + mEncOpen + Dranovik1.mTotComIva, 2)
                            If Dranovik1.mPlafInt = 0 Then
                                ' In the standard case with no extra plafond, the limit is the
                                ' plafond alone, with no 15% margin.
                                Dranovik1.mLimite = Dranovik1.mPlafond
                                If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                                    Dranovik1.mVal1 = Dranovik1.mBalTotal
                                    Dranovik1.mVal2 = Dranovik1.mLimite
                                    Dranovik1.mMsg = "O Cliente " + Trim(Dranovik1.mCliCode) + " excedeu o Limite de Crédito standard"
                                    Dranovik1.mAutorizado = False
                                    Dim vb As New PCFSYS_Pede_Password
                                    vb.ShowDialog()
                                    If Dranovik1.mAutorizado = False Then
                                        GoTo Exit_Sub
                                    End If

                                    Dranovik1.mAlreadyAsked = True
                                End If
                            Else
                                Dranovik1.mLimite = Dranovik1.mPlafond + Dranovik1.mPlafInt
                                If Dranovik1.mBalTotal > Dranovik1.mLimite Then
                                    Dranovik1.mVal1 = Dranovik1.mBalTotal
                                    Dranovik1.mVal2 = Dranovik1.mLimite
                                    Dranovik1.mMsg = "O Cliente " + Trim(Dranovik1.mCliCode) + " excedeu o Limite de Crédito standard mais o Plafond Extra"
                                    Dranovik1.mAutorizado = False
                                    Dim vb As New PCFSYS_Pede_Password
                                    vb.ShowDialog()
                                    If Dranovik1.mAutorizado = False Then
                                        GoTo Exit_Sub
                                    End If

                                    Dranovik1.mAlreadyAsked = True
                                End If
                            End If
                        End If
                    End If
                End If
                ' A blank mLine means that no usable line number was found. The loop below keeps
                ' the last I_LINHA that is neither blank nor "999", in PCFICL1 order, for records
                ' of this order number.
                Dim mLine = Space(3)

                DranovikX.XUSE(Dranovik1.fPCFICL, "SHARE")
                sx_SetOrder(sx_TagArea("PCFICL1"))
                sx_Seek(Dranovik1.mNumber)
                While (sx_GetString("I_NUMBER") = Dranovik1.mNumber And Not sx_Eof())
                    If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                        mLine = sx_GetString("I_LINHA")
                    End If
                    sx_Skip(1)
                End While
                sx_Close()

                ' An order with no lines starts at "002". Otherwise 1002 is added to the number to
                ' keep leading zeros: "007" gives 1009, Str returns " 1009" with a leading space,
                ' and Mid from position 3 gives "009".
                If Trim(mLine) = "" Then
                    mLine = "002"
                Else
                    mLine = Str(Val(mLine) + 1002)
                    mLine = Mid(mLine, 3, 3)
                End If

                ' A product with no price asks for one. I_UNIT below is written from
                ' Dranovik1.mUnit after this dialog closes.
                If Dranovik1.mUnit = 0 Then
                    Dim vb = New PCFK26_Inputbox
                    vb.ShowDialog()
                End If

                ' The table is reopened in "RW" mode for the write, while every read in this file
                ' opens it as "SHARE".
                DranovikX.XUSE(Dranovik1.fPCFICL, "RW")
                ' The new record is locked for its fields, committed, then unlocked and closed.
                ' The line starts with quantity 1, no discounts, exchange rate 1, rounding 2 and
                ' status "A".
                sx_AppendBlank()
                sx_Rlock(sx_RecNo)
                sx_PutString("I_NUMBER", Dranovik1.mNumber)
                sx_PutString("I_CLIENT", Dranovik1.mCliCode)
                sx_PutString("I_PRODUCT", mProduct)
                sx_PutString("I_DESC_1", mName)
                sx_PutString("I_LINHA", mLine)
                sx_PutDouble("I_PRAZOENT", mPrazoEnt)
                sx_PutDouble("I_QUANT", 1)
                sx_PutDouble("I_UNIT", Dranovik1.mUnit)
                sx_PutDouble("I_DESCT", 0)
                sx_PutDouble("I_DESCT2", 0)
                sx_PutDouble("I_DESCT3", 0)
                sx_PutDouble("I_DESCT4", 0)
                sx_PutDouble("I_IVA", Dranovik1.mTaxaIva)
                sx_PutString("I_IVA_TP", mTaxa)
                sx_PutDouble("I_CUSTO", Dranovik1.mCusto)
                sx_PutString("I_VEND", Dranovik1.mVend)
                sx_PutString("I_MOEDA", Dranovik1.mMoeda)
                sx_PutDouble("I_CAMBIO", 1)
                sx_PutString("I_TAXA", "C")
                sx_PutInteger("I_ROUND", 2)
                sx_PutDateString("I_DATE", mDate)
                sx_PutString("I_STATUS", "A")
                sx_PutDateString("I_PREVISTA", mDatePrev)
                sx_PutDouble("I_PRAZO", mPraz)
                sx_PutString("I_ENCNUM", mEncio)
                sx_Commit()
                sx_Unlock(sx_RecNo)
                sx_Close()

                ' Runs only after the new line has been committed and the table closed.
                Get_PcfIcl_Items()

        End Select

Exit_Sub:

    End Sub

    ''' <summary>
    ''' Besides setting the Copy effect, this is where mRecNo is captured from the Recno cell of
    ''' Grid2's active row. DragDrop depends on this.
    ''' </summary>
    Private Sub Grid1_DragOver(sender As Object, e As DragEventArgs) Handles Grid1.DragOver

        e.Effect = DragDropEffects.Copy
        Dim mCurItem = Grid2.ActiveRow.Index
        mRecNo = Grid2.Rows(mCurItem).Cells("Recno").Text

    End Sub

    Private Sub btnFam_Click(sender As Object, e As EventArgs) Handles btnFam.Click

        ' The filter is stored on Dranovik1 before xOpenProd, so it stays set after this call. The
        ' other two search buttons differ only in the code they store.
        Dranovik1.mFilter = "Fam"
        xOpenProd(Dranovik1.mFilter)

    End Sub

    Private Sub btnNom_Click_1(sender As Object, e As EventArgs) Handles btnNom.Click

        Dranovik1.mFilter = "Nom"
        xOpenProd(Dranovik1.mFilter)

    End Sub

    Private Sub btnGen_Click_1(sender As Object, e As EventArgs) Handles btnGen.Click

        Dranovik1.mFilter = "Gen"
        xOpenProd(Dranovik1.mFilter)

    End Sub

    Private Sub miCopiaEnc_Click(sender As Object, e As EventArgs) Handles miCopiaEnc.Click

        ' mFunction is set before the modal copy dialog opens, so "Enc" or "Orç" is already in
        ' place while the dialog runs.
        Dranovik1.mFunction = "Enc"
        Dim vb As New PCFL28_Copia
        vb.ShowDialog()


    End Sub

    Private Sub miCopiaOrc_Click(sender As Object, e As EventArgs) Handles miCopiaOrc.Click

        Dranovik1.mFunction = "Orç"
        Dim vb As New PCFL28_Copia
        vb.ShowDialog()

    End Sub

    Private Sub Grid1_AfterRowColChange(sender As Object, e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange

        ' Skipped while mLoadingGrid is set and when the grid has no rows past the first one. The
        ' last column of the current row holds the record number handed to xShowDetails.
        If Grid1.Rows.Count > 1 And mLoadingGrid = False Then
            Dim mItem = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            xShowDetails(mItem)
        End If
    End Sub

    ''' <summary>
    ''' This shows the figures for one order line, where mItem is its record number. The line's
    ''' values go into Dranovik1 before xCalcItem. The labels then read mUnitAfterDiscount, mLiq,
    ''' mIvaAmt and mValComIva from it.
    ''' </summary>
    Function xShowDetails(mItem As Object)

        ' The item values are copied both to locals and onto Dranovik1. xCalcItem gets them as
        ' arguments, and mRound, mQuant and the discount fields are also left on Dranovik1.
        DranovikX.XUSE(Dranovik1.fPCFICL, "SHARE")
        sx_Go(mItem)

        Dim mQuant = sx_GetDouble("I_QUANT")
        Dranovik1.mQuant = mQuant
        Dim mUnit = sx_GetDouble("I_UNIT")
        Dranovik1.mUnit = mUnit
        Dim mDesct1 = sx_GetDouble("I_DESCT")
        Dranovik1.mDesct1 = mDesct1
        Dim mDesct2 = sx_GetDouble("I_DESCT2")
        Dranovik1.mDesct2 = mDesct2
        Dim mDesct3 = sx_GetDouble("I_DESCT3")
        Dranovik1.mDesct3 = mDesct3
        Dim mDesct4 = sx_GetDouble("I_DESCT4")
        Dranovik1.mDesct4 = mDesct4
        Dim mTaxId = sx_GetString("I_IVA_TP")
        Dim mTaxa = sx_GetDouble("I_IVA")
        Dranovik1.mTaxaIva = mTaxa
        Dranovik1.mRound = sx_GetInteger("I_ROUND")
        Dim mMoeda = sx_GetString("I_MOEDA")
        Dranovik1.mMoeda = mMoeda
        Dim mCambio = sx_GetDouble("I_CAMBIO")
        Dranovik1.mCambio = mCambio
        Dim mCusto = sx_GetDouble("I_CUSTO")
        Dranovik1.xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxId, mTaxa, mMoeda, mCambio)

        NicePanel5.HeaderText = Trim(sx_GetString("I_PRODUCT")) + " " + Trim(sx_GetString("I_DESC_1"))
        sQuant.Text = Format(sx_GetDouble("I_QUANT"), "###,##0")
        ' mDec = 5 shows the unit and net unit price with five decimals. Any other value shows
        ' two.
        If Dranovik1.mDec = 5 Then
            sUnit.Text = Format(sx_GetDouble("I_UNIT"), "###,##0.00000")
            sPrc.Text = Format(Dranovik1.mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnit.Text = Format(sx_GetDouble("I_UNIT"), "##,###,##0.00")
            sPrc.Text = Format(Dranovik1.mUnitAfterDiscount, "##,###,##0.00")
        End If
        Dim mD1 = sx_GetDouble("I_DESCT")
        Dim mD2 = sx_GetDouble("I_DESCT2")
        Dim mD3 = sx_GetDouble("I_DESCT3")
        Dim mD4 = sx_GetDouble("I_DESCT4")
        ' Builds the discount text from the non-zero discounts joined with "+". For example, 10,
        ' 0, 5, 0 gives "10.0+5.0". If the first discount is zero, the leading "+" is removed, and
        ' if all four are zero the text is "0%".
        Dim mT As Object
        mT = ""
        If mD1 <> 0 Then
            mT = Trim(Format(mD1, "#0.0"))
        End If
        If mD2 <> 0 Then
            mT = mT + "+" + Trim(Format(mD2, "#0.0"))
        End If
        If mD3 <> 0 Then
            mT = mT + "+" + Trim(Format(mD3, "#0.0"))
        End If
        If mD4 <> 0 Then
            mT = mT + "+" + Trim(Format(mD4, "#0.0"))
        End If
        If Mid(mT, 1, 1) = "+" Then mT = Mid(mT, 2)
        If Trim(mT) = "" Then
            mT = "0%"
        End If
        sDesct.Text = mT
        sValor.Text = Format(Dranovik1.mLiq, "##,###,##0.00")
        sIvaAmt.Text = Format(Dranovik1.mIvaAmt, "##,###,##0.00")
        sTotal.Text = Format(Dranovik1.mValComIva, "##,###,##0.00")
        sIVA.Text = mTaxa
        sCusto.Text = Format(mCusto, "##,###,##0.00")
        ' Profit is the net value less cost times quantity, taken from the record values.
        ' For example, net 120, cost 8 and quantity 10 give a profit of 40.
        Dranovik2.mLucro = Dranovik1.mLiq - (mCusto * mQuant)
        sLucro.Text = Format(Dranovik2.mLucro, "###,##0.00")
        ' The margin is profit as a percentage of net value. With net 120 and profit 40 it is
        ' 33.3. A zero net value leaves the field blank instead of dividing by zero.
        sMargem.Text = If(Dranovik1.mLiq <> 0, Format((Dranovik2.mLucro / Dranovik1.mLiq) * 100, "###.#"), "")
        sEncCli.Text = sx_GetString("I_ENCCLI")
        sEmb.Text = sx_GetString("I_EMBALA")

        sx_Close()

    End Function

    ''' <summary>
    ''' Needs a non-empty code in sProduct. "Fam" and "Gen" seek the code in their index and stop
    ''' with a message when it is not found. "Nom" only selects its index, with no seek or check.
    ''' </summary>
    Function xOpenProd(MyTypeSearch) As Object

        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", vbExclamation)
            sProduct.Focus()
            Exit Function
        End If

        DT1.Clear()
        Dim mLen = Len(Trim(sProduct.Text))
        DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        Select Case MyTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
                sx_Seek(Trim(sProduct.Text))
                If sx_Eof() = True Then
                    sx_Close()
                    MsgBox("Não existem produtos para essa família/produto", vbInformation)
                    Exit Function
                End If
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
                sx_Seek(Trim(sProduct.Text))
                If sx_Eof() = True Then
                    sx_Close()
                    MsgBox("Não existem produtos para essa referência genérica", vbInformation)
                    Exit Function
                End If
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        ' mControlField keeps the trimmed code after the table is closed and before xShowProducts
        ' runs. DT1 has already been cleared on this path.
        mControlField = Trim(sProduct.Text)
        sx_Close()

        xShowProducts()

    End Function

End Class
