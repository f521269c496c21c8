Imports Apollo.ApolloAPI

Public Class PCFPRC_Ajusta_Preços

    Private Sub PCFPRC_Ajusta_Preços_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the family table in shared mode and orders it by the PCFFAM1 tag, so the picker
        ' rows come out in that tag's order; the table is closed as soon as the loop ends.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        sx_GoTop()
        ' mfCont is the index of the row AddRow just created: it starts at 0 and grows by one per
        ' record, so column 0 gets that record's F_CODE and column 1 its F_NAME.
        Dim mfCont As Object = 0
        Do While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(mfCont, 0) = sx_GetString("F_CODE")
            sFam.ItemText(mfCont, 1) = sx_GetString("F_NAME")
            mfCont = mfCont + 1
            sx_Skip(1)
        Loop
        sx_Close()
        Label01.Text = "Nas fichas de produto existem seis preços de venda designados P1 a P6 bem como um Preço Médio de Custo (PMC) que é calculado pelo sistema.

Esta opção serve para fazer o ajustamento a esses preços em todas ou apenas em algumas fichas de produto.

O operador deve indicar a origem (por exemplo P1), o destino (por exemplo P4) e uma variação percentual. A origem e o destino podem ser iguais. Nesse caso o preço indicado é aumentado/diminuído de acordo com a variação indicada.

Se se seleccionar Todos, os preços correspondentes são ajustados; isto é, o P1 dá origem a um novo P1, o P2 a um novo P2, etc.

O PMC (Preço Médio de Custo) pode servir como origem mas não como destino, pois o PMC é sempre calculado pelo sistema.

No campo variação deve ser introduzido a percentagem do aumento ou diminuição do preço: por exemplo 12,50 corresponde a Novo Preço = Preço + (Preço x 12,5%), enquanto que -5,00 Novo Preço = Preço - (Preço x 5%)"
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        sO1.Checked = True
        sD1.Checked = True

        ' Regional detection is off, so the field uses only the symbols assigned here; the
        ' grouping symbol ends up as mDecSep because that assignment comes last, and six decimal
        ' digits allow inputs such as 12,5 or -0,25.
        sVar.NumberDetectRegionalOptions = False
        sVar.NumberDigitGroupingSymbol = "~"
        sVar.NumberDecimalSymbol = mDecSym
        sVar.NumberDigitGroupingSymbol = mDecSep
        sVar.NumberOfDecimalDigits = 6

        ' The family picker is shown only while cbFam is ticked.
        lblFam.Visible = False
        sFam.Visible = False

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Each handler closes the table it opened, so disposing the form leaves no table to close.
        Me.Dispose()

    End Sub

    Private Sub cbTodos_CheckedChanged(sender As Object, e As EventArgs) Handles cbTodos.CheckedChanged
        If cbTodos.Checked = True Then
            sPMC.Checked = False
            sO1.Checked = False
            sO2.Checked = False
            sO3.Checked = False
            sO4.Checked = False
            sO5.Checked = False
            sO6.Checked = False
            sD1.Checked = False
            sD2.Checked = False
            sD3.Checked = False
            sD4.Checked = False
            sD5.Checked = False
            sD6.Checked = False
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
        Else
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            sO1.Checked = True
            sD1.Checked = True
        End If
    End Sub

    Private Sub cbFam_CheckedChanged(sender As Object, e As EventArgs) Handles cbFam.CheckedChanged
        ' The family text is cleared on every toggle; an empty value means the adjust handler
        ' applies no family filter, even while cbFam is ticked.
        sFam.EditText = ""
        If cbFam.Checked = True Then
            lblFam.Visible = True
            sFam.Visible = True
        Else
            lblFam.Visible = False
            sFam.Visible = False

        End If
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAjusta.Click

        ' A zero variation would rewrite every price unchanged, so it is refused before the
        ' confirmation prompt.
        If sVar.Text = 0 Then
            MsgBox("Inválido: Variação igual a ZERO.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim mVar As Double
        mVar = sVar.Text

        If MsgBox("Vai proceder ao ajustamento de preços indicados. Por favor, confirme", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        ' mCount counts every record read and drives the progress bar; mAjust counts only the
        ' records that pass the family filter and is the figure reported at the end.
        Dim mCount, mAjust As Object
        mCount = 0
        mAjust = 0
        Dim m60, mVen1_old, mVen2_old, mVen3_old, mVen4_old, mVen5_old, mVen6_old, mPMC_old As Object
        Dim m_FState As Object

        UltraProgressBar1.Visible = True
        XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' Maximum is the record count, so Value = mCount stays in range. Refreshing only every 50
        ' records limits repaints: with 1,234 records the bar last moves at 1,200 and is then
        ' hidden.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = sx_RecCount
        sx_GoTop()
        Do While sx_Eof() = 0
            mCount = mCount + 1
            If mCount Mod 50 = 0 Then
                UltraProgressBar1.Value = mCount
                UltraProgressBar1.Refresh()
            End If
            ' All seven prices are captured before any write. Each new value is therefore computed
            ' from the record's starting price, even when a destination field was already
            ' rewritten earlier in the same pass.
            mProduct = sx_GetString("P_PRODUCT")
            mVen1_old = sx_GetDouble("P_VEN1E")
            mVen2_old = sx_GetDouble("P_VEN2E")
            mVen3_old = sx_GetDouble("P_VEN3E")
            mVen4_old = sx_GetDouble("P_VEN4E")
            mVen5_old = sx_GetDouble("P_VEN5E")
            mVen6_old = sx_GetDouble("P_VEN6E")
            mPMC_old = sx_GetDouble("P_EPMC")
            ' m_FState decides whether this record is adjusted; it starts True and only the family
            ' test below can clear it.
            m_FState = True

            ' Se for só para um família
            If cbFam.Checked = True Then
                ' The family match is a prefix test on the product code: family "AB" takes the
                ' first two characters, so "AB123" matches and "XAB12" does not. An empty family
                ' text skips the test.
                If Trim(sFam.EditText) <> "" Then
                    m60 = Mid(mProduct, 1, Len(Trim(sFam.EditText)))
                    If Trim(sFam.EditText) <> m60 Then
                        m_FState = False
                    End If
                End If
            End If

            If m_FState = True Then
                mAjust = mAjust + 1
                ' Apenas PMC
                If sPMC.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mPMC_old * mVar) / 100 + mPMC_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mPMC_old * mVar) / 100 + mPMC_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mPMC_old * mVar) / 100 + mPMC_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mPMC_old * mVar) / 100 + mPMC_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mPMC_old * mVar) / 100 + mPMC_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mPMC_old * mVar) / 100 + mPMC_old, mDec))
                    End If
                End If

                'Todos
                If cbTodos.Checked = True Then
                    sx_PutDouble("P_VEN1E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    sx_PutDouble("P_VEN2E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    sx_PutDouble("P_VEN3E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    sx_PutDouble("P_VEN4E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    sx_PutDouble("P_VEN5E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    sx_PutDouble("P_VEN6E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                End If

                'Origem Preço1
                If sO1.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mVen1_old * mVar) / 100 + mVen1_old, mDec))
                    End If
                End If

                'Origem Preço2
                If sO2.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mVen2_old * mVar) / 100 + mVen2_old, mDec))
                    End If
                End If

                'Origem Preço3
                If sO3.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mVen3_old * mVar) / 100 + mVen3_old, mDec))
                    End If
                End If

                'Origem Preço4
                If sO4.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mVen4_old * mVar) / 100 + mVen4_old, mDec))
                    End If
                End If

                'Origem Preço5
                If sO5.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mVen5_old * mVar) / 100 + mVen5_old, mDec))
                    End If
                End If

                'Origem Preço6
                If sO6.Checked = True Then
                    If sD1.Checked = True Then
                        sx_PutDouble("P_VEN1E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                    ElseIf sD2.Checked = True Then
                        sx_PutDouble("P_VEN2E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                    ElseIf sD3.Checked = True Then
                        sx_PutDouble("P_VEN3E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                    ElseIf sD4.Checked = True Then
                        sx_PutDouble("P_VEN4E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                    ElseIf sD5.Checked = True Then
                        sx_PutDouble("P_VEN5E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                    ElseIf sD6.Checked = True Then
                        sx_PutDouble("P_VEN6E", Round(CDbl(mVen6_old * mVar) / 100 + mVen6_old, mDec))
                    End If
                End If

            End If

            ' The skip runs for filtered-out records too, so the loop always advances towards the
            ' end-of-file test.
            sx_Skip(1)
        Loop
        ' Closes the product table opened read-write above, before the progress controls are
        ' hidden.
        sx_Close()

        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        ' Str prefixes a positive number with a space, so the count follows "Ajustou" with two
        ' spaces; mAjust counts filtered-in records, not individual field writes.
        MsgBox("Ajustamento completo. Ajustou " & Str(mAjust) & " produtos", MsgBoxStyle.Information)

    End Sub

End Class
