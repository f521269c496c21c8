' Loads a stored quote's item lines into a FarPoint spreadsheet so that quantities, unit prices
' and discounts can be edited and recalculated, then saved back, saved as a new quote, printed or
' exported to Excel. xLoadOrcamentoOriginal fills the sheet from the item file and writes per-row
' formulas, and CalcOrcOriginal shows the stored totals. After that, edits to the red cells reach
' xRecalc through SheetView1_CellChanged, which rewrites unit prices, refreshes the summary labels
' and redraws the pie chart. mRow is shared by every method: after loading it indexes the totals
' row, so rows 0 to mRow-2 hold item lines and row mRow-1 stays empty. mDetectChange gates
' CellChanged so that cell writes made by code do not start nested recalculations. xUpdateOrc
' writes changed values back to the same quote's lines, while xCriaNovo copies the header, notes
' and lines under a newly numbered quote.
Imports Apollo.ApolloAPI

Public Class PCFK30_Spreadsheet
    ''' <summary>
    ''' Zero-based sheet row cursor. During the load it is the row being filled; afterwards it
    ''' indexes the totals row. Every later loop uses 0 To mRow-2 for item rows and 0 To mRow-1 when
    ''' the empty separator row is included.
    ''' </summary>
    Dim mRow As Integer
    ''' <summary>
    ''' Percentage typed in sPercent, read by xRecalc and used either as a price increase or as a
    ''' target margin.
    ''' </summary>
    Dim mPercentagem As Double
    ''' <summary>
    ''' Starts False so the initial load raises no recalculation. CellChanged only calls xRecalc
    ''' while this is True, and xRecalc clears it while it writes column 5.
    ''' </summary>
    Dim mDetectChange As Boolean = False
    Dim mRedrawNow As Boolean = False
    ''' <summary>
    ''' These four hold currency, exchange rate, VAT type and VAT rate from the last item record
    ''' read at load time. xRecalc passes the currency and rate to xCalcItem for every row.
    ''' </summary>
    Dim mOrcMoeda As String
    Dim mOrcCambio As Double
    Dim mOrcIvaTp As String
    Dim mOrcTaxaIva As Integer
    ''' <summary>
    ''' Per-row VAT type and rate, sized 0..299 to match the 300 sheet rows. They are filled at load
    ''' so xRecalc can pass each row's VAT to xCalcItem.
    ''' </summary>
    Dim mLinIvaTp(299) As String
    Dim mLinTaxaIva(299) As Integer

    ''' <summary>
    ''' Loading runs while mDetectChange is still False, so filling the cells cannot trigger
    ''' xRecalc; the flag is enabled only once the sheet is complete.
    ''' </summary>
    Private Sub PCFK30_Spreadsheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sVaria.Checked = True        ' Set default
        sPercent.Text = 0
        xLoadOrcamentoOriginal()
        mDetectChange = True
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

#Region "Orçamento"
    ''' <summary>
    ''' Builds the sheet layout, fills one row per item record of quote mNumber, lays formulas for
    ''' the derived columns, adds a totals row, sets locks and then shows the stored totals. Column
    ''' indexes map to formula letters A=0 through P=15, for example F=unit price, G=discounted
    ''' price, H=PMC, I=value, J=cost and M..P=discounts.
    ''' </summary>
    Public Function xLoadOrcamentoOriginal()

        ' Attribute TEXT Types to Columns
        FpSpread1.Sheets(0).ColumnCount = 16
        ' 300 rows matches the bounds of mLinIvaTp and mLinTaxaIva.
        FpSpread1.Sheets(0).RowCount = 300
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 0).Text = "Linha"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 1).Text = "Produto"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 2).Text = "Tipo"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 3).Text = "Descrição"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 4).Text = "Quant"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 5).Text = "Prç Unitº"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 6).Text = "Prç c/Desct"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 7).Text = "PMC"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 8).Text = "Valor"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 9).Text = "Custo"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 10).Text = "Lucro"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 11).Text = "Rent"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 12).Text = "Desc 1"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 13).Text = "Desc 2"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 14).Text = "Desc 3"
        FpSpread1.Sheets(0).ColumnHeader.Cells(0, 15).Text = "Desc 4"

        ' Set Column Width
        FpSpread1.Sheets(0).Columns(0).Width = 60
        FpSpread1.Sheets(0).Columns(1).Width = 90
        FpSpread1.Sheets(0).Columns(2).Width = 40
        FpSpread1.Sheets(0).Columns(3).Width = 290
        FpSpread1.Sheets(0).Columns(4).Width = 65
        FpSpread1.Sheets(0).Columns(5).Width = 90
        FpSpread1.Sheets(0).Columns(6).Width = 90
        FpSpread1.Sheets(0).Columns(7).Width = 90
        FpSpread1.Sheets(0).Columns(8).Width = 90
        FpSpread1.Sheets(0).Columns(9).Width = 90
        FpSpread1.Sheets(0).Columns(10).Width = 90
        FpSpread1.Sheets(0).Columns(11).Width = 60
        FpSpread1.Sheets(0).Columns(12).Width = 60
        FpSpread1.Sheets(0).Columns(13).Width = 60
        FpSpread1.Sheets(0).Columns(14).Width = 60
        FpSpread1.Sheets(0).Columns(15).Width = 60

        ' Set Column Alignment
        FpSpread1.Sheets(0).Columns(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FpSpread1.Sheets(0).Columns(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        FpSpread1.Sheets(0).Columns(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        FpSpread1.Sheets(0).Columns(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right

        ' Formata Numeros para Visualização
        Dim mT1 As Object = New FarPoint.Win.Spread.CellType.TextCellType
        ' Price columns use mDec decimals, money columns use 2 and percent columns use 1. A
        ' percent cell holding 0.1 displays as 10.0%.
        Dim mDD As Object = New FarPoint.Win.Spread.CellType.NumberCellType
        mDD.DecimalPlaces = Val(mDec)
        Dim mD2 As Object = New FarPoint.Win.Spread.CellType.NumberCellType
        mD2.DecimalPlaces = 2
        Dim mP1 As Object = New FarPoint.Win.Spread.CellType.PercentCellType
        mP1.DecimalPlaces = 1
        FpSpread1.Sheets(0).Columns(0).CellType = mT1
        FpSpread1.Sheets(0).Columns(5).CellType = mDD                   ' Prç UNIT
        FpSpread1.Sheets(0).Columns(6).CellType = mDD                   ' Prç Desc
        FpSpread1.Sheets(0).Columns(7).CellType = mDD                   ' PMC
        FpSpread1.Sheets(0).Columns(8).CellType = mD2                   ' VALOR
        FpSpread1.Sheets(0).Columns(9).CellType = mD2                   ' CUSTO
        FpSpread1.Sheets(0).Columns(10).CellType = mD2                  ' LUCRO
        FpSpread1.Sheets(0).Columns(11).CellType = mP1                  ' Rent
        FpSpread1.Sheets(0).Columns(12).CellType = mP1                  ' %Desc1
        FpSpread1.Sheets(0).Columns(13).CellType = mP1                  ' %Desc2
        FpSpread1.Sheets(0).Columns(14).CellType = mP1                  ' Desc3
        FpSpread1.Sheets(0).Columns(15).CellType = mP1                  ' Desc4

        ' The loop stops at the first record whose I_ORCAM differs from mNumber, so it relies on
        ' the PCFITE1 order keeping one quote's lines next to each other after the seek.
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mNumber)
        mRow = 0
        Do While sx_GetString("I_ORCAM") = mNumber And sx_Eof = 0
            ' A record with a blank product still uses up a sheet row, because mRow advances
            ' below, so that row stays empty inside the item range.
            If Len(Trim(sx_GetString("I_PRODUCT"))) = 0 Then
            Else
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                Dim mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                Dim mDect1 = sx_GetDouble("I_DESCT")
                Dim mDect2 = sx_GetDouble("I_DESCT2")
                Dim mDect3 = sx_GetDouble("I_DESCT3")
                Dim mDect4 = sx_GetDouble("I_DESCT4")
                mCusto = sx_GetDouble("I_CUSTO")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                ' These keep the values of the last line read.
                mOrcMoeda = mMoeda
                mOrcCambio = mCambio
                mOrcIvaTp = mIvaTp
                mOrcTaxaIva = mTaxaIva
                ' xCalcItem receives the stored quantity, price, discounts, VAT and currency of
                ' the line before its cells are filled.
                xCalcItem(mQuant, mUnit, mDect1, mDect2, mDect3, mDect4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                FpSpread1.Sheets(0).Cells(mRow, 0).Value = sx_GetString("I_LINHA")
                FpSpread1.Sheets(0).Cells(mRow, 1).Value = sx_GetString("I_PRODUCT")
                FpSpread1.Sheets(0).Cells(mRow, 2).Value = sx_GetString("I_TYPE")
                FpSpread1.Sheets(0).Cells(mRow, 3).Value = sx_GetString("I_DESC_1")
                FpSpread1.Sheets(0).Cells(mRow, 4).Value = mQuant
                FpSpread1.Sheets(0).Cells(mRow, 5).Value = mUnit
                Dim mLinStr = LTrim(Str(mRow + 1))
                ' Discounts apply one after another. Row 0 gives
                ' "+F1*(1-M1)*(1-N1)*(1-O1)*(1-P1)", so a price of 100 with 10% and 5% discounts
                ' becomes 100*0.9*0.95 = 85.5.
                Dim mFormala = "+F" & mLinStr & "*(1-M" & mLinStr & ")*(1-N" & mLinStr & ")*(1-O" & mLinStr & ")*(1-P" & mLinStr & ")"
                FpSpread1.Sheets(0).Cells(mRow, 6).Formula = mFormala      ' With Cumulative Discounts
                FpSpread1.Sheets(0).Cells(mRow, 7).Value = mCusto
                mLinStr = LTrim(Str(mRow + 1))

                ' Valor = quantity × discounted price, Custo = quantity × PMC, Lucro = I − J, and
                ' Rent = 1 − J/I. For example, quantity 2, G 85.5 and PMC 60 give I 171, J 120, K
                ' 51 and Rent 1 − 120/171 ≈ 29.8%.
                mFormala = "+E" & mLinStr & "* G" & mLinStr
                FpSpread1.Sheets(0).Cells(mRow, 8).Formula = mFormala      ' Line Valor 
                mFormala = "+E" & mLinStr & "* H" & mLinStr
                FpSpread1.Sheets(0).Cells(mRow, 9).Formula = mFormala      ' Line Custo
                mFormala = "+I" & mLinStr & " - J" & mLinStr
                FpSpread1.Sheets(0).Cells(mRow, 10).Formula = mFormala      ' Line Lucro
                mFormala = "(1 - (+J" & mLinStr & " / I" & mLinStr & "))"
                FpSpread1.Sheets(0).Cells(mRow, 11).Formula = mFormala      ' Line Rent

                ' The file stores discounts as whole percentages (10 means 10%), but the percent
                ' cell needs the fraction 0.10. Every writer back to the file multiplies by 100
                ' again.
                FpSpread1.Sheets(0).Cells(mRow, 12).Value = mDect1 / 100
                FpSpread1.Sheets(0).Cells(mRow, 13).Value = mDect2 / 100
                FpSpread1.Sheets(0).Cells(mRow, 14).Value = mDect3 / 100
                FpSpread1.Sheets(0).Cells(mRow, 15).Value = mDect4 / 100
            End If
            ' Stored for every row, including skipped blank-product rows. Those rows receive the
            ' values of the previous record read, or the array defaults when no record has been
            ' read yet.
            mLinIvaTp(mRow) = mOrcIvaTp
            mLinTaxaIva(mRow) = mOrcTaxaIva
            sx_Skip(1)
            mRow = mRow + 1
        Loop
        sx_Close()

        ' Linha de Totais
        mRow = mRow + 1
        Dim mLinStr2 = LTrim(Str(mRow + 1))
        Dim mLinStr1 = LTrim(Str(mRow))
        Dim mTot1 = "SUM(I1:I" & mLinStr1 & ")"
        Dim mTot2 = "SUM(J1:J" & mLinStr1 & ")"
        Dim mTot3 = "SUM(K1:K" & mLinStr1 & ")"
        Dim mTot4 = "(1 - (+J" & mLinStr2 & " / I" & mLinStr2 & "))"
        FpSpread1.Sheets(0).Cells(mRow, 4).Text = "TOTAL"
        FpSpread1.Sheets(0).Cells(mRow, 8).Formula = mTot1
        FpSpread1.Sheets(0).Cells(mRow, 9).Formula = mTot2
        FpSpread1.Sheets(0).Cells(mRow, 10).Formula = mTot3
        FpSpread1.Sheets(0).Cells(mRow, 11).Formula = mTot4

        ' make sure things are reset each time
        FpSpread1.EditModeReplace = True

        ' Set Locks
        FpSpread1.Sheets(0).Cells(0, 0, mRow - 1, 3).Locked = True
        ' Only quantity and unit price (columns 4–5) and the four discounts (12–15) are red and
        ' unlocked for rows 0..mRow-1. Line, product, type, description and all formula columns
        ' stay locked, and the whole totals row is locked below.
        With FpSpread1.Sheets(0).Cells(0, 4, mRow - 1, 5)       ' Editable Columns
            .ForeColor = Color.Red
            .Locked = False
        End With
        FpSpread1.Sheets(0).Cells(0, 6, mRow - 1, 11).Locked = True
        With FpSpread1.Sheets(0).Cells(0, 12, mRow - 1, 15)
            .ForeColor = Color.Red
            .Locked = False
        End With
        FpSpread1.Sheets(0).Cells(mRow, 0, mRow, 15).Locked = True
        NicePanel1.HeaderText = "Orçamento: " & mNumber
        NicePanel2.HeaderText = "Orçamento: " & mNumber
        ' The labels and chart first show the totals computed for the stored quote, and xRecalc
        ' replaces them after the first edit.
        CalcOrcOriginal()
        Return Nothing
    End Function

    Private Sub btnRepoe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepoe.Click
        ' xLoadOrcamentoOriginal does not turn the flag back on, so it is turned on here after the
        ' reload.
        mDetectChange = False
        xLoadOrcamentoOriginal()
        mDetectChange = True
    End Sub

    ''' <summary>
    ''' Same export as the xExport menu handler.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExcelExport()
    End Sub

    ''' <summary>
    ''' Offers a save dialog that defaults to &lt;quote number&gt;.xls in the user's Personal folder
    ''' and saves the sheet as a filtered Excel file. It then opens that file in a visible Excel
    ''' instance. Any runtime error in saving or opening jumps to the single error message at
    ''' ExcelOpenFile.
    ''' </summary>
    Private Function ExcelExport()
        On Error GoTo ExcelOpenFile
        Dim OpenPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim OpenFile As String
        OpenFile = OpenPath & "\" & mNumber & ".xls"
        SaveFileDialog1.Title = "Guardar Orçamento em Excel"
        SaveFileDialog1.Filter = "Ficheiros xls|*.xls"
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.InitialDirectory = OpenPath
        SaveFileDialog1.FileName = mNumber & ".xls"
        Select Case SaveFileDialog1.ShowDialog
            Case Windows.Forms.DialogResult.OK
                OpenFile = SaveFileDialog1.FileName
                ' OpenFile is replaced by the path the user chose, so Excel opens exactly the file
                ' just written.
                FpSpread1.SaveExcel(OpenFile, FarPoint.Excel.ExcelSaveFlags.SaveAsFiltered)
            Case Windows.Forms.DialogResult.Cancel
                Label6.Text = "Cancelado. Ficheiro não foi guardado!"
                Exit Function
        End Select

        ' Open Excel
        Dim oExApp As Microsoft.Office.Interop.Excel.Application
        Dim oExSheet As Microsoft.Office.Interop.Excel.Worksheet
        oExApp = New Microsoft.Office.Interop.Excel.Application
        oExApp.Visible = True
        ' The instance is left running and visible for the user; the worksheet reference is not
        ' used further here.
        oExSheet = oExApp.Workbooks.Open(OpenFile).Worksheets(1)
        Exit Function
ExcelOpenFile:  MsgBox("Erro de Abertura do ficheiro em Excel", MsgBoxStyle.Critical)
        Exit Function
    End Function

    ''' <summary>
    ''' Forces the flag on before recalculating so that later cell edits keep triggering xRecalc.
    ''' xRecalc turns it off and back on itself.
    ''' </summary>
    Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
        mDetectChange = True
        xRecalc()
    End Sub

    ''' <summary>
    ''' Only updates the instructions. The percentage is applied later, when xRecalc reads sPercent.
    ''' </summary>
    Private Sub sVaria_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVaria.CheckedChanged
        If sVaria.Checked = True Then
            mMsg = "Por favor, introduza a percentagem que pretende aumentar (ou diminuir) o Preço Unitário" & vbCrLf &
                    "de todos os produtos deste Orçamento. Para alterações individuais, modifique diretamente" & vbCrLf &
                    "a folha de cálculo. Atenção: apenas as células a vermelho pode ser modificadas."
            Label4.Text = mMsg
        End If
    End Sub

    ''' <summary>
    ''' Margin mode replaces each unit price with a price derived from its PMC. The check below
    ''' requires every item row to have no discounts before that mode stays selected.
    ''' </summary>
    Private Sub sMargem_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMargem.CheckedChanged
        If sMargem.Checked = True Then
            mMsg = "Por favor, introduza a MARGEM com que pretende trabalhar." & vbCrLf &
                    "Para alterações individuais, modifique diretamente na folha de cálculo." & vbCrLf &
                    "Atenção: apenas as células a vermelho podem ser alteradas."
            Label4.Text = mMsg
            '
            ' Verify if Discounts
            '
            Dim Flag = "S"
            ' Flag becomes "N" as soon as any of the four discount cells in any item row is
            ' non-zero.
            Dim A
            For A = 0 To mRow - 2
                If FpSpread1.Sheets(0).Cells(A, 12).Value <> 0.0 Then Flag = "N"
                If FpSpread1.Sheets(0).Cells(A, 13).Value <> 0.0 Then Flag = "N"
                If FpSpread1.Sheets(0).Cells(A, 14).Value <> 0.0 Then Flag = "N"
                If FpSpread1.Sheets(0).Cells(A, 15).Value <> 0.0 Then Flag = "N"
            Next
            If Flag = "N" Then                  ' There are Discounts. Offer option to Remove
                mMsg = "Esta opção só é possível em Orçamentos em que todas as linhas" & vbCrLf &
                        "usam Preços Líquidos (sem descontos). Quer limpar os descontos?"
                Dim mAns = MsgBox(mMsg, MsgBoxStyle.YesNo)
                ' Switches back to percentage mode whatever the answer, so margin mode stays
                ' selected only when the check finds no discounts.
                sVaria.Checked = True
                If mAns = vbNo Then Exit Sub
                ' Clearing runs through mRow-1, one row further than the check, so it also covers
                ' the empty separator row. xRecalc then recalculates in percentage mode.
                For A = 0 To mRow - 1
                    FpSpread1.Sheets(0).Cells(A, 12).Value = 0.0
                    FpSpread1.Sheets(0).Cells(A, 13).Value = 0.0
                    FpSpread1.Sheets(0).Cells(A, 14).Value = 0.0
                    FpSpread1.Sheets(0).Cells(A, 15).Value = 0.0
                Next
                xRecalc()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires on cell edits in the sheet. Only the editable columns matter: discounts 12–15 and
    ''' quantity/price 4–5. Changes in any other column are ignored.
    ''' </summary>
    Private Sub SheetView1_CellChanged(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.SheetViewEventArgs) Handles SheetView1.CellChanged
        Dim mColChanged
        mColChanged = e.Column
        If mColChanged = 12 Or       ' % de Desconto 1
            mColChanged = 13 Or      ' % de Desconto 2
            mColChanged = 14 Or
            mColChanged = 15 Then
            If mDetectChange = True Then xRecalc()             ' Recalcula Linhas
        End If
        If mColChanged = 4 Or mColChanged = 5 Then       ' QUANTIDADE OU PRECO
            ' Commits the edit in progress so that xRecalc's GetValue sees the new quantity or
            ' price.
            FpSpread1.Update()             ' Update what I have so far 
            If mDetectChange = True Then xRecalc()             ' Recalcula Linhas
        End If
    End Sub

    ''' <summary>
    ''' Applies the sPercent value to every item row's unit price, refreshes each line through
    ''' xCalcItem, and accumulates gross, net, discount, VAT and cost totals. It then updates the
    ''' labels and chart and resets the inputs. A percentage is therefore applied once per call, and
    ''' a call with 0 in percentage mode leaves prices unchanged apart from rounding to mDec.
    ''' </summary>
    Public Function xRecalc()
        mDetectChange = False
        mPercentagem = sPercent.Text
        ' In percentage mode, 5 gives mUpPercent 1.05, so a unit price of 20 becomes 21. In margin
        ' mode, 25 gives mDiminui 0.75, so a PMC of 30 becomes a price of 40, making cost 75% of
        ' price. A margin of 0 sets every price equal to its PMC.
        Dim mUpPercent = (100.0 + Val(mPercentagem)) / 100
        Dim mDiminui = 1.0 - (Val(mPercentagem) / 100)
        mTotGross = 0                   ' Reset Cumulatives
        mTotLiq = 0
        mTotDesct = 0
        mTotIva = 0
        mTotComIva = 0
        mTotCusto = 0
        Dim A
        For A = 0 To mRow - 2
            ' Column 6 is read before column 5 is rewritten, so mUnitAfterD holds the formula
            ' result based on the old unit price.
            Dim mQuant = FpSpread1.ActiveSheet.GetValue(A, 4)                     ' Quantidade
            Dim mUnit = FpSpread1.ActiveSheet.GetValue(A, 5)                      ' Preco Unitario
            Dim mUnitAfterD = FpSpread1.ActiveSheet.GetValue(A, 6)               ' Prec C/Desconto
            Dim mPMC = FpSpread1.ActiveSheet.GetValue(A, 7)                     ' PMC
            Dim mNewUnit
            If sVaria.Checked = True Then
                mNewUnit = Round(mUnit * mUpPercent, mDec)
            Else
                mNewUnit = Round(mPMC / mDiminui, mDec)
            End If
            ' Writing only when the price differs avoids needless cell writes. Because
            ' mDetectChange is False here, the write cannot re-enter xRecalc through CellChanged.
            If mNewUnit <> mUnit Then FpSpread1.Sheets(0).Cells(A, 5).Value = mNewUnit    ' Updates New Value
            ' Discount fractions are converted back to whole percentages, the form xCalcItem
            ' received at load time.
            Dim mDect1 = FpSpread1.ActiveSheet.GetValue(A, 12) * 100
            Dim mDect2 = FpSpread1.ActiveSheet.GetValue(A, 13) * 100
            Dim mDect3 = FpSpread1.ActiveSheet.GetValue(A, 14) * 100
            Dim mDect4 = FpSpread1.ActiveSheet.GetValue(A, 15) * 100
            xCalcItem(mQuant, mNewUnit, mDect1, mDect2, mDect3, mDect4, mLinIvaTp(A), mLinTaxaIva(A), mOrcMoeda, mOrcCambio)
            ' Gross and cost totals use quantity times the new price and the PMC. Net, discount
            ' and VAT totals use mUnitAfterDiscount, mDesctAmt and mIvaAmt as they stand after the
            ' xCalcItem call for this row.
            mTotGross = mTotGross + Round(mQuant * mNewUnit, mDec)
            mTotLiq = mTotLiq + Round(mQuant * mUnitAfterDiscount, mDec)
            mTotDesct = mTotDesct + Round(mQuant * mDesctAmt, mDec)
            mTotIva = mTotIva + mIvaAmt
            mTotCusto = mTotCusto + Round(mQuant * mPMC, mDec)
        Next
        ' Lets the totals row formulas pick up the rewritten unit prices.
        FpSpread1.Update()             ' Ensures Totals are UPDATED

        ' Totals
        mTotComIva = (mTotLiq + mTotIva)
        mTotLucro = mTotLiq - mTotCusto
        ' Margin as a percentage of net. A net of 1000 with a cost of 750 gives (1 − 0.75) × 100 =
        ' 25.00.
        mMargem = (1 - (mTotCusto / mTotLiq)) * 100
        mMargem = Round(mMargem, 2)

        ' The pie shows Dranovik1.mMargem and its remainder to 100, so the two slices always add
        ' to 100.
        Dim mPVariable As Double() = {(100 - Dranovik1.mMargem), Dranovik1.mMargem}
        sGraph.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        sGraph.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        sGraph.Series("Series1").LabelFormat = "###.##"
        sGraph.Series("Series1").ShowLabelAsValue = True
        sGraph.Legends("Default").Enabled = False
        Dim mAValues() As String = {"Custo", "Lucro"}
        ' The two values are bound in order to the x labels "Custo" and "Lucro".
        sGraph.Series("Series1").Points.DataBindXY(mAValues, mPVariable)
        sGraph.DataBind()
        sGraph.Refresh()

        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"
        ' The message only appears when a non-zero percentage was applied, and it names the mode
        ' that was active.
        If mPercentagem <> 0 Then
            If sVaria.Checked = True Then
                MsgBox("Preços Unitários ajustados em todos os produtos " & Trim(mPercentagem) & " %")
            Else
                MsgBox("Margem ajustada em todos os produtos " & Trim(mPercentagem) & " %")
            End If
        End If
        ' Resetting to 0 and percentage mode means a later cell edit recalculates without
        ' reapplying the same percentage. The flag is turned back on last, after all cell writes.
        sPercent.Text = 0        ' Default
        sVaria.Checked = True
        mDetectChange = True
        ' A negative margin, meaning cost above net, raises a warning after the normal refresh has
        ' completed.
        If mMargem < 0.0 Then MsgBox("Atenção: Rentabilidade menor que Zero!", MsgBoxStyle.Exclamation, mSystemName)
        Return Nothing
    End Function

    Private Function CalcOrcOriginal()
        ' Totals here come from Dranovik1.xCalcOrcCli for the stored quote mNumber, not from the
        ' sheet.
        Dranovik1.xCalcOrcCli(mNumber)
        TotGross.Text = Format(mTotGross, "###,###,##0.00")
        TotDesct.Text = Format(mTotDesct, "###,###,##0.00")
        TotLiq.Text = Format(mTotLiq, "###,###,##0.00")
        Iva.Text = Format(mTotIva, "###,###,##0.00")
        TotComIva.Text = Format(mTotComIva, "###,###,##0.00")
        Custo.Text = Format(mTotCusto, "###,###,##0.00")
        Lucro.Text = Format(mTotLucro, "###,###,##0.00")
        Margem.Text = Format(mMargem, "###0.00") & " %"
        ' Rounding happens after Margem.Text has been formatted, so it affects only later readers
        ' of mMargem.
        mMargem = Round(mMargem, 2)
        Dim mPValues() As Double = {(100 - Dranovik1.mMargem), Dranovik1.mMargem}
        sGraph.AntiAliasing = Dundas.Charting.WinControl.AntiAliasing.All
        sGraph.TextAntiAliasingQuality = Dundas.Charting.WinControl.TextAntiAliasingQuality.High
        sGraph.Series("Series1").LabelFormat = ("###.##")
        sGraph.Series("Series1").ShowLabelAsValue = True
        sGraph.Legends("Default").Enabled = False
        Dim Aval() As String = {"Custo", "Lucro"}
        sGraph.Series("Series1").Points.DataBindXY(Aval, mPValues)
        sGraph.DataBind()
        sGraph.Refresh()
    End Function

    ''' <summary>
    ''' Same action as the xForçaPMC menu handler.
    ''' </summary>
    Private Sub btnPMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPMC.Click
        xSetPMCs()
    End Sub

    ''' <summary>
    ''' After confirmation, looks up each item row's product code in the product file and writes its
    ''' P_EPMC into the unit price column, then calls xRecalc, which also applies whatever sPercent
    ''' and mode are set. A blank code or a code not found in the file writes 0 as the unit price.
    ''' </summary>
    Function xSetPMCs()
        mMsg = "Esta opção substitui todos os preços unitários com os Preços Médios de Custo Actuais." & vbCrLf &
                "Quer fazer a substituição??"
        If MsgBox(mMsg, MsgBoxStyle.YesNo) = vbYes Then
            XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            Dim A
            For A = 0 To mRow - 2
                Dim mCodigo = Trim(CStr(FpSpread1.Sheets(0).Cells(A, 1).Value))
                Dim mPMCNew As Double = 0
                If Trim(mCodigo) <> "" Then
                    sx_Seek(mCodigo)
                    If sx_Found() <> 0 Then
                        mPMCNew = sx_GetDouble("P_EPMC")
                    End If
                End If
                ' Kept False for every write so that CellChanged does not recalculate once per
                ' row; the single xRecalc afterwards turns the flag back on.
                mDetectChange = False
                FpSpread1.Sheets(0).Cells(A, 5).Value = mPMCNew
            Next
            sx_Close()
            xRecalc()
        End If
    End Function

    Private Sub xRecalcula_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xRecalcula.Click
        xRecalc()
    End Sub

    ''' <summary>
    ''' Same reload sequence as btnRepoe_Click, reached from the menu.
    ''' </summary>
    Private Sub xRepoe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xRepoe.Click
        mDetectChange = False
        xLoadOrcamentoOriginal()
        mDetectChange = True
    End Sub

    Private Sub xForçaPMC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xForçaPMC.Click
        xSetPMCs()
    End Sub

    Private Sub xSalvaOrc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xSalvaOrc.Click


    End Sub

    Private Sub xExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xExport.Click
        ExcelExport()
    End Sub

    Private Sub xPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xPrint.Click
        xPrintOrc()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xPrintOrc()
    End Sub

    ''' <summary>
    ''' Prints columns 0–15 in landscape with a preview and a print dialog. The range reaches three
    ''' rows past the totals row, so for 3 items (mRow 4) it prints rows 0–7.
    ''' </summary>
    Public Function xPrintOrc()
        Dim PrintMargin As New FarPoint.Win.Spread.PrintMargin
        PrintMargin.Left = 30
        PrintMargin.Right = 10
        PrintMargin.Top = 50
        PrintMargin.Bottom = 40
        Dim PrintInfo As New FarPoint.Win.Spread.PrintInfo
        With PrintInfo
            .PrintType = FarPoint.Win.Spread.PrintType.CellRange
            .ColStart = 0
            .ColEnd = 15
            .RowStart = 0
            .RowEnd = mRow + 3
            .Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape
            .ShowPrintDialog = True
            .Header = "Orçamento " & mNumber
            .JobName = "Imprime Orçamento"
            .Margin = PrintMargin
            .Preview = True
            .UseSmartPrint = True
        End With
        FpSpread1.Sheets(0).PrintInfo = PrintInfo
        FpSpread1.PrintSheet(0)
        Return Nothing
    End Function

    ''' <summary>
    ''' The form is disposed after xCriaNovo returns, whether or not the user confirmed.
    ''' </summary>
    Private Sub xCriaNovoOrc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xCriaNovoOrc.Click
        xCriaNovo()
        Me.Dispose()
    End Sub

    Private Sub btnCriaNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriaNovo.Click
        xCriaNovo()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The form is disposed after xUpdateOrc returns, whether or not the user confirmed.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        xUpdateOrc()
        Me.Dispose()

    End Sub

    Private Sub xAtualizaOrc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xAtualizaOrc.Click
        xUpdateOrc()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Takes the next quote number from the configuration file and copies the current quote's
    ''' header and notes under that number. It then writes one new item line per sheet row, taking
    ''' quantity, price and discounts from the sheet and the remaining fields from the original line
    ''' when it exists. Nothing is written if the user declines or the original header is not found;
    ''' the number is still consumed once the first block runs.
    ''' </summary>
    Public Function xCriaNovo()
        If MessageBox.Show("Tem a certeza que quer criar um novo Orçamento?", "Cria Orçamento", MessageBoxButtons.YesNo) = DialogResult.Yes Then

            ' The While body runs exactly once, because Wopen is set to False inside it.
            Dim mNewNum As String = "XXXXXXXX"
            Dim Wopen As Boolean = True
            While Wopen = True
                XUSE(fPCFCNF, "RW")
                sx_GoTop()
                Dim mNum = sx_GetString("R_QUOTNUM")
                ' The number keeps its first three characters and treats characters 4–8 as a
                ' counter. For XYZ00041 the counter is 41, 100001 + 41 = 100042, characters 2–6
                ' give 00042, and the result is XYZ00042. A counter of 99999 yields 00000.
                Dim mNumP = Mid(mNum, 4, 5)
                Dim mNumR = CInt(mNumP)
                Dim mNumE = Mid(mNum, 1, 3) & Mid(100001 + mNumR, 2, 5)
                ' The incremented number is committed before any quote data is written, so it is
                ' reserved even if the copy does not finish.
                sx_PutString("R_QUOTNUM", mNumE)
                sx_Commit()
                sx_Close()
                Wopen = False
                mNewNum = mNumE
            End While
            '
            XUSE(fPCFORC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFORC1"))
            sx_Seek(mNumber)
            If sx_Eof() = 0 Then
                Dim mCli = sx_GetString("K_CLIENT")
                Dim mName = sx_GetString("K_NAME")
                Dim mOrcDT = xx_GetDateString("K_ORC_DT")
                Dim mPedeDT = xx_GetDateString("K_PEDE_DT")
                Dim mValid = sx_GetDouble("K_VALID")
                Dim mPrazoEnt = sx_GetDouble("K_PRAZOENT")
                Dim mValidD = DateAdd(DateInterval.Day, Int(mValid), DateValue(mOrcDT))
                Dim mPrazoEntD = DateAdd(DateInterval.Day, Int(mPrazoEnt), DateValue(mOrcDT))
                Dim mContact = sx_GetString("K_CONTACT")
                Dim mEmail = sx_GetString("K_EMAIL")
                Dim mPhone = sx_GetString("K_PHONE")
                Dim mFax = sx_GetString("K_FAX")
                Dim mPp = sx_GetDouble("K_DAYS_PP")
                Dim mVend = sx_GetString("K_VEND")
                Dim mDept = sx_GetString("K_DEPT")
                Dim mObra = sx_GetString("K_OBRA")
                Dim mRef = sx_GetString("K_REF")
                Dim mComm1 = sx_GetString("K_COMM_1")
                Dim mComm2 = sx_GetString("K_COMM_2")
                Dim mComm3 = sx_GetString("K_COMM_3")
                Dim mCambio = sx_GetDouble("K_CAMBIO")
                Dim mMoeda = sx_GetString("K_MOEDA")
                Dim mAddr1 = sx_GetString("K_ADDR_1")
                Dim mAddr2 = sx_GetString("K_ADDR_2")
                Dim mCity = sx_GetString("K_CITY")
                Dim mPostal = sx_GetString("K_POSTAL")
                Dim mPtlNm = sx_GetString("K_PTL_NM")
                Dim mCountry = sx_GetString("K_COUNTRY")
                Dim mMovel = sx_GetString("K_MOVEL")
                Dim mMovelSts = sx_GetString("K_ML_ST")
                Dim mMovelDT = xx_GetDateString("K_ML_DATE")
                Dim mMovelHr = sx_GetString("K_ML_HOUR")
                Dim mMovelOper = sx_GetString("K_ML_OPER")
                Dim mMovelMail = sx_GetString("K_ML_EMAIL")
                Dim mSinis
                sx_Close()
                ' 
                '  Write the Header
                '
                xGetNotes("O", mNumber)         ' Reads Notes in mNotesText
                xCalcOrcCli(mNewNum)
                '
                XUSE(fPCFORC, "RW")
                ' The new header keeps the original client, contact, address and terms. It takes
                ' today's date as quote and status date, status "A", K_TAXA "C", and the current
                ' operator mOperID.
                sx_AppendBlank()
                sx_Rlock(sx_RecNo)          ' Make it Visible to other Stations
                sx_PutString("K_CLIENT", mCli)
                sx_PutString("K_NAME", mName)
                sx_PutString("K_ORCAM", mNewNum)
                sx_PutDateString("K_ORC_DT", Today)
                sx_PutDateString("K_PEDE_DT", mPedeDT)
                sx_PutString("K_STATUS", "A")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutDouble("K_VALID", mValid)
                sx_PutDouble("K_PRAZOENT", mPrazoEnt)
                sx_PutString("K_CONTACT", mContact)
                sx_PutString("K_EMAIL", LCase(mEmail))
                sx_PutString("K_PHONE", LCase(mEmail))
                sx_PutString("K_FAX", mEmail)
                sx_PutDouble("K_DAYS_PP", mPp)
                sx_PutString("K_VEND", mVend)
                sx_PutString("K_OPER", mOperID)
                sx_PutString("K_DEPT", mDept)
                sx_PutString("K_OBRA", mObra)
                sx_PutString("K_REF", mRef)
                sx_PutString("K_COMM_1", mComm1)
                sx_PutString("K_COMM_2", mComm2)
                sx_PutString("K_COMM_3", mComm3)
                sx_PutDouble("K_CAMBIO", mCambio)
                sx_PutString("K_MOEDA", mMoeda)
                sx_PutString("K_TAXA", "C")
                sx_PutDouble("K_ROUND", 2)            ' Arredonda Default a 2 Casas Dec.
                sx_PutString("K_ADDR_1", mAddr1)
                sx_PutString("K_ADDR_2", mAddr2)
                sx_PutString("K_CITY", mCity)
                sx_PutString("K_POSTAL", mPostal)
                sx_PutString("K_PTL_NM", mPtlNm)
                sx_PutString("K_COUNTRY", mCountry)
                ' These second writes of K_PHONE and K_FAX replace the values put earlier in the
                ' same record.
                sx_PutString("K_PHONE", mPhone)
                sx_PutString("K_FAX", mFax)
                sx_PutString("K_MOVEL", mMovel)
                sx_PutString("K_SIN", mSinis)
                ' Keeps the new header's record number in the module-level mOrcRec before the file
                ' is closed.
                mOrcRec = sx_RecNo()       ' Record number
                sx_Commit()
                sx_Unlock(sx_RecNo)        ' Make it Visible to other Stations
                sx_Close()


                ' Notes read from the original quote by xGetNotes are saved under the new number.
                xSaveNotes("O", mNewNum, Trim(mNotesText))
                '
                '  NOVAMENTE CRIA LINHAS DE ITENS
                '
                Dim mCont1 = 0
                XUSE(fPCFITE, "RW")
                sx_SetOrder(sx_TagArea("PCFITE1"))
                Dim A
                ' Rows 0..mRow-2 include any blank-product rows left empty at load, and each of
                ' them is also appended as a line.
                For A = 0 To mRow - 2
                    Dim mXLinha = FpSpread1.ActiveSheet.GetValue(A, 0)       ' Linha
                    Dim mXProd = FpSpread1.ActiveSheet.GetValue(A, 1)        ' Codigo
                    Dim mXDesc1 = FpSpread1.ActiveSheet.GetValue(A, 3)        ' Descricao
                    Dim mXQuant = FpSpread1.ActiveSheet.GetValue(A, 4)       ' Quantidade
                    Dim mXUnit = FpSpread1.ActiveSheet.GetValue(A, 5)        ' Preco
                    Dim mXDct1 = FpSpread1.ActiveSheet.GetValue(A, 12) * 100        ' Desconto1
                    Dim mXDct2 = FpSpread1.ActiveSheet.GetValue(A, 13) * 100        ' Desconto2
                    Dim mXDct3 = FpSpread1.ActiveSheet.GetValue(A, 14) * 100        ' Desconto3
                    Dim mXDct4 = FpSpread1.ActiveSheet.GetValue(A, 15) * 100        ' Desconto4
                    ' These start as Nothing and stay so when no matching original line is found.
                    ' mPrazoEnt, mMoeda, mCambio and mVend then keep the values read from the
                    ' header.
                    Dim mXDesc2 = Nothing, mXDesc3 = Nothing, mXDesc4 = Nothing, mXIva = Nothing, mXIvaTp = Nothing, mXUn = Nothing, mXKm = Nothing, mXEmbala = Nothing, mXCusto = Nothing, mXObs = Nothing, mXObsExt = Nothing, mXTaxa = Nothing, mXRound = Nothing, mXEcoValor = Nothing
                    ' The key concatenates quote number, line and product. The lookup uses the
                    ' original quote, so each sheet row is matched to the line it was loaded from.
                    sx_Seek(mNumber & mXLinha & mXProd)       ' Already exists a record?
                    If sx_Eof = 0 Then
                        '
                        '   Copy the remaining fields from the original line
                        '
                        mXDesc2 = sx_GetString("I_DESC_2")
                        mXDesc3 = sx_GetString("I_DESC_3")
                        mXDesc4 = sx_GetString("I_DESC_4")
                        mPrazoEnt = sx_GetDouble("I_PRAZOENT")
                        mXIva = sx_GetDouble("I_IVA")
                        mXIvaTp = sx_GetString("I_IVA_TP")
                        mXUn = sx_GetString("I_UN")
                        mXKm = sx_GetString("I_KM")
                        mXEmbala = sx_GetString("I_EMBALA")
                        mXCusto = sx_GetDouble("I_CUSTO")
                        mXObs = Trim(sx_GetString("I_OBS"))
                        mXObsExt = Trim(sx_GetString("I_OBS_EXT"))
                        mMoeda = sx_GetString("I_MOEDA")
                        mCambio = sx_GetDouble("I_CAMBIO")
                        mVend = sx_GetString("I_VEND")
                        mXTaxa = sx_GetString("I_TAXA")
                        mXRound = sx_GetInteger("I_ROUND")
                        mXEcoValor = sx_GetDouble("I_ECOVALOR")
                    End If
                    sx_AppendBlank()
                    sx_Rlock(sx_RecNo)                      ' Make VISIBLE NOW
                    sx_PutString("I_ORCAM", mNewNum)
                    sx_PutString("I_CLIENT", mCli)
                    sx_PutString("I_PRODUCT", mXProd)
                    sx_PutString("I_DESC_1", mXDesc1)
                    sx_PutString("I_LINHA", mXLinha)
                    ' Every copied line is written with type "N", whatever the original I_TYPE
                    ' was.
                    sx_PutString("I_TYPE", "N")
                    sx_PutDouble("I_QUANT", mXQuant)
                    sx_PutDouble("I_UNIT", mXUnit)
                    sx_PutDouble("I_DESCT", mXDct1)
                    sx_PutDouble("I_DESCT2", mXDct2)
                    sx_PutDouble("I_DESCT3", mXDct3)
                    sx_PutDouble("I_DESCT4", mXDct4)
                    sx_PutString("I_DESC_2", mXDesc2)
                    sx_PutString("I_DESC_3", mXDesc3)
                    sx_PutString("I_DESC_4", mXDesc4)
                    sx_PutDouble("I_PRAZOENT", mPrazoEnt)
                    sx_PutDouble("I_IVA", mXIva)
                    sx_PutString("I_IVA_TP", mXIvaTp)
                    sx_PutString("I_UN", mXUn)
                    sx_PutString("I_KM", mXKm)
                    sx_PutString("I_EMBALA", mXEmbala)
                    sx_PutDouble("I_CUSTO", mXCusto)
                    sx_PutString("I_OBS", mXObs)
                    sx_PutString("I_OBS_EXT", mXObsExt)
                    sx_PutString("I_VEND", Dranovik1.mVend)
                    sx_PutString("I_MOEDA", Dranovik1.mMoeda)
                    sx_PutDouble("I_CAMBIO", Dranovik1.mCambio)
                    sx_PutString("I_TAXA", mXTaxa)
                    sx_PutInteger("I_ROUND", mXRound)
                    sx_PutDateString("I_DATE", Today)
                    sx_PutString("I_FLAG", "C")                    ' Line Changed on Client
                    sx_PutString("I_STATUS", "A")
                    sx_PutDouble("I_ECOVALOR", mXEcoValor)
                    ' xCalcItem gets the currency and rate read from the source line, while
                    ' I_MOEDA and I_CAMBIO above are stored from Dranovik1.
                    xCalcItem(mXQuant, mXUnit, mXDct1, mXDct2, mXDct3, mXDct4, mXIvaTp, mXIva, mMoeda, mCambio)
                    mCont1 = mCont1 + 1
                Next
                sx_Close()
                MsgBox("Novo orçamento " & mNewNum & " foi criado com sucesso", MsgBoxStyle.Exclamation, mSystemName)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' After confirmation, finds each item row's original line by quote number, line and product.
    ''' It rewrites quantity, price and the four discounts only when at least one of them differs
    ''' from the stored value, and finally reports whether anything changed.
    ''' </summary>
    Public Function xUpdateOrc()
        If MessageBox.Show("Tem a certeza que quer actualizar o Orçamento?", "Actualiza Orçamento", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dim mUpdate = 0
            XUSE(fPCFITE, "RW")
            sx_SetOrder(sx_TagArea("PCFITE1"))
            Dim Z
            For Z = 0 To mRow - 2
                Dim mXLinha = FpSpread1.ActiveSheet.GetValue(Z, 0)       ' Linha
                Dim mXProd = FpSpread1.ActiveSheet.GetValue(Z, 1)        ' Codigo
                Dim mXQuant = FpSpread1.ActiveSheet.GetValue(Z, 4)       ' Quantidade
                Dim mXUnit = FpSpread1.ActiveSheet.GetValue(Z, 5)        ' Preco
                ' Multiplying by 100 returns discounts to the whole-percent form stored in the
                ' file, so the comparison below is made in the same units.
                Dim mXDct1 = FpSpread1.ActiveSheet.GetValue(Z, 12) * 100        ' Desconto1
                Dim mXDct2 = FpSpread1.ActiveSheet.GetValue(Z, 13) * 100        ' Desconto2
                Dim mXDct3 = FpSpread1.ActiveSheet.GetValue(Z, 14) * 100        ' Desconto3
                Dim mXDct4 = FpSpread1.ActiveSheet.GetValue(Z, 15) * 100        ' Desconto4
                Dim mKey1 = mNumber & mXLinha & mXProd
                sx_Seek(mKey1)
                If sx_Eof = 0 Then
                    ' Any single difference among the six values rewrites all six and sets
                    ' mUpdate, which selects the final message.
                    If mXQuant <> sx_GetDouble("I_QUANT") Or
                        mXUnit <> sx_GetDouble("I_UNIT") Or
                        mXDct1 <> sx_GetDouble("I_DESCT") Or
                        mXDct2 <> sx_GetDouble("I_DESCT2") Or
                        mXDct3 <> sx_GetDouble("I_DESCT3") Or
                        mXDct4 <> sx_GetDouble("I_DESCT4") Then
                        sx_Rlock(sx_RecNo)
                        sx_PutDouble("I_QUANT", mXQuant)
                        sx_PutDouble("I_UNIT", mXUnit)
                        sx_PutDouble("I_DESCT", mXDct1)
                        sx_PutDouble("I_DESCT2", mXDct2)
                        sx_PutDouble("I_DESCT3", mXDct3)
                        sx_PutDouble("I_DESCT4", mXDct4)
                        mUpdate = 1
                    End If
                Else
                    ' A sheet row with no matching line shows this message for that row and is
                    ' skipped; the loop continues with the next row.
                    MsgBox("Adição de linhas suplementares não está implementado " & mKey1, MsgBoxStyle.Critical, mSystemName)
                End If
            Next
            sx_Close()
            If mUpdate = 0 Then
                MsgBox("Nada foi alterado", MsgBoxStyle.Information, mSystemName)
            Else
                MsgBox("Orçamento foi actualizado com sucesso", MsgBoxStyle.Exclamation, mSystemName)
            End If
        End If
        Return Nothing
    End Function
#End Region
End Class
