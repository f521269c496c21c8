' Handlers for a quick-quote form that turn a chosen product into a quote line. Double-clicking a
' product in GridProds loads its record, fills the editing fields and computes totals and
' discounts. Save checks the line, asks for a password when the margin is below the limit, and
' then appends the line to the temp table w_file1. The last-prices feature fills DT4/Grid4 with
' sales history, and clicking a history row recalculates against that price. All of these share
' form-level fields such as mRecno, mUnit to mUnit6, mDesct1 to mDesct4, mGross and mLiq, so the
' order in which they are set matters.
Imports FarPoint.Win.Spread
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Apollo.ApolloAPI
Partial Public Class PCFPRO_SpeedQuote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' xCalcItemDoOrc runs before the checks, so whatever it recomputes is what gets checked and
    ''' saved.
    ''' </summary>
    Private Sub btnSaveItem_Click(sender As Object, e As EventArgs) Handles btnSaveItem.Click
        xCalcItemDoOrc()
        Dim mCheck1 = ""
        Dim mCheck2 = ""
        Dim mCheck3 = ""
        Dim mCheck4 = ""
        ' All four rules are checked and every failed message is kept, so the user sees all the
        ' problems at once. Slots that passed just add blank lines to the message box.
        If Len(Trim(sProduct.Text)) = 0 Then mCheck1 = "Falta código de Produto"
        If Len(Trim(sOrcCliCode.Value)) = 0 Then mCheck2 = "Falta código de Cliente"
        If sQuant.Text < 1 Then mCheck3 = "Quantidade tem de ser maior ou igual a 1"
        If sUnit.Text <= 0 Then mCheck4 = "Preço Unitário tem de ser maior que zero"
        If Len(Trim(mCheck1 & mCheck2 & mCheck3 & mCheck4)) > 0 Then
            MsgBox("Erro:" & mCheck1 & vbCrLf & mCheck2 & vbCrLf & mCheck3 & vbCrLf & mCheck4 & vbCrLf, MsgBoxStyle.Critical)
            ' A missing customer also zeroes every discount field and sends focus back to the
            ' product grid.
            If Len(Trim(mCheck2)) > 0 Then
                sDesct1.Text = 0
                sDesct2.Text = 0
                sDesct3.Text = 0
                sDesct4.Text = 0
                sDesctGlob.Text = 0
                GridProds.Focus()
            End If
            Exit Sub
        End If
        ' The margin is (1 - cost/net unit) * 100. With cost 80 and net 100 it is 20%, which
        ' passes. With cost 120 and net 100 it is -20%, which is below the limit of 0 and opens
        ' the password dialog. If mAutorizado is still False after the dialog, the save is
        ' abandoned.
        Dim mMarginLimit = 0
        If ((1 - (sCusto.Text / sUnitCom.Text)) * 100) < mMarginLimit Then
            mVal1 = 0 : mVal2 = 0
            mMsg = "Margem menor que " & mMarginLimit & "%"
            mAutorizado = False
            Dim frmSenha As New PCFSYS_Pede_Password
            frmSenha.ShowDialog()
            If mAutorizado = False Then Exit Sub
        End If
        ' Opens w_file1 exclusively, appends a blank record and fills it field by field before the
        ' commit and close. The date and time come from the moment of saving.
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_AppendBlank()
        sx_PutString("OPER", mOper)
        sx_PutDateString("ORC_DT", Today.ToShortDateString())
        sx_PutString("ORC_HR", Now.ToShortTimeString())
        sx_PutString("CLIENTE", sOrcCliCode.Value)
        sx_PutString("CLI_NM", mOrcCliName)
        sx_PutString("PRODUTO", sProduct.Text)
        sx_PutString("DESC1", sDesc1.Text)
        sx_PutDouble("QUANT", sQuant.Text)
        sx_PutDouble("UNIT", sUnit.Text)
        sx_PutDouble("DESCT1", sDesct1.Text)
        sx_PutDouble("DESCT2", sDesct2.Text)
        sx_PutDouble("DESCT3", sDesct3.Text)
        sx_PutDouble("DESCT4", sDesct4.Text)
        sx_PutString("OBS", sObsInt.Text)
        sx_PutString("OBS_EXT", sObsExt.Text)
        sx_PutDouble("CUSTO", sCusto.Text)
        sx_PutDouble("PRAZO", sPrazoEnt.Text)
        sx_PutString("DEC", mDec)
        sx_Commit()
        sx_Close()

        ' After a line is saved the customer code is disabled, so the customer cannot change for
        ' later lines.
        xShow_Orcam()
        xClearItem()
        sOrcCliCode.Enabled = False
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Clears the quick filter before the form is disposed.
        mQuickFilter = ""
        If Not mOTLoad And Not mOTSave Then
        End If
        Dispose()
    End Sub

    Private Sub btnUltPreços_Click(sender As Object, e As EventArgs) Handles btnUltPreços.Click
        ' A customer must be chosen first unless "all" (sTodos) is checked.
        If sTodos.Checked = False And Len(Trim(sOrcCliCode.Value)) = 0 Then
            MsgBox("Seleccione primeiro um Cliente", MsgBoxStyle.Critical)
            Exit Sub
        Else
            xUltPrices()
        End If
    End Sub

    ''' <summary>
    ''' Clears the old history grid and the U1 to U6 fields. It then caches the six price columns of
    ''' the newly active product in mUnit1 to mUnit6, which Grid4_Click shows later. Because mDiv is
    ''' 1, the prices pass through unchanged.
    ''' </summary>
    Private Sub GridProds_AfterRowActivate(sender As Object, e As EventArgs) Handles GridProds.AfterRowActivate
        DT4.Clear()
        Grid4.DataSource = DT4
        Grid4.Refresh()
        U1.Text = ""
        U2.Text = ""
        U3.Text = ""
        U4.Text = ""
        U5.Text = ""
        U6.Text = ""
        mSelectedProduct = GridProds.ActiveRow.Cells("Produto").Value
        Dim mDiv As Object = 1
        mUnit1 = GridProds.ActiveRow.Cells("Preço1").Value / mDiv
        mUnit2 = GridProds.ActiveRow.Cells("Preço2").Value / mDiv
        mUnit3 = GridProds.ActiveRow.Cells("Preço3").Value / mDiv
        mUnit4 = GridProds.ActiveRow.Cells("Preço4").Value / mDiv
        mUnit5 = GridProds.ActiveRow.Cells("Preço5").Value / mDiv
        mUnit6 = GridProds.ActiveRow.Cells("Preço6").Value / mDiv
    End Sub

    Public Function xUltPrices()
        ' xLoadUltimosPreços fills this history file from the filter checkboxes and returns a
        ' count. A count of zero or less shows a message instead. Each record is copied into DT4
        ' along with its record number. The function returns True in every case.
        w_file2 = mTempFolder & "F0000PRC"
        If xLoadUltimosPreços(sGr.Checked, sEnc.Checked, sOrc.Checked, sTodos.Checked, sCli2.Text, sOrcCliCode.Value, mSelectedProduct) > 0 Then
            DT4.Clear()
            mTmp = sx_Use(w_file2, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            Do While sx_Eof() = 0
                Dim row As DataRow = DT4.NewRow()
                row.Item("Nome") = sx_GetString("NOME")
                row("Data") = xx_GetDateString("DATA")
                row.Item("Docum") = sx_GetString("DOCUM")
                row.Item("Quant") = sx_GetDouble("QUANT")
                row.Item("Preço") = sx_GetDouble("PREÇO")
                row.Item("Código") = sx_GetString("CODIGO")
                row.Item("Recno") = sx_RecNo()
                DT4.Rows.Add(row)
                sx_Skip(1)
            Loop
            sx_Close()
            Grid4.DataSource = DT4
            Grid4.Focus()
        Else
            MsgBox("Não existem entradas para este Cliente/Produto", MsgBoxStyle.Exclamation)
        End If
        Return True
    End Function

    Private Sub sTodos_CheckedChanged(sender As Object, e As EventArgs) Handles sTodos.CheckedChanged
        ' Every toggle resets sCli2 to 8 spaces. Checking "all" disables sCli2 and reloads the
        ' history at once; unchecking it clears the history and the U fields.
        sCli2.Text = Space(8)
        If sTodos.Checked = True Then
            sCli2.Text = Space(8)
            sCli2.Enabled = False
            xUltPrices()
        Else
            sCli2.Enabled = True
            DT4.Clear()
            Grid4.DataSource = DT4
            Grid4.Refresh()
            U1.Text = ""
            U2.Text = ""
            U3.Text = ""
            U4.Text = ""
            U5.Text = ""
            U6.Text = ""
        End If
    End Sub

    Private Sub GridProds_DoubleClick(sender As Object, e As EventArgs) Handles GridProds.DoubleClick
        ' Takes the product code and record number from the active row. xLoadSelectedProduct then
        ' uses mRecno to position on that record.
        If GridProds.ActiveRow Is Nothing Then Exit Sub
        Dim i = GridProds.ActiveRow.Index
        sProduct.Text = GridProds.Rows(i).Cells("Produto").Text
        mRecno = GridProds.Rows(i).Cells("Recno").Text
        xLoadSelectedProduct()
    End Sub
    Public Function xLoadSelectedProduct()
        ' Reads the product record at mRecno in shared mode. Tier 1 goes into mUnit, which becomes
        ' the default unit price, and tiers 2 to 6 go into mUnit2 to mUnit6.
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mRecno)
        mProduct = sx_GetString("P_PRODUCT")
        Dim mName = sx_GetString("P_NAME")
        Dim mEpmc = sx_GetDouble("P_EPMC")
        mIvaTp = sx_GetString("P_IVA_TP")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim mCabo = sx_GetString("P_CABO")
        Dim mwarn = sx_GetString("P_WARN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        sx_Close()

        ' Exchange rate fixed at 1 for the xCalcItem call below.
        mCambio = 1

        P1.Text = mUnit : P2.Text = mUnit2 : P3.Text = mUnit3 : P4.Text = mUnit4 : P5.Text = mUnit5 : P6.Text = mUnit6

        ' Runs before the discount fields are filled from mDesct1 to mDesct4.
        xDescon("C", mOrcCliCode, mProduct)

        sProduct.Text = mProduct

        sDesc1.Text = mName
        sUnit.Text = mUnit
        sQuant.Text = 1
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mEpmc
        mLiq = (sQuant.Text * mUnit)
        ' sKm is only ever made visible here, never hidden.
        If mCabo = "S" Then
            sKm.Visible = True
        End If

        Dim mTest = mUnit

        If Trim(mwarn) <> "" Then
            MsgBox(mwarn)
        End If

        NicePanel1.Focus()
        sQuant.Focus()
        mLiq = (sQuant.Text * mUnit)
        If mContrib = "502884347" Then sKm.Checked = True
        ' The VAT rate depends on the date, 23 after mIva7Changed and 21 otherwise. It replaces
        ' the rate read from the record.
        If Today > mIva7Changed Then mTaxaIva = 23 Else mTaxaIva = 21
        ' Uses the field values just set; mGross, mLiq and mUnitAfterDiscount are read after this
        ' call.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)

        mTest = mValComIva

        ' Global discount = 100 - liquid*100/gross, rounded to 2 places; gross 200 and liquid 150
        ' give 25. With zero gross, the discounts are compounded on a base of 100: 10% then 5%
        ' gives 90, then 85.5, so 14.5. A zero discount stops the chain, so later discounts are
        ' skipped.
        If mGross <> 0 Then
            sDesctGlob.Text = 100 - Round(mLiq * 100 / mGross, 2)
        Else
            mGross = 100
            mLiq = mGross * (100 - mDesct1) / 100
            If mDesct2 <> 0 Then
                mLiq = mLiq * (100 - mDesct2) / 100
                If mDesct3 <> 0 Then
                    mLiq = mLiq * (100 - mDesct3) / 100
                    If mDesct4 <> 0 Then
                        mLiq = mLiq * (100 - mDesct4) / 100
                    End If
                End If
            End If
            sDesctGlob.Text = 100 - Round(mLiq * 100 / mGross, 2)
            ' Both are reset, so sComDesc below shows 0.00 in this branch.
            mGross = 0
            mLiq = 0
        End If

        ' The later fields are computed back from the formatted text. Quantity 2 at 50 gives
        ' 100.00; a liquid of 85.5 gives a discount of 14.50; a cost of 30 gives a profit of 85.5
        ' - 60 = 25.50.
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - (sCusto.Text * sQuant.Text), "###,##0.00")
        ' When mDec is 5 the net unit shows five decimals; otherwise it shows two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        xCalcDescontos()

    End Function
    Private Sub Grid4_Click(sender As Object, e As EventArgs) Handles Grid4.Click
        ' The history price is divided by 1000 for that one mContrib value and by 1 otherwise. The
        ' cached tiers are then shown in U1 to U6 before xCalcUltPrcDescontos runs.
        If Grid4.Rows.Count > 0 AndAlso Grid4.ActiveRow IsNot Nothing Then
            Dim i As Object = Grid4.ActiveRow.Index
            If i >= 0 Then
                Dim mDivEval As Object
                If Trim(mContrib) = "502884347" Then
                    mDivEval = 1000
                Else
                    mDivEval = 1
                End If
                mUnitLiq = Grid4.Rows(i).Cells("Preço").Text / mDivEval
                mRecno = Grid4.Rows(i).Cells("Recno").Text
                U1.Text = mUnit1
                U2.Text = mUnit2
                U3.Text = mUnit3
                U4.Text = mUnit4
                U5.Text = mUnit5
                U6.Text = mUnit6
                xCalcUltPrcDescontos()
            End If
        Else
        End If
    End Sub
    Public Function xCalcDescontos()
        ' Each tooltip shows the discount of the net unit against that tier: 100 - net*100/tier,
        ' rounded to 2 places, with "%". A net of 90 against a tier of 100 gives "10%". A tier
        ' that is zero or unparseable shows "0.0".
        Dim mDesc1 = IIf(xNum(P1.Text) > 0, Round(100 - xNum(sUnitCom.Text) * 100 / xNum(P1.Text), 2) & "%", "0.0")
        Dim mDesc2 = IIf(xNum(P2.Text) > 0, Round(100 - xNum(sUnitCom.Text) * 100 / xNum(P2.Text), 2) & "%", "0.0")
        Dim mDesc3 = IIf(xNum(P3.Text) > 0, Round(100 - xNum(sUnitCom.Text) * 100 / xNum(P3.Text), 2) & "%", "0.0")
        Dim mDesc4 = IIf(xNum(P4.Text) > 0, Round(100 - xNum(sUnitCom.Text) * 100 / xNum(P4.Text), 2) & "%", "0.0")
        Dim mDesc5 = IIf(xNum(P5.Text) > 0, Round(100 - xNum(sUnitCom.Text) * 100 / xNum(P5.Text), 2) & "%", "0.0")
        Dim mDesc6 = IIf(xNum(P6.Text) > 0, Round(100 - xNum(sUnitCom.Text) * 100 / xNum(P6.Text), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P1, mDesc1)
        ToolTip1.SetToolTip(P2, mDesc2)
        ToolTip1.SetToolTip(P3, mDesc3)
        ToolTip1.SetToolTip(P4, mDesc4)
        ToolTip1.SetToolTip(P5, mDesc5)
        ToolTip1.SetToolTip(P6, mDesc6)
    End Function
    ''' <summary>
    ''' Parses with any number style in the current culture and returns 0 on failure. Blank or text
    ''' fields therefore give 0, which the tier &gt; 0 guard then handles.
    ''' </summary>
    Private Function xNum(ByVal s As String) As Double
        Dim d As Double
        If Double.TryParse(s, System.Globalization.NumberStyles.Any, System.Globalization.CultureInfo.CurrentCulture, d) Then Return d
        Return 0
    End Function
End Class
