' Loads a supplier price sheet from an Excel file into a FarPoint spread. It matches each row to
' products by a five-character supplier reference and writes the sheet's three prices into
' P_VEN4E, P_VEN5E and P_VEN6E of the product file, unless the test box is ticked. Load shows the
' instructions, btnFileDialog_Click fills the grid and sets nCols and nRows, and
' btnActualiza_Click reads the grid and logs each outcome into a temporary table built by
' xCriaTempFile. buttonYes_Click then opens the print form on that table. Prices are kept in the
' product file at one thousandth of the sheet value and scaled back up for the report.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports Apollo.ApolloAPI

Public Class PCFACP_Actualiza_Talberel_Excel


    ''' <summary>
    ''' Base path, without extension, of the temporary result table; it is set in
    ''' btnActualiza_Click, and xCriaTempFile adds .DBF and .CDX to it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Must be at least 9, so that every column index from 0 to 8 read by the update exists.
    ''' </summary>
    Dim nCols As Double     'número de colunas do Excel
    ''' <summary>
    ''' Upper bound of the update loop, so btnFileDialog_Click must fill it before
    ''' btnActualiza_Click runs.
    ''' </summary>
    Dim nRows As Double     'número de linhas do Excel

    Private Sub PCFACP_Actualiza_Talberel_Excel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The confirmation panel stays hidden until an update run has finished.
        NicePanel1.Hide()

        mMsg = ""
        mMsg = mMsg & "Esta ecrã permite seleccionar uma tabela de preços em Excel e usar os dados contidos "
        mMsg = mMsg & "nessa folha de cálculo para actualizar os campos PREÇO DE VENDA 4, PREÇO DE VENDA 5 e PREÇO DE VENDA 6 do Ficheiro de Produtos (PCFPRO)."
        mMsg = mMsg & vbCrLf & vbCrLf
        mMsg = mMsg & "A folha de cálculo, em formato XLS, enviadas pelo fornecedor para esta finalidade, deve obedecer a um formato standard: "
        mMsg = mMsg & "Coluna 1 = Referência de Fornecedor, Coluna 2 = Nome, Coluna 3 = Cabo, Coluna 4 = Secção, Coluna 5 = Vazia, Coluna 6 = P4, Coluna 7 = P5, Coluna 7 = Vazia, Coluna 8 = P6"
        mMsg = mMsg & vbCrLf & vbCrLf
        mMsg = mMsg & "Produtos que constam da tabela em Excel mas não constam do ficheiro de Produtos não são considerados por esta actualização."
        mMsg = mMsg & vbCrLf & vbCrLf
        mMsg = mMsg & "A ligação com o ficheiro de produtos (PCFPRO) é feita através da Referência de Fornecedor. Isto "
        mMsg = mMsg & "obriga a que todas as Referências de Fornecedor (ou referências Genéricas) tenham sido carregadas no campo apropriado do PCFPRO."
        mMsg = mMsg & vbCrLf & vbCrLf
        mMsg = mMsg & "No final da processamento é impresso um mapa que mostra o resultado da Actualização. Esta opção pode ser corrida em modo de teste "
        mMsg = mMsg & "(neste caso apenas é impresso o mapa - o PCFPRO não é actualizado)."

        Label02.Text = mMsg
        NicePanel02.HeaderText = "Actualiza"

        ' Update stays disabled until a file has been chosen, and test mode is the default, so a
        ' first run only produces the report.
        btnActualiza.Enabled = False
        sTeste.Checked = True

        If mSmallScreen Then Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub btnFileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileDialog.Click

        Dim openDIaog As New OpenFileDialog

        Dim DialogResult As Object

        Dim nRowsSheet As Object
        Dim mDataModel As Object

        Dim CellType As CellType.NumberCellType
        Dim CellType2 As CellType.TextCellType

        Dim col1 As Integer
        Dim col2 As Integer
        Dim col3 As Integer
        Dim col4 As Integer
        Dim col5 As Integer
        Dim Col6 As Integer
        Dim Col8 As Integer

        openDIaog.DefaultExt = "xlsx"
        openDIaog.Filter = "Excel Worksheets 2003(*.xls)|*.xls|Excel Worksheets 2007(*.xlsx)|*.xlsx"
        openDIaog.CheckPathExists = True
        openDIaog.CheckFileExists = True
        openDIaog.Title = "Seleccione um ficheiro"
        openDIaog.InitialDirectory = mDirectory

        If openDIaog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            DialogResult = openDIaog.FileName
            Dim fi As New System.IO.FileInfo(DialogResult)
            Dim strPath As String = fi.DirectoryName & "\"
            FpSpread1.ActiveSheet.AutoGenerateColumns = True
            ' DataOnly loads the cell values; the column cell types set next then govern how the
            ' grid shows them.
            FpSpread1.OpenExcel(DialogResult, FarPoint.Excel.ExcelOpenFlags.DataOnly)

            nRowsSheet = FpSpread1.ActiveSheet.Rows.Count

            CellType = New CellType.NumberCellType()
            CellType2 = New CellType.TextCellType()

            ' Price columns 5, 6 and 8 use a comma decimal separator with five places; the
            ' reference, name and spacer columns 4 and 7 are text cells.
            CellType.DecimalSeparator = ","
            CellType.DecimalPlaces = 5

            FpSpread1.ActiveSheet.Columns(0).CellType = CellType2
            FpSpread1.ActiveSheet.Columns(0).BackColor = Color.Yellow
            FpSpread1.ActiveSheet.Columns(1).CellType = CellType2
            FpSpread1.ActiveSheet.Columns(2).CellType = CellType2
            FpSpread1.ActiveSheet.Columns(3).CellType = CellType2
            FpSpread1.ActiveSheet.Columns(4).CellType = CellType2
            FpSpread1.ActiveSheet.Columns(5).CellType = CellType
            FpSpread1.ActiveSheet.Columns(6).CellType = CellType
            FpSpread1.ActiveSheet.Columns(7).CellType = CellType2
            FpSpread1.ActiveSheet.Columns(8).CellType = CellType

            mDataModel = FpSpread1.ActiveSheet.Models.Data
            ' Columns 0 through 8 are all read later, so a sheet with fewer than nine non-empty
            ' columns is refused before the grid is resized.
            nCols = mDataModel.NonEmptyColumnCount()
            If nCols < 9 Then
                MsgBox("Esta folha de Cálculo contém menos de 9 Colunas - não pode ser usada.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            nRows = mDataModel.NonEmptyRowCount()
            If nRows = 0 Then
                MsgBox("Esta folha de Cálculo não contém dados - não pode ser usada.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Cutting the sheet to its non-empty range keeps RowCount in step with nRows.
            FpSpread1.ActiveSheet.RowCount = nRows
            FpSpread1.ActiveSheet.ColumnCount = nCols


            col1 = 0
            col2 = 1
            col3 = 2
            col4 = 3
            col5 = 5
            Col6 = 6
            Col8 = 8

            ' Widths and labels only affect display; the update reads the columns by index.
            FpSpread1.ActiveSheet.Columns(0).Width = 70.0F
            FpSpread1.ActiveSheet.Columns(0).Label = "Ref Forn"

            FpSpread1.ActiveSheet.Columns(1).Width = 150.0F
            FpSpread1.ActiveSheet.Columns(1).Label = "Nome"

            FpSpread1.ActiveSheet.Columns(2).Width = 150.0F
            FpSpread1.ActiveSheet.Columns(2).Label = "Cabo"

            FpSpread1.ActiveSheet.Columns(3).Width = 150.0F
            FpSpread1.ActiveSheet.Columns(3).Label = "Secção"

            FpSpread1.ActiveSheet.Columns(4).Width = 10.0F
            FpSpread1.ActiveSheet.Columns(4).Label = " "

            FpSpread1.ActiveSheet.Columns(5).Width = 90.0F
            FpSpread1.ActiveSheet.Columns(5).Label = "Preço 4"
            FpSpread1.ActiveSheet.Columns(5).HorizontalAlignment = CellHorizontalAlignment.Right

            FpSpread1.ActiveSheet.Columns(6).Width = 90.0F
            FpSpread1.ActiveSheet.Columns(6).Label = "Preço 5"
            FpSpread1.ActiveSheet.Columns(6).HorizontalAlignment = CellHorizontalAlignment.Right

            FpSpread1.ActiveSheet.Columns(7).Width = 10.0F
            FpSpread1.ActiveSheet.Columns(7).Label = " "

            FpSpread1.ActiveSheet.Columns(8).Width = 90.0F
            FpSpread1.ActiveSheet.Columns(8).Label = "Preço 6"
            FpSpread1.ActiveSheet.Columns(8).HorizontalAlignment = CellHorizontalAlignment.Right

        End If

        ' Reached after a successful load and also when the dialog is cancelled; the two refusals
        ' above leave through Exit Sub before this.
        btnActualiza.Enabled = True
        NicePanel1.Visible = False

    End Sub

    Private Sub btnActualiza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualiza.Click


        Dim PosProd As Object

        Dim w_prod As String
        Dim w_desc As String
        Dim w_cabo As Object
        Dim w_seccao As Object


        Dim w_preco4Fornecedor As Double
        Dim w_preco5Fornecedor As Double
        Dim w_preco6Fornecedor As Double

        Dim w_preExcel As Object            '10/09/2010

        ' RowCount is zero when no sheet has been loaded into the grid.
        If FpSpread1.ActiveSheet.RowCount = 0 Then
            MsgBox("Folha vazia")
            Exit Sub
        End If

        Dim w_fPCFPRO As Object

        Dim w_iFile As Object
        Dim w_iFile_CDX As Object

        Dim w_iRet As Integer
        Dim w_RefForn As String

        Dim ret As Object
        Dim w_cnt As String
        Dim w_cnt_Parcial As Integer
        Dim w_cntTotal As Integer

        Dim mRet As Object

        Dim i As Integer

        If sTeste.Checked Then
            mRet = MessageBox.Show("Tem a certeza que quer TESTAR a Actualização do ficheiro de Produtos?", "Testa Actualização do PCFPRO", MessageBoxButtons.YesNo)
        Else
            mRet = MessageBox.Show("Tem a certeza que quer ACTUALIZAR o ficheiro de Produtos?", "Actualiza PCFPRO", MessageBoxButtons.YesNo)
        End If

        ' Declining returns before any file is opened or written.
        If mRet <> DialogResult.Yes Then
            NicePanel1.Visible = True
            Exit Sub
        Else
        End If

        Dim w_produto As Object
        Dim w_PCF_Desc As Object
        Dim w_PCF_DesEng As Object
        Dim w_anter4 As Object
        Dim w_anter5 As Object
        Dim w_anter6 As Object


        Dim w_cntnO4DIFERENTE As Integer
        Dim w_cntSim4DIFERENTE As Integer

        w_cntnO4DIFERENTE = 0
        w_cntSim4DIFERENTE = 0

        ' The temporary table is rebuilt on every run, so the report holds only the latest run.
        w_file = mTempFolder & "F0000ACP"

        ret = xCriaTempFile(w_file)

        ' The product file is opened read-write in both modes; PCFPRO3 sets the order used by the
        ' seek below.
        w_fPCFPRO = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO3"))

        ' The temporary table is opened exclusively with the TmpCdx1 tag that xCriaTempFile built.
        w_iFile = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' Finally closes every open work area, including the product file, even if a row throws.
        Try
        ' Rows 0 to 6 are skipped; with a non-empty row count of 120, rows 7 to 119 are read.
        For i = 7 To nRows - 1     '14/10/2010
            w_prod = Trim(FpSpread1.ActiveSheet.GetValue(i, 0))                 '28/11/2007
            ' Only rows whose trimmed reference is exactly five characters are processed; padding
            ' to 30 and cutting back only caps the length. Other rows get no report line.
            If Len(Trim(Mid(w_prod & Space(30), 1, 30))) = 5 Then
                w_desc = FpSpread1.ActiveSheet.GetValue(i, 1)         '11/01/2011
                w_cabo = Convert.ToString(FpSpread1.ActiveSheet.GetValue(i, 2))   '11/01/2011
                w_seccao = Convert.ToString(FpSpread1.ActiveSheet.GetValue(i, 3))  '26/07/2011
                w_desc = w_desc & " " & w_cabo & " " & w_seccao

                ' TryParse leaves the parsed number in w_preExcel, or 0 when the text does not
                ' parse. Comparing that with False is true for 0, so an unreadable or zero cell
                ' gives a price of 0.
                Double.TryParse(FpSpread1.ActiveSheet.GetValue(i, 5), w_preExcel)    '08/02/2011

                If w_preExcel = False Then
                    w_preco4Fornecedor = 0
                Else
                    ' Sheet prices are per thousand: a cell value of 12500 becomes 12.5 in the
                    ' product file.
                    w_preco4Fornecedor = FpSpread1.ActiveSheet.GetValue(i, 5) / 1000       '08/02/2011
                End If

                Double.TryParse(FpSpread1.ActiveSheet.GetValue(i, 6), w_preExcel)     '08/02/2011

                If w_preExcel = False Then
                    w_preco5Fornecedor = 0
                Else
                    w_preco5Fornecedor = FpSpread1.ActiveSheet.GetValue(i, 6) / 1000        '08/02/2011
                End If

                Double.TryParse(FpSpread1.ActiveSheet.GetValue(i, 8), w_preExcel)     '08/02/2011

                If w_preExcel = False Then
                    w_preco6Fornecedor = 0
                Else
                    w_preco6Fornecedor = FpSpread1.ActiveSheet.GetValue(i, 8) / 1000        '08/02/2011
                End If


                ' Rounded to five decimals before being stored and compared with the current
                ' product prices.
                w_preco4Fornecedor = Round(w_preco4Fornecedor, 5)
                w_preco5Fornecedor = Round(w_preco5Fornecedor, 5)                   '09/09/2010
                w_preco6Fornecedor = Round(w_preco6Fornecedor, 5)                   '09/09/2010

                sx_Select(w_fPCFPRO)
                sx_Seek(Trim(w_prod))

                ' When the seek ends at end of file, the reference has no product and a NAO EXISTE
                ' row is logged instead.
                If sx_Eof() = 0 Then
                    ' Each consecutive product whose P_REF starts with the reference gets the same
                    ' three prices, so one sheet row can update several products, each logged
                    ' separately.
                    Do While Mid(sx_GetString("P_REF"), 1, 5) = Trim(w_prod) And sx_Eof() = 0

                        Dim w_ExitDo As Integer
                        w_ExitDo = 1
                        w_produto = sx_GetString("P_PRODUCT")
                        w_PCF_Desc = sx_GetString("P_NAME")
                        w_PCF_DesEng = sx_GetString("P_NAME_ENG")

                        ' The previous prices are read before any write, so the report can show
                        ' old and new values.
                        w_anter4 = sx_GetDouble("P_VEN4E")
                        w_anter5 = sx_GetDouble("P_VEN5E")
                        w_anter6 = sx_GetDouble("P_VEN6E")

                        If Not sTeste.Checked Then    'Se não é para testar - actualiza ficheiro de Produtos
                            ' Each record is locked before its three price fields are written and
                            ' committed; in test mode nothing is written, but logging still runs.
                            sx_Rlock(sx_RecNo())
                            sx_PutDouble("P_VEN4E", w_preco4Fornecedor)
                            sx_PutDouble("P_VEN5E", w_preco5Fornecedor)
                            sx_PutDouble("P_VEN6E", w_preco6Fornecedor)
                            sx_Commit()
                        End If

                        ' The work area switches to the temporary table for logging and back to
                        ' the product file before the skip.
                        sx_Select(w_iFile)

                        ' w_ExitDo is set to 1 just above, so every matched product is logged.
                        If w_ExitDo <> 0 Then     ' 26/07/2011

                            sx_AppendBlank()

                            ' IGUAL only when all three new prices equal the stored ones; in test
                            ' mode this shows what an update would change.
                            If (w_preco4Fornecedor = w_anter4) And (w_preco5Fornecedor = w_anter5) And (w_preco6Fornecedor = w_anter6) Then

                                sx_PutString("GRUPO", "IGUAL")
                            Else
                                sx_PutString("GRUPO", "ACTUALIZOU")
                            End If

                            sx_PutString("PRODUTO", w_produto)
                            sx_PutString("REF_FORN", Trim(w_prod))
                            sx_PutString("NOME", w_PCF_Desc)
                            sx_PutString("NOME_FORN", w_PCF_DesEng)

                            ' Values are scaled back by 1000 into two-decimal report fields, so a
                            ' stored 12.5 is logged as 12500.
                            sx_PutDouble("ANTER4", w_anter4 * 1000)
                            sx_PutDouble("PRECO4", w_preco4Fornecedor * 1000)
                            sx_PutDouble("ANTER5", w_anter5 * 1000)
                            sx_PutDouble("PRECO5", w_preco5Fornecedor * 1000)
                            sx_PutDouble("ANTER6", w_anter6 * 1000)
                            sx_PutDouble("PRECO6", w_preco6Fornecedor * 1000)

                            sx_Commit()
                            ' Counts matched product records in both modes; it drives the
                            ' zero-result message and the panel text.
                            w_cnt_Parcial += 1
                        End If


                        sx_Select(w_fPCFPRO)
                        ' Moves to the next product in PCFPRO3 order, which the loop condition
                        ' then checks against the reference.
                        sx_Skip(1)
                    Loop
                Else

                    ' Rows for unknown references carry only the new prices; the ANTER fields are
                    ' left as appended.
                    sx_Select(w_iFile)

                    sx_AppendBlank()
                    sx_PutString("GRUPO", "NAO EXISTE")
                    sx_PutString("PRODUTO", "?")
                    sx_PutString("REF_FORN", Trim(w_prod))
                    sx_PutString("NOME", "-")
                    sx_PutString("NOME_FORN", "-")
                    sx_PutDouble("PRECO4", w_preco4Fornecedor * 1000)
                    sx_PutDouble("PRECO5", w_preco5Fornecedor * 1000)
                    sx_PutDouble("PRECO6", w_preco6Fornecedor * 1000)
                    sx_Commit()
                    ' Counts references that matched no product.
                    w_cntTotal += 1
                End If

            End If

        Next

        Finally
        sx_CloseAll()
        End Try

        ' Zero means no sheet row matched any product.
        If w_cnt_Parcial = 0 Then
            MsgBox("Zero produtos alterados. Não fez nada!", MsgBoxStyle.Information)
        End If
        ' The count comes from matched records, in test mode as well.
        mMsg = w_cnt_Parcial & " registos do Ficheiro de Produtos foram actualizados. Imprime mapa?"

        lblDescription.Text = mMsg


        ' The title is read back by buttonYes_Click as the report name.
        mMapName.Text = "Importação de Tabela de Preços (Talberel)"


        ' The panel offers to print the report from the temporary table.
        NicePanel1.Visible = True


    End Sub

    Private Sub buttonYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonYes.Click
        ' The shared report settings are filled in before CRPrint opens; mReport is the layout
        ' file under mPath8.
        mReport = mPath8 & "CR_PCFACP.rpt"
        msubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""
        mRepName = mMapName.Text

        Me.Cursor = Cursors.Default

        ' A missing layout file stops here, before the print form is created.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim frm As New CRPrint
        frm.ShowDialog()

    End Sub

    Private Sub buttonNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonNo.Click
        ' Declining the print only hides the panel; the temporary table stays until the next run
        ' rebuilds it.
        NicePanel1.Visible = False
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        ' Disposing closes the form; the update has already closed its work areas.
        MyBase.Dispose()

    End Sub


    ''' <summary>
    ''' Deletes any previous DBF and CDX with this base name and creates a FoxPro-format table with
    ''' 22 fields. It then reopens the table exclusively to build the TmpCdx1 tag and closes it
    ''' again, leaving the caller to open it.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim ret, i As Object
        Dim w_cdx As String

        ' mDec is shared and set to 2 here, giving every price field two decimals.
        mDec = 2

        ' File.Delete does not fail when the file is absent, so a first run needs no check.
        System.IO.File.Delete(w_file & ".DBF")

        w_cdx = w_file & ".CDX"
        System.IO.File.Delete((w_cdx))

        Dim w_TmpFields As Integer

        ' Matches the 22 sx_CreateField calls below.
        w_TmpFields = 22
        ret = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_TmpFields)

        sx_CreateField("GRUPO", "C", 22, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("REF_FORN", "C", 30, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NOME_FORN", "C", 40, 0)

        ' This form fills only ANTER4 to PRECO6 and the text fields; the other columns stay empty.
        sx_CreateField("ANTER1", "N", 12, mDec)
        sx_CreateField("PRECO1", "N", 12, mDec)
        sx_CreateField("ANTER2", "N", 12, mDec)
        sx_CreateField("PRECO2", "N", 12, mDec)
        sx_CreateField("ANTER3", "N", 12, mDec)
        sx_CreateField("PRECO3", "N", 12, mDec)
        sx_CreateField("ANTER4", "N", 12, mDec)
        sx_CreateField("PRECO4", "N", 12, mDec)

        sx_CreateField("ANTER5", "N", 12, mDec)
        sx_CreateField("PRECO5", "N", 12, mDec)
        sx_CreateField("ANTER6", "N", 12, mDec)
        sx_CreateField("PRECO6", "N", 12, mDec)

        sx_CreateField("ECOVALOR", "N", 12, mDec)
        sx_CreateField("PESO", "N", 12, 3)

        sx_CreateField("BARRAS", "C", 20, 0)
        sx_CreateField("UNITS", "C", 3, 0)

        sx_CreateField("EMBALA", "N", 8, 0)

        sx_CreateExec()

        sx_Close()
        ret = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Indexing on GRUPO+REF_FORN orders the table by outcome and then reference, so ACTUALIZOU
        ' rows come before IGUAL and NAO EXISTE.
        ret = sx_IndexTag((w_cdx), "TmpCdx1", "GRUPO+REF_FORN")
        sx_Close()

    End Function


End Class
