' Builds a per-client analysis comparing the prices actually charged on delivery documents ('G'
' movements) and on quotations with the product's list prices, and shows it in a grid that can be
' printed or exported to Excel. Loading the form fills the client combo from the NORVALIA file and
' sets the start date to 15 days before today. The calculate actions run xCarregaPreços, which
' calls xLoadPreçosCliente to rebuild a temporary DBF (F0000ANP in mTempFolder). xCarregaPreços
' then copies that file into the DataTable DT4, which the grid shows. Grid events colour each row
' by its group and set number formats, captions and print headers.
Imports Apollo.ApolloAPI

Public Class NORVALIA_Análise_de_Preços
    ''' <summary>
    ''' Bound to Grid2 after each successful load. Its columns mirror the fields of the temporary
    ''' file, and xCarregaPreços clears it before refilling it.
    ''' </summary>
    Private DT4 As New DataTable("Preços")
    Dim mSelectedClient As String = ""
    Dim mSelectedClientName As String = ""
    Dim mCaboIndic As String
    ''' <summary>
    ''' The same PrintDocument receives the page setup chosen in xPrint and is then passed to the
    ''' grid's print preview, so those settings carry over to the preview.
    ''' </summary>
    Private c_pdSetup As New System.Drawing.Printing.PrintDocument
    Dim mIvaTp As String

    ''' <summary>
    ''' Adds the 14 DT4 columns in the same order and with the same names as the temp fields, minus
    ''' case. It loads the client list, sets sDate to 15 days before today, and maximises the form
    ''' on small screens.
    ''' </summary>
    Private Sub NORVALIA_Análise_de_Preços_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cProduct As DataColumn = New DataColumn("Grupo", GetType(String))
        ' define the MaxLength
        cProduct.MaxLength = 40
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Código", GetType(String))
        ' define the MaxLength
        cProduct.MaxLength = 80
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Nome", GetType(String))
        ' define the MaxLength
        cProduct.MaxLength = 210
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Docum", GetType(String))
        ' define the MaxLength
        cProduct.MaxLength = 110
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Data", GetType(Date))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Ultimo", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Tab", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Pct1", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Obra", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Pct3", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Liq", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Pct4", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Fab", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----
        cProduct = New DataColumn("Pct6", GetType(Double))
        DT4.Columns.Add(cProduct)
        ' ----

        ' ----  CARREGA LISTA DE CLIENTES
        sCli2.Items.Clear()
        ' The NORVALIA file is opened shared and walked in NORVALIA1 tag order, so the combo lists
        ' clients in that index order.
        LasernetX.XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            ' Each item is the client code followed directly by the name. xCarregaPreços passes
            ' only the first 8 characters of the combo text as the client key, so the text must
            ' start with the code.
            sCli2.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        sCli2.MaxDropDownItems = 40

        '       ----- Introduz a data

        sDate.Text = DateAdd(DateInterval.Day, -15, Today)
        If Lasernet1.mSmallScreen = True Then WindowState = System.Windows.Forms.FormWindowState.Maximized
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it. Nothing is saved, because the temp file is rebuilt on
        ' every calculation.
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Call xPrint()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Call xCarregaPreços()
    End Sub

    ''' <summary>
    ''' Rebuilds the temp file for the client chosen in sCli2, then copies every remaining temp
    ''' record into DT4 and binds the grid. It shows a message when no lines are left.
    ''' </summary>
    Function xCarregaPreços()
        Dim mSale, mCost, mWithStock As Object

        ' These values map to xLoadPreçosCliente's GrInd, EncInd and OrcInd parameters. GrInd and
        ' OrcInd are True, so both the delivery pass and the quotation pass run.
        mSale = True
        mCost = False
        mWithStock = True

        ' A blank client makes xLoadPreçosCliente show its own message and return False. False is
        ' not greater than zero, so the Else branch below also runs and clears the grid.
        If xLoadPreçosCliente(mSale, mCost, mWithStock, False, Mid(sCli2.Text, 1, 8)) > 0 Then
            ' Cleared here on success and in the Else branch otherwise, so no earlier client's rows
            ' remain in the grid.
            DT4.Clear()
            ' Same path and name that xLoadPreçosCliente just created, packed and closed. It is
            ' opened exclusively and read in natural record order, because no tag is set here.
            mTmp = sx_Use(mTempFolder & "F0000ANP", "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_GoTop()
            While sx_Eof() = 0

                Dim row As DataRow = DT4.NewRow()
                row.Item("Grupo") = sx_GetString("GRUPO")

                row.Item("Código") = sx_GetString("CODIGO")
                row.Item("Nome") = sx_GetString("NOME")
                row.Item("Data") = xx_GetDateString("DATA")
                row.Item("Docum") = sx_GetString("DOCUM")

                ' With mCaboIndic "S" the five price columns are scaled by 1000 and the four ratio
                ' columns are not. For example, ULTIMO 0.01234 becomes 12.34, while PCT1 -0.10
                ' stays -0.10.
                If mCaboIndic = "S" Then
                    row.Item("Ultimo") = sx_GetDouble("ULTIMO") * 1000
                    row.Item("Tab") = sx_GetDouble("TAB") * 1000
                    row.Item("Pct1") = sx_GetDouble("PCT1")
                    row.Item("Obra") = sx_GetDouble("OBRA") * 1000
                    row.Item("Pct3") = sx_GetDouble("PCT3")
                    row.Item("Liq") = sx_GetDouble("LIQ") * 1000
                    row.Item("Pct4") = sx_GetDouble("PCT4")
                    row.Item("Fab") = sx_GetDouble("FAB") * 1000
                    row.Item("Pct6") = sx_GetDouble("PCT6")

                Else
                    row.Item("Ultimo") = sx_GetDouble("ULTIMO")
                    row.Item("Tab") = sx_GetDouble("TAB")
                    row.Item("Pct1") = sx_GetDouble("PCT1")
                    row.Item("Obra") = sx_GetDouble("OBRA")
                    row.Item("Pct3") = sx_GetDouble("PCT3")
                    row.Item("Liq") = sx_GetDouble("LIQ")
                    row.Item("Pct4") = sx_GetDouble("PCT4")
                    row.Item("Fab") = sx_GetDouble("FAB")
                    row.Item("Pct6") = sx_GetDouble("PCT6")
                End If

                DT4.Rows.Add(row)
                sx_Skip(1)
            End While
            ' Closes every open area, including the temp file, before the grid is bound to the
            ' in-memory copy.
            sx_CloseAll()
            Grid2.DataSource = DT4
            Grid2.Focus()

        Else
            ' Clears the table so the grid no longer shows the previous client's lines alongside
            ' the message.
            DT4.Clear()
            MsgBox("Não existem entradas para este Cliente", MsgBoxStyle.Exclamation)
        End If
    End Function
    Public Function xLoadPreçosCliente(ByVal GrInd As Object, ByVal EncInd As Object, ByVal OrcInd As Object, ByVal TodosInd As Object, ByVal mSelectedClient As Object)
        If Trim(mSelectedClient) = "" Then
            MsgBox("Seleccione primeiro um Cliente", MsgBoxStyle.Critical)
            xLoadPreçosCliente = False
            Exit Function
        End If
        ' Input controls stay disabled while processing runs. They are enabled again only when the
        ' method reaches its end, not on the blank-client exit above.
        btnPrint.Enabled = False
        btnCalc.Enabled = False
        btnExcel.Enabled = False
        btnReturn.Enabled = False
        sCli2.Enabled = False
        sDate.Enabled = False
        sNumero.Enabled = False
        Label1.Text = "Cria ficheiro de trabalho"
        Label1.Refresh()
        Dim mTmpName = mTempFolder & "F0000ANP"
        ' Both the table and its compound index are deleted so that the fields and the tag are
        ' always created fresh.
        Call System.IO.File.Delete(mTmpName & ".DBF")
        Call System.IO.File.Delete(mTmpName & ".CDX")
        Dim mTmpNtx = mTmpName & ".CDX"
        ' This count matches the 14 sx_CreateField calls that follow.
        Dim mTotLin As Integer = 14
        Dim mArea = sx_CreateNew(mTmpName & ".DBF", "Tmp", Lasernet1.SDEFOX, mTotLin)
        sx_CreateField("GRUPO", "C", 6, 0)
        sx_CreateField("CODIGO", "C", 12, 0)
        sx_CreateField("NOME", "C", 35, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("DOCUM", "C", 8, 0)
        ' Prices use 18 digits with 5 decimals. The PCT fields use 8 digits with 2 decimals and
        ' hold ratios such as -0.10, not percentages.
        sx_CreateField("ULTIMO", "N", 18, 5)
        sx_CreateField("TAB", "N", 18, 5)
        sx_CreateField("PCT1", "N", 8, 2)
        sx_CreateField("OBRA", "N", 18, 5)
        sx_CreateField("PCT3", "N", 8, 2)
        sx_CreateField("LIQ", "N", 18, 5)
        sx_CreateField("PCT4", "N", 8, 2)
        sx_CreateField("FAB", "N", 18, 5)
        sx_CreateField("PCT6", "N", 8, 2)
        sx_CreateExec()
        sx_Close()
        ' The table has to be reopened after sx_CreateExec before the TmpCdx1 tag can be built on
        ' it.
        mArea = sx_Use(mTmpName, "Tmp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
        ' The key CODIGO+DTOS(DATA) keeps each product's lines together in descending date order.
        ' The trimming pass relies on this, so it keeps the latest n lines of each product.
        mArea = sx_IndexTag(mTmpNtx, "TmpCdx1", "CODIGO+DTOS(DATA)", 0, 1, "")
        ' Closed here, then reopened with TmpCdx1 as the active order by each pass and by the
        ' trimming step.
        sx_Close()
        Dim mGuiasTotal, mOrcatlTotal As Object
        mGuiasTotal = 0
        mOrcatlTotal = 0
        Dim mCodigo, mNome, mData, mDocum, mDiscount, mIva As Object
        Dim mPV1M, mPV2M, mPV3M, mPV4M, mPV5M, mPV6M, mPct1, mPct2, mPct3, mPct4, mPct5, mPct6 As Double

        ' Delivery pass. It walks the client's movements grouped by product and appends one GUIA
        ' line per qualifying record.
        If GrInd = True Then
            '   ---- Preços de Guias

            Label1.Text = "Aplica filtro ao ficheiro de Movimentos"
            Label1.Refresh()

            ' Excludes empty product codes and codes starting with "99", keeps only document type
            ' 'G', and keeps only dates from sDate on. The date is placed into CTOD as typed in
            ' sDate.
            Dim mArtigosFilter = "LEN(TRIM(A_PRODUCT)) > 0 .AND. " _
                                             & "SUBSTR(A_PRODUCT,1,2) <> '99' .AND. " _
                                             & "A_DOC_TP = 'G' .AND. " _
                                             & "A_DATE >= CTOD('" & sDate.Text & "')"

            Dim mFilter = mArtigosFilter

            mArea = LasernetX.XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            ' Area numbers are kept so the loop can switch between the product, movement and temp
            ' files with sx_Select.
            Dim mCALVALIXPro = mArea

            mArea = LasernetX.XUSE(fPCFMOV, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMOV4"))
            Dim mCALVALIXMov = mArea

            ' Applies the filter to the movement area, which is the one selected by the XUSE call
            ' just before.
            sx_Query(mFilter)
            sx_IndexFlip()

            ' Opening the temp file makes it the current area, so the movement area must be
            ' selected again before the seek.
            mTmp = sx_Use(mTmpName, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            '   Segue primeiro as Guias -----------------------------------------------------------------

            sx_Select(CType(mCALVALIXMov, Short))
            ' Records with A_STATUS "D" are skipped inside the loop rather than ending the scan.
            sx_Seek("2" + mSelectedClient)
            ' Relies on PCFMOV4 placing all of one client's type-"2" records together, grouped by
            ' product. The loop ends at the first record of another type or client, or at end of
            ' file.
            While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = mSelectedClient And sx_Eof() = 0
                mCodigo = sx_GetString("A_PRODUCT")

                Label1.Text = "Processa produto " & mCodigo
                Label1.Refresh()

                ' ---- Carrega preços do artigo do PCFPRO
                sx_Select(CType(mCALVALIXPro, Short))
                ' Each product's list prices are read once per product group. A product missing
                ' from PCFPRO gets zero prices, and the ratio lines below then store 0.
                sx_Seek(mCodigo)
                If sx_Eof() = 0 Then
                    mPV1M = sx_GetDouble("P_VEN1E")
                    mPV2M = sx_GetDouble("P_VEN2E")
                    mPV3M = sx_GetDouble("P_VEN3E")
                    mPV4M = sx_GetDouble("P_VEN4E")
                    mPV5M = sx_GetDouble("P_VEN5E")
                    mPV6M = sx_GetDouble("P_VEN6E")
                Else
                    mPV1M = 0
                    mPV2M = 0
                    mPV3M = 0
                    mPV4M = 0
                    mPV5M = 0
                    mPV6M = 0
                End If

                sx_Select(CType(mCALVALIXMov, Short))

                ' Consumes consecutive records for the same product. When it ends, the record
                ' pointer already sits on the next product's first record for the outer loop.
                While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = mSelectedClient And sx_GetString("A_PRODUCT") = mCodigo And sx_Eof() = 0
                    mData = xx_GetDateString("A_DATE")
                    ' Besides the filter, each date is compared again as a DTOS string, and lines
                    ' with A_STATUS "D" are left out.
                    If DTOS(mData) >= DTOS(sDate.Text) And sx_GetString("A_STATUS") <> "D" Then

                        mNome = sx_GetString("A_DESC_1")
                        mDocum = sx_GetString("A_NUMBER")
                        mQuant = sx_GetDouble("A_QUANT")
                        mUnit = sx_GetDouble("A_UNIT")
                        mDiscount = sx_GetDouble("A_DESCT")
                        mDesct2 = sx_GetDouble("A_DESCT2")
                        mDesct3 = sx_GetDouble("A_DESCT3")
                        mDesct4 = sx_GetDouble("A_DESCT4")
                        mMoeda = sx_GetString("A_MOEDA")
                        mIva = sx_GetDouble("A_IVA")
                        mIvaTp = sx_GetString("A_IVA_TP")
                        mIva = sx_GetDouble("A_IVA")
                        mIvaTp = sx_GetString("A_IVA_TP")
                        mRound = CType(sx_GetDouble("A_ROUND"), Integer)

                        ' The values read above go to xCalcItem, and the discounted unit price is
                        ' then read from mUnitAfterDiscount.
                        xCalcItem(mQuant, mUnit, mDiscount, mDesct2, mDesct3, mDesct4, mIvaTp, mIva, mMoeda, mCambio)

                        ' Each ratio is the charged price over the list price, minus 1. For
                        ' example, unit 9.00 against P_VEN1E 10.00 gives -0.10, and 11.00 gives
                        ' 0.10. A zero on either side stores 0.
                        If mUnitAfterDiscount > 0 And mPV1M > 0 Then mPct1 = mUnitAfterDiscount / mPV1M - 1 Else mPct1 = 0
                        If mUnitAfterDiscount > 0 And mPV2M > 0 Then mPct2 = mUnitAfterDiscount / mPV2M - 1 Else mPct2 = 0
                        If mUnitAfterDiscount > 0 And mPV3M > 0 Then mPct3 = mUnitAfterDiscount / mPV3M - 1 Else mPct3 = 0
                        If mUnitAfterDiscount > 0 And mPV4M > 0 Then mPct4 = mUnitAfterDiscount / mPV4M - 1 Else mPct4 = 0
                        If mUnitAfterDiscount > 0 And mPV5M > 0 Then mPct5 = mUnitAfterDiscount / mPV5M - 1 Else mPct5 = 0
                        If mUnitAfterDiscount > 0 And mPV6M > 0 Then mPct6 = mUnitAfterDiscount / mPV6M - 1 Else mPct6 = 0

                        'Grava no Temp
                        sx_Select(CType(mTmp, Short))
                        ' Only list prices 1, 3, 4 and 6 and their ratios are written, under TAB,
                        ' OBRA, LIQ and FAB. These are the columns the grid shows.
                        sx_AppendBlank()
                        sx_PutString("GRUPO", "GUIA")
                        sx_PutString("CODIGO", mCodigo)
                        sx_PutString("NOME", mNome)
                        sx_PutDateString("DATA", mData)
                        sx_PutString("DOCUM", mDocum)
                        sx_PutDouble("ULTIMO", mUnitAfterDiscount)
                        sx_PutDouble("TAB", mPV1M)
                        sx_PutDouble("PCT1", mPct1)
                        sx_PutDouble("OBRA", mPV3M)
                        sx_PutDouble("PCT3", mPct3)
                        sx_PutDouble("LIQ", mPV4M)
                        sx_PutDouble("PCT4", mPct4)
                        sx_PutDouble("FAB", mPV6M)
                        sx_PutDouble("PCT6", mPct6)
                        sx_Commit()
                        mGuiasTotal = mGuiasTotal + 1
                    End If
                    ' Appending moved the current area to the temp file, so the movement area must
                    ' be selected again before skipping, or the skip would act on the temp file.
                    sx_Select(CType(mCALVALIXMov, Short))
                    sx_Skip(1)
                End While
            End While
            ' Closes the product, movement and temp areas, so the quotation pass can reopen them
            ' with their own order and filter.
            sx_CloseAll()
        End If
        ' This message is shown even when the delivery pass was skipped.
        Label1.Text = "Terminou processamento do ficheiro de Movimentos"
        Label1.Refresh()

        ' Quotation pass. It follows the same structure as the delivery pass over the items file,
        ' writing ORC lines with the number from I_ORCAM.
        If OrcInd = True Then
            '   ---- Preços de Orçamentos
            Label1.Text = "Aplica filtro ao ficheiro de Orçamentos"
            Label1.Refresh()

            Dim mArtigosFilter = "LEN(TRIM(I_PRODUCT)) > 0 .AND. " _
                                             & "SUBSTR(I_PRODUCT,1,2) <> '99' .AND. " _
                                             & "I_DATE >= CTOD('" & sDate.Text & "')"

            Dim mFilter = mArtigosFilter

            mArea = LasernetX.XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            Dim mCALVALIXPro = mArea

            mArea = LasernetX.XUSE(fPCFITE, "SHARE")
            sx_SetOrder(sx_TagArea("PCFITE3"))
            Dim mCALVALIXIte = mArea

            sx_Query(mFilter)
            sx_IndexFlip()

            mTmp = sx_Use(mTmpName, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))

            '           ---- Segue depois os Orçamentos -----------------------------------------------------------------
            sx_Select(CType(mCALVALIXIte, Short))
            ' The PCFITE3 seek uses only the client code, with no type prefix. The outer loop
            ' relies on that order grouping the client's items by product.
            sx_Seek(mSelectedClient)
            While sx_GetString("I_CLIENT") = mSelectedClient And sx_Eof() = 0
                mCodigo = sx_GetString("I_PRODUCT")

                Label1.Text = "Processa produto " & mCodigo
                Label1.Refresh()

                ' ---- Carrega preços do artigo do PCFPRO
                sx_Select(CType(mCALVALIXPro, Short))
                sx_Seek(mCodigo)
                If sx_Eof() = 0 Then
                    mPV1M = sx_GetDouble("P_VEN1E")
                    mPV2M = sx_GetDouble("P_VEN2E")
                    mPV3M = sx_GetDouble("P_VEN3E")
                    mPV4M = sx_GetDouble("P_VEN4E")
                    mPV5M = sx_GetDouble("P_VEN5E")
                    mPV6M = sx_GetDouble("P_VEN6E")
                Else
                    mPV1M = 0
                    mPV2M = 0
                    mPV3M = 0
                    mPV4M = 0
                    mPV5M = 0
                    mPV6M = 0
                End If

                sx_Select(CType(mCALVALIXIte, Short))

                While sx_GetString("I_CLIENT") = mSelectedClient And sx_GetString("I_PRODUCT") = mCodigo And sx_Eof() = 0
                    mData = xx_GetDateString("I_DATE")
                    ' Only the date is checked here. Unlike the delivery pass, there is no status
                    ' test.
                    If DTOS(mData) >= DTOS(sDate.Text) Then

                        mNome = sx_GetString("I_DESC_1")
                        mDocum = sx_GetString("I_ORCAM")
                        mQuant = sx_GetDouble("I_QUANT")
                        mUnit = sx_GetDouble("I_UNIT")
                        mDiscount = sx_GetDouble("I_DESCT")
                        mDesct2 = sx_GetDouble("I_DESCT2")
                        mDesct3 = sx_GetDouble("I_DESCT3")
                        mDesct4 = sx_GetDouble("I_DESCT4")
                        mMoeda = sx_GetString("I_MOEDA")
                        mIva = sx_GetDouble("I_IVA")
                        mIvaTp = sx_GetString("I_IVA_TP")
                        mRound = CType(sx_GetDouble("I_ROUND"), Integer)

                        xCalcItem(mQuant, mUnit, mDiscount, mDesct2, mDesct3, mDesct4, mIvaTp, mIva, mMoeda, mCambio)

                        If mUnitAfterDiscount > 0 And mPV1M > 0 Then mPct1 = mUnitAfterDiscount / mPV1M - 1 Else mPct1 = 0
                        If mUnitAfterDiscount > 0 And mPV2M > 0 Then mPct2 = mUnitAfterDiscount / mPV2M - 1 Else mPct2 = 0
                        If mUnitAfterDiscount > 0 And mPV3M > 0 Then mPct3 = mUnitAfterDiscount / mPV3M - 1 Else mPct3 = 0
                        If mUnitAfterDiscount > 0 And mPV4M > 0 Then mPct4 = mUnitAfterDiscount / mPV4M - 1 Else mPct4 = 0
                        If mUnitAfterDiscount > 0 And mPV5M > 0 Then mPct5 = mUnitAfterDiscount / mPV5M - 1 Else mPct5 = 0
                        If mUnitAfterDiscount > 0 And mPV6M > 0 Then mPct6 = mUnitAfterDiscount / mPV6M - 1 Else mPct6 = 0

                        sx_Select(CType(mTmp, Short))
                        sx_AppendBlank()
                        ' "ORC" is the group tag. AddConditionalFormatting colours any group other
                        ' than GUIA cyan.
                        sx_PutString("GRUPO", "ORC")
                        sx_PutString("CODIGO", mCodigo)
                        sx_PutString("NOME", mNome)
                        sx_PutDateString("DATA", mData)
                        sx_PutString("DOCUM", mDocum)
                        sx_PutDouble("ULTIMO", mUnitAfterDiscount)
                        sx_PutDouble("TAB", mPV1M)
                        sx_PutDouble("PCT1", mPct1)
                        sx_PutDouble("OBRA", mPV3M)
                        sx_PutDouble("PCT3", mPct3)
                        sx_PutDouble("LIQ", mPV4M)
                        sx_PutDouble("PCT4", mPct4)
                        sx_PutDouble("FAB", mPV6M)
                        sx_PutDouble("PCT6", mPct6)
                        sx_Commit()
                        mOrcatlTotal = mOrcatlTotal + 1

                    End If
                    ' The item area must be selected again after the temp append, so the skip
                    ' advances the item file.
                    sx_Select(CType(mCALVALIXIte, Short))
                    sx_Skip(1)

                End While
            End While

            '           ----- Fecha ficheiros Temporários -------------

            sx_CloseAll()

            Label1.Text = "Terminou processamento do ficheiro de Orçamentos"
            Label1.Refresh()


        End If
        '   Elimina do Temp linhas para além dos n primeiros
        '   Por exemplo se o utilizador indicar 3, elimina as linhas para além das primeiras 3 para cada artigo

        mTmp = sx_Use(mTmpName, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
        ' The count runs per product across both GUIA and ORC lines together. With sNumero 3, a
        ' product with 5 lines has its two oldest lines marked.
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Walks the temp file in TmpCdx1 order, counting the lines within each run of the same
        ' CODIGO.
        sx_GoTop()
        While sx_Eof() = 0
            mProduct = sx_GetString("CODIGO")
            Dim mN As Integer = 0
            While mProduct = sx_GetString("CODIGO") And sx_Eof() = 0
                mN = mN + 1
                ' The counter is compared with the text in sNumero. Lines beyond that count get
                ' GRUPO "XXXXXX", which fits the 6-character field exactly. The skip then moves to
                ' the next line.
                If mN > sNumero.Text Then sx_PutString("GRUPO", "XXXXXX")
                sx_Skip(1)
            End While
        End While

        'Apaga linhas não necessárias
        sx_GoTop()
        ' A second pass deletes the marked lines. Marking first and deleting afterwards keeps the
        ' deletions from disturbing the counting pass's walk through the index.
        While sx_Eof() = 0
            If sx_GetString("GRUPO") = "XXXXXX" Then sx_Delete()
            sx_Skip(1)
        End While
        ' Packing removes the deleted lines physically, so sx_RecCount gives only the lines kept.
        ' This count becomes the return value, and 0 sends xCarregaPreços to its "no entries"
        ' message.
        sx_Pack()
        Dim mCount As Integer = sx_RecCount()
        sx_Close()
        Label1.Text = "Processamento completo: " & mCount & " registos"
        Label1.Refresh()
        ' Controls are enabled again only on this path, after the temp file is closed.
        btnPrint.Enabled = True
        btnCalc.Enabled = True
        btnExcel.Enabled = True
        btnReturn.Enabled = True
        sCli2.Enabled = True
        sDate.Enabled = True
        sNumero.Enabled = True
        xLoadPreçosCliente = mCount
    End Function

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Call xExcel()
    End Sub
    Function xPrint()
        ' Attaches the shared PrintDocument so that the page setup chosen is the one the preview
        ' uses.
        PageSetupDialog1.Document = c_pdSetup

        ' The dialog's result is not checked, so the preview opens after OK or Cancel.
        PageSetupDialog1.ShowDialog()

        Grid2.PrintPreview(Grid2.DisplayLayout, c_pdSetup)
    End Function
    ''' <summary>
    ''' Exports the grid to a fixed-name .xls file in the user's Documents folder, then offers to
    ''' open it in Excel through Office interop. Any runtime error jumps to ErrorHandler.
    ''' </summary>
    Function xExcel()
        'Emite para Excel
        On Error GoTo ErrorHandler
        Dim mfichDir As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim mFicheiro As String
        Dim mNomeFich As String = Trim("Análise_de_Preços")
        ' The name comes from a non-empty constant, so the "Temp" fallback only applies if that
        ' constant is changed to blank.
        If mNomeFich = "" Then mNomeFich = "Temp"
        mFicheiro = mfichDir & "\" & mNomeFich & ".xls"
        ' Paths longer than 96 characters are refused before any file is touched.
        If Len(mFicheiro) > 96 Then
            MsgBox("Caminho (path) para o ficheiro em Excel não pode exceder 96 Caracteres", MsgBoxStyle.Critical)
            Exit Function
        End If
        ' An earlier export with the same name is deleted first, so each export replaces the file.
        If System.IO.File.Exists(mFicheiro) Then
            Call System.IO.File.Delete(mFicheiro)
        End If
        Excel1.Export(Grid2, mFicheiro)

        ' Answering No leaves the file saved without starting Excel.
        If MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, "Lasernet") = MsgBoxResult.Yes Then
            Dim oXL As Microsoft.Office.Interop.Excel.Application
            Dim oWB As Microsoft.Office.Interop.Excel.Workbook
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet

            ' Starts a new visible, maximised Excel instance and opens the exported file in it.
            oXL = New Microsoft.Office.Interop.Excel.Application
            oXL.Visible = True
            oXL.WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMaximized
            oWB = oXL.Workbooks.Open(mFicheiro)
            oSheet = oWB.Worksheets(1)
        End If
        Exit Function

' One generic message covers every failure after On Error, including errors in the export itself
' and not only in opening Excel.
ErrorHandler:
        MsgBox("Erro de abertura do ficheiro em Excel", MsgBoxStyle.Critical)
        Exit Function


    End Function

    Private Sub miCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCalc.Click
        Call xCarregaPreços()
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        Call xPrint()
    End Sub

    Private Sub miExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExcel.Click
        Call xExcel()
    End Sub

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' Price columns use 2 decimals when mDec is 2 and 5 decimals otherwise. The ratio columns
        ' always use 2 decimals.
        If mDec = 2 Then
            Grid2.DisplayLayout.Bands(0).Columns("Ultimo").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Obra").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Liq").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Format = "##,###,##0.00"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Ultimo").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Obra").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Liq").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Format = "###,##0.00000"
        End If
        Grid2.DisplayLayout.Bands(0).Columns("Pct1").Format = "##0.00"
        Grid2.DisplayLayout.Bands(0).Columns("Pct3").Format = "##0.00"
        Grid2.DisplayLayout.Bands(0).Columns("Pct4").Format = "##0.00"
        Grid2.DisplayLayout.Bands(0).Columns("Pct6").Format = "##0.00"

        ' The price column captions depend on mContrib. Only when it trims to exactly this value
        ' do the captions become descriptive names instead of "Preço n".
        If Trim(mContrib) = "500000000" Then
            Grid2.DisplayLayout.Bands(0).Columns("Ultimo").Header.Caption = "Ultimo Prº"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Header.Caption = "Tabela"
            Grid2.DisplayLayout.Bands(0).Columns("Obra").Header.Caption = "Obra"
            Grid2.DisplayLayout.Bands(0).Columns("Liq").Header.Caption = "Líquido"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Header.Caption = "Fábrica"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Ultimo").Header.Caption = "Ultimo Prº"
            Grid2.DisplayLayout.Bands(0).Columns("Tab").Header.Caption = "Preço 1"
            Grid2.DisplayLayout.Bands(0).Columns("Obra").Header.Caption = "Preço 3"
            Grid2.DisplayLayout.Bands(0).Columns("Liq").Header.Caption = "Preço 4"
            Grid2.DisplayLayout.Bands(0).Columns("Fab").Header.Caption = "Preço 6"
        End If

    End Sub
    ''' <summary>
    ''' Finds the Grupo cell to choose the colour, then paints every cell in the row with it. GUIA
    ''' rows are light yellow and all other groups are light cyan.
    ''' </summary>
    Private Sub AddConditionalFormatting(ByRef RowName As Infragistics.Win.UltraWinGrid.UltraGridRow)
        Dim backColor As Object
        Dim cell As Infragistics.Win.UltraWinGrid.UltraGridCell
        For Each cell In RowName.Cells
            If cell.Column.Key = "Grupo" Then
                ' The value is trimmed before comparing, because the tag may carry padding from
                ' the fixed-width GRUPO field.
                If Trim(cell.Value) = "GUIA" Then
                    backColor = Color.LightYellow
                Else
                    backColor = Color.LightCyan
                End If
            End If
        Next
        ' Applied in a second loop because the Grupo cell may not be the first cell, and the
        ' colour has to be known before any cell is painted.
        For Each cell In RowName.Cells
            cell.Appearance.BackColor = backColor
        Next
    End Sub
    Private Sub Grid2_InitializePrintPreview(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CancelablePrintPreviewEventArgs) Handles Grid2.InitializePrintPreview
        ' Fits the grid to one page width and clips cell content. The header shows the selected
        ' client's combo text, and the footer shows the page number through the grid's <#> token.
        e.DefaultLogicalPageLayoutInfo.FitWidthToPages = 1
        e.DefaultLogicalPageLayoutInfo.PageHeader = "Ultimos Preços para o Cliente " & sCli2.Text
        e.DefaultLogicalPageLayoutInfo.PageHeaderHeight = 40
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.FontData.SizeInPoints = 14
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageHeaderBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        e.DefaultLogicalPageLayoutInfo.PageFooter = "Page <#>."
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 40
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.FontData.Italic = Infragistics.Win.DefaultableBoolean.True
        e.DefaultLogicalPageLayoutInfo.PageFooterBorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        e.DefaultLogicalPageLayoutInfo.ClippingOverride = Infragistics.Win.UltraWinGrid.ClippingOverride.Clip
        e.PrintDocument.DocumentName = "Análise de Preços"
    End Sub
    Private Sub Grid2_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles Grid2.InitializeRow

        ' Runs as each grid row is initialised, so every row bound from DT4 gets its group colour.
        Call AddConditionalFormatting(e.Row)
    End Sub

    Private Sub sCli2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sCli2.ValueChanged
        ' Keeps the panel header in step with the combo text on every change, including text typed
        ' by hand.
        NicePanel1.HeaderText = "Ultimos Preços para o Cliente " & sCli2.Text
        NicePanel1.Refresh()
    End Sub

End Class
