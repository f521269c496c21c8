' Loads a supplier price table from an Excel workbook into a FarPoint spread grid, then walks its
' rows to update, and sometimes add, records in the products table PCFPRO through the Apollo xBase
' API. Each processed row also gets a result row in a temporary DBF that a printed report lists.
' btnFileDialog_Click sets the column types and headings and the module-level nCols and nRows, and
' only then enables the update button. btnActualiza_Click reads those counts to decide which
' columns exist, and calls xCriaTempFile before opening the temporary table. The panel shown at
' the end leads to buttonYes_Click, which points the shared report globals at CR_PCFACP.rpt.
' Throughout, one particular value of mContrib selects a narrow three-column layout that touches
' only the first sale price; any other value uses the wide layout.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions
Imports System.IO

Public Class PCFACP_Actualiza_Produtos_Excel

    ''' <summary>
    ''' Path without extension of the temporary result table. It is set in btnActualiza_Click and
    ''' passed to xCriaTempFile, which adds ".DBF" and ".CDX" to it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Non-empty column count of the loaded sheet. btnActualiza_Click tests it (nCols &gt; 4 …
    ''' nCols &gt; 13) to decide which optional columns are read and written. It keeps the last
    ''' counted value even for a rejected sheet, but the update button stays disabled in that case.
    ''' </summary>
    Dim nCols As Double
    ''' <summary>
    ''' Non-empty row count of the loaded sheet; it sets the upper bound of the row loop in
    ''' btnActualiza_Click.
    ''' </summary>
    Dim nRows As Double

    ''' <summary>
    ''' Builds the help text in Dranovik1.mMsg, with wording that depends on mContrib, shows it in
    ''' Label02, and puts the matching options and buttons in their starting state.
    ''' </summary>
    Private Sub PCFACP_Actualiza_Produtos_Excel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' NicePanel1 is the print-confirmation panel; it stays hidden until an update run
        ' finishes.
        NicePanel1.Hide()

        Dranovik1.mMsg = ""

        ' For this mContrib value the text describes a three-column sheet and the per-pack
        ' checkbox sDivide is hidden. This matches btnActualiza_Click, where that branch never
        ' divides by the pack size.
        If Trim(mContrib) = "510297145" Then
            Dranovik1.mMsg += "Esta ecrã permite seleccionar uma tabela de preços em Excel e usar os dados contidos "
            Dranovik1.mMsg += "nessa folha de cálculo para actualizar os campos PREÇO DE VENDA 1 no ficheiro de Produtos (PCFPRO)."
            Dranovik1.mMsg += vbCrLf + vbCrLf
            Dranovik1.mMsg += "As folhas de cálculo, em formato XLS, enviadas pelos fornecedores para esta finalidade, devem obedecer a um formato standard: "
            Dranovik1.mMsg += "Coluna 1 = Referência de Fornecedor, Coluna 2 = Descrição do Produto, Coluna3 = Preço em Euros."

            sDivide.Visible = False

        Else
            Dranovik1.mMsg += "Esta ecrã permite seleccionar uma tabela de preços em Excel e usar os dados contidos "
            Dranovik1.mMsg += "nessa folha de cálculo para actualizar os campos PREÇO DE VENDA 1, ECOVALOR, CÓDIGO DE BARRAS, UNIDADES e PESO do Ficheiro de Produtos (PCFPRO)."
            Dranovik1.mMsg += vbCrLf + vbCrLf
            Dranovik1.mMsg += "As folhas de cálculo, em formato XLS, enviadas pelos fornecedores para esta finalidade, devem obedecer a um formato standard: "
            Dranovik1.mMsg += "Coluna 1 = Referência de Fornecedor, Coluna 2 = Preço de Venda em Euros (sem IVA), Coluna 3 = Ecovalor, Coluna 4 = Nome do Produto,  Coluna 5 = Nº de unidades por Embalagem, 6 = Código de Barras, Coluna 7 = Unidades (MTS, KG, etc.), Coluna 8 = Peso de Cobre (no caso de Cabos), Coluna 9 = Referencia Genérica."
            Dranovik1.mMsg += vbCrLf + vbCrLf
            Dranovik1.mMsg += "Quando se faz check do PREÇOS POR EMBALAGEM o preço constante da tabela do fornecedor será dividido pelo nº de unidades na embalagem, caso contrário é usado o preço da tabela, sem qualquer alteração."

        End If

        ' The text from here on is shared by both layouts and describes the duplicate-reference
        ' rule and the test mode.
        Dranovik1.mMsg += vbCrLf + vbCrLf
        Dranovik1.mMsg += "Produtos que constam da tabela em Excel mas não constam do ficheiro de Produtos não são considerados por esta actualização."
        Dranovik1.mMsg += vbCrLf + vbCrLf
        Dranovik1.mMsg += "A ligação com o ficheiro de produtos (PCFPRO) é feita através do Código de Produto, da Referência de Fornecedor ou da Referência Genérica. Isto "
        Dranovik1.mMsg += "obriga a que todas as Referências de Fornecedor (ou referências Genéricas) tenham sido carregadas no campo apropriado do PCFPRO. Para que este processo de "
        Dranovik1.mMsg += "actualização funcione NÃO PODEM EXISTIR REFERÊNCIAS DUPLICADAS NEM NO PCFPRO, NEM NA FOLHA DE CÁLCULO."
        Dranovik1.mMsg += vbCrLf + vbCrLf
        Dranovik1.mMsg += "No final da processamento é impresso um mapa que mostra o resultado da Actualização. Esta opção pode ser corrida em modo de teste "
        Dranovik1.mMsg += "(neste caso apenas é impresso o mapa - o PCFPRO não é actualizado)."

        Label02.Text = Dranovik1.mMsg
        NicePanel02.HeaderText = "Actualiza"

        ' The update stays disabled until btnFileDialog_Click has loaded a sheet that passes its
        ' column and row checks.
        btnActualiza.Enabled = False

        ' Matching starts by supplier reference, with the product-code and generic-reference
        ' options disabled. The selected option later picks the PCFPRO index order and the padding
        ' width of the search key.
        Produto.Checked = False
        Produto.Enabled = False
        RefForn.Checked = True
        RefGen.Checked = False
        RefGen.Enabled = False
        sDivide.Checked = False
        ' Default text for sEcoDate is "1/1/" followed by the current year, i.e. the first of
        ' January of this year.
        sEcoDate.Text = "1/1/" + Today.Year.ToString

        xSetTooltips()

        ' On small screens the form opens maximised.
        If Dranovik1.mSmallScreen = True Then
            WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Dispose closes the form and releases its controls.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Dispose()

    End Sub

    ''' <summary>
    ''' Lets the user pick a workbook and loads it into FpSpread1. It fixes the cell types and
    ''' headings for the active layout and records nCols and nRows. The update button is enabled
    ''' only when the sheet has at least three non-empty columns and at least one non-empty row.
    ''' </summary>
    Private Sub btnFileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileDialog.Click
        Dim oFileDialog As New OpenFileDialog
        Dim fileName As Object

        oFileDialog.DefaultExt = "xlsx"
        oFileDialog.Filter = "Excel Worksheets (*.xls*)|*.xls*"
        oFileDialog.CheckPathExists = True
        oFileDialog.CheckFileExists = True
        oFileDialog.Title = "Seleccione um ficheiro"

        ' The dialog starts in the folder held in mDirectory.
        oFileDialog.InitialDirectory = mDirectory

        If oFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            fileName = oFileDialog.FileName
            ' Disabled first so that a sheet that fails a later check cannot be processed; it is
            ' enabled again only at the end of a successful load.
            btnActualiza.Enabled = False

            '' Splits directory and file name
            Dim lFileInfo As New System.IO.FileInfo(fileName)
            Dim lDirectory As String = lFileInfo.DirectoryName & "\"

            ' AutoGenerateColumns lets the grid create columns from the workbook. The DataOnly
            ' flag loads cell values without their formatting.
            FpSpread1.ActiveSheet.AutoGenerateColumns = True
            FpSpread1.OpenExcel(fileName, FarPoint.Excel.ExcelOpenFlags.DataOnly)
            Dim nSheetRows As Object = FpSpread1.ActiveSheet.Rows.Count()
            ' colType1 is numeric with two decimals and "." as separator; colType4 is text. Column
            ' 0, the matching key, is always set to text so references are handled as text rather
            ' than as numbers.
            Dim colType1 As FarPoint.Win.Spread.CellType.NumberCellType = New FarPoint.Win.Spread.CellType.NumberCellType
            Dim colType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType

            Dim myRange As Object

            colType1.DecimalSeparator = "."
            colType1.DecimalPlaces = 2

            FpSpread1.ActiveSheet.Columns(0).CellType = colType4

            ' In the narrow layout column 1 is the name and column 2 the price. In the wide layout
            ' column 2 is the ecovalor, and columns 12 and 13 are the second price and the initial
            ' stock.
            If Trim(mContrib) = "510297145" Then

                FpSpread1.ActiveSheet.Columns(1).CellType = colType4
                FpSpread1.ActiveSheet.Columns(2).CellType = colType1

            Else

                FpSpread1.ActiveSheet.Columns(2).CellType = colType1 ''Eco
                FpSpread1.ActiveSheet.Columns(6).CellType = colType4
                FpSpread1.ActiveSheet.Columns(12).CellType = colType1 ''Preço do fornecedor
                FpSpread1.ActiveSheet.Columns(13).CellType = colType1 '' Stock Inicial

            End If

            ' The data model's NonEmptyColumnCount and NonEmptyRowCount give the extent of the
            ' used cells. These counts, not the grid's raw size, drive the rest of the load and
            ' the update.
            myRange = FpSpread1.ActiveSheet.Models.Data
            nCols = myRange.NonEmptyColumnCount()

            ' A sheet with fewer than three non-empty columns is rejected before the update button
            ' is enabled by this load.
            If nCols < 3 Then
                MsgBox("Esta folha de Cálculo contém menos de 3 Colunas - não pode ser usada.", MsgBoxStyle.Critical)
                Exit Sub
            Else

            End If

            ' nRows includes row 0, which the update loop does not read.
            nRows = myRange.NonEmptyRowCount()

            If nRows = 0 Then
                MsgBox("Esta folha de Cálculo não contém dados - não pode ser usada.", MsgBoxStyle.Critical)
                Exit Sub
            End If


            ' Trimming RowCount and ColumnCount to the non-empty extent drops trailing empty rows
            ' and columns. btnActualiza_Click checks RowCount = 0 as its first guard.
            FpSpread1.ActiveSheet.RowCount = nRows
            FpSpread1.ActiveSheet.ColumnCount = nCols

            Dim db0 As Object, db1 As Object, db2 As Object, db3 As Object, db4 As Object, db5 As Object, db6 As Object, db7 As Object, db8 As Object, db9 As Object, db10 As Object, db11 As Object, db12 As Object, db13 As Object

            db0 = 0
            db1 = 1
            db2 = 2
            db3 = 3
            db4 = 4
            db5 = 5
            db6 = 6
            db7 = 7
            db8 = 8
            db9 = 9
            db10 = 10
            db11 = 11
            db12 = 12
            db13 = 13

            ' Headings for columns 0 and 1 are set for both layouts; the later headings depend on
            ' mContrib.
            FpSpread1.ActiveSheet.Columns(0).Width = 100
            FpSpread1.ActiveSheet.Columns(0).Label = "Ref Forn"
            FpSpread1.ActiveSheet.Columns(1).Width = 250
            FpSpread1.ActiveSheet.Columns(1).Label = "Nome Produto"

            If Trim(mContrib) = "510297145" Then
                FpSpread1.ActiveSheet.Columns(2).Width = 80
                FpSpread1.ActiveSheet.Columns(2).Label = "Preço 1"
                FpSpread1.ActiveSheet.Columns(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right

            Else
                FpSpread1.ActiveSheet.Columns(2).Width = 70
                FpSpread1.ActiveSheet.Columns(2).Label = "Ecovalor"
                FpSpread1.ActiveSheet.Columns(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                FpSpread1.ActiveSheet.Columns(3).Width = 250
                FpSpread1.ActiveSheet.Columns(3).Label = "Nome"

                ' Headings are set only for the columns that exist, since nCols can be as low as
                ' 3.
                If nCols > 4 Then
                    FpSpread1.ActiveSheet.Columns(4).Width = 50
                    FpSpread1.ActiveSheet.Columns(4).Label = "U/Emb"
                    FpSpread1.ActiveSheet.Columns(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                End If

                If nCols > 5 Then
                    FpSpread1.ActiveSheet.Columns(5).Width = 150
                    FpSpread1.ActiveSheet.Columns(5).Label = "Cod Barras"
                End If


                If nCols > 6 Then
                    FpSpread1.ActiveSheet.Columns(6).Width = 50
                    FpSpread1.ActiveSheet.Columns(6).Label = "Unid"
                End If

                If nCols > 7 Then
                    FpSpread1.ActiveSheet.Columns(7).Width = 60
                    FpSpread1.ActiveSheet.Columns(7).Label = "Peso"
                    FpSpread1.ActiveSheet.Columns(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                End If

                If nCols > 8 Then
                    FpSpread1.ActiveSheet.Columns(8).Width = 150
                    FpSpread1.ActiveSheet.Columns(8).Label = "Ref Gen"
                End If

                If nCols > 9 Then
                    FpSpread1.ActiveSheet.Columns(9).Width = 150
                    FpSpread1.ActiveSheet.Columns(9).Label = "Ref Forn"
                End If

                If nCols > 10 Then
                    FpSpread1.ActiveSheet.Columns(10).Width = 250
                    FpSpread1.ActiveSheet.Columns(10).Label = "Nome Forn"
                End If

                If nCols > 11 Then
                    FpSpread1.ActiveSheet.Columns(11).Width = 50
                    FpSpread1.ActiveSheet.Columns(11).Label = "Classe"
                End If

                If nCols > 12 Then
                    FpSpread1.ActiveSheet.Columns(12).Width = 80
                    FpSpread1.ActiveSheet.Columns(12).Label = "Preço 2"
                    FpSpread1.ActiveSheet.Columns(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                End If

                If nCols > 13 Then
                    FpSpread1.ActiveSheet.Columns(13).Width = 80
                    FpSpread1.ActiveSheet.Columns(13).Label = "Stk Init"
                    FpSpread1.ActiveSheet.Columns(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                End If

            End If

            ' Reached only when both the column check and the row check passed.
            btnActualiza.Enabled = True

        End If

        ' Hides the print panel left over from any earlier run, whether a file was chosen or the
        ' dialog was cancelled.
        NicePanel1.Visible = False

    End Sub

    ''' <summary>
    ''' Runs the update after a Yes/No confirmation. It recreates the temporary result table, opens
    ''' PCFPRO and PCFECO read-write, and sets the PCFPRO index order from the matching option. Then
    ''' it loops over the sheet rows, seeking each key. A match, optionally filtered by family, is
    ''' updated and logged as ACTUALIZOU or NAO ALTEROU. A miss is counted and, by product code in
    ''' the wide layout, added as a new product. All areas are closed in Finally, and then the
    ''' counts and the print panel are shown.
    ''' </summary>
    Private Sub btnActualiza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualiza.Click

        ' Guards against an empty grid, for example when no sheet has been loaded.
        If FpSpread1.ActiveSheet.RowCount = 0 Then
            MsgBox("Folha vazia")
            Exit Sub
        End If

        ''Pôr uma confirmação

        Dim w_answer

        ' When sTeste is checked the same walk runs, but the writes to PCFPRO and PCFECO are
        ' skipped. The temporary table is still filled, so the report shows what would change.
        If sTeste.Checked = True Then
            w_answer = MessageBox.Show("Tem a certeza que quer TESTAR a Actualização do ficheiro de Produtos?", "Testa Actualização do PCFPRO", MessageBoxButtons.YesNo)
        Else
            w_answer = MessageBox.Show("Tem a certeza que quer ACTUALIZAR o ficheiro de Produtos?", "Actualiza PCFPRO", MessageBoxButtons.YesNo)
        End If

        If w_answer = DialogResult.Yes Then

            ' w_actu and w_add are shown in the final message; w_notfound counts rows that took
            ' the not-found branch.
            Dim w_notfound As Integer = 0
            Dim w_actu As Integer = 0
            Dim w_add As Integer = 0
            Dim i As Integer

            ' The temporary table lives in mTempFolder and is recreated on each run, so results
            ' from a previous run are discarded.
            w_file = mTempFolder & "F0000ACP"
            xCriaTempFile(w_file)
            Dim fProdutos

            ' Finally makes sx_CloseAll run even when an exception leaves the loop; the exception
            ' itself still propagates.
            Try
            fProdutos = DranovikX.XUSE(fPCFPRO, "RW")

            ' The order chosen here is the index that sx_Seek searches below: PCFPRO3 for supplier
            ' reference, PCFPRO4 for generic reference and PCFPRO1 for product code. Each order is
            ' set right after its table is opened, while that table is the current area.
            If RefForn.Checked = True Then
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO3"))
            ElseIf RefGen.Checked = True Then
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO4"))
            ElseIf Produto.Checked = True Then
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
            End If

            Dim fEcovalor
            ' PCFECO receives a new record whenever a product's ecovalor changes in the wide
            ' layout.
            fEcovalor = DranovikX.XUSE(fPCFECO, "RW")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFECO1"))

            Dim fTmp
            ' The temporary table is opened exclusively with its TmpCdx1 tag, which xCriaTempFile
            ' built on GRUPO+REF_FORN.
            fTmp = Apollo.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx1"))

            Dim w_produto
            Dim w_cod As String
            Dim w_price1, w_price2 As Object
            Dim w_price11 As Object
            Dim w_product As String
            Dim w_family As Object
            Dim w_auxprice1 As Double
            Dim w_auxprice11 As Object
            Dim w_auxeco As Double
            Dim w_family_sel
            Dim w_priceVal As Object
            Dim w_auxprice7 As Double
            Dim w_EcoValor As Object
            Dim w_Name_eng As String

            Dim w_pack As Object
            Dim w_barras As String
            Dim w_units As String
            Dim w_weight As Object
            Dim w_ref_gen As String
            Dim w_ref_forn As String
            Dim w_Name As String
            Dim w_Name_db As Object
            Dim w_class As Object
            Dim w_Stock_Init As Object
            Dim w_Desct_Cd As String
            Dim w_qre As String

            ' Row 0 is never read, so a heading row there does no harm. With nRows 1 the loop does
            ' not run.
            For i = 1 To nRows - 1

                ' With product-code matching, w_cod holds the trimmed code. Otherwise column 0
                ' goes into w_qre and w_cod is cleared. A blank w_cod later blocks adding a
                ' product and marks a not-found row as NAO EXISTE.
                If Produto.Checked = True Then
                    w_cod = Trim(FpSpread1.ActiveSheet.GetValue(i, 0))
                Else
                    w_cod = ""
                    w_qre = FpSpread1.ActiveSheet.GetValue(i, 0)
                End If

                ' The key is padded with spaces and cut to a fixed width: 30 characters for
                ' supplier references, 20 otherwise. For example "AB12" becomes "AB12" followed by
                ' 26 spaces. The padded value is also what the family loop compares against P_REF
                ' or P_REF_GEN.
                If RefForn.Checked = True Then
                    w_qre = Mid(w_qre & Space(30), 1, 30)
                Else
                    w_qre = Mid(w_qre & Space(20), 1, 20)
                End If

                ' The parsed number lands in w_priceVal through the ByRef argument, and TryParse's
                ' Boolean result is not kept. Comparing w_priceVal with False is therefore a
                ' comparison with 0. A cell that does not parse, or that holds 0, gives a price of
                ' 0; a cell holding 12.5 gives w_priceVal 12.5, so the cell value is used.
                Double.TryParse(FpSpread1.ActiveSheet.GetValue(i, 2), w_priceVal)

                If w_priceVal = False Then
                    w_auxprice1 = 0
                Else
                    w_auxprice1 = FpSpread1.ActiveSheet.GetValue(i, 2)
                End If

                ' The narrow layout takes the product text from column 1 and the price from column
                ' 2. Ecovalor and w_class are 0, and none of the wide-layout columns are read.
                If Trim(mContrib) = "510297145" Then

                    w_product = FpSpread1.ActiveSheet.GetText(i, 1)
                    ' In this branch column 2 is read again only when it parsed, replacing the
                    ' value set above.
                    If w_priceVal <> 0 Then w_auxprice1 = FpSpread1.ActiveSheet.GetValue(i, 2)
                    w_auxeco = 0
                    w_class = 0

                Else

                    ' The wide layout reads the name from column 3. Each optional column is read
                    ' only when nCols shows that the sheet reaches it; otherwise a neutral default
                    ' is used.
                    w_product = FpSpread1.ActiveSheet.GetText(i, 1)
                    w_auxeco = FpSpread1.ActiveSheet.GetValue(i, 2)
                    w_Name = FpSpread1.ActiveSheet.GetText(i, 3)

                    ' Pack size is read only when the sheet has more than 4 columns. Otherwise it
                    ' is 1, so no division takes place.
                    If nCols > 4 Then
                        w_pack = FpSpread1.ActiveSheet.GetValue(i, 4)
                    Else
                        w_pack = 1
                    End If

                    If nCols > 5 Then
                        w_barras = FpSpread1.ActiveSheet.GetValue(i, 5)
                    Else
                        w_barras = ""
                    End If

                    ' With 7 or fewer columns w_units is not reset. It keeps the previous row's
                    ' value, or Nothing on the first row, and that value is still written to
                    ' UNITS, and to P_UNIT for added products.
                    If nCols > 6 Then
                        w_units = FpSpread1.ActiveSheet.GetValue(i, 6)
                    Else
                    End If

                    If nCols > 7 Then
                        ' Column 7 goes into w_class, which is later used as a weight (P_WEIGHT
                        ' and the report's PESO field), matching the "Peso" heading.
                        w_class = FpSpread1.ActiveSheet.GetValue(i, 7)
                    Else
                        w_class = 0
                    End If

                    If nCols > 8 Then
                        w_ref_gen = FpSpread1.ActiveSheet.GetValue(i, 8)
                    Else
                        w_ref_gen = ""
                    End If

                    If nCols > 9 Then
                        w_ref_forn = FpSpread1.ActiveSheet.GetValue(i, 9)
                    Else
                        w_ref_forn = ""
                    End If

                    If nCols > 10 Then
                        w_Name_eng = FpSpread1.ActiveSheet.GetValue(i, 10)
                    Else
                        w_Name_eng = ""
                    End If

                    If nCols > 11 Then
                        w_Desct_Cd = FpSpread1.ActiveSheet.GetValue(i, 11)
                    Else
                        w_Desct_Cd = ""
                    End If

                    ' The second price in column 12 follows the same parse rule as the first
                    ' price: an unparsable cell or a 0 gives 0.
                    If nCols > 12 Then
                        Double.TryParse(FpSpread1.ActiveSheet.GetValue(i, 12), w_priceVal)

                        If w_priceVal = False Then
                            w_auxprice7 = 0
                        Else
                            w_auxprice7 = FpSpread1.ActiveSheet.GetValue(i, 12)
                        End If
                    Else
                        w_auxprice7 = 0
                    End If

                    ' The initial stock in column 13 follows the same parse rule.
                    If nCols > 13 Then
                        Double.TryParse(FpSpread1.ActiveSheet.GetValue(i, 13), w_priceVal)

                        If w_priceVal = False Then
                            w_Stock_Init = 0
                        Else
                            w_Stock_Init = FpSpread1.ActiveSheet.GetValue(i, 13)
                        End If
                    Else

                        w_Stock_Init = 0
                    End If

                    ' Per-pack prices: when sDivide is checked and the pack holds more than one
                    ' unit, the price and the ecovalor are divided by the pack size and rounded to
                    ' mDec decimals. For example, a price of 150.00 with pack 5 becomes 30.00, and
                    ' an ecovalor of 0.60 becomes 0.12. A pack of 1 leaves both unchanged.
                    If w_pack > 1 And sDivide.Checked = True Then
                        w_auxprice1 = Math.Round(w_auxprice1 / w_pack, mDec)
                        w_auxeco = Math.Round(w_auxeco / w_pack, mDec)
                    End If

                End If

                ' The first two flags gate the update branch. w_class holds the raw cell value, so
                ' text in the weight column makes w_is_numeric3 false and the weight is left out
                ' of both the product record and the report.
                Dim w_is_numeric1 As Boolean
                Dim w_is_numeric2 As Boolean
                Dim w_is_numeric3 As Boolean

                w_is_numeric1 = IsNumeric(w_auxprice1)
                w_is_numeric2 = IsNumeric(w_auxeco)
                w_is_numeric3 = IsNumeric(w_class)

                ' Rows whose padded key is blank are skipped entirely: nothing is counted and no
                ' report row is written.
                If Len(Trim(w_qre)) > 0 Then

                    ' The products area must be current before the seek, because sx_Seek uses that
                    ' area's active order.
                    Apollo.ApolloAPI.sx_Select(fProdutos)

                    If Produto.Checked = True Then  '' Com Referência de Produtos
                        Apollo.ApolloAPI.sx_Seek(CStr(w_cod)) 'Procurar Produto pelo Cod
                    Else  '' Com Referência de Fornecedor ou Genérica
                        Apollo.ApolloAPI.sx_Seek(CStr(w_qre)) 'Procurar Produto pela Ref Forn ou gen
                    End If

                    ' A match needs sx_Eof 0 after the seek and numeric price and ecovalor. Any
                    ' other row falls to the not-found branch, even if the product exists.
                    If Apollo.ApolloAPI.sx_Eof() = 0 And w_is_numeric1 = True And w_is_numeric2 = True Then 'Ler Produto

                        w_produto = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                        ' The family is the first mClassLen characters of the product code,
                        ' compared below against the list typed in sFam.
                        w_family = Mid(w_produto, 1, mClassLen)

                        ' A blank sFam selects every matched product, with no family check.
                        If Trim(sFam.Text) = "" Then
                            ''Aborda directamente a actualização

                            w_family_sel = True

                        Else
                            ''Proecssa apenas se o cod do prod estiver nas famlilias selecionadas
                            ''Que, por sua vez, podem ser multiplas.

                            w_family_sel = False

                            ' sFam may list several families, and InStr accepts the product when
                            ' its family text appears anywhere in sFam. If it does not, the record
                            ' pointer moves on in index order while the key field still equals
                            ' w_qre, for at most ten records. j = 99 ends the loop. After a
                            ' successful test the current record is the one whose family matched,
                            ' and the update writes to that record.
                            Dim j As Integer = 1

                            While j < 11 '' Testa Multiplas Quotas 10
                                If InStr(Trim(sFam.Text), CStr(w_family)) > 0 Then
                                    w_family_sel = True
                                    j = 99
                                Else

                                    Apollo.ApolloAPI.sx_Skip(1)

                                    ' sx_Eof returns -1 once the skip runs past the last record of
                                    ' the index.
                                    If Apollo.ApolloAPI.sx_Eof = -1 Then

                                        j = 99

                                    Else

                                        ' The field compared with the key follows the matching
                                        ' option, so only further records sharing the same key are
                                        ' considered.
                                        If RefForn.Checked = True Then

                                            If Apollo.ApolloAPI.sx_GetString("P_REF") = w_qre Then
                                                w_produto = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                                                w_family = Mid(w_produto, 1, mClassLen)
                                                j = j + 1
                                            Else
                                                j = 99
                                            End If

                                        ElseIf RefGen.Checked = True Then
                                            If Apollo.ApolloAPI.sx_GetString("P_REF_GEN") = w_qre Then
                                                w_produto = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                                                w_family = Mid(w_produto, 1, mClassLen)
                                                j = j + 1
                                            Else
                                                j = 99
                                            End If

                                        ElseIf Produto.Checked = True Then
                                            If Apollo.ApolloAPI.sx_GetString("P_PRODUCT") = w_qre Then
                                                w_produto = Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                                                w_family = Mid(w_produto, 1, mClassLen)
                                                j = j + 1
                                            Else
                                                j = 99
                                            End If
                                        End If
                                    End If

                                End If
                            End While

                        End If

                        ' Old values are read before any write, so the report can show before and
                        ' after prices.
                        If w_family_sel = True Then

                            Apollo.ApolloAPI.sx_GetString("P_PRODUCT")
                            w_Name_db = Apollo.ApolloAPI.sx_GetString("P_NAME")
                            w_price1 = Apollo.ApolloAPI.sx_GetDouble("P_VEN1E")
                            w_price2 = Apollo.ApolloAPI.sx_GetDouble("P_VEN2E")
                            w_price11 = Apollo.ApolloAPI.sx_GetDouble("P_VEN3E")
                            ' The third price is not changed by this process, so PRECO3 and ANTER3
                            ' end up equal in the report.
                            w_auxprice11 = w_price11
                            Apollo.ApolloAPI.sx_GetString("P_BARRAS")
                            w_weight = Apollo.ApolloAPI.sx_GetDouble("P_WEIGHT")
                            w_EcoValor = Apollo.ApolloAPI.sx_GetDouble("P_ECOVALOR")

                            ' In test mode every write below is skipped, but the report row after
                            ' it is still added.
                            If sTeste.Checked = False Then

                                ' The current record is locked before the puts, and sx_Commit
                                ' writes the changed fields.
                                Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())

                                If Trim(mContrib) = "510297145" Then
                                    Apollo.ApolloAPI.sx_PutDouble("P_VEN1E", w_auxprice1)
                                Else

                                    Apollo.ApolloAPI.sx_PutDouble("P_VEN1E", w_auxprice1)
                                    ' P_VEN2E is replaced only when the sheet has a column 12;
                                    ' otherwise the stored second price is kept.
                                    If nCols > 12 Then
                                        Apollo.ApolloAPI.sx_PutDouble("P_VEN2E", w_auxprice7)
                                    End If

                                    ' For this other mContrib value the product name is never
                                    ' overwritten. The remaining text fields are written only when
                                    ' the sheet cell is non-blank, so blank cells keep the stored
                                    ' data.
                                    If Trim(mContrib) <> "500782482" Then
                                        If Trim(w_Name) <> "" Then
                                            Apollo.ApolloAPI.sx_PutString("P_NAME", w_Name)
                                        End If
                                    End If


                                    If Trim(w_barras) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_BARRAS", w_barras)
                                    End If

                                    If Trim(w_ref_forn) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_REF", w_ref_forn)
                                    End If

                                    If Trim(w_ref_gen) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_REF_GEN", w_ref_gen)
                                    End If

                                    If Trim(w_Name_eng) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_NAME_ENG", w_Name_eng)
                                    End If

                                    If Trim(w_Desct_Cd) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_DESCT_CD", w_Desct_Cd)
                                    End If

                                    ' Unlike the fields above, P_UNIT is written even when the
                                    ' cell is blank, so a blank units column clears the stored
                                    ' unit. A sheet without a units column leaves it untouched.
                                    If nCols > 6 Then
                                        Apollo.ApolloAPI.sx_PutString("P_UNIT", w_units)
                                    End If

                                    ' A weight is written only when the stored weight is 0 and the
                                    ' sheet gives a non-zero numeric value. For example, stored 0
                                    ' and sheet 1.25 writes 1.25, while stored 0.8 is kept.
                                    If w_is_numeric3 = True AndAlso (w_weight = 0 And w_class <> 0) Then
                                        Apollo.ApolloAPI.sx_PutDouble("P_WEIGHT", CDbl(w_class))
                                    End If

                                    ' The product changes are committed before the current area
                                    ' switches to PCFECO.
                                    Apollo.ApolloAPI.sx_Commit()

                                    ' Ecovalor history: when the sheet value is positive and
                                    ' differs from the stored P_ECOVALOR, a new PCFECO record
                                    ' carrying E_ECOVALOR is appended, and P_ECOVALOR on the
                                    ' product is set to the same value. Both inner branches do the
                                    ' same work. For example, stored 0.10 and sheet 0.12 append a
                                    ' record; a sheet value of 0, or one equal to the stored
                                    ' value, changes nothing.
                                    Apollo.ApolloAPI.sx_Select(fEcovalor) ''Ecovalor

                                    If w_is_numeric2 = True Then

                                        If w_auxeco > 0 Then
                                            If w_EcoValor <> w_auxeco Then
                                                If w_EcoValor = 0 Then
                                                    Apollo.ApolloAPI.sx_AppendBlank()
                                                    Apollo.ApolloAPI.sx_PutDouble("E_ECOVALOR", CDbl(w_auxeco))
                                                    ' Switching back to the products area puts
                                                    ' P_ECOVALOR on the same product record, since its
                                                    ' pointer has not moved.
                                                    Apollo.ApolloAPI.sx_Select(fProdutos)
                                                    Apollo.ApolloAPI.sx_PutDouble("P_ECOVALOR", CDbl(w_auxeco))
                                                Else
                                                    Apollo.ApolloAPI.sx_AppendBlank()
                                                    Apollo.ApolloAPI.sx_PutDouble("E_ECOVALOR", CDbl(w_auxeco))
                                                    Apollo.ApolloAPI.sx_Select(fProdutos)
                                                    Apollo.ApolloAPI.sx_PutDouble("P_ECOVALOR", CDbl(w_auxeco))
                                                End If
                                            End If
                                        End If

                                    End If

                                End If  'Fim de Contrib Diferente

                            End If

                            ' One report row per matched, selected product. Only the first price
                            ' decides the group: if the old and new values are both 10.00, the
                            ' group is "NAO ALTEROU". In test mode the group shows what the update
                            ' would have done.
                            Apollo.ApolloAPI.sx_Select(fTmp)
                            Apollo.ApolloAPI.sx_AppendBlank()

                            If w_auxprice1 = w_price1 Then
                                Apollo.ApolloAPI.sx_PutString("GRUPO", "NAO ALTEROU")
                            Else
                                Apollo.ApolloAPI.sx_PutString("GRUPO", "ACTUALIZOU")
                            End If

                            ' REF_FORN holds the padded key. NOME is the name stored in PCFPRO,
                            ' and NOME_FORN is the name taken from the sheet.
                            Apollo.ApolloAPI.sx_PutString("PRODUTO", CStr(w_produto))
                            Apollo.ApolloAPI.sx_PutString("REF_FORN", CStr(w_qre))
                            Apollo.ApolloAPI.sx_PutString("NOME", CStr(w_Name_db))
                            Apollo.ApolloAPI.sx_PutString("NOME_FORN", CStr(w_Name))
                            Apollo.ApolloAPI.sx_PutDouble("ANTER1", CDbl(w_price1))
                            Apollo.ApolloAPI.sx_PutDouble("PRECO1", CDbl(w_auxprice1))
                            Apollo.ApolloAPI.sx_PutDouble("ANTER2", CDbl(w_price2))
                            Apollo.ApolloAPI.sx_PutDouble("PRECO2", CDbl(w_auxprice7))
                            Apollo.ApolloAPI.sx_PutDouble("ANTER3", CDbl(w_price11))
                            Apollo.ApolloAPI.sx_PutDouble("PRECO3", CDbl(w_auxprice11))
                            Apollo.ApolloAPI.sx_PutDouble("ECOVAlOR", CDbl(w_auxeco))
                            Apollo.ApolloAPI.sx_PutString("UNITS", CStr(w_units))
                            Apollo.ApolloAPI.sx_PutString("BARRAS", CStr(w_barras))

                            If w_is_numeric3 = True Then
                                Apollo.ApolloAPI.sx_PutDouble("PESO", CDbl(w_class))
                            End If

                            Apollo.ApolloAPI.sx_PutString("EMBALA", CStr(w_pack))
                            Apollo.ApolloAPI.sx_Commit()

                            ' w_actu counts every matched, selected row, whether its price changed
                            ' or not, and it counts in test mode as well.
                            w_actu = w_actu + 1

                        End If

                    Else 'o Produto ou não existe ou o preço é inválido - neste caso cria novo produto

                        ' Not-found branch: a missing product, or a matched one whose price or
                        ' ecovalor is not numeric. The report's PRECO3 is set to 0 for these rows.
                        w_notfound = w_notfound + 1
                        w_auxprice11 = 0

                        If sTeste.Checked = False Then

                            ' A new product is appended only outside test mode, in the wide
                            ' layout, and with a non-blank w_cod. Given how w_cod is set, that
                            ' means only when matching by product code.
                            If Trim(mContrib) <> "510297145" Then

                                If Len(Trim(w_cod)) > 0 Then

                                    ' The products area is still current from the seek, so the
                                    ' blank record is appended to PCFPRO and locked before it is
                                    ' filled.
                                    Apollo.ApolloAPI.sx_AppendBlank()
                                    Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())

                                    Apollo.ApolloAPI.sx_PutString("P_PRODUCT", CStr(w_cod))
                                    ' A new product gets today's date in P_ADDED and fixed
                                    ' starting values for status, VAT (23 with "+"), mode,
                                    ' currency and flag. After that, the sheet values are written
                                    ' using the same non-blank rules as the update.
                                    Apollo.ApolloAPI.sx_PutDateString("P_ADDED", Today.ToShortDateString)
                                    Apollo.ApolloAPI.sx_PutString("P_STATUS", "A")
                                    Apollo.ApolloAPI.sx_PutDouble("P_IVA", 23)
                                    Apollo.ApolloAPI.sx_PutString("P_IVA_TP", "+")
                                    Apollo.ApolloAPI.sx_PutString("P_MODO", "EUR")
                                    Apollo.ApolloAPI.sx_PutString("P_MOEDA", "ESC")
                                    Apollo.ApolloAPI.sx_PutString("P_FLAG", "A")

                                    Apollo.ApolloAPI.sx_PutDouble("P_VEN1E", CDbl(w_auxprice1))

                                    If nCols > 12 Then
                                        Apollo.ApolloAPI.sx_PutDouble("P_VEN2E", CDbl(w_auxprice7)) 'Preço 2
                                    End If

                                    If Trim(w_Name) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_NAME", CStr(w_Name))
                                    End If

                                    If Trim(w_barras) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_BARRAS", CStr(w_barras))
                                    End If

                                    If Trim(w_ref_forn) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_REF", CStr(w_ref_forn))
                                    End If

                                    If Trim(w_ref_gen) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_REF_GEN", CStr(w_ref_gen))
                                    End If

                                    If Trim(w_Name_eng) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_NAME_ENG", CStr(w_Name_eng))
                                    End If

                                    If Trim(w_Desct_Cd) <> "" Then
                                        Apollo.ApolloAPI.sx_PutString("P_DESCT_CD", CStr(w_Desct_Cd))
                                    End If

                                    ' Unlike the other text fields, P_UNIT is written for a new
                                    ' product even when the value is blank.
                                    Apollo.ApolloAPI.sx_PutString("P_UNIT", CStr(w_units))

                                    If w_is_numeric3 = True AndAlso (w_weight = 0 And w_class <> 0) Then
                                        Apollo.ApolloAPI.sx_PutDouble("P_WEIGHT", CDbl(w_class))
                                    End If

                                    Apollo.ApolloAPI.sx_Commit()

                                    w_add = w_add + 1

                                End If

                            End If

                        End If

                        ' Report row for a not-found row. The group is "PRECO INVAL" when the
                        ' price is not numeric and "ADICIONADO" otherwise. It is replaced by "NAO
                        ' EXISTE" when w_cod is blank, so "ADICIONADO" also appears in test mode
                        ' or in the narrow layout, where nothing was added.
                        Apollo.ApolloAPI.sx_Select(fTmp)
                        Apollo.ApolloAPI.sx_AppendBlank()

                        If w_is_numeric1 = False Then
                            Apollo.ApolloAPI.sx_PutString("GRUPO", "PRECO INVAL")
                        Else
                            Apollo.ApolloAPI.sx_PutString("GRUPO", "ADICIONADO")
                        End If

                        Apollo.ApolloAPI.sx_PutString("PRODUTO", CStr(w_cod))
                        Apollo.ApolloAPI.sx_PutString("REF_FORN", CStr(w_qre))
                        Apollo.ApolloAPI.sx_PutString("NOME", CStr(w_Name))
                        Apollo.ApolloAPI.sx_PutString("NOME_FORN", CStr(w_Name))

                        ' PRECO1, ECOVALOR and PESO are filled only when their values passed the
                        ' numeric checks, so the report leaves them empty otherwise.
                        If w_is_numeric1 = True Then
                            Apollo.ApolloAPI.sx_PutDouble("PRECO1", CDbl(w_auxprice1))
                        End If

                        Apollo.ApolloAPI.sx_PutDouble("PRECO2", CDbl(w_auxprice7))
                        Apollo.ApolloAPI.sx_PutDouble("PRECO3", CDbl(w_auxprice11))

                        If w_is_numeric2 = True Then
                            Apollo.ApolloAPI.sx_PutDouble("ECOVALOR", CDbl(w_auxeco))
                        End If

                        If w_is_numeric3 = True Then
                            Apollo.ApolloAPI.sx_PutDouble("PESO", CDbl(w_class))
                        End If

                        Apollo.ApolloAPI.sx_PutString("UNITS", CStr(w_units))
                        Apollo.ApolloAPI.sx_PutString("BARRAS", CStr(w_barras))
                        Apollo.ApolloAPI.sx_PutString("EMBALA", CStr(w_pack))

                        ' Without a product code the row is reported as "NAO EXISTE", and
                        ' NOME_FORN is replaced by the sheet's column-1 text.
                        If Len(Trim(CStr(w_cod))) = 0 Then

                            Apollo.ApolloAPI.sx_PutString("GRUPO", "NAO EXISTE")
                            Apollo.ApolloAPI.sx_PutString("NOME_FORN", CStr(w_product))

                        End If

                        Apollo.ApolloAPI.sx_Commit()

                    End If

                End If

            Next

            Finally
            ' Closes the open work areas. PCFPRO, PCFECO and the temporary table are closed even
            ' after an error, so the temporary DBF is free for the report.
            Apollo.ApolloAPI.sx_CloseAll()
            End Try

            ' When nothing was counted, lblDescription shows the zero counts, and the print panel
            ' below is still shown.
            If w_actu = 0 And w_add = 0 Then

                MsgBox("Zero entradas alteradas e/ou adicionadas. Não fez nada!", MsgBoxStyle.Information)

            End If
            ' The counts include test-mode rows, because w_actu counts matches without writing.
            Dranovik1.mMsg = w_actu & " registos do Ficheiro de Produtos foram actualizados. " & w_add & " registos adicionados. Imprime mapa?"
            lblDescription.Text = Dranovik1.mMsg

            mMapName.Text = "Importação de Tabela de Preços"

            ' The panel offers buttonYes_Click to print and buttonNo_Click to dismiss.
            NicePanel1.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Prints the result of the last update run. It sets the shared report globals to CR_PCFACP.rpt
    ''' in mPath8 with no subreport, filter or sort, titles the report from mMapName, and opens
    ''' CRPrint.
    ''' </summary>
    Private Sub buttonYes_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles buttonYes.Click

        mReport = mPath8 & "CR_PCFACP.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""

        mRepName = mMapName.Text

        Cursor = Cursors.Default

        ' The dialog opens only when the report file exists.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        Else
        End If

        Dim oCr As New CRPrint
        oCr.ShowDialog()

    End Sub

    ''' <summary>
    ''' Dismisses the print panel without printing; the temporary table stays until the next run
    ''' recreates it.
    ''' </summary>
    Private Sub buttonNo_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles buttonNo.Click

        NicePanel1.Visible = False

    End Sub

    ''' <summary>
    ''' Recreates the temporary result table. It deletes any earlier DBF and CDX, defines the fields
    ''' and creates the file, then reopens it exclusively to build the TmpCdx1 tag on
    ''' GRUPO+REF_FORN. It closes the file again so btnActualiza_Click can open it. File.Delete does
    ''' not throw when the file is absent, so the first run needs no existing file.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")

        Dim w_cdx As String
        w_cdx = w_file & ".CDX"
        System.IO.File.Delete(w_cdx)

        Dim r
        Dim SDEFOX_WIN_S As Integer = 22

        r = Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, SDEFOX_WIN_S)
        ' Price fields are 12 wide with mDec decimals, matching the rounding applied to per-pack
        ' prices. PESO keeps 3 decimals. REF_FORN is 30 characters, the widest padded key.
        Apollo.ApolloAPI.sx_CreateField("GRUPO", "C", 22, 0)
        Apollo.ApolloAPI.sx_CreateField("PRODUTO", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("REF_FORN", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME_FORN", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("ANTER1", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PRECO1", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("ANTER2", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PRECO2", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("ANTER3", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PRECO3", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("ANTER4", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PRECO4", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("ANTER5", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PRECO5", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("ANTER6", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PRECO6", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("ECOVALOR", "N", 12, CShort(mDec))
        Apollo.ApolloAPI.sx_CreateField("PESO", "N", 12, 3)
        Apollo.ApolloAPI.sx_CreateField("BARRAS", "C", 20, 0)
        Apollo.ApolloAPI.sx_CreateField("UNITS", "C", 3, 0)
        Apollo.ApolloAPI.sx_CreateField("EMBALA", "N", 8, 0)
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()

        Dim f

        f = Apollo.ApolloAPI.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The GRUPO+REF_FORN tag orders the report rows by result group and then by reference.
        r = Apollo.ApolloAPI.sx_IndexTag(w_cdx, "TmpCdx1", "GRUPO+REF_FORN", 0, 0, "")
        Apollo.ApolloAPI.sx_Close()
    End Function


    ''' <summary>
    ''' Sets the hover help for the file field, the pack-division checkbox, the three matching
    ''' options, the test checkbox and the family filter.
    ''' </summary>
    Function xSetTooltips()

        Dim mMsg1 As String
        Dim mMsg2 As String
        Dim mMsg3 As String
        Dim mMsg5 As String '' Pela Referência Genérica
        Dim mMsg6 As String '' Pela Referência Forn
        Dim mMsg8 As String

        mMsg1 = "O ficheiro de Excel que contém a Tabela de Preços do Fornecedor"
        ' The worked example in this tooltip is the division done in btnActualiza_Click when
        ' sDivide is checked: 150.00 with pack 5 gives 30.00.
        mMsg2 = "Quando se faz check deste campo, o sistema divide o preço constante da tabela pelo número de unidades na embalagem." & vbCrLf & _
                "Por exemplo, preço 150.00, embalagem 5 resulta num preço de 30.00 para efeitos de actualização. No caso deste campo" & vbCrLf & _
                "não ser checked o preço a utilizar seria 150.00 independentemente do número de unidades indicado na tabela."

        mMsg3 = "A ligação entre a coluna A da folha de Excel e o ficheiro de Produtos é feita pelo campo Código de Produto."
        mMsg5 = "A ligação entre a coluna A da folha de Excel e o ficheiro de Produtos é feita pelo campo Referência Genérica."
        mMsg6 = "A ligação entre a coluna A da folha de Excel e o ficheiro de Produtos é feita pelo campo Código de Fornecedor"
        mMsg8 = "Se este campo estiver checked a actualização do ficheiro de Produtos não é feita (o programa limita-se a imprimir o mapa)"

        ' A blank sFam makes btnActualiza_Click skip the family check.
        Dim mMsg9 As String = "Deixe em branco para processar todas as famílias"

        ToolTip1.SetToolTip(sFicheiro, mMsg1)
        ToolTip1.SetToolTip(sDivide, mMsg2)

        ToolTip1.SetToolTip(Produto, mMsg3)
        ToolTip1.SetToolTip(RefGen, mMsg5)
        ToolTip1.SetToolTip(RefForn, mMsg6)

        ToolTip1.SetToolTip(sTeste, mMsg8)
        ToolTip1.SetToolTip(sFam, mMsg9)

    End Function


End Class
