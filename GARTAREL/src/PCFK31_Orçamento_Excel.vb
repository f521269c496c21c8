' Builds an on-screen quotation grid for the quote number in Dranovik1.mNumber and lets the user
' save it as an Excel file. The Load handler works in a fixed order: it counts the quote's item
' records to size the grid, writes labels, tries to fetch a current copper price over HTTP, reads
' the quote header, then writes one row per item. Each item row gets live formulas that recompute
' copper value from the prices in B8 and B9. Totals, colours, locks and currency formats come
' last. Those steps depend on the item start row 14 and on the end row X1 that the item loop
' leaves behind. The export button saves the grid and can open it in Excel.
Imports Microsoft.Office.Interop.Excel
Imports System.IO
Imports System.Math

Public Class PCFK31_Orçamento_Excel
    '-----------------------------------------
    Dim cA As Integer = 0
    ''' <summary>
    ''' cA to cL hold the zero-based column indexes 0 to 11 passed to Cells(row, column); the suffix
    ''' letter matches the column letter used in the formula strings, so cE is column E.
    ''' </summary>
    Dim cB As Integer = 1
    Dim cC As Integer = 2
    Dim cD As Integer = 3
    Dim cE As Integer = 4
    Dim cF As Integer = 5
    Dim cG As Integer = 6
    Dim cH As Integer = 7
    Dim cI As Integer = 8
    Dim cJ As Integer = 9
    Dim cK As Integer = 10
    Dim cL As Integer = 11

    ''' <summary>
    ''' Runs the whole build on form load, including the blocking price request, before the form is
    ''' usable.
    ''' </summary>
    Private Sub PCFK31_Orçamento_Excel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim X As Object
        Dim L As Object
        Dim l_Cliente As Object
        Dim l_Nome As Object
        Dim l_Data As Object
        Dim l_Validade As Object
        Dim ll As Object = 0
        Dim l_Unit As Object
        Dim l_Total As Object
        Dim X1 As Object
        Dim XY As Object
        Dim l_Cabo As Object
        Dim l_peso As Object
        Dim l_Row As Object
        Dim l_Decimal As Object
        Dim Desct1 As Object
        Dim Desct2 As Object
        Dim Desct3 As Object
        Dim Desct4 As Object

        X = DranovikX.XUSE(Dranovik1.fPCFITE, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFITE1"))
        Apollo.ApolloAPI.sx_Seek(Dranovik1.mNumber)

        ' L is the length of the trimmed mBobId. When it is zero no item is filtered out;
        ' otherwise items whose product code starts with that text are skipped. Both passes over
        ' the items apply this same test and must stay in step, or the counted rows will not match
        ' the written ones.
        L = Len(Trim(Dranovik1.mBobId))

        Do While Apollo.ApolloAPI.sx_GetString("I_ORCAM") = Dranovik1.mNumber And Apollo.ApolloAPI.sx_Eof = 0
            l_Total = Apollo.ApolloAPI.sx_GetString("I_PRODUCT")

            ' Example: with mBobId "AB" (L = 2), product "AB10" is skipped and "XY10" is counted.
            If L = 0 Then
                ll = ll + 1
            ElseIf Not Mid(l_Total, 1, L) = Trim(Dranovik1.mBobId) Then
                ll = ll + 1
            End If

            Apollo.ApolloAPI.sx_Skip(1)
        Loop

        Apollo.ApolloAPI.sx_Close()

        With FpSpread1
            .Sheets.Item(0).ColumnCount = 12
            ' The 20 spare rows cover the 14 rows above the items, the empty row after them and
            ' the totals row: with 3 items the last row used is index 18, inside a count of 23.
            .Sheets.Item(0).RowCount = ll + 20

            .Sheets.Item(0).Rows.Item(0).Height = 45
            .Sheets.Item(0).Columns.Item(0).Width = 150
            .Sheets.Item(0).Columns.Item(1).Width = 250
            .Sheets.Item(0).Columns.Item(2).Width = 55
            .Sheets.Item(0).Columns.Item(3).Width = 90
            .Sheets.Item(0).Columns.Item(4).Width = 90
            .Sheets.Item(0).Columns.Item(5).Width = 90
            .Sheets.Item(0).Columns.Item(6).Width = 90
            .Sheets.Item(0).Columns.Item(7).Width = 90
            .Sheets.Item(0).Columns.Item(8).Width = 90
            .Sheets.Item(0).Columns.Item(9).Width = 90
            .Sheets.Item(0).Columns.Item(11).Width = 65
            .Sheets.Item(0).Columns.Item(10).Width = 90

            .Sheets.Item(0).Columns.Item(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Sheets.Item(0).Columns.Item(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Sheets.Item(0).Columns.Item(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Columns.Item(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center


            ' Rows 0 to 10 hold the header block: company name in row 0, quote labels in rows 1 to
            ' 5 and copper price labels from row 7.
            .Sheets.Item(0).Cells(0, cA).Text = Dranovik1.mCompany

            .Sheets.Item(0).Cells(1, cA).Text = "Código de Cliente"
            .Sheets.Item(0).Cells(2, cA).Text = "Nome do Cliente"
            .Sheets.Item(0).Cells(3, cA).Text = "Nº Orçamento"
            .Sheets.Item(0).Cells(4, cA).Text = "Data"
            .Sheets.Item(0).Cells(5, cA).Text = "Validade"

            .Sheets.Item(0).Cells(7, cA).Text = "Preço do Cobre (Orçamento)"
            .Sheets.Item(0).Cells(8, cA).Text = "Preço do Cobre (Actual)"

            .Sheets.Item(0).Cells(7, cA).Locked = False
            .Sheets.Item(0).Cells(8, cA).Locked = True

            .Sheets.Item(0).Cells(7, cA).BackColor = Color.LightCyan
            .Sheets.Item(0).Cells(8, cA).BackColor = Color.LightCyan

            .Sheets.Item(0).Cells(8, cB).BackColor = Color.Yellow
            .Sheets.Item(0).Cells(8, cB).ForeColor = Color.Red

        End With

        ' These ServicePointManager settings are process-wide and are set before the request is
        ' created so that it uses them.
        Net.ServicePointManager.Expect100Continue = True
        Net.ServicePointManager.DefaultConnectionLimit = 9999
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.SystemDefault

        Dim dT1 As Double

        Try

            Dim objRequest As Net.WebRequest
            objRequest = System.Net.WebRequest.Create("https://www.quandl.com/api/v3/datasets/LME/PR_CU/data.json?api_key=YOUR_API_KEY")
            objRequest.Credentials = System.Net.CredentialCache.DefaultCredentials

            Dim objResponse As Net.WebResponse
            ' This blocks the form load until the feed answers. A network failure ends at the Catch
            ' below, and the form opens without the current price.
            objResponse = objRequest.GetResponse()

            Dim objStream As IO.Stream
            objStream = objResponse.GetResponseStream()

            Dim objReader As New IO.StreamReader(objStream)
            Dim strValues As String = objReader.ReadToEnd()

            objReader.Close()
            objResponse.Close()

            ' The response body is split on commas without parsing its structure, so the values
            ' taken below depend only on field positions 17 and 21.
            Dim arrValues() As String = Split(strValues, ",")

            ' This takes the field at a fixed position in the comma-split response. A response with
            ' fewer than 22 fields throws here, and text that is not numeric throws at CDbl. Both end
            ' at the Catch below, as a network failure does.
            l_Total = LTrim(arrValues(21))

            ' CDbl parses with the current culture, so where that culture's decimal separator is a
            ' comma the dot in the fetched number is replaced first; for example "6512.5" becomes
            ' "6512,5".
            l_Decimal = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

            If l_Decimal = "," Then _
                l_Total = Replace(l_Total, ".", ",")

            ' l_Unit takes up to 10 characters starting at character 13 of field 17; if the
            ' request fails it stays Nothing and the label below reads just "em ".
            l_Unit = Mid(LTrim(arrValues(17)), 13, 10)

            ' dT1 stays 0 when anything in the Try fails, so the grid then shows 0 as the fetched
            ' price.
            dT1 = CDbl(l_Total)

        Catch
            MsgBox("Não foi possível obter o preço actual do cobre", MsgBoxStyle.Exclamation)
        End Try

        With FpSpread1
            ' B8 and B9 (zero-based rows 7 and 8, column B) are the two prices the item formulas
            ' multiply by; the fetched price goes to B10 and no formula reads it.
            .Sheets.Item(0).Cells(7, cB).Value = 7300.0
            .Sheets.Item(0).Cells(8, cB).Value = 7300.0

            .Sheets.Item(0).Cells(9, cA).Value = "Preço Cobre em USD"
            .Sheets.Item(0).Cells(9, cB).Value = dT1
            .Sheets.Item(0).Cells(10, cA).Value = "em " + l_Unit

            ' Rows 11 and 12 are a two-line column header; row 13 stays empty and items start at
            ' row 14, which is spreadsheet row 15.
            .Sheets.Item(0).Cells(11, cH).Text = "Valor"
            .Sheets.Item(0).Cells(11, cJ).Text = "Actual"

            .Sheets.Item(0).Cells(12, cA).Text = "Cod Produto"
            .Sheets.Item(0).Cells(12, cB).Text = "Nome Produto"
            .Sheets.Item(0).Cells(12, cC).Text = "Quant"
            .Sheets.Item(0).Cells(12, cD).Text = "Preço Unitº/Km"
            .Sheets.Item(0).Cells(12, cE).Text = "Valor s/IVA"
            .Sheets.Item(0).Cells(12, cF).Text = "Valor do Cobre"
            .Sheets.Item(0).Cells(12, cG).Text = "Kg Cobre"
            .Sheets.Item(0).Cells(12, cH).Text = "Acrescentado"
            .Sheets.Item(0).Cells(12, cI).Text = "Valor do Cobre"
            .Sheets.Item(0).Cells(12, cJ).Text = "Preço Unitª/Km"
            .Sheets.Item(0).Cells(12, cK).Text = "Valor s/IVA"
            .Sheets.Item(0).Cells(12, cL).Text = "Peso/Km"

        End With

        X = DranovikX.XUSE(Dranovik1.fPCFORC, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFORC1"))
        Apollo.ApolloAPI.sx_Seek(Dranovik1.mNumber)

        Dranovik1.mOrcam = Apollo.ApolloAPI.sx_GetString("K_ORCAM")
        l_Cliente = Apollo.ApolloAPI.sx_GetString("K_CLIENT")
        l_Nome = Apollo.ApolloAPI.sx_GetString("K_NAME")
        l_Data = Apollo.ApolloAPI.sx_GetString("K_ORC_DT")
        l_Validade = Apollo.ApolloAPI.sx_GetString("K_VALID") & " dias"

        Apollo.ApolloAPI.sx_Close()

        With FpSpread1
            .Sheets.Item(0).Cells(1, cB).Text = l_Cliente
            .Sheets.Item(0).Cells(2, cB).Text = l_Nome
            .Sheets.Item(0).Cells(3, cB).Text = Dranovik1.mOrcam
            .Sheets.Item(0).Cells(4, cB).Text = l_Data
            .Sheets.Item(0).Cells(5, cB).Text = l_Validade
        End With

        ' The second pass opens the item and product tables together; X and XY keep their handles
        ' so sx_Select can switch the current table for each lookup.
        X = DranovikX.XUSE(Dranovik1.fPCFITE, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFITE1"))

        XY = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))

        Apollo.ApolloAPI.sx_Select(X)
        Apollo.ApolloAPI.sx_Seek(Dranovik1.mNumber)
        ' X1 is the zero-based row of the next item; it only advances when an item is written, so
        ' filtered items leave no gaps.
        X1 = 14

        Do While (Apollo.ApolloAPI.sx_GetString("I_ORCAM") = Dranovik1.mNumber And Apollo.ApolloAPI.sx_Eof = 0)
            l_Total = Apollo.ApolloAPI.sx_GetString("I_PRODUCT")

            ' Same filter as the counting loop, written as its negation.
            If Not (L > 0 And Mid(l_Total, 1, L) = Trim(Dranovik1.mBobId)) Then

                ' The product table is selected only for the weight lookup. The item table is
                ' selected again before its fields are read and before sx_Skip, which must move
                ' the item table and not the product table.
                Apollo.ApolloAPI.sx_Select(XY)
                Apollo.ApolloAPI.sx_Seek(l_Total)

                If Apollo.ApolloAPI.sx_Eof = 0 Then
                    If Apollo.ApolloAPI.sx_GetString("P_CABO") = "S" Then
                        l_peso = Apollo.ApolloAPI.sx_GetDouble("P_WEIGHT") * 10
                    Else
                        l_peso = 0
                    End If
                Else
                    l_peso = 0
                End If

                Apollo.ApolloAPI.sx_Select(X)
                Dranovik1.mQuant = Apollo.ApolloAPI.sx_GetDouble("I_QUANT")
                Dranovik1.mUnit = Apollo.ApolloAPI.sx_GetDouble("I_UNIT")
                l_Cabo = Apollo.ApolloAPI.sx_GetString("I_IVA_TP")
                Dranovik1.mTaxaIva = Apollo.ApolloAPI.sx_GetDouble("I_IVA")
                Desct1 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT")
                Desct2 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT2")
                Desct3 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT3")
                Desct4 = Apollo.ApolloAPI.sx_GetDouble("I_DESCT4")
                Dranovik1.mCusto = Apollo.ApolloAPI.sx_GetDouble("I_CUSTO")
                Dranovik1.mMoeda = Apollo.ApolloAPI.sx_GetString("I_MOEDA")
                Dranovik1.mCambio = Apollo.ApolloAPI.sx_GetDouble("I_CAMBIO")
                ' xCalcItem runs before the row is written; column D reads
                ' Dranovik1.mUnitAfterDiscount after this call and scales it by 1000 to a per-km
                ' price.
                Call Dranovik1.xCalcItem(Dranovik1.mQuant, Dranovik1.mUnit, Desct1, Desct2, Desct3, Desct4, l_Cabo, Dranovik1.mTaxaIva, Dranovik1.mMoeda, Dranovik1.mCambio)

                With FpSpread1
                    ' I_PRODUCT and I_DESC_1 come from the item table, which is current again at
                    ' this point.
                    .Sheets.Item(0).Cells(X1, cA).Value = Apollo.ApolloAPI.sx_GetString("I_PRODUCT")
                    .Sheets.Item(0).Cells(X1, cB).Value = Apollo.ApolloAPI.sx_GetString("I_DESC_1")
                    .Sheets.Item(0).Cells(X1, cC).Value = Dranovik1.mQuant
                    .Sheets.Item(0).Cells(X1, cD).Value = Dranovik1.mUnitAfterDiscount * 1000

                    .Sheets.Item(0).Cells(X1, cL).Value = l_peso

                    ' l_Row turns the zero-based X1 into the one-based row number used in A1
                    ' formulas; for X1 = 14 it is "15". Str puts a leading space before positive
                    ' numbers, which LTrim removes.
                    l_Row = LTrim(Str(X1 + 1))

                    ' The formulas chain per row: E = C*D/1000, F = B8*G/1000, H = E - F, I =
                    ' B9*G/1000, K = I + H and J = K/C*1000. Example: C = 500 and D = 2000 give E
                    ' = 1000; a weight of 50 gives G = 25; with B8 = 8000 and B9 = 9000, F = 200,
                    ' H = 800, I = 225, K = 1025 and J = 2050.
                    l_Total = "+C" & l_Row & "* D" & l_Row & "/1000"

                    FpSpread1.Sheets.Item(0).Cells(X1, cE).Formula = l_Total

                    ' G is a fixed value, not a formula, so editing C in the grid changes E but
                    ' leaves the copper weight as written here.
                    FpSpread1.Sheets.Item(0).Cells(X1, cG).Value = (Dranovik1.mQuant * l_peso) / 1000

                    l_Total = "+B8 * G" & l_Row & "/1000"

                    FpSpread1.Sheets.Item(0).Cells(X1, cF).Formula = l_Total

                    l_Total = "+E" & l_Row & "- F" & l_Row

                    FpSpread1.Sheets.Item(0).Cells(X1, cH).Formula = l_Total

                    l_Total = "+B9 * G" & l_Row & "/1000"

                    FpSpread1.Sheets.Item(0).Cells(X1, cI).Formula = l_Total

                    l_Total = "+I" & l_Row & "+ H" & l_Row

                    FpSpread1.Sheets.Item(0).Cells(X1, cK).Formula = l_Total

                    ' J divides by C, so an item with quantity 0 gives a division by zero in that
                    ' cell.
                    l_Total = "+K" & l_Row & "/ C" & l_Row & "*1000"

                    FpSpread1.Sheets.Item(0).Cells(X1, cJ).Formula = l_Total

                End With

                X1 = X1 + 1

            End If

            Apollo.ApolloAPI.sx_Skip(1)
        Loop

        ' sx_CloseAll closes both tables opened for this pass.
        Apollo.ApolloAPI.sx_CloseAll()

        ' X1 is now the row after the last item, so the last item's zero-based row X1 - 1 is row X1
        ' in the formulas.
        l_Total = LTrim(Str(X1))

        ' The sums start at row 15, the first item row, and end at the last item row; X and XY are
        ' reused here to hold formula text.
        XY = "SUM(E" & "15:E" & l_Total & ")"
        X = "SUM(K" & "15:K" & l_Total & ")"

        With FpSpread1
            ' Totals go two rows below the last item, at X1 + 1, leaving row X1 empty.
            .Sheets.Item(0).Cells(X1 + 1, cD).Text = "Totais sem IVA"
            .Sheets.Item(0).Cells(X1 + 1, cE).Formula = XY
            .Sheets.Item(0).Cells(X1 + 1, cK).Formula = X
            .Sheets.Item(0).Cells(X1 + 1, cE).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Sheets.Item(0).Cells(X1 + 1, cK).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        End With

        ' This lock covers rows 0 to 10 of columns A and B, including both price cells, so B9 has
        ' to be unlocked again after it, as is done below.
        With FpSpread1.Sheets.Item(0).Cells(0, 0, 10, 1)
            .BackColor = Color.LightCyan
            .Locked = True
        End With

        With FpSpread1.Sheets.Item(0).Cells(11, 0, 12, cL)
            .BackColor = Color.LightYellow
            .Locked = True
        End With

        With FpSpread1.Sheets.Item(0).Cells(X1 + 1, 0, X1 + 1, cL)
            .BackColor = Color.LightYellow
            .Locked = True
        End With

        With FpSpread1.Sheets.Item(0).Cells(14, 0, X1 - 1, cL)
            .BackColor = Color.LightCyan
            .Locked = True
        End With

        With FpSpread1.Sheets.Item(0).Cells(14, cI, X1 - 1, cL)
            .BackColor = Color.Honeydew
            .Locked = True
        End With

        With FpSpread1.Sheets.Item(0).Cells(0, 0, 0, 0)
            .Font = New System.Drawing.Font("Arial", 18, System.Drawing.FontStyle.Bold)
            .ForeColor = Color.Red
            .Locked = True
        End With

        ' Leaves B9, the price used by column I, as the editable cell; changing it recalculates I,
        ' K and J on every item row.
        FpSpread1.Sheets.Item(0).Cells(8, cB).Locked = False

        ' One currency cell type with two decimals and the euro symbol is applied to several
        ' ranges. Each later range overwrites earlier ones on the cells they share, so the E to K
        ' range also formats G as currency.
        Dim aa As New FarPoint.Win.Spread.CellType.CurrencyCellType

        With aa
            .CurrencySymbol = "€"
            .DecimalPlaces = 2
            .FixedPoint = True
            .LeadingZero = FarPoint.Win.Spread.CellType.LeadingZero.No
            .NegativeFormat = CType(9, FarPoint.Win.Spread.CellType.CurrencyNegativeFormat)
            .NegativeRed = True
            .PositiveFormat = CType(3, FarPoint.Win.Spread.CellType.CurrencyPositiveFormat)
            .ShowCurrencySymbol = True
            .ShowSeparator = True
        End With

        Dim photoType As New FarPoint.Win.Spread.CellType.NumberCellType
        photoType.DecimalPlaces = 5

        FpSpread1.Sheets.Item(0).Cells(14, cE, X1 - 1, cF).CellType = aa
        FpSpread1.Sheets.Item(0).Cells(14, cH, X1 - 1, cK).CellType = aa

        FpSpread1.Sheets.Item(0).Cells(14, cE, X1 + 1, cK).CellType = aa

        FpSpread1.Sheets.Item(0).Cells(14, cD, X1 + 1, cD).CellType = aa

        FpSpread1.Sheets.Item(0).Cells(14, cJ, X1 + 1, cJ).CellType = aa

        Me.C1SizerLight1.ResizeFonts = False
        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Dispose closes the form and releases its controls, including the grid.
        Me.Dispose()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExcelExport()
    End Sub


    ''' <summary>
    ''' Saves the grid as an .xls named after the quote number in the user's Personal folder,
    ''' deleting any existing file of that name first, then offers to open it. The On Error handler
    ''' covers every step, so a failed delete, save or Excel start all show the same message. The
    ''' function has no return type and assigns no value, so it returns Nothing.
    ''' </summary>
    Private Function ExcelExport()

        Dim FileName As String

        On Error GoTo OpenError

        FileName = Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\" + Dranovik1.mNumber & ".xls"

        If IO.File.Exists(FileName) Then
            IO.File.Delete(FileName)
        End If

        Me.FpSpread1.SaveExcel(FileName, FarPoint.Excel.ExcelSaveFlags.NoFlagsSet)

        If MsgBox("Criou o ficheiro. Abre o Excel?", vbYesNo, "LaserWin") = vbYes Then
            ' The Excel instance is made visible and left running with the workbook open for the
            ' user.
            Dim excelApp As Microsoft.Office.Interop.Excel.Application
            excelApp = New Microsoft.Office.Interop.Excel.Application
            excelApp.Visible = True

            Dim wb As Workbook

            wb = excelApp.Workbooks.Open(FileName)

            Dim sheet As Object
            sheet = CType(wb.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)

            Exit Function

        End If

        Exit Function

OpenError:
        MsgBox("Erro de Abertura do ficheiro em Excel", MsgBoxStyle.Critical)
    End Function

End Class
