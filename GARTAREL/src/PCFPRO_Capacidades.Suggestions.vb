' Computes a stock suggestion for each of eight rows of the current product, and handles moving to
' the previous or next product, recalculating and saving capacities. Navigation reopens the
' product table and moves from the remembered record pointer mLocalPointer. It then refreshes the
' header fields and runs the loaders, followed by xSugest. xSugest reads the on-screen capacity
' and minimum boxes together with stock and order totals held in form fields. Saving writes all
' nine capacity rows to the capacity table and stores their summed minimum on the product record
' at mLocalPointer.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl


Partial Public Class PCFPRO_Capacidades
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds each row's suggestion in three steps: the shortfall against the target of capacity
    ''' times minimum, that shortfall rounded up to a whole multiple of the capacity, then the
    ''' number of those multiples. It returns nothing; its results go only to the sSug, sSg and
    ''' total fields.
    ''' </summary>
    Function xSugest()
        Dim Var1, Var2, Var3, Var4, Var5, Var6, Var7, Var8 As Object
        Dim i1, i2, i3, i4, i5, i6, i7, i8 As Object
        Dim r1, r2, r3, r4, r5, r6, r7, r8 As Object
        Dim BS1, BS2, BS3, BS4, BS5, BS6, BS7, BS8 As Object
        Dim divisor As Object

        ' Shortfall is capacity × minimum minus available stock, where available is stock plus
        ' supplier orders less client orders. Example: capacity 500 and minimum 4 give a target of
        ' 2000; stock 300, supplier 200 and client 100 leave 400 available, so the shortfall is
        ' 1600. Val turns blank or non-numeric text into 0, so a blank row has a target of 0.
        Var1 = (Val(sCap1.Text) * Val(sMin1.Text)) - ((mStock_B16 + mEncFor_B16) - mEncCli_B16)
        Var2 = (Val(sCap2.Text) * Val(sMin2.Text)) - ((mStock_B14 + mEncFor_B14) - mEncCli_B14)
        Var3 = (Val(sCap3.Text) * Val(sMin3.Text)) - ((mStock_B13 + mEncFor_B13) - mEncCli_B13)
        Var4 = (Val(sCap4.Text) * Val(sMin4.Text)) - ((mStock_B12 + mEncFor_B12) - mEncCli_B12)
        Var5 = (Val(sCap5.Text) * Val(sMin5.Text)) - ((mStock_B10 + mEncFor_B10) - mEncCli_B10)
        Var6 = (Val(sCap6.Text) * Val(sMin6.Text)) - ((mStock_B08 + mEncFor_B08) - mEncCli_B08)
        Var7 = (Val(sCap7.Text) * Val(sMin7.Text)) - ((mStock_B06 + mEncFor_B06) - mEncCli_B06)
        ' The eighth row uses the PEC totals instead of a numbered B set.
        Var8 = (Val(sCap8.Text) * Val(sMin8.Text)) - ((mStock_PEC + mEncFor_PEC) - mEncCli_PEC)

        ' A negative shortfall means the available stock already covers the target, so nothing is
        ' suggested for that row.
        If Var1 < 0 Then Var1 = 0
        If Var2 < 0 Then Var2 = 0
        If Var3 < 0 Then Var3 = 0
        If Var4 < 0 Then Var4 = 0
        If Var5 < 0 Then Var5 = 0
        If Var6 < 0 Then Var6 = 0
        If Var7 < 0 Then Var7 = 0
        If Var8 < 0 Then Var8 = 0

        ' These zero counts remain for rows the rounding below skips, that is rows with no
        ' shortfall or no capacity.
        BS1 = 0 : BS2 = 0 : BS3 = 0 : BS4 = 0 : BS5 = 0 : BS6 = 0 : BS7 = 0 : BS8 = 0


        ' A partial unit is rounded up to a whole one. For example, 1300 / 500 = 2.6 becomes 3
        ' units, so the suggestion is 1500. A blank capacity leaves the shortfall as it is.
        If Var1 > 0 AndAlso Val(sCap1.Text) > 0 Then
            divisor = sCap1.Text
            r1 = Var1 / divisor
            i1 = Int(r1)
            ' Only a fractional ratio is rounded up; an exact fit such as 1000 / 500 = 2 keeps
            ' 1000 and a count of 2. Continuing the earlier example, 1600 / 500 = 3.2 becomes 2000
            ' with a count of 4.
            If r1 > i1 Then
                Var1 = divisor * (i1 + 1)
            End If
            ' The count is the rounded quantity divided by the capacity, giving the number of
            ' capacity units.
            BS1 = Var1 / divisor
        End If
        ' The same rounding repeats for rows two to eight, each with its own fields.
        If Var2 > 0 AndAlso Val(sCap2.Text) > 0 Then
            divisor = sCap2.Text
            r2 = Var2 / divisor
            i2 = Int(r2)
            If r2 > i2 Then
                Var2 = divisor * (i2 + 1)
            End If
            BS2 = Var2 / divisor
        End If
        If Var3 > 0 AndAlso Val(sCap3.Text) > 0 Then
            divisor = sCap3.Text
            r3 = Var3 / divisor
            i3 = Int(r3)
            If r3 > i3 Then
                Var3 = divisor * (i3 + 1)
            End If
            BS3 = Var3 / divisor
        End If
        If Var4 > 0 AndAlso Val(sCap4.Text) > 0 Then
            divisor = sCap4.Text
            r4 = Var4 / divisor
            i4 = Int(r4)
            If r4 > i4 Then
                Var4 = divisor * (i4 + 1)
            End If
            BS4 = Var4 / divisor
        End If
        If Var5 > 0 AndAlso Val(sCap5.Text) > 0 Then
            divisor = sCap5.Text
            r5 = Var5 / divisor
            i5 = Int(r5)
            If r5 > i5 Then
                Var5 = divisor * (i5 + 1)
            End If
            BS5 = Var5 / divisor
        End If
        If Var6 > 0 AndAlso Val(sCap6.Text) > 0 Then
            divisor = sCap6.Text
            r6 = Var6 / divisor
            i6 = Int(r6)
            If r6 > i6 Then
                Var6 = divisor * (i6 + 1)
            End If
            BS6 = Var6 / divisor
        End If
        If Var7 > 0 AndAlso Val(sCap7.Text) > 0 Then
            divisor = sCap7.Text
            r7 = Var7 / divisor
            i7 = Int(r7)
            If r7 > i7 Then
                Var7 = divisor * (i7 + 1)
            End If
            BS7 = Var7 / divisor
        End If
        If Var8 > 0 AndAlso Val(sCap8.Text) > 0 Then
            divisor = sCap8.Text
            r8 = Var8 / divisor
            i8 = Int(r8)
            If r8 > i8 Then
                Var8 = divisor * (i8 + 1)

            End If
            BS8 = Var8 / divisor
        End If

        ' Every digit in the pattern is optional, so a zero suggestion shows as a blank field
        ' rather than 0.
        sSug1.Text = Format(Var1, "#,###,###")
        sSug2.Text = Format(Var2, "#,###,###")
        sSug3.Text = Format(Var3, "#,###,###")
        sSug4.Text = Format(Var4, "#,###,###")
        sSug5.Text = Format(Var5, "#,###,###")
        sSug6.Text = Format(Var6, "#,###,###")
        sSug7.Text = Format(Var7, "#,###,###")
        sSug8.Text = Format(Var8, "#,###,###")

        ' Unit counts are shown without separators; a zero count likewise displays blank.
        sSg1.Text = Format(BS1, "###")
        sSg2.Text = Format(BS2, "###")
        sSg3.Text = Format(BS3, "###")
        sSg4.Text = Format(BS4, "###")
        sSg5.Text = Format(BS5, "###")
        sSg6.Text = Format(BS6, "###")
        sSg7.Text = Format(BS7, "###")
        sSg8.Text = Format(BS8, "###")

        Dim sugesum, stockvirtual

        '26.02.2021 - incluir quantidade encomendada ao fornecedor
        sugesum = Var1 + Var2 + Var3 + Var4 + Var5 + Var6 + Var7 + Var8
        ' Virtual stock is total stock minus both client order totals plus both supplier order
        ' totals and mEncFor_999. For example, 5000 − (800 + 200) + (600 + 400 + 100) = 5100. The
        ' suggestions summed above do not change it.
        stockvirtual = (mStockTot - (mTotEncCliPec + mTotEncCliBob)) + (mTotEncForPec + mTotEncForBob + mEncFor_999)

        sSugeSum.Text = Format(sugesum, "#,###,###")
        sStkVirt.Text = Format(stockvirtual, "#,###,###")

    End Function

    ''' <summary>
    ''' Moves to the previous product in the order chosen by mSeqP and reloads every panel for it.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As System.EventArgs) Handles btnPrev.Click

        XUSE(Lasernet1.fPCFPRO, "SHARE")

        ' Values of mSeqP other than 1 to 3 leave the table's current order in place.
        Select Case Lasernet1.mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mLocalPointer)
        sx_Skip(-1)

        ' At the first record the table is closed and the handler stops before mLocalPointer
        ' changes, so the screen keeps the same product.
        If sx_Bof <> 0 Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Return
        End If

        ' Remembering the new record number lets the next move, and the save, start from this
        ' product.
        mLocalPointer = sx_RecNo

        Lasernet1.mProduct = sx_GetString("P_PRODUCT")
        Lasernet1.mProdName = sx_GetString("P_NAME")
        mMovex = sx_GetString("P_REF")
        mSAPCode = sx_GetString("P_SAP_CODE")

        sStkMin.Text = " Stock Minimo: " + Format(sx_GetDouble("P_STK_MIN"), "#,###,###") 'ESTE CAMPO SÓ SE ACTUALIZA QD SE GUARDA ALTERAÇÕES NO STOCKS MÍNIMOS

        '03-09-2021 QD SE ALTERA STOCK MÍNIMO NESTA FICHA, ACTUALIZAR NO REGISTO DE PRODUTO 

        sx_Close()

        NicePanel1.HeaderText = Trim(Lasernet1.mProduct)
        lblProdNm.Text = Trim(Lasernet1.mProdName)

        ' The suggestion runs last, after capacities, client orders, supplier orders and stock are
        ' loaded for the new product.
        xCarregaCapacidades()
        xLoadEncCli()
        xLoadEncFor()
        xCalcStockBobines() '17.02.2021
        xSugest()


    End Sub

    ''' <summary>
    ''' Mirrors btnPrev_Click but moves one record forward; at the end of the table it closes the
    ''' table and keeps the current product.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As System.EventArgs) Handles btnNext.Click

        XUSE(Lasernet1.fPCFPRO, "SHARE")

        Select Case Lasernet1.mSeqP
            Case 1 : sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2 : sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3 : sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mLocalPointer)
        sx_Skip(1)

        If sx_Eof <> 0 Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Return
        End If

        mLocalPointer = sx_RecNo

        Lasernet1.mProduct = sx_GetString("P_PRODUCT")
        Lasernet1.mProdName = sx_GetString("P_NAME")
        mMovex = sx_GetString("P_REF")
        mSAPCode = sx_GetString("P_SAP_CODE")

        sStkMin.Text = " Stock Minimo: " + Format(sx_GetDouble("P_STK_MIN"), "#,###,###") ' 03-09-2021  PARA AGARRAR O VALOR ALTERADO

        sx_Close()

        NicePanel1.HeaderText = Trim(Lasernet1.mProduct)
        lblProdNm.Text = Trim(Lasernet1.mProdName)


        xCarregaCapacidades()
        xLoadEncCli()
        xLoadEncFor()
        xCalcStockBobines() '17.02.2021
        xSugest()

    End Sub


    ''' <summary>
    ''' Disposing the form closes it without saving any edits made on screen.
    ''' </summary>
    Private Sub btnReturn_Click_1(sender As System.Object, e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Recomputes suggestions without calling xCarregaCapacidades, so capacities and minimums typed
    ''' on screen but not yet saved are used as they stand.
    ''' </summary>
    Private Sub btnSugere_Click(sender As Object, e As System.EventArgs) Handles btnSugere.Click '27.04.2021
        xLoadEncCli()
        xLoadEncFor()
        xCalcStockBobines()
        xSugest()
        MsgBox("Recalculou sugestões", MsgBoxStyle.Information, Lasernet1.mSystemName)
    End Sub

    ''' <summary>
    ''' After confirmation, writes the nine capacity rows and then the summed minimum stock to the
    ''' product record.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click

        Dim param, msg
        param = MsgBoxStyle.YesNo + MsgBoxStyle.Question
        msg = "Tem a certeza que quer salvar os dados no ecrã?"
        If MsgBoxResult.No = MsgBox(msg, param, "Lasernet 2000") Then Exit Sub

        Dim Stock_Minimo As Double

        ' The capacity record is located by product code and locked before the nine rows are
        ' written and committed.
        XUSE(Lasernet1.fPCFCAP, "RW")
        sx_SetOrder(sx_TagArea("PCFCAP1"))
        sx_Seek(Lasernet1.mProduct)
        If Not sx_Eof Then
            sx_Rlock(sx_RecNo)

            sx_PutString("C_BOB1", sDescr1.Text)
            sx_PutDouble("C_CAP1", Val(sCap1.Text))
            sx_PutDouble("C_MIN1", Val(sMin1.Text))
            sx_PutDouble("C_STK1", Val(sStk1.Text))

            sx_PutString("C_BOB2", sDescr2.Text)
            sx_PutDouble("C_CAP2", Val(sCap2.Text))
            sx_PutDouble("C_MIN2", Val(sMin2.Text))
            sx_PutDouble("C_STK2", Val(sStk2.Text))

            sx_PutString("C_BOB3", sDescr3.Text)
            sx_PutDouble("C_CAP3", Val(sCap3.Text))
            sx_PutDouble("C_MIN3", Val(sMin3.Text))
            sx_PutDouble("C_STK3", Val(sStk3.Text))

            sx_PutString("C_BOB4", sDescr4.Text)
            sx_PutDouble("C_CAP4", Val(sCap4.Text))
            sx_PutDouble("C_MIN4", Val(sMin4.Text))
            sx_PutDouble("C_STK4", Val(sStk4.Text))

            sx_PutString("C_BOB5", sDescr5.Text)
            sx_PutDouble("C_CAP5", Val(sCap5.Text))
            sx_PutDouble("C_MIN5", Val(sMin5.Text))
            sx_PutDouble("C_STK5", Val(sStk5.Text))

            sx_PutString("C_BOB6", sDescr6.Text)
            sx_PutDouble("C_CAP6", Val(sCap6.Text))
            sx_PutDouble("C_MIN6", Val(sMin6.Text))
            sx_PutDouble("C_STK6", Val(sStk6.Text))

            sx_PutString("C_BOB7", sDescr7.Text)
            sx_PutDouble("C_CAP7", Val(sCap7.Text))
            sx_PutDouble("C_MIN7", Val(sMin7.Text))
            sx_PutDouble("C_STK7", Val(sStk7.Text))

            sx_PutString("C_BOB8", sDescr8.Text)
            sx_PutDouble("C_CAP8", Val(sCap8.Text))
            sx_PutDouble("C_MIN8", Val(sMin8.Text))
            sx_PutDouble("C_STK8", Val(sStk8.Text))

            sx_PutString("C_BOB9", sDescr9.Text)
            sx_PutDouble("C_CAP9", Val(sCap9.Text))
            sx_PutDouble("C_MIN9", Val(sMin9.Text))
            sx_PutDouble("C_STK9", Val(sStk9.Text))

            sx_Commit()

        End If

        sx_Close()

        Dim VarPec1, VarPec2, VarPec3, VarPec4, VarPec5, VarPec6, VarPec7, VarPec8, VarPec9 As Object

        ' The minimum stock is the sum of minimum × capacity over all nine rows, one more row than
        ' xSugest uses. For example, rows of 4 × 500 and 2 × 1000 give 4000.
        VarPec1 = Val(sMin1.Text) * Val(sCap1.Text)
        VarPec2 = Val(sMin2.Text) * Val(sCap2.Text)
        VarPec3 = Val(sMin3.Text) * Val(sCap3.Text)
        VarPec4 = Val(sMin4.Text) * Val(sCap4.Text)
        VarPec5 = Val(sMin5.Text) * Val(sCap5.Text)
        VarPec6 = Val(sMin6.Text) * Val(sCap6.Text)
        VarPec7 = Val(sMin7.Text) * Val(sCap7.Text)
        VarPec8 = Val(sMin8.Text) * Val(sCap8.Text)
        VarPec9 = Val(sMin9.Text) * Val(sCap9.Text)

        Stock_Minimo = VarPec1 + VarPec2 + VarPec3 + VarPec4 + VarPec5 + VarPec6 + VarPec7 + VarPec8 + VarPec9

        ' The product record is reached through mLocalPointer, not by a seek, so the pointer must
        ' still mark the product on screen, as the navigation handlers keep it.
        XUSE(Lasernet1.fPCFPRO, "RW")
        sx_Go(mLocalPointer)
        sx_PutDouble("P_STK_MIN", Stock_Minimo)
        sx_Close()
        sStkMin.Text = " Stock Minimo: " + Format(Stock_Minimo, "#,###,###")
        ' Refreshing repaints the label at once, before the modal message box appears.
        sStkMin.Refresh()
        MsgBox("Stock Minímo alterado na Ficha de Produto: " + Format(Stock_Minimo, "#,###,###"), MsgBoxStyle.Information)

    End Sub

End Class
