' Lists products that still held stock on the start date but had no net sales between the two
' chosen dates, optionally only for one product family and only when the last invoice purchase is
' old enough. Loading the form fills the family picker and the default dates. Printing sets the
' shared temp-table path, then calls xCriaTempFile to build an empty indexed table and
' xExtraiDados to fill it. The report dialog opens only if mNumRecs, the count of rows written, is
' above zero. The stop button sets lCancel, which the extraction loop checks on each product after
' DoEvents.
Imports Apollo.ApolloAPI

Public Class PCFMAP_PRO_Rotacao
    ''' <summary>
    ''' Base path of the temporary table, without extension; btnPrint must set it before
    ''' xCriaTempFile and xExtraiDados use it.
    ''' </summary>
    Private w_file As String = ""
    ''' <summary>
    ''' Number of rows appended to the temp table by the last extraction; zero means nothing is
    ''' printed.
    ''' </summary>
    Private mNumRecs As Integer = 0
    ''' <summary>
    ''' Set by the stop button and checked inside the extraction loop; nothing here resets it to
    ''' False.
    ''' </summary>
    Private lCancel As Boolean = False

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub PCFMAP_PRO_Rotacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mText
        mText = ""
        mText = mText & "Este programa produz uma listagem de Produtos que tinham Stock no início da data indicada mas para os quais não ocorreram vendas " & _
                       "durante o intervalo escolhido pelo operador." & vbCrLf & vbCrLf
        mText = mText & "Os produtos com aquisições nos nn dias que antecedem o fim do periodo, podem ser excluídos da listagem, porque podem ser compras " & _
                        "para fornecimento de encomendas de clientes." & vbCrLf & vbCrLf
        Label6.Text = mText

        ' Default period runs from 1 January of the current year to today.
        sDateFrom.Value = DateSerial(Date.Today.Year, 1, 1)
        sDateTo.Value = Date.Today()

        lExtract.Visible = False
        UltraProgressBar1.Visible = False

        ' Fills the family picker from the family table in PCFFAM1 order, with the code in column
        ' 0 and the name in column 1; row i matches the row just added by AddRow.
        DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8   'Numero máximo de Linhas Visiveis

        sx_GoTop()
        Dim i = 0
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(i, 0) = sx_GetString("F_CODE")
            sFam.ItemText(i, 1) = sx_GetString("F_NAME")
            i += 1
            sx_Skip(1)
        End While
        sx_Close()

        sDias.Text = 0

        btnStop.Visible = False
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Cursor = Cursors.WaitCursor
        btnStop.Visible = True

        ' Both the .DBF and the .CDX names are built from this one base path.
        w_file = Dranovik1.mTempFolder & "T0000ROT"

        xCriaTempFile(w_file)
        xExtraiDados()
        ' After a cancel the extraction has already closed all work areas, so no report is
        ' attempted.
        If lCancel Then
            Return
        End If

        'abro o mapa de memória Nome, e também dos SubRep nele contidos
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFROT.rpt"
        Dranovik1.mSubRep = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = True
        Dranovik1.mSelectedSort = "NOME"

        Dranovik1.mFunction = ""
        Dranovik1.mRepName = "Produtos com Stock, sem Vendas entre " & sDateFrom.Text & " e " & sDateTo.Text

        Cursor = Cursors.Default

        ' The report is checked before the record count, so a missing report file is reported even
        ' when rows were selected.
        If Not System.IO.File.Exists(Dranovik1.mReport) Then
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Return
        Else
            ' After the dialog closes the form disposes itself; with no rows only a message is
            ' shown and the form stays open.
            If mNumRecs > 0 Then
                Dim FormCR As New CRPrint
                FormCR.ShowDialog()
                FormCR.Dispose()
                Me.Dispose()
            Else
                MsgBox("ZERO REGISTOS SELECCIONADOS - NADA A IMPRIMIR", MsgBoxStyle.Critical)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes any earlier copy of the table and index, creates the 11 fields, then reopens the
    ''' table exclusively only to build the TmpCdx1 tag on PRODUTO and closes it again, so
    ''' xExtraiDados can reopen it with that order.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim w_cdx As String
        Dim w_res As Object
        Dim w_fields As Integer

        'apaga dbf e cdx
        System.IO.File.Delete(w_file & ".DBF")
        w_cdx = w_file & ".CDX"
        System.IO.File.Delete(w_cdx)

        w_fields = 11
        w_res = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, w_fields)
        w_res = sx_CreateField("PRODUTO", "C", 12, 0)
        w_res = sx_CreateField("FAM", "C", 5, 0)
        w_res = sx_CreateField("NOME", "C", 40, 0)
        w_res = sx_CreateField("STOCKINI", "N", 10, 0)
        w_res = sx_CreateField("PONTOENC", "N", 10, 0)
        w_res = sx_CreateField("MINIMO", "N", 10, 0)
        w_res = sx_CreateField("QUANT", "N", 10, 0)
        w_res = sx_CreateField("VALOR", "N", 12, 2)
        w_res = sx_CreateField("DIAS", "N", 5, 0)
        w_res = sx_CreateField("ROTACAO", "N", 12, 2)
        w_res = sx_CreateField("LASTBUY", "D", 10, 0)

        w_res = sx_CreateExec()
        w_res = sx_Close()
        w_res = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        w_res = sx_IndexTag(w_cdx, "TmpCdx1", "PRODUTO", 0, 0, "")
        w_res = sx_Close()

        Return True
    End Function

    Public Function xStockMedio()
        Dim w_dias = DateDiff(DateInterval.Day, CDate(sDateFrom.Value), CDate(sDateTo.Value))
        Dim w_res As Object

        'abro ficheiros e o filtro
        w_res = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        w_res = sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_res = DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")

    End Function

    ''' <summary>
    ''' Walks the product table and, for each product, rebuilds its stock at the start date from
    ''' stock movements, then sums its sales in the period; products with positive stock, zero net
    ''' sales and an old enough last purchase are appended to the temp table.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_res As Object
        Dim w_dataPMC As Object
        Dim w_count As Object
        Dim w_pro As Object
        Dim w_mov As Object
        Dim w_tmp As Object

        mNumRecs = 0

        ' The configuration date R_PMC_DT is read once and used later as the last-purchase date
        ' for products with no invoice purchase in the period.
        w_res = DranovikX.XUSE(Dranovik1.fPCFCNF, "SHARE")    ' "SHARE"
        sx_GoTop()
        w_dataPMC = Dranovik4.xx_GetDateString("R_PMC_DT")
        w_res = sx_Close()


        w_pro = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")    ' "SHARE"
        w_res = sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_count = sx_RecCount()

        w_mov = DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
        w_res = sx_SetOrder(sx_TagArea("PCFMOV3"))

        'Pré abertura de ficheiros
        w_tmp = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        w_res = sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' With a family typed, the product table is positioned by seek on that prefix and the loop
        ' stops at the first product whose code no longer starts with it; for example "AB" gives
        ' nFam 2 and only codes beginning "AB" are handled.
        Dim nFam = Len(Trim(sFam.EditText))
        'Seleciona o Produto pedido
        w_res = sx_Select(w_pro)    'fPCFPRO
        Dim w_Fam

        If nFam = 0 Then
            w_Fam = ""
            sx_GoTop()
        Else
            w_Fam = Trim(sFam.EditText)
            sx_Seek(w_Fam)
        End If

        Dim w_recs = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar's maximum is the whole product table's record count even when a family limits
        ' the scan, and it moves only every 50 products.
        UltraProgressBar1.Maximum = w_count
        While sx_Eof() = 0
            ' DoEvents lets a stop click run during the loop; the cancel path closes all areas
            ' before leaving.
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            w_recs += 1
            If w_recs Mod 50 = 0 Then
                UltraProgressBar1.Value = w_recs
                UltraProgressBar1.Refresh()
            End If

            Dranovik1.mProduct = sx_GetString("P_PRODUCT")

            Dim w_MFam = Mid(Dranovik1.mProduct, 1, Dranovik1.mClassLen)
            Dim w_name = sx_GetString("P_NAME")
            Dim w_pe = sx_GetDouble("P_ORDER")
            Dim w_min = sx_GetDouble("P_STK_MIN")
            Dim w_qini = sx_GetDouble("P_STK_INI")
            Dim w_price = sx_GetDouble("P_EPMC")
            Label1.Text = Dranovik1.mProduct
            Label1.Refresh()

            w_res = sx_Select(w_mov)    'fPCFMOV
            sx_Seek(Trim(Dranovik1.mProduct))
            Dim w_ok
            ' First pass: from the product's first movement up to and including the start date,
            ' adjusting the opening stock P_STK_INI; the date test that ends the loop relies on a
            ' product's movements being met in ascending date order.
            While Trim(sx_GetString("A_PRODUCT")) = Trim(Dranovik1.mProduct) And sx_Eof() = 0
                If Dranovik4.DTOS(Dranovik4.xx_GetDateString("A_DATE")) > Dranovik4.DTOS(sDateFrom.Value) OrElse (nFam > 0 AndAlso Mid(sx_GetString("A_PRODUCT"), 1, nFam) <> w_Fam) Then
                    Exit While
                End If
                w_ok = True
                ' Only movements with stock type "S" change the quantity.
                If Not sx_GetString("A_STOCK_TP") = "S" Then
                    w_ok = False
                End If

                If w_ok = True Then
                    ' Type 0 adds, type 1 adds unless it is a credit note, type 2 subtracts unless
                    ' it is a credit note, type 3 subtracts. Example: P_STK_INI 10, a type 1
                    ' invoice of 5 and a type 2 sale of 3 give w_qini 12.
                    If sx_GetString("A_TYPE") = "0" Then
                        w_qini += sx_GetDouble("A_QUANT")   ' Saldo Inicial
                    ElseIf sx_GetString("A_TYPE") = "1" Then
                        If (sx_GetString("A_DOC_TP")) = "C" Then
                            w_qini -= sx_GetDouble("A_QUANT")             ' Nota de Credito
                        Else
                            w_qini += sx_GetDouble("A_QUANT")             ' Entrada com Factura
                        End If
                    ElseIf sx_GetString("A_TYPE") = "2" Then
                        If (sx_GetString("A_DOC_TP")) = "C" Then
                            w_qini += sx_GetDouble("A_QUANT")             ' Nota de Credito
                        Else
                            w_qini -= sx_GetDouble("A_QUANT")
                        End If
                    ElseIf sx_GetString("A_TYPE") = "3" Then
                        w_qini -= sx_GetDouble("A_QUANT")             ' Ajustamento de Inventárioo
                    End If
                End If
                sx_Skip(1)
            End While

            Dim w_vendas As Double = 0
            Dim w_lastBuy = Dranovik1.mNodate
            ' The period is scanned only for products with positive stock at the start date, so
            ' products without stock never reach the output.
            If w_qini > 0 Then
                w_res = sx_Select(w_mov)    'fPCFMOV
                Dim w_product = Dranovik1.mProduct & Dranovik4.DTOS(sDateFrom.Value)
                'Posiciona-se no P_product
                sx_SetSoftSeek(-1)
                sx_Seek(w_product)
                sx_SetSoftSeek(0)
                While Trim(sx_GetString("A_PRODUCT")) = Trim(Dranovik1.mProduct) And sx_Eof() = 0
                    If Dranovik4.DTOS(Dranovik4.xx_GetDateString("A_DATE")) > Dranovik4.DTOS(sDateTo.Value) OrElse (nFam > 0 AndAlso Mid(sx_GetString("A_PRODUCT"), 1, nFam) <> w_Fam) Then
                        Exit While
                    End If
                    w_ok = True
                    If Not sx_GetString("A_STOCK_TP") = "S" Then
                        w_ok = False
                    End If

                    If w_ok = True Then
                        ' In the period, type 2 movements give net sales (credit notes subtract)
                        ' and each type 1 invoice overwrites w_lastBuy, so the last one met is
                        ' kept.
                        If sx_GetString("A_TYPE") <> "0" Then
                            If sx_GetString("A_TYPE") = "1" Then
                                If (sx_GetString("A_DOC_TP")) = "F" Then
                                    w_lastBuy = Dranovik4.xx_GetDateString("A_DATE")             ' Entrada com Factura
                                End If
                            ElseIf sx_GetString("A_TYPE") = "2" Then
                                If (sx_GetString("A_DOC_TP")) = "C" Then
                                    w_vendas -= sx_GetDouble("A_QUANT")             ' Nota de Credito
                                Else
                                    w_vendas += sx_GetDouble("A_QUANT")
                                End If
                            ElseIf sx_GetString("A_TYPE") = "3" Then
                            End If
                        End If
                    End If
                    sx_Skip(1)
                End While
            End If

            ' Net sales must be exactly zero; a sale of 4 offset by a credit note of 4 also counts
            ' as no sales.
            If w_qini > 0 And w_vendas = 0 Then        'Sem vendas
                ' Cálculo dos dias desde a lastBuy
                Dim w_dif As Integer = 0
                ' Days are counted to the end date from the last purchase, or from the
                ' configuration date when there was none. Example: last purchase 1 March, end date
                ' 31 March gives 30; with sDias 15, 30 > 15 and the product is listed.
                If w_lastBuy = Dranovik1.mNodate Then
                    w_dif = DateDiff(DateInterval.Day, CDate(w_dataPMC), CDate(sDateTo.Value))
                Else
                    w_dif = DateDiff(DateInterval.Day, CDate(w_lastBuy), CDate(sDateTo.Value))
                End If
                If w_dif > sDias.Text Then
                    'IMPRIME
                    w_res = sx_Select(w_tmp)
                    w_res = sx_AppendBlank()
                    w_res = sx_PutString("PRODUTO", Dranovik1.mProduct)
                    w_res = sx_PutString("FAM", w_MFam)
                    w_res = sx_PutString("NOME", w_name)
                    w_res = sx_PutDouble("STOCKINI", w_qini)
                    w_res = sx_PutDouble("PONTOENC", w_pe)
                    w_res = sx_PutDouble("MINIMO", w_min)
                    If w_lastBuy = Dranovik1.mNodate Then
                        w_res = sx_PutDateString("LASTBUY", w_dataPMC)
                    Else
                        w_res = sx_PutDateString("LASTBUY", w_lastBuy)
                    End If
                    ' Stock value is the product's P_EPMC price times the start-date stock, e.g.
                    ' 12 × 2.50 = 30.00.
                    w_res = sx_PutDouble("VALOR", w_price * w_qini)
                    w_res = sx_PutDouble("DIAS", w_dif)

                    w_res = sx_Commit()
                    mNumRecs += 1
                End If
            End If

            ' The product area must be reselected before skipping, because the movement or temp
            ' area is current at this point.
            w_res = sx_Select(w_pro)  'PCFPRO
            sx_Skip(1)
            If nFam > 0 Then
                If Mid(sx_GetString("P_PRODUCT"), 1, nFam) <> w_Fam Then
                    Exit While
                End If
            End If
        End While

        'trata fecho
        w_res = sx_CloseAll()
        ' The bar is forced to full, since it only advances every 50 products.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        MsgBox("Seleccionou " & mNumRecs.ToString & " produtos")

    End Function

    ''' <summary>
    ''' Setting lCancel lets the running loop close its tables and stop before the form is disposed.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        lCancel = True
        Dispose()
    End Sub
End Class
