' Lets the user pick a product in Grid1, which lists that product's coils from the PCFBOB table in
' Grid2. Double-clicking a coil loads the product's prices, discounts and ecovalor, plus packing
' and cut codes derived from the coil, into the item entry fields. The handlers share
' mSelectedProduct and mMatricula, so a product row must be active before a coil double-click can
' work. Every table access follows the same steps: XUSE opens the table, a seek or go positions
' it, fields are read, and sx_Close closes it. The Recno column carries each record number from
' the listing to the later sx_Go calls.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid


#End Region ' Imports

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds Grid2 whenever the active product changes; DT2 is cleared first so rows of the
    ''' previous product do not remain.
    ''' </summary>
    Private Sub Grid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.AfterRowActivate

        mSelectedProduct = Grid1.ActiveRow.Cells("Produto").Value
        DT2.Clear()

        'Preenche Grid 2:

        Call XUSE(fPCFBOB, "SHARE")
        ' Ordering by the PCFBOB3 tag and seeking the product puts that product's records next to
        ' each other, so the loop stops at the first record of another product or at end of file.
        Call sx_SetOrder(sx_TagArea("PCFBOB3"))
        Call sx_Seek(mSelectedProduct)

        While sx_GetString("B_PRODUCT") = mSelectedProduct And Not sx_Eof()
            ' Coil codes containing "*" are left out of the list.
            If InStr(sx_GetString("B_BOBINE"), "*") <= 0 Then
                Dim Inicial = sx_GetDouble("B_QTY_INI")
                Dim Cortes = sx_GetDouble("B_CORTES")
                ' Remaining quantity is initial minus cuts, e.g. 500 initial and 120 cut gives
                ' 380.
                Dim Actual = Inicial - Cortes
                Dim NewRow1 As DataRow = DT2.NewRow()
                NewRow1("Res") = sx_GetString("B_RES")
                NewRow1("Matricula") = sx_GetString("B_BOBINE")
                NewRow1("Local") = sx_GetString("B_LOCAL")
                NewRow1("Inicial") = Inicial
                NewRow1("Cortes") = Cortes
                NewRow1("Actual") = Actual
                NewRow1("Data") = xx_GetDateString("B_DATE")
                NewRow1("Forn") = sx_GetString("B_FORN")
                NewRow1("Pas") = sx_GetString("B_PASSAGEM")
                NewRow1("Tip") = sx_GetString("B_TYPE")
                ' The record number is kept so the double-click handler can reposition with sx_Go
                ' without searching again.
                NewRow1("Recno") = sx_RecNo()
                DT2.Rows.Add(NewRow1)
            End If
            Call sx_Skip(1)
        End While
        Call sx_Close()
        Grid2.DataSource = DT2

        ' mMatricula defaults to the first listed coil, or to empty when the product has none.
        If Grid2.Rows.Count > 0 Then
            mMatricula = Grid2.Rows(0).Cells("Matricula").Value
        Else
            mMatricula = ""
        End If

        ' Focus goes back to Grid1 so keyboard navigation continues in the product list.
        Grid1.Focus()

    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick

        If Grid2.ActiveRow Is Nothing Then Exit Sub
        Dim mRecno = Grid2.ActiveRow.Index
        ' The record number is read from the row's Recno cell as text.
        Dim mRecno2 = Grid2.Rows(mRecno).Cells("Recno").Text
        Dim mAduanaCode
        Dim mAduanaName
        Dim mWarn
        Dim mStock

    'Verifica Stock:
        Call XUSE(fPCFBOB, "SHARE")
        sx_Go(mRecno2)
        ' Stock is recomputed from the record itself rather than taken from the grid's Actual
        ' column.
        mStock = mStock + (sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES"))
        Call sx_Close()

        ' A zero or negative remaining quantity stops the selection before any form field is
        ' changed.
        If mStock <= 0 Then
            MsgBox("ATENÇÃO: Stock igual a zero!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Call XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mSelectedProduct)

        ' When the seek finds no product, the table is closed and focus goes back to the product
        ' field.
        If sx_Eof() = False Then
            mProduct = sx_GetString("P_PRODUCT")
            mAduanaName = sx_GetString("P_NAME")
            mPmc = sx_GetDouble("P_EPMC")
            mTaxaIva = sx_GetDouble("P_IVA")
            mUnit = sx_GetDouble("P_VEN1E")
            mUnit2 = sx_GetDouble("P_VEN2E")
            mUnit3 = sx_GetDouble("P_VEN3E")
            mUnit4 = sx_GetDouble("P_VEN4E")
            mUnit5 = sx_GetDouble("P_VEN5E")
            mUnit6 = sx_GetDouble("P_VEN6E")
            Dim mCabo As String = sx_GetString("P_CABO")
            mWarn = sx_GetString("P_WARN")
            Dim mUn = sx_GetString("P_UN")
            mDesctCd = sx_GetString("P_DESCT_CD")
            mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
            Call sx_Close()

            'Pesquisa Ecovalor:
            Call XUSE(fPCFECO, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFECO1"))
            ' Ecovalor records are keyed by the first 12 characters of the product code.
            Call sx_Seek(Mid(mProduct, 1, 12))

            ' Walks that product's records while mEncDt sorts after the record's E_FROM, keeping
            ' the last value read; if none qualifies, the product's own P_ECOVALOR stays.
            Do While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mEncDt) > DTOS(xx_GetDateString("E_FROM")) And sx_Eof() = False
                mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
                Call sx_Skip(1)
            Loop
            Call sx_Close()
            If mEcovalorUnit > 0 Then
                sDesc2.Text = "Ecovalor: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
            End If

            '****
            P1.Text = mUnit
            P2.Text = mUnit2
            P3.Text = mUnit3
            P4.Text = mUnit4
            P5.Text = mUnit5
            P6.Text = mUnit6
            'XDescon:

            Call xDescon("C", mCliCode, mProduct)
            sProduct.Text = mProduct
            sDesc1.Text = mAduanaName
            sUnit.Text = mUnit
            sUn.EditText = mUn

            sDesct1.Text = mDesct1
            sDesct2.Text = mDesct2
            sDesct3.Text = mDesct3
            sDesct4.Text = mDesct4

            sCusto.Text = mPmc
            sTaxaIva.EditText = mTaxaIva
            mLiq = sQuant.Text * mUnit
            sQuant.Text = 1

            ' sKm is ticked only for this one hard-coded mContrib value.
            If mContrib = "502884347" Then
                sKm.Checked = True
            End If

        Else
            Call sx_Close()
            MsgBox("Produto não existe")
            sProduct.Focus()
            Exit Sub
        End If

        '****
        Call XUSE(fPCFBOB, "SHARE")
        Call sx_Go(mRecno2)

        mMatricula = sx_GetString("B_BOBINE")
        sDesc2.Text = sx_GetString("B_BOBINE")
        sDesc3.Text = sx_GetString("B_LOCAL")

        ' For that same mContrib value, packing and cut codes come from the coil code prefix.
        ' "PL-" gives PEC and "RL-" gives ROL. Codes starting with 0 or 1 give BOB, with the cut
        ' code taken from the first two digits, e.g. "14..." gives B14. For every other mContrib
        ' value, B_TYPE decides: B gives BOB and P gives PEC.
        If mContrib = "502884347" Then
            If Mid(sx_GetString("B_BOBINE"), 1, 3) = "PL-" Then
                sEmbala.EditText = "PEC"
                sCorte.EditText = "PEC"
            ElseIf Mid(sx_GetString("B_BOBINE"), 1, 3) = "RL-" Then
                sEmbala.EditText = "ROL"
                sCorte.EditText = "ROL"
            ElseIf Mid(sx_GetString("B_BOBINE"), 1, 1) = "0" Or Mid(sx_GetString("B_BOBINE"), 1, 1) = "1" Then
                sEmbala.EditText = "BOB"
                Select Case Mid(mMatricula, 1, 2)

                    Case "16"
                        sCorte.EditText = "B16"
                    Case "14"
                        sCorte.EditText = "B14"
                    Case "13"
                        sCorte.EditText = "B13"
                    Case "12"
                        sCorte.EditText = "B12"
                    Case "10"
                        sCorte.EditText = "B10"
                    Case "08"
                        sCorte.EditText = "B08"
                    Case "06"
                        sCorte.EditText = "B06"
                    Case "PL"
                        sCorte.EditText = "PEC"
                    Case "RL"
                        sCorte.EditText = "ROL"
                    Case Else
                        ' An unrecognised prefix gets a cut code of three spaces.
                        sCorte.EditText = "   "

                End Select
            End If
        Else
            If sx_GetString("B_TYPE") = "B" Then
                sEmbala.EditText = "BOB"
                sCorte.EditText = "BOB"
            ElseIf sx_GetString("B_TYPE") = "P" Then
                sEmbala.EditText = "PEC"
                sCorte.EditText = "PEC"
            End If
        End If
        Call sx_Close()
        ' xCalcItem works from the current field texts; mValComIva and mUnitAfterDiscount are read
        ' after it returns.
        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        Dim mTotalComIva = mValComIva
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        ' Discount is the gross total minus the net total, e.g. 10 × 2.50 = 25.00 with a net of
        ' 22.50 gives 2.50. Profit is the net total minus cost times quantity.
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - (sCusto.Text * sQuant.Text), "###,##0.00")
        ' When mDec is 5, the discounted unit price shows five decimals; otherwise it shows two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        ' Must run after sUnitCom is set, because the tooltips compare it with each price.
        Call xCalcDescontos()

        ' Keeps the catalogue unit price before the user edits it.
        xOriginalUnit = mUnit

        Call xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
        ' The product's warning text is shown last, and focus then moves to sDesc4.
        If Trim(mWarn) <> "" Then
            MsgBox(mWarn)
            sDesc4.Focus()
        End If
    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        Grid1.DisplayLayout.Bands(0).Columns("Produto").Width = 75
        Grid1.DisplayLayout.Bands(0).Columns("Nome").Width = 235
        Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid1.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid1.DisplayLayout.Bands(0).Columns("Preço2").Width = 70

    End Sub

    Private Sub PCFL24_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' mFilter is cleared when the form closes.
        mFilter = ""
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Editing the first discount resets discounts 2 to 4 to zero, and an emptied first discount
    ''' becomes 0.
    ''' </summary>
    Private Sub sDesct1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDesct1.Change

        If Len(Trim(sDesct1.Text)) = 0 Then
            sDesct1.Text = 0
        End If
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0

        sDesct1.Refresh()
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()

    End Sub

    ''' <summary>
    ''' For each of the prices P1 to P6, the tooltip shows how far sUnitCom is below that price, as
    ''' a percentage. A unit price of 8 against a price of 10 gives 100 - 80 = 20%. A zero or
    ''' negative price shows "0.0", which avoids dividing by zero.
    ''' </summary>
    Function xCalcDescontos()

        Dim StP1 = IIf((P1.Text > 0), Round(100 - (sUnitCom.Text * 100) / P1.Text, 2) & "%", "0.0")
        Dim StP2 = IIf((P2.Text > 0), Round(100 - (sUnitCom.Text * 100) / P2.Text, 2) & "%", "0.0")
        Dim StP3 = IIf((P3.Text > 0), Round(100 - (sUnitCom.Text * 100) / P3.Text, 2) & "%", "0.0")
        Dim StP4 = IIf((P4.Text > 0), Round(100 - (sUnitCom.Text * 100) / P4.Text, 2) & "%", "0.0")
        Dim StP5 = IIf((P5.Text > 0), Round(100 - (sUnitCom.Text * 100) / P5.Text, 2) & "%", "0.0")
        Dim StP6 = IIf((P6.Text > 0), Round(100 - (sUnitCom.Text * 100) / P6.Text, 2) & "%", "0.0")

        ToolTip1.SetToolTip(P1, StP1)
        ToolTip1.SetToolTip(P2, StP2)
        ToolTip1.SetToolTip(P3, StP3)
        ToolTip1.SetToolTip(P4, StP4)
        ToolTip1.SetToolTip(P5, StP5)
        ToolTip1.SetToolTip(P6, StP6)

    End Function

    ''' <summary>
    ''' Leaving the cut field updates the packing field: PEC sets PEC, and any code starting with B
    ''' (e.g. B14) sets BOB. Other codes leave the packing unchanged.
    ''' </summary>
    Private Sub sCorte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCorte.Leave
        If sCorte.EditText = "PEC" Then
            sEmbala.EditText = "PEC"

        ElseIf Mid(sCorte.EditText, 1, 1) = "B" Then
            sEmbala.EditText = "BOB"

        End If

    End Sub

    ''' <summary>
    ''' Choosing PEC packing forces the cut code to PEC; any other choice leaves the cut code as it
    ''' is.
    ''' </summary>
    Private Sub sEmbala_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sEmbala.SelChange
        If sEmbala.EditText = "PEC" Then
            sCorte.EditText = "PEC"
        End If
        sCorte.Refresh()
    End Sub


End Class
