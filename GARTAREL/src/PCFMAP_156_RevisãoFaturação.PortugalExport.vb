' Builds a spreadsheet of invoice lines from a temporary table that is read in the order of its
' "TmpCdx" tag. Lines are grouped by the first character of GRUPO. Each line gets its values plus
' formulas, and each group ends with a subtotal row. A final total row adds up the subtotals, and
' a "Rapels" row takes their difference. The function relies on form-level state (sheet,
' C1XLBook1, mTempFolder, w_file, mCheckedIndices, the mHdr captions). It also leaves the last
' record's values in fields such as mDocTp, mNumber, mQuant and mPrcY. Finally it autosizes and
' freezes the sheet, asks where to save, and opens the saved file.
Imports GARTAREL.Lasernet1
Imports GARTAREL.Lasernet2
Imports GARTAREL.Lasernet4
Imports System.Data.SqlClient
Imports GARTAREL.DMPortugalFilho
Imports GARTAREL.DMPortugal
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class PCFMAP_156_RevisãoFaturação
    Inherits Form


    ''' <summary>
    ''' Returns no value; all output goes to the sheet, the labels and the file the user picks.
    ''' </summary>
    Private Function xExcelExportPortugal()

        ' mRow is the zero-based sheet row, while the formula text uses mRow + 1 as the one-based
        ' Excel row, so mRow = 1 is written as row "2".
        Dim mRow, n

        Dim mContador As Integer

        ' Holds the one-based Excel row of each group subtotal, for up to 51 groups (indices 0 to
        ' 50). Slots that are never filled stay 0 and are skipped when the grand total is built.
        Dim mESoma(50) As Integer

        Label5.Text = "Criação do xls"

        Label5.Refresh()

        Dim xFileXls As String = mTempFolder & "T0000156.xls"

        If System.IO.File.Exists(xFileXls) = True Then
            System.IO.File.Delete(xFileXls)
        End If

        ' Each style is created against C1XLBook1. The three header styles differ only in
        ' alignment: xlsHdrTotal is left, xlsHdrTotalR is right and xlsHdrTotalL is centred.
        Dim xlsHdrTotal As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsHdrTotal.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsHdrTotal.BackColor = Color.Yellow
        xlsHdrTotal.ForeColor = Color.Black
        xlsHdrTotal.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        xlsHdrTotal.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Left

        Dim xlsHdrTotalR As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsHdrTotalR.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsHdrTotalR.BackColor = Color.Yellow
        xlsHdrTotalR.ForeColor = Color.Black
        xlsHdrTotalR.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        xlsHdrTotalR.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Right

        Dim xlsHdrTotalL As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsHdrTotalL.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsHdrTotalL.BackColor = Color.Yellow
        xlsHdrTotalL.ForeColor = Color.Black
        xlsHdrTotalL.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        xlsHdrTotalL.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Center

        ' Two decimals with thousands grouping. The red variant below marks a positive rappel, and
        ' the dark red one is used on subtotal and total rows.
        Dim xlsNumR As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsNumR.Font = New Font("Arial", 10, FontStyle.Regular)
        xlsNumR.Format = "###,###,##0.00"

        Dim xlsNumCli As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsNumCli.Font = New Font("Arial", 10, FontStyle.Regular)
        xlsNumCli.Format = "###,###,##0.00"
        xlsNumCli.ForeColor = Color.Red

        Dim xlsNumTot As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsNumTot.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsNumTot.Format = "###,###,##0.00"
        xlsNumTot.ForeColor = Color.DarkRed

        Dim xlsLblTotR As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsLblTotR.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsLblTotR.ForeColor = Color.DarkRed

        Dim xlsPrcTot As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsPrcTot.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsPrcTot.ForeColor = Color.Black
        xlsPrcTot.Format = "##0.00%"

        ' Percentage style in red, chosen when the stored comparison field for the row is
        ' negative.
        Dim xlsPrcTotN As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsPrcTotN.Font = New Font("Arial", 10, FontStyle.Bold)
        xlsPrcTotN.ForeColor = Color.Red
        xlsPrcTotN.Format = "##0.00%"

        Dim xlsDate As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsDate.Format = "dd/mm/yyyy"
        xlsDate.Font = New Font("Arial", 10, FontStyle.Regular)
        xlsDate.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Center

        Dim xlsTxtL As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsTxtL.Font = New Font("Arial", 10, FontStyle.Regular)
        xlsTxtL.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        xlsTxtL.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Left

        Dim xlsTxtR As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsTxtR.Font = New Font("Arial", 10, FontStyle.Regular)
        xlsTxtR.AlignVert = C1.C1Excel.XLAlignVertEnum.Center
        xlsTxtR.AlignHorz = C1.C1Excel.XLAlignHorzEnum.Center

        Dim xlsType As New C1.C1Excel.XLStyle(C1XLBook1)
        xlsType.Font = New Font("Arial", 10, FontStyle.Regular)
        xlsType.Format = "#,###,###.00"

        ' Row 0 holds 29 captions for columns A to AC. Column letters matter because the formulas
        ' below refer to them, e.g. O is Liquido (index 14) and M is Quant (index 12).
        sheet(0, 0).Value = "Grp"
        sheet(0, 1).Value = "Produto"
        sheet(0, 2).Value = "Nome"
        sheet(0, 3).Value = "Articulo"
        sheet(0, 4).Value = "Nombre"
        sheet(0, 5).Value = "Doc"
        sheet(0, 6).Value = "Cliente"
        sheet(0, 7).Value = "Nome Cliente"
        sheet(0, 8).Value = "Rappel"
        sheet(0, 9).Value = "Documento"
        sheet(0, 10).Value = "Data"
        sheet(0, 11).Value = "Região"
        sheet(0, 12).Value = "Quant"
        sheet(0, 13).Value = "Peso"
        sheet(0, 14).Value = "Liquido"
        sheet(0, 15).Value = "Eur/Kg"
        sheet(0, 16).Value = "Eur/Km"
        sheet(0, 17).Value = "Preço NRP"
        sheet(0, 18).Value = mHdr1a
        sheet(0, 19).Value = mHdr1b
        sheet(0, 20).Value = "Total Faturado"
        sheet(0, 21).Value = "Total NRP"
        sheet(0, 22).Value = "Kg Cu por Km"
        sheet(0, 23).Value = "Kgs Cu"
        sheet(0, 24).Value = "Preço €/Kg"
        sheet(0, 25).Value = mHdr2a
        sheet(0, 26).Value = mHdr2b
        sheet(0, 27).Value = mHdr3a
        sheet(0, 28).Value = mHdr3b


        ' Last header column to style: 28 by default, 26 when mCheckedIndices is 2, 24 when it is
        ' 3. Captions past that column are still written but keep no style.
        Dim mLinIni As Integer = 28

        If mCheckedIndices = 2 Then
            mLinIni = 26
        End If

        If mCheckedIndices = 3 Then
            mLinIni = 24
        End If

        ' Columns 0, 5, 10 and 11 get the centred header, every column after 11 gets the
        ' right-aligned one, and the rest get the left-aligned one.
        For n = 0 To mLinIni
            Select Case n
                Case 0, 5, 10, 11
                    sheet(0, n).Style = xlsHdrTotalL
                Case Is > 11
                    sheet(0, n).Style = xlsHdrTotalR
                Case Else
                    sheet(0, n).Style = xlsHdrTotal
            End Select
        Next

        sheet.Rows(0).Height = 400

        mContador = 0

        ' The table is opened exclusively and ordered by its "TmpCdx" tag. Grouping only works if
        ' equal first characters of GRUPO come together in that order; otherwise one group yields
        ' several subtotal rows.
        Dim xlinit = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_SetOrder(sx_TagArea("TmpCdx"))

        Dim Xdelprop = sx_Count()

        sx_GoTop()

        mRow = 1
        ' Outer loop: one pass per group, ending with that group's subtotal row.
        Do While sx_Eof() = 0

            Dim mGrupTmp = Mid(sx_GetString("GRUPO"), 1, 1)
            Dim mContConta = 0
            ' mRowIni fixes the first one-based detail row of the group. mRowTotal is reset after
            ' every line, so it ends as the last detail row.
            Dim mRowIni = (CInt(mRow) + 1).ToString
            Dim mRowTotal = (CInt(mRow) + 1).ToString


            Do While mGrupTmp = Mid(sx_GetString("GRUPO"), 1, 1) And sx_Eof() = 0
                ' One-based row of the current line, e.g. mRow = 1 gives "2", so column P becomes
                ' "=O2/+N2".
                Dim mRowLast = (CInt(mRow) + 1).ToString

                mGrupTmp = Mid(sx_GetString("GRUPO"), 1, 1)
                Dim mProd = sx_GetString("PRODUTO")
                Dim mDescrProd = sx_GetString("NOME")
                Dim mProdL = sx_GetString("PROD_ESP")
                Dim mDescrProdL = sx_GetString("NOME_ESP")
                mDocTp = sx_GetString("DOC")
                Dim mCodCli = sx_GetString("CLIENTE")
                Dim mNameCli = sx_GetString("NOMBRE_CLI")

                Dim mPrecoRapp

                ' Products whose code starts with "60" always show a rappel of 0, whatever the
                ' stored RAPPEL value.
                If Mid(mProd, 1, 2) = "60" Then
                    mPrecoRapp = 0
                Else
                    mPrecoRapp = sx_GetDouble("RAPPEL")
                End If

                mNumber = sx_GetString("NUM_DOC")

                Dim mDataDoc = xx_GetDateString("DATA")

                Dim mZona = sx_GetString("REGIAO")
                mQuant = sx_GetDouble("QUANT")
                Dim mPeso = sx_GetDouble("PESO")
                mPrcX = sx_GetDouble("PRCX")
                mPrcY = sx_GetDouble("PRCY")
                mPrcZ = sx_GetDouble("PRCZ")
                mLiq = sx_GetDouble("LIQUIDO")
                Dim mPrcNRP = sx_GetDouble("MIN_GRA_DST")
                Dim mPrefVSnrp = sx_GetDouble("NRP_VS_GDIT")
                Dim mPerc2 = sx_GetDouble("PERCENT2")
                Dim mPerc3 = sx_GetDouble("PERCENT3")
                Dim mKgCuKm = sx_GetDouble("KG_CU_KM")

                Dim mGrupPrt

                ' A blank group prints as "?" in column A, but the subtotal label further down
                ' uses the raw character.
                If Len(Trim(mGrupTmp)) = 0 Then
                    mGrupPrt = "?"
                Else
                    mGrupPrt = mGrupTmp
                End If

                sheet(mRow, 0).Value = mGrupPrt
                sheet(mRow, 1).Value = mProd
                sheet(mRow, 2).Value = mDescrProd
                sheet(mRow, 3).Value = mProdL
                sheet(mRow, 4).Value = mDescrProdL
                sheet(mRow, 5).Value = mDocTp
                sheet(mRow, 6).Value = mCodCli
                sheet(mRow, 7).Value = mNameCli
                sheet(mRow, 8).Value = mPrecoRapp
                sheet(mRow, 9).Value = mNumber
                sheet(mRow, 10).Value = mDataDoc
                sheet(mRow, 11).Value = mZona
                sheet(mRow, 12).Value = mQuant
                sheet(mRow, 13).Value = mPeso
                sheet(mRow, 14).Value = mLiq
                sheet(mRow, 15).Formula = "=O" + mRowLast + "/+N" + mRowLast
                sheet(mRow, 16).Formula = "=O" + mRowLast + "*1000/+M" + mRowLast
                sheet(mRow, 17).Formula = "=Q" + mRowLast + "-(Q" + mRowLast + "*(I" + mRowLast + "/100))"
                sheet(mRow, 18).Value = mPrcNRP

                ' With an NRP price of 0, the ratio (R-S)/S would divide by zero, so T gets the
                ' constant 1 instead.
                If mPrcNRP <> 0 Then
                    sheet(mRow, 19).Formula = "=((+R" + mRowLast + "-S" + mRowLast + ")/+S" + mRowLast + ")"
                Else
                    sheet(mRow, 19).Value = 1
                End If


                ' U and V scale Q and R by M/1000 to give invoiced and NRP totals. X scales W the
                ' same way, and Y divides V by X.
                sheet(mRow, 20).Formula = "=Q" + mRowLast + "*M" + mRowLast + "/1000"
                sheet(mRow, 21).Formula = "=R" + mRowLast + "*M" + mRowLast + "/1000"
                sheet(mRow, 22).Value = mKgCuKm
                sheet(mRow, 23).Formula = "=W" + mRowLast + "*M" + mRowLast + "/1000"
                sheet(mRow, 24).Formula = "=V" + mRowLast + "/X" + mRowLast
                ' Columns Z and AA are filled only when PRCY is nonzero. AA gives the fractional
                ' difference of R from Z, formatted as a percentage.
                If mPrcY <> 0 Then
                    sheet(mRow, 25).Value = mPrcY

                    If mPrcY <> 0 Then
                        sheet(mRow, 26).Formula = "=((+R" + mRowLast + "-Z" + mRowLast + ")/+Z" + mRowLast + ")"
                    Else
                        sheet(mRow, 26).Value = 1
                    End If

                End If

                ' Same scheme for the third price: AB holds PRCZ and AC gives the difference of R
                ' from AB.
                If mPrcZ <> 0 Then
                    sheet(mRow, 27).Value = mPrcZ

                    If mPrcZ <> 0 Then
                        sheet(mRow, 28).Formula = "=((+R" + mRowLast + "-AB" + mRowLast + ")/+AB" + mRowLast + ")"
                    Else
                        sheet(mRow, 28).Value = 1
                    End If

                End If

                sheet(mRow, 0).STYLE = xlsTxtR
                sheet(mRow, 1).STYLE = xlsTxtL
                sheet(mRow, 2).STYLE = xlsTxtL
                sheet(mRow, 3).STYLE = xlsTxtL
                sheet(mRow, 4).STYLE = xlsTxtL
                sheet(mRow, 5).STYLE = xlsTxtR
                sheet(mRow, 6).STYLE = xlsTxtL
                sheet(mRow, 7).STYLE = xlsTxtL

                ' A positive rappel turns the cell red, so discounted lines stand out.
                If mPrecoRapp > 0 Then
                    sheet(mRow, 8).STYLE = xlsNumCli
                Else
                    sheet(mRow, 8).STYLE = xlsNumR
                End If

                sheet(mRow, 9).STYLE = xlsTxtR
                sheet(mRow, 10).STYLE = xlsDate
                sheet(mRow, 11).STYLE = xlsTxtR
                sheet(mRow, 12).STYLE = xlsType
                sheet(mRow, 13).STYLE = xlsNumR
                sheet(mRow, 14).STYLE = xlsNumR
                sheet(mRow, 15).STYLE = xlsNumR
                sheet(mRow, 16).STYLE = xlsNumR
                sheet(mRow, 17).STYLE = xlsNumR
                sheet(mRow, 18).STYLE = xlsNumR
                ' The colour of T follows the sign of the stored NRP_VS_GDIT field, not the result
                ' of the formula in the cell.
                If mPrefVSnrp < 0 Then
                    sheet(mRow, 19).STYLE = xlsPrcTotN
                Else
                    sheet(mRow, 19).STYLE = xlsPrcTot
                End If
                sheet(mRow, 20).STYLE = xlsNumR
                sheet(mRow, 21).STYLE = xlsNumR
                sheet(mRow, 22).STYLE = xlsType
                sheet(mRow, 23).STYLE = xlsType
                sheet(mRow, 24).STYLE = xlsNumR

                If mPrcY <> 0 Then
                    sheet(mRow, 25).STYLE = xlsNumR

                    ' Likewise, the colour of AA comes from PERCENT2 and the colour of AC from
                    ' PERCENT3.
                    If mPerc2 < 0 Then
                        sheet(mRow, 26).STYLE = xlsPrcTotN
                    Else
                        sheet(mRow, 26).STYLE = xlsPrcTot
                    End If

                End If

                If mPrcZ <> 0 Then
                    sheet(mRow, 27).STYLE = xlsNumR

                    If mPerc3 < 0 Then
                        sheet(mRow, 28).STYLE = xlsPrcTotN
                    Else
                        sheet(mRow, 28).STYLE = xlsPrcTot
                    End If

                End If

                mContConta = mContConta + 1
                mRowTotal = (CInt(mRow) + 1).ToString

                mRow = mRow + 1
                ' Moving to the next record is what ends the inner loop, either at end of table or
                ' when the group character changes.
                sx_Skip(1)

            Loop
            '#TotalGrupo

            Dim xaux = "=SUM(O" + mRowIni + ":O" + mRowTotal + ")"
            ' Subtotals sum O, U, V and X over the group's detail rows. For rows 2 to 4, the
            ' subtotal lands on row 5 as "=SUM(O2:O4)".
            Dim xaux2 = "=SUM(U" + mRowIni + ":U" + mRowTotal + ")"
            Dim xaux3 = "=SUM(V" + mRowIni + ":V" + mRowTotal + ")"
            Dim xaux4 = "=SUM(X" + mRowIni + ":X" + mRowTotal + ")"
            ' Y on the subtotal row is recomputed as V/X from that same row's sums rather than
            ' summed, e.g. "=V5/X5".
            Dim xaux5 = "=V" + CInt(mRow + 1).ToString + "/X" + CInt(mRow + 1).ToString
            Dim xGrup = "Sub Total Grupo " + mGrupTmp


            ' The label goes in column T, beside the summed columns.
            sheet(mRow, 19).Value = xGrup
            sheet(mRow, 14).Formula = xaux
            sheet(mRow, 20).Formula = xaux2
            sheet(mRow, 21).Formula = xaux3
            sheet(mRow, 23).Formula = xaux4
            sheet(mRow, 24).Formula = xaux5

            sheet(mRow, 19).STYLE = xlsLblTotR
            sheet(mRow, 14).STYLE = xlsNumTot
            sheet(mRow, 20).STYLE = xlsNumTot
            sheet(mRow, 21).STYLE = xlsNumTot
            sheet(mRow, 23).STYLE = xlsNumTot
            sheet(mRow, 24).STYLE = xlsNumTot

            ' The subtotal's one-based row is stored for the grand total. Adding 2 leaves one
            ' blank row before the next group.
            mESoma(mContador) = CInt(mRow + 1)
            mContador = mContador + 1
            mRow = mRow + 2

        Loop

        sx_CloseAll()

        Dim aux1 = ""
        Dim aux2 = ""
        Dim aux3 = ""
        Dim aux4 = ""
        Dim aux5 = ""

        ' Builds expressions like "+O5+O9" from every nonzero entry. The leading "+" lets the
        ' string stand as a formula without "=". With no groups, the strings stay empty.
        For n = 0 To UBound(mESoma)
            If mESoma(n) = 0 Then
            Else

                aux1 = aux1 & "+O" & mESoma(n).ToString
                aux2 = aux2 & "+U" & mESoma(n).ToString
                aux3 = aux3 & "+V" & mESoma(n).ToString
                aux4 = aux4 & "+X" & mESoma(n).ToString

            End If

        Next

        ' mRow already points past the blank row after the last subtotal; adding 1 leaves a second
        ' blank row before "Total".
        mRow = mRow + 1

        sheet(mRow, 19).Value = "Total"
        sheet(mRow, 14).Formula = aux1
        sheet(mRow, 20).Formula = aux2
        sheet(mRow, 21).Formula = aux3
        sheet(mRow, 23).Formula = aux4

        ' As on the subtotal rows, Y on the total row is V/X of that row, not a sum of the group
        ' ratios.
        aux5 = "=V" + CInt(mRow + 1).ToString + "/X" + CInt(mRow + 1).ToString
        sheet(mRow, 24).Formula = aux5

        sheet(mRow, 19).STYLE = xlsLblTotR
        sheet(mRow, 20).STYLE = xlsNumTot
        sheet(mRow, 21).STYLE = xlsNumTot
        sheet(mRow, 23).STYLE = xlsNumTot
        sheet(mRow, 24).STYLE = xlsNumTot

        ' Total invoiced (U) minus total NRP (V) on the total row. It is written in column U two
        ' rows further down, under the label "Rapels".
        Dim xfin1 = "=U" + CInt(mRow + 1).ToString + "-V" + CInt(mRow + 1).ToString

        mRow = mRow + 2

        sheet(mRow, 19).Value = "Rapels"
        sheet(mRow, 20).Formula = xfin1

        sheet(mRow, 19).STYLE = xlsLblTotR
        sheet(mRow, 20).STYLE = xlsNumTot

        '---------------------------------------------------------------------- FIM --------------------------------------------------------

        Label5.Text = "Autosize do xls"
        Label5.Refresh()

        ' Columns are autosized after all values are in. Then the header row and the first three
        ' columns (Grp, Produto, Nome) are frozen.
        AutoSizeColumns(sheet)

        sheet.Rows.Frozen = 1
        sheet.Columns.Frozen = 3

        Label5.Text = "Save do xls"
        Label5.Refresh()

        ' CreatePrompt asks before creating a file that does not yet exist.
        SaveFileDialog1.Title = "Guardar ficheiro de Excel"
        SaveFileDialog1.Filter = "Ficheiros xls|*.xls"
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.InitialDirectory = mTempFolder

        Dim nextFile

        ' On OK the book is saved and opened through Process.Start. Cancel only reports on Label6,
        ' and any other dialog result does nothing.
        Select Case SaveFileDialog1.ShowDialog()
            Case DialogResult.OK
                nextFile = SaveFileDialog1.FileName
                C1XLBook1.Save(nextFile)
                Label5.Text = "Abrir o Excel"
                Label5.Refresh()
                System.Diagnostics.Process.Start(nextFile)
            Case DialogResult.Cancel
                Label6.Text = "Cancelado. Ficheiro não foi guardado!"
        End Select

    End Function

End Class
