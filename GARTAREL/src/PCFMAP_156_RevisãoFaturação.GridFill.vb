' Fills Grid1 from the temporary table opened from w_file, one row per record in the order of the
' TmpCdx index, plus a red total row each time the first character of GRUPO changes. Record values
' pass through local variables and several class-level fields (mDocTp, mNumber, mQuant, mPrcX,
' mPrcY, mPrcZ, mLiq) into fixed grid columns 1 to 27. The export button then picks the Spanish or
' Portuguese Excel export from the map type selector.
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Headers come first, then the "Red" style that the cell and total-row styling below refer to
    ''' by name.
    ''' </summary>
    Public Function xLoadFlexGrid()
        xGridHeaders()
        Dim ctRed As CellStyle = Grid1.Styles.Add("Red")
        ctRed.ForeColor = Drawing.Color.DarkRed
        ctRed.Font = New Font("Arial", 10, FontStyle.Bold)
        ' Repainting stays off while cells are written and is turned back on after the table is
        ' closed.
        Grid1.Redraw = False
        Dim cSupp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx"))
        Dim lTo As Object = sx_Count
        sx_GoTop()
        ' lRow - 1 is the index of the row just appended only while the grid starts with one row,
        ' because each AddItem, for data or totals, is paired with one increment of lRow.
        Dim lRow As Integer = 2
        While sx_Eof() = 0
            ' The group key is only the first character of GRUPO, so "A1" and "A2" share one
            ' group. Groups stay together only as far as the TmpCdx order keeps equal first
            ' characters adjacent.
            Dim cOldGrp As Object = Mid(sx_GetString("GRUPO"), 1, 1)
            Dim lNumGrp As Integer = 0
            Dim nTotLiq As Double = 0
            While cOldGrp = Mid(sx_GetString("GRUPO"), 1, 1) And sx_Eof() = 0
                cOldGrp = Mid(sx_GetString("GRUPO"), 1, 1)
                Dim cProdApo As Object = sx_GetString("PRODUTO")
                Dim cNome As Object = sx_GetString("NOME")
                Dim cProdEsp As Object = sx_GetString("PROD_ESP")
                Dim cNomeEsp As Object = sx_GetString("NOME_ESP")
                mDocTp = sx_GetString("DOC")
                Dim cCliente As Object = sx_GetString("CLIENTE")
                Dim cNombre_Cli As Object = sx_GetString("NOMBRE_CLI")
                Dim nRappel As Object = sx_GetDouble("RAPPEL")
                mNumber = sx_GetString("NUM_DOC")
                Dim dData As Object = xx_GetDateString("DATA")
                Dim cRegiao As Object = sx_GetString("REGIAO")
                mQuant = sx_GetDouble("QUANT")
                Dim nPeso As Object = sx_GetDouble("PESO")
                mPrcX = sx_GetDouble("PRCX")
                mPrcY = sx_GetDouble("PRCY")
                mPrcZ = sx_GetDouble("PRCZ")
                mLiq = sx_GetDouble("LIQUIDO")
                Dim nEurPerKg As Object = sx_GetDouble("EUR_POR_KG")
                Dim nPrcEurKm As Object = sx_GetDouble("PRC_EUR_KM")
                Dim nPrcNRP As Object = sx_GetDouble("PRC_NRP")
                Dim nRight As Object = sx_GetDouble("MIN_GRA_DST")
                Dim nNrpVsGdit As Object = sx_GetDouble("NRP_VS_GDIT")
                Dim nTotFact As Object = sx_GetDouble("TOT_FACT")
                Dim nTotNrp As Object = sx_GetDouble("TOT_NRP")
                Dim nKgCuKm As Object = sx_GetDouble("KG_CU_KM")
                Dim nKgCu As Object = sx_GetDouble("KG_CU")
                Dim nPrcEurKg As Object = sx_GetDouble("PRC_EUR_KG")
                ' nTotLiq and lNumGrp reset for each group and feed its total row.
                nTotLiq += mLiq
                lNumGrp = lNumGrp + 1
                Dim cTratInd As Object
                ' A blank group character is shown as "?" in column 1.
                If Len(Trim(cOldGrp)) = 0 Then
                    cTratInd = "?"
                Else
                    cTratInd = cOldGrp
                End If
                Grid1.AddItem(Chr(9))
                Grid1(lRow - 1, 1) = cTratInd
                Grid1(lRow - 1, 2) = cProdApo
                Grid1(lRow - 1, 3) = cNome
                Grid1(lRow - 1, 4) = cProdEsp
                Grid1(lRow - 1, 5) = cNomeEsp
                Grid1(lRow - 1, 6) = mDocTp
                Grid1(lRow - 1, 7) = cCliente
                Grid1(lRow - 1, 8) = cNombre_Cli
                ' A zero rappel leaves the cell empty, and any other value is shown with one
                ' decimal, so 3 becomes "3.0".
                If nRappel = 0 Then
                    Grid1(lRow - 1, 9) = ""
                Else
                    Grid1(lRow - 1, 9) = Format(nRappel, "#0.0")
                End If
                Grid1(lRow - 1, 10) = mNumber
                Grid1(lRow - 1, 11) = dData
                Grid1(lRow - 1, 12) = cRegiao
                Grid1(lRow - 1, 13) = mQuant
                Grid1(lRow - 1, 14) = nPeso
                Grid1(lRow - 1, 15) = mLiq
                Grid1(lRow - 1, 16) = nEurPerKg
                Grid1(lRow - 1, 17) = nPrcEurKm
                Grid1(lRow - 1, 18) = nPrcNRP
                Grid1(lRow - 1, 19) = nRight
                ' The ratio is shown as a percentage with two decimals, so 0.1234 becomes
                ' "12.34%".
                Grid1(lRow - 1, 20) = FormatPercent(nNrpVsGdit, 2)
                Grid1(lRow - 1, 21) = nTotFact
                Grid1(lRow - 1, 22) = nTotNrp
                Grid1(lRow - 1, 23) = nKgCuKm
                Grid1(lRow - 1, 24) = nKgCu
                Grid1(lRow - 1, 25) = nPrcEurKg
                Grid1(lRow - 1, 26) = mPrcY
                Grid1(lRow - 1, 27) = mPrcZ
                ' The "Red" style marks a nonzero rappel and a negative ratio.
                If nRappel <> 0 Then
                    Grid1.SetCellStyle(lRow - 1, 9, "Red")
                End If
                If nNrpVsGdit < 0 Then
                    Grid1.SetCellStyle(lRow - 1, 20, "Red")
                End If
                lRow = lRow + 1
                ' Moving forward here is what ends both loops at end of file.
                Call sx_Skip(1)
            End While
            ' The label includes the row count, for example "(3)" for three records.
            Dim cTxtTot = "Totais do do Grupo " + cOldGrp + " (" + lNumGrp.ToString + ")"
            Grid1.AddItem(Chr(9))
            ' The total row is located through Rows.Count rather than lRow.
            Dim nRow As Object = Grid1.Rows.Count
            Grid1(nRow - 1, 3) = cTxtTot
            ' Column 15 holds each record's LIQUIDO value, so the group sum lines up under it.
            Grid1(nRow - 1, 15) = nTotLiq
            Grid1.Rows.Item(nRow - 1).Style = Grid1.Styles("Red")
            lRow = lRow + 1
        End While
        ' Closing all areas releases the exclusive open of the temporary table.
        Call sx_CloseAll()
        Grid1.Redraw = True
        Grid1.AutoSizeCols()
        Grid1.Focus()
    End Function
    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ' Index 1 of the map type selects the Spanish export, and any other index selects the
        ' Portuguese one.
        If sTipoMapa.CheckedIndex = 1 Then
            xExcelExportSpain()
        Else
            xExcelExportPortugal()
        End If
    End Sub
End Class
