' Handles the quoting screen's temporary quotes, client selection, unit price choice, discount
' adjustment and the recalculation of an item's totals. Table lookups follow one pattern: XUSE
' opens a table in shared mode, sx_SetOrder picks an index tag, a seek or full scan reads fields,
' and sx_Close releases the table. Changes to quantity or unit price call xRecalculaItem, so any
' handler that writes sUnit, such as a price pick or a bobbin dilution, also refreshes the totals.
' The gauge knob, the adjust field and the first discount stay equal through two handlers that
' write each other's values.
Imports AxPOWEREDITLib
Imports C1.C1Excel
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Globalization.CultureInfo
Imports System.IO
Imports Apollo
Imports Apollo.ApolloAPI
Imports Infragistics
Imports Infragistics.Documents.Excel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinCombo
Imports Infragistics.Win.UltraWinListView

Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

    'Variaveis quantidade

    'Ficheiro temp

    Private Sub btnLoadTemp_Click(sender As Object, e As EventArgs) Handles btnLoadTemp.Click

        ' A blank entry is rejected before the file check. mTempFolder is joined to the number
        ' with no separator, so it must already end with one.
        If Trim(sFile.Text) <> "" Then

            Dim x = Trim(sFile.Text)
            Dim w1 = mTempFolder & x

            If System.IO.File.Exists(mTempFolder & x & ".DBF") Then

                mOTNum = x
                ' The header and mOTNum take the typed number only once the file is found to exist.
                w_file1 = mTempFolder & mOTNum
                NicePanel6.HeaderText = "Orçamento Temporário " & mOTNum
                NicePanel6.Refresh()

                If w_file1 <> w1 Then
                    System.IO.File.Delete(w_file1 & ".dbf")
                End If

                w_file1 = mTempFolder & x
                Dim y = x
                ' xShow_Orcam runs only once w_file1 and mOTNum name the chosen file, and mOTLoad
                ' is set after it returns.
                xShow_Orcam()
                mOTLoad = True
            Else
                MsgBox("O Orçamento Temporário nº " & x & " já não existe.", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Indique primeiro um Orçamento Temporário", MsgBoxStyle.Critical)
        End If

        ' The entry box and button are hidden again whether or not the load succeeded;
        ' miLoadTemp_Click is what shows them.
        sFile.Visible = False
        btnLoadTemp.Visible = False

    End Sub

    Private Sub miLoadTemp_Click(sender As Object, e As EventArgs) Handles miLoadTemp.Click

        ' Shows the number entry and its load button, which btnLoadTemp_Click hides again after
        ' each attempt.
        sFile.Visible = True
        btnLoadTemp.Visible = True
        sFile.Focus()

    End Sub

    Private Sub miDeleteTemps_Click(sender As Object, e As EventArgs) Handles miDeleteTemps.Click

        Dim x = MsgBox("Tem a certeza?", MsgBoxStyle.YesNo)
        If x = MsgBoxResult.Yes Then

            Dim Dir As System.IO.DirectoryInfo
            Dim ExcelFile As FileInfo

            Dir = New System.IO.DirectoryInfo(mTempFolder)
            ' Only names starting with OT are listed. The file of the quote now open, mOTNum plus
            ' .DBF, is skipped by an exact string comparison, so it survives.
            Dim excelfiles() As FileInfo = Dir.GetFiles("OT*.*")

            For Each ExcelFile In excelfiles
                If mTempFolder & ExcelFile.Name <> mTempFolder & mOTNum & ".DBF" Then
                    ExcelFile.Delete()
                End If
            Next

            ' The temp list is reloaded so it no longer offers the deleted files.
            xLoadTempLista()

        End If

    End Sub

    Private Sub sOrcCliCode_ValueChanged(sender As Object, e As EventArgs) Handles sOrcCliCode.ValueChanged

    End Sub

    Private Sub sCliCode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles sOrcCliCode.KeyPress

        If Asc(e.KeyChar) = Keys.Enter Then

            ' Each list item is the client code followed by the name, so the first eight
            ' characters are taken as the code and upper-cased before seeking on NORVALIA1.
            Dim w_cli = Mid(sOrcCliCode.Value, 1, 8).ToUpper
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Seek(w_cli)
            mOrcCliCode = sx_GetString("C_CLIENT")
            mOrcCliName = sx_GetString("C_NAME")
            sx_Close()

            sOrcCliCode.Value = (mOrcCliCode)

            ' After each lookup the list is rebuilt from the whole table in NORVALIA1 order, each
            ' entry again code plus name.
            sOrcCliCode.Items.Clear()
            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
            sx_Close()

            sOrcCliCode.Refresh()
            sGen.Focus()

        End If

    End Sub

    Private Sub sCliCode_AfterCloseUp(sender As Object, e As EventArgs) Handles sOrcCliCode.AfterCloseUp

        Dim w_cli = Mid(sOrcCliCode.Value, 1, 8).ToUpper
        If Trim(w_cli) <> "" Then
            ' The combo width acts as a mode. At mWid1, the width xPosCli sets, the value is
            ' looked up as a code. At any other width the value goes to xPosCli, which searches by
            ' name and restores the width.
            If sOrcCliCode.Width = mWid1 Then

                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(w_cli)
                mOrcCliCode = sx_GetString("C_CLIENT")
                mOrcCliName = sx_GetString("C_NAME")
                sx_Close()

                sOrcCliCode.Value = (mOrcCliCode)
                sOrcCliCode.Refresh()

                sGen.Focus()

            Else

                xPosCli()
                sGen.Focus()

            End If
        End If

        ' The list is refilled on every close-up, whether or not a client was chosen.
        sOrcCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()

    End Sub

    Public Function xPosCli()

        ' Returns the client control to its default place and width before the name search.
        CliControl.Location = New Point(mLef, mTop1)
        sOrcCliCode.Width = mWid1

        Dim w_cli As String = Mid(sOrcCliCode.Value, 1, 35)
        If Trim(w_cli) <> "" Then

            XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            ' NORVALIA2 keys are 35 characters, so the name is padded with spaces to match.
            sx_Seek(Mid(w_cli & Space(35), 1, 35))
            ' If the search leaves the table at its end, the client fields become blank strings of
            ' 8 and 40 characters. A blank entry gets the same result, so the combo then shows no
            ' client.
            If sx_Eof() = 0 Then
                mOrcCliCode = sx_GetString("C_CLIENT")
                mOrcCliName = sx_GetString("C_NAME")
                sx_Close()
            Else
                sx_Close()
                mOrcCliCode = Space(8)
                mOrcCliName = Space(40)
            End If
        Else
            mOrcCliCode = Space(8)
            mOrcCliName = Space(40)
        End If

        ' Text and Value both receive the code, so the combo shows the code rather than the name
        ' that was searched.
        sOrcCliCode.Text = mOrcCliCode
        sOrcCliCode.Value = (mOrcCliCode)
        sOrcCliCode.Refresh()

    End Function

    Public Function xLoadStocksFabrica()

        If mLigaConsulta = True Then

            XUSE(fPCFPRO, "SHARE")

            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(mSelectedProduct)
            ' A hit is tested as -1. On a miss the table is closed, mRef is cleared and the
            ' function leaves before the DataSet is built.
            If sx_Found = -1 Then
                mRef = sx_GetString("P_REF")
            Else
                sx_Close()
                mRef = ""
                MsgBox("Produto sem Referencia de Fornecedor na ficha de Produto", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            sx_Close()

            Dim ds = New DataSet("DataSet1")

            Dim mTable_1 = New DataTable("Table1")
            Dim mTable_2 = New DataTable("Table2")
            Dim mTable_3 = New DataTable("Table3")

        End If

    End Function

    Public Function xLoadFabrica()

    End Function

    Public Function xRecalculaItem()

        ' mLiq starts as quantity times unit price, with both texts coerced to numbers. The code
        ' below reads mGross, mLiq, the four discounts and mUnitAfterDiscount as they stand after
        ' xCalcItem.
        mLiq = sQuant.Text * sUnit.Text
        '(mQte, mUnit, mD1, mD2, mD3, mD4, mIvaTp, mTaxa, mMoeda, mCambio)
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, mTaxaIva, mMoeda, mCambio)

        Dim xx = mValComIva

        'Desconto Global (ITEM TOTAL)
        If mGross <> 0 Then
            ' With mGross 200 and mLiq 150 the ratio is 75, so a global discount of 25 is shown.
            sDesctGlob.Text = Math.Round(100 - Math.Round(mLiq * 100 / mGross, 2), 2)
        Else
            ' With no gross value, the discounts are compounded on a notional 100. Discounts 2 to
            ' 4 apply only while each one before them is nonzero. For example, discounts 10 and 5
            ' give 90, then 85.5, so 14.5 is shown.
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
            sDesctGlob.Text = Math.Round(100 - Math.Round(mLiq * 100 / mGross, 2), 2)
            ' mGross and mLiq go back to zero, so in this case the net shown below is 0.00.
            mGross = 0
            mLiq = 0
        End If
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        sComDesc.Text = Format(mLiq, "###,##0.00")
        ' Discount and profit are computed from the formatted texts, so they match the rounded
        ' figures on screen. For example, quantity 10, unit 5, cost 3 and net 45 give 50.00, 5.00
        ' and 15.00.
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * sQuant.Text), "###,##0.00")

        'Unit. Comercial
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

    End Function

    Private Sub rbSelPrice_ValueChanged(sender As Object, e As EventArgs) Handles rbSelPrice.ValueChanged

        ' All four discounts are cleared first, so each price pick starts from an undiscounted
        ' unit.
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        ' A price may be chosen only with a positive quantity; otherwise the choice is undone and
        ' focus returns to the quantity field.
        If rbSelPrice.CheckedIndex > -1 And sQuant.Text <= 0 Then
            MsgBox("Quantidade tem de ser maior que zero", MsgBoxStyle.Exclamation)
            rbSelPrice.CheckedIndex = -1
            sQuant.SetFocus()
            Exit Sub
        Else
            ' Options 0 to 5 map to P1 to P6. A zero price is refused and leaves sUnit and the
            ' gauge as they were. Writing sUnit raises sUnit_Change, which recalculates the item.
            If rbSelPrice.CheckedIndex = 0 Then
                If P1.Text = 0 Then
                    MsgBox("P1 é igual a zero: não pode ser usado", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sUnit.Text = P1.Text
            ElseIf rbSelPrice.CheckedIndex = 1 Then
                If P2.Text = 0 Then
                    MsgBox("P2 é igual a zero: não pode ser usado", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sUnit.Text = P2.Text
            ElseIf rbSelPrice.CheckedIndex = 2 Then
                If P3.Text = 0 Then
                    MsgBox("P3 é igual a zero: não pode ser usado", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sUnit.Text = P3.Text
            ElseIf rbSelPrice.CheckedIndex = 3 Then
                If P4.Text = 0 Then
                    MsgBox("P4 é igual a zero: não pode ser usado", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sUnit.Text = P4.Text
            ElseIf rbSelPrice.CheckedIndex = 4 Then
                If P5.Text = 0 Then
                    MsgBox("P5 é igual a zero: não pode ser usado", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sUnit.Text = P5.Text
            ElseIf rbSelPrice.CheckedIndex = 5 Then
                If P6.Text = 0 Then
                    MsgBox("P6 é igual a zero: não pode ser usado", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                sUnit.Text = P6.Text
            End If
        End If

        ' The gauge and the adjust field appear only when a price is chosen, with the adjustment
        ' reset to zero.
        If rbSelPrice.CheckedIndex > -1 Then
            sGauge1.Visible = True
            sAdjust.Visible = True
            sAdjust.Text = 0
        End If

    End Sub

    Private Sub sAdjust_Change(sender As Object, e As EventArgs) Handles sAdjust.Change

        ' A lone sign or other non-numeric text, as typed partway through a number, is ignored. A
        ' number moves the knob and becomes the first discount.
        If sAdjust.Text <> "-" And sAdjust.Text <> "+" And IsNumeric(sAdjust.Text) Then
            sGauge1.CircularGauges("Default").Knobs("Default").Value = sAdjust.Text
            sGauge1.Refresh()
            sDesct1.Text = sAdjust.Text
        End If
    End Sub

    Private Sub sGauge1_PointerPositionChange(sender As Object, e As Dundas.Gauges.WinControl.PointerPositionChangeArg) Handles sGauge1.PointerPositionChange

        ' The knob value is rounded to one decimal and held within -50 to 50. For example, 63.27
        ' becomes 63.3, then 50, and the knob is pushed back to 50.
        Dim m = Math.Round(sGauge1.CircularGauges("Default").Knobs("Default").Value(), 1)

        If m > 50 Then
            m = 50
            sGauge1.CircularGauges("Default").Knobs("Default").Value = m
        End If
        If m < -50 Then
            m = -50
            sGauge1.CircularGauges("Default").Knobs("Default").Value = m
        End If

        ' The clamped value goes to sAdjust and then to the first discount, keeping the gauge, the
        ' field and the discount equal.
        sAdjust.Text = m
        sAdjust.Refresh()

        sDesct1.Text = sAdjust.Text

    End Sub

    Private Sub sQuant_Change(sender As Object, e As EventArgs) Handles sQuant.Change
        ' Any quantity change recomputes the totals and the global discount.
        xRecalculaItem()

    End Sub

    Private Sub btnLeon_Click(sender As Object, e As EventArgs) Handles btnLeon.Click

        Dim w_data
        ' The trimmed product code, the name and the trimmed supplier reference are joined with no
        ' separator. They go on the clipboard behind a fixed prefix before the external program
        ' starts.
        w_data = Trim(mProduct) & mProdNm & Trim(mRefForn)
        Dim p

        Clipboard.Clear()
        Clipboard.SetDataObject("WELSATEC:" & w_data)

        ' The executable path depends on mEnvironment. Shell returns without waiting for the
        ' program to finish.
        If mEnvironment = "Desenvolvimento" Then
            p = "E:\AA2000_Welsatec\AA2000_Consulta_Welsatec\bin\Debug\LaserWelsatec.exe"
        Else
            p = mPrgFolder & "\Beldavel\Welsatec\LaserWelsatec.exe"
        End If

        Call Shell(p, AppWinStyle.NormalFocus)

    End Sub

    Public Function xWelsatecAccess(mEmb)

    End Function

    Private Sub btnPrtUltimos_Click(sender As Object, e As EventArgs) Handles btnPrtUltimos.Click

        Grid4.PrintPreview()

    End Sub

    Private Sub sEmbala_SelChange(sender As Object, e As EventArgs) Handles sEmbala.SelectionChangeCommitted

        ' The bobbin cost button appears only for the exact packaging text BOB.
        If sEmbala.Text = "BOB" Then
            btnCustoBobs.Visible = True
        Else
            btnCustoBobs.Visible = False
        End If

    End Sub

    Private Sub btnCustoBobs_Click(sender As Object, e As EventArgs) Handles btnCustoBobs.Click

        ' The confirmation panel opens only with a nonzero quantity, since the dilution in
        ' btnYes_Click divides by it.
        If sQuant.Text = 0 Then
            MsgBox("Introduza primeiro uma quantidade", MsgBoxStyle.Critical)
            Exit Sub
        End If

        NicePanel4.Visible = True

    End Sub

    Private Sub NicePanel0_Click(sender As Object, e As EventArgs) Handles NicePanel0.Click

    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click

        NicePanel4.Visible = False

    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click

        Dim w_prc = CDbl(0)
        Dim z = CDbl(0)
        Dim c
        ' The bobbin article code is 99, then characters 2 to 4 of the bobbin value, then 0000.
        ' For example, a value of X123 gives 991230000.
        c = "99" & Mid(sBobine.Value, 2, 3) & "0000"

        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(c)
        If Not sx_Eof() Then

            Dim p
            w_prc = sx_GetDouble("P_VEN1E")
            Dim w_csto = sx_GetDouble("P_EPMC")
            ' The table is closed before the confirmation dialog, so it is not held open while the
            ' user decides.
            sx_Close()

            Dim x = sUnit.Text
            ' Half the bobbin price times the number of bobbins is spread over the quantity. For
            ' example, price 20, 3 bobbins, quantity 100 and unit 1.5 add 0.3, giving a new unit
            ' of 1.8.
            Dim t = x + ((w_prc / 2) / sQuant.Text * sQtyBobs.Text)
            Dim w = (w_prc / 2) / sQuant.Text * sQtyBobs.Text
            mMsg = "50% do preço de " & LTrim(Str(sQtyBobs.Text)) & " bobine(s) (" & Trim(Format(sQtyBobs.Text * w_prc, "###,##0.00")) & ") vai ser diluido" & vbCrLf
            mMsg = mMsg & "no preço unitário, aumentando-o em " & Trim(Format(w, "###,##0.00000")) & " para " & Trim(Format(t, "###,##0.00000")) & vbCrLf
            mMsg = mMsg & "Aceita este novo valor?"

            Dim y = MsgBox(mMsg, MsgBoxStyle.YesNo)
            If y = MsgBoxResult.Yes Then
                ' Writing sUnit raises sUnit_Change and recalculates the item. The old and new
                ' unit prices are logged as a pair.
                sUnit.Text = t

                p = Trim(Format(x, "###,###.#####")) & " -> " & Trim(Format(t, "###,###.#####"))
                xLog(mOper, "DILUIR", "PREÇO UNITÁRIO", mNumber, mCliCode, sProduct.Text, p)

            Else
                w_prc = CDbl(0)
                z = CDbl(0)
                ' A refusal is logged as well, and the panel closes in both cases.
                xLog(mOper, "DILUIR", "PREÇO UNITÁRIO", mNumber, mCliCode, sProduct.Text, "NÃO CONFIRMOU")
            End If

            NicePanel4.Visible = False

        Else
            MsgBox(c + " NÃO EXISTE", MsgBoxStyle.Critical)
            sx_Close()
        End If

        ' The button is hidden after every outcome, so another dilution needs the packaging to be
        ' chosen again.
        btnCustoBobs.Visible = False

    End Sub

    Private Sub sUnit_Change(sender As Object, e As EventArgs) Handles sUnit.Change
        xRecalculaItem()
    End Sub

End Class
