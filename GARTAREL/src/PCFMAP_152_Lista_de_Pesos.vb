' Builds a temporary xBase table of sold weights for a chosen period in one of three layouts (per
' document, per family, per product), then opens a Crystal Reports print dialog over it. When
' Print is pressed, the checked option of sMapType picks a matching pair of methods. The first
' deletes and recreates the DBF and its CDX index at w_file. The second scans the source tables
' for the date range and appends rows to that table. The lCancel flag is shared by the Cancel
' button, the extraction loops and btnPrint_Click: it stops a running scan, and it stops printing
' when there is nothing to report. Report path, title and print options go into shared variables
' before CRPrint is shown.
Imports System.IO
Imports Infragistics.Win
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Apollo.ApolloAPI

Public Class PCFMAP_152_Lista_de_Pesos
    ''' <summary>
    ''' Base path of the temporary table, without extension. It is set in btnPrint_Click before the
    ''' create and extract calls. The extraction methods open it through this field, while the
    ''' create methods receive it as a parameter.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Reset at the start of each print. The Cancel button sets it, and so does an extraction that
    ''' finds no data. The extraction loops poll it after each Application.DoEvents, and
    ''' btnPrint_Click checks it after extracting.
    ''' </summary>
    Private lCancel As Boolean = False

    ''' <summary>
    ''' Defaults the period to the previous full calendar month and the layout to the per-product
    ''' list.
    ''' </summary>
    Private Sub PCFMAP_152_Lista_de_Pesos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w_dt


        sDateFrom.Text = Today
        ' In January the previous month is December of the prior year. The string is built day
        ' first, so it relies on a day-first date format. For example, in March From becomes the
        ' 1st of February.
        If Today.Month = 1 Then
            sDateFrom.Text = "1/" & "12/" & (Today.Year - 1).ToString
        Else
            w_dt = CDate("1/" & (Today.Month - 1).ToString & "/" & (Today.Year).ToString)
            sDateFrom.Text = w_dt
        End If
        ' The To date is one month after From, minus one day, so it lands on the last day of
        ' From's month. For example, the 1st of February gives the 28th or 29th of February.
        sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))

        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        sMapType.CheckedIndex = 2
    End Sub

    ''' <summary>
    ''' A click here can only be handled during a running extraction through the
    ''' Application.DoEvents call in its loop. The loop then sees lCancel on the same pass, closes
    ''' its tables and returns.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Try
            ' Disabled so the button cannot start a second extraction while DoEvents is pumping
            ' messages inside a loop.
            btnPrint.Enabled = False
            lCancel = False


            ' All three layouts share the same temporary base name, so each run replaces the table
            ' left by the previous run.
            If Me.sMapType.CheckedIndex = 0 Then
                '------------------------
                w_file = mTempFolder & "T0000152"
                xCriaTempFileFact(w_file)
                Call xExtraidadosFact()
                ' Set when the extraction was cancelled or found no records. Printing stops before
                ' any report settings are changed.
                If lCancel = True Then
                    Exit Sub
                End If
                ' These shared settings describe the report that CRPrint opens later. The title
                ' embeds the From and To dates as the text boxes show them.
                mReport = mPath8 & "CR_CALVALIX152.rpt"
                mRepName = "Listagem de Pesos por Fatura entre " & sDateFrom.Text & " e " & sDateTo.Text
                mSubRep = ""
                mPrtFilter = ""
                mChangeSeq = True
                mSelectedSort = ""
                '-----------------------
            ElseIf Me.sMapType.CheckedIndex = 1 Then
                '------------------------
                w_file = mTempFolder & "T0000152"
                xCriaTempFileFam(w_file)
                Call xExtraidadosFam()
                If lCancel = True Then
                    Exit Sub
                End If
                mReport = mPath8 & "CR_CALVALIX152F.rpt"
                mRepName = "Listagem de Pesos por Família entre " & sDateFrom.Text & " e " & sDateTo.Text
                mSubRep = ""
                mPrtFilter = ""
                mChangeSeq = True
                mSelectedSort = ""
                '-----------------------
            ElseIf Me.sMapType.CheckedIndex = 2 Then
                '------------------------
                w_file = mTempFolder & "T0000152"
                xCriaTempFileProduct(w_file)
                Call xExtraidadosProduct()
                If lCancel = True Then
                    Exit Sub
                End If
                mReport = mPath8 & "CR_CALVALIX152P.rpt"
                mRepName = "Listagem de Pesos por Produto entre " & sDateFrom.Text & " e " & sDateTo.Text
                mSubRep = ""
                mPrtFilter = ""
                mChangeSeq = True
                mSelectedSort = ""
                '-----------------------

            End If

            Me.Cursor = Cursors.Default


            ' If the report file is missing, the button is re-enabled and the form stays visible.
            ' The temporary table already built is left on disk.
            If File.Exists(mReport) = False Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                btnPrint.Enabled = True
                Exit Sub
            End If
            ' The form is hidden while the modal print dialog runs and is not shown again in this
            ' method.
            Me.Hide()

            Dim y As New CRPrint
            Dim x As CRPrint = y
            x.ShowDialog()
            x.Dispose()

        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Recreates the per-document temporary table. Old DBF and CDX files are removed first;
    ''' File.Delete does not fail when a file is absent. The table is then created, closed, and
    ''' reopened exclusively to add one index tag.
    ''' </summary>
    Function xCriaTempFileFact(ByRef w_file As String)

        File.Delete(w_file & ".DBF")
        Dim w_index As String = w_file & ".CDX"
        File.Delete(w_index)

        Dim w_nfields As Integer = 27
        ' The field count passed here must match the number of sx_CreateField calls that follow:
        ' 27.
        Call sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_nfields)
        Call sx_CreateField("TIPO", "C", 1, 0)
        Call sx_CreateField("CLIENTE", "C", 8, 0)
        Call sx_CreateField("NOME", "C", 40, 0)
        Call sx_CreateField("NUMERO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        Call sx_CreateField("PREV_DT", "D", 8, 0)
        Call sx_CreateField("MES", "C", 7, 0)
        Call sx_CreateField("SIT", "C", 1, 0)
        Call sx_CreateField("VEND", "C", 4, 0)
        Call sx_CreateField("VENDNM", "C", 40, 0)
        Call sx_CreateField("OBRA", "C", 8, 0)
        Call sx_CreateField("OBRANM", "C", 40, 0)
        Call sx_CreateField("CONTRIB", "C", 14, 0)
        Call sx_CreateField("POSTAL", "C", 8, 0)
        Call sx_CreateField("OPER", "C", 4, 0)
        Call sx_CreateField("TERMID", "C", 2, 0)
        Call sx_CreateField("MOEDA", "C", 3, 0)
        Call sx_CreateField("DEPT", "C", 2, 0)
        Call sx_CreateField("CLASSE", "C", 1, 0)
        Call sx_CreateField("TIPOCLI", "C", 1, 0)
        Call sx_CreateField("STOCK_TP", "C", 1, 0)
        Call sx_CreateField("RECNUM", "C", 135, 0)
        Call sx_CreateField("VALOR", "N", 12, 2)
        Call sx_CreateField("PESO", "N", 12, 2)
        Call sx_CreateField("IVA", "N", 12, 2)
        Call sx_CreateField("CUSTO", "N", 12, 2)
        Call sx_CreateField("RECVD", "N", 12, 2)
        '---------------------------------------------
        Call sx_CreateExec()
        Call sx_Close()

        '---------------------------------------------
        Call sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS gives the date as yyyyMMdd text, so within each client the rows sort
        ' chronologically.
        Call sx_IndexTag(w_index, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        Call sx_Close()

    End Function

    ''' <summary>
    ''' Same create-then-index sequence as the per-document table, with 17 fields and an index on
    ''' the FAM_SPA code followed by the date.
    ''' </summary>
    Function xCriaTempFileFam(ByRef w_file As String)

        File.Delete(w_file & ".DBF")
        Dim w_index As String = w_file & ".CDX"
        File.Delete(w_index)

        Dim w_nfields As Integer = 17
        Call sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_nfields)
        Call sx_CreateField("PROD_POR", "C", 12, 0)
        Call sx_CreateField("PROD_SPA", "C", 7, 0)
        Call sx_CreateField("FAM_POR", "C", 5, 0)
        Call sx_CreateField("FAM_SPA", "C", 5, 0)
        Call sx_CreateField("NOM_POR", "C", 40, 0)
        Call sx_CreateField("CLIENTE", "C", 8, 0)
        Call sx_CreateField("NUMERO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        Call sx_CreateField("MES", "C", 7, 0)
        Call sx_CreateField("VEND", "C", 4, 0)
        Call sx_CreateField("DEPT", "C", 2, 0)
        Call sx_CreateField("CLASSE", "C", 8, 0)
        Call sx_CreateField("TIPOCLI", "C", 1, 0)
        Call sx_CreateField("QUANT", "N", 12, 2)
        Call sx_CreateField("UNIT", "N", 12, 2)
        Call sx_CreateField("PESO", "N", 12, 2)
        Call sx_CreateField("CUSTO", "N", 12, 2)
        '---------------------------------------------
        Call sx_CreateExec()
        Call sx_Close()

        '---------------------------------------------
        Call sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_IndexTag(w_index, "TmpCdx1", "FAM_SPA+DTOS(DATA)", 0, 0, "")
        Call sx_Close()

    End Function

    ''' <summary>
    ''' Same sequence with 7 fields indexed on PRODUCT. PESO1 and PESO2 keep 5 decimals to hold the
    ''' product's two weight factors as read.
    ''' </summary>
    Function xCriaTempFileProduct(ByRef w_file As String)

        File.Delete(w_file & ".DBF")
        Dim w_index As String = w_file & ".CDX"
        File.Delete(w_index)

        Dim w_nfields As Integer = 7
        Call sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_nfields)
        Call sx_CreateField("PRODUCT", "C", 12, 0)
        Call sx_CreateField("NAME", "C", 40, 0)
        Call sx_CreateField("STK_INI", "N", 12, 2)
        Call sx_CreateField("QUANT", "N", 12, 2)
        Call sx_CreateField("WEIGHT", "N", 12, 2)
        Call sx_CreateField("PESO1", "N", 12, 5)
        Call sx_CreateField("PESO2", "N", 12, 5)
        '---------------------------------------------
        Call sx_CreateExec()
        Call sx_Close()

        '---------------------------------------------
        Call sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_IndexTag(w_index, "TmpCdx1", "PRODUCT", 0, 0, "")
        Call sx_Close()

    End Function

    ''' <summary>
    ''' Reads movement records from the From date onward through tag PCFMOV2 until a record dated
    ''' after To. Each record of document type G with status B or C is written to the per-family
    ''' table. The family codes come from the product code and from the product's P_REF.
    ''' </summary>
    Function xExtraidadosFam()
        Dim w_movarea

        Dim w_nr_from = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_nr_to = Format(sDateTo.Value, "yyyyMMdd")
        Dim w_selstatus = "BC"
        Dim w_seldoctp = "G"

        w_movarea = XUSE(fPCFMOV, "SHARE")
        ' The order is set right after the table is opened and before seeking, so the seek uses
        ' the PCFMOV2 tag.
        Call sx_SetOrder(sx_TagArea("PCFMOV2"))
        Dim w_seek0 As String
        w_seek0 = Format(sDateFrom.Value, "yyyyMMdd")
        ' The total record count of the whole table sizes the progress bar, not the number of
        ' records in the range.
        Dim w_nregs = sx_RecCount()
        ' With soft seek on, a seek for a missing key stops at the next higher key. Eof after the
        ' seek therefore means no record at or after the From key.
        Call sx_SetSoftSeek(-1)
        Call sx_Seek(w_seek0)
        If sx_Eof = -1 Then
            Call sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            ' On this path the method returns with lCancel set and the button re-enabled, so
            ' btnPrint_Click exits without printing.
            Call sx_Close()
            lCancel = True
            btnPrint.Enabled = True
            Exit Function
        End If
        Call sx_SetSoftSeek(0)

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        ' Each sx_SetOrder follows the open of one area and acts on it. The temporary table is
        ' opened last and ordered by its own tag.
        Dim w_cliarea = XUSE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim w_prodarea = XUSE(fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        '---------------------------------------------
        Dim w_tmparea = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' Returns to the movement area so the loop's first reads and Eof checks work on it.
        Call sx_Select(w_movarea)
        Dim w_cnt = 0

        UltraProgressBar1.Visible = True

        UltraProgressBar1.Minimum = 0
        ' The bar advances once every 50 records. For example, 12,000 records give a maximum of
        ' 240, and after the 100th record the value is 2.
        UltraProgressBar1.Maximum = w_nregs / 50

        Do Until sx_Eof()
            Application.DoEvents()
            If lCancel Then
                ' Closes every open area, including the temporary table, before returning with
                ' lCancel still true.
                Call sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            w_cnt += 1
            If w_cnt Mod 50 = 0 Then
                UltraProgressBar1.Value = w_cnt / 50
                UltraProgressBar1.Refresh()
            End If

            '------------------------------
            '------------------------------
            mDocTp = sx_GetString("A_DOC_TP")
            mStockTp = sx_GetString("A_STOCK_TP")

            Dim z_nr = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")
            mProduct = sx_GetString("A_PRODUCT")
            Dim w_nome = sx_GetString("A_DESC_1")
            Dim w_date As Date
            ' A date field starting with a space is treated as empty and replaced by xNodate.
            If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                w_date = xNodate
            Else
                w_date = xx_GetDateString("A_DATE")
            End If
            mStatus = sx_GetString("A_STATUS")
            mVend = sx_GetString("A_VEND")
            Dim w_moeda = sx_GetString("A_MOEDA")
            Dim w_dept = sx_GetString("A_DEPT")
            Dim w_class = sx_GetString("A_CLASS")
            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")
            Dim w_weight = sx_GetDouble("A_WEIGHT")
            Dim w_cabo = sx_GetString("A_CABO")


            Dim w_valor
            Dim w_peso
            If w_moeda <> "EUR" Then
                w_valor = Round(w_valor / mEscEcu, 2)
            End If
            Dim w_custo = sx_GetDouble("A_CUSTOS")

            If mDocTp = "C" Then
                w_valor *= -1
                w_peso *= -1
                w_custo *= -1
            End If

            ' The product is looked up before selection. P_WEIGHT is treated as weight per 100
            ' units: a P_WEIGHT of 25 and a quantity of 40 give 25 × 40 / 100 = 10.
            Call sx_Select(w_prodarea)
            Call sx_Seek(mProduct)
            Dim w_pesoLine = sx_GetDouble("P_WEIGHT") * mQuant / 100


            '----------------------------------
            ' Selecao de transaccoes
            '-----------------------------------
            Dim lSel = True
            ' InStr returns 0 when the code is not in the list, so only type G with status B or C
            ' is kept.
            If InStr(w_seldoctp, mDocTp) <= 0 Then
                lSel = False
            ElseIf InStr(w_selstatus, mStatus) <= 0 Then
                lSel = False
            End If

            If lSel = True Then
                Dim w_clitp
                Dim w_postal
                Call sx_Select(w_cliarea)
                Call sx_Seek(z_nr)
                ' An sx_Eof of 0 after the seek means the client was found. A client that is not
                ' found gets the type "?".
                If sx_Eof = 0 Then
                    w_clitp = Trim(sx_GetString("C_TYPE"))
                    w_postal = sx_GetString("C_POSTAL")
                Else
                    w_clitp = "?"
                End If

                Dim w_prodimp
                Call sx_Select(w_prodarea)
                Call sx_Seek(mProduct)
                If sx_Eof = 0 Then
                    w_prodimp = sx_GetString("P_REF")
                Else
                    w_prodimp = ""
                End If

                Call sx_Select(w_tmparea)
                Call sx_AppendBlank()

                Call sx_PutString("PROD_POR", mProduct)
                Call sx_PutString("PROD_SPA", w_prodimp)
                ' FAM_POR is the first mClassLen characters of the product code. FAM_SPA is the
                ' first 5 characters of P_REF, so a reference "ABCDE12" gives "ABCDE".
                Call sx_PutString("FAM_POR", Mid(mProduct, 1, mClassLen))
                Call sx_PutString("FAM_SPA", Mid(w_prodimp, 1, 5))

                Call sx_PutString("NOM_POR", w_nome)
                Call sx_PutString("CLIENTE", z_nr)
                Call sx_PutString("NUMERO", mNumber)
                Call sx_PutDateString("DATA", w_date)

                Dim w_mes
                ' MES is year, slash, two-digit month, so month 3 gives year/03 and month 11 gives
                ' year/11. This matches the 7-character field.
                If w_date.Month < 10 Then
                    w_mes = w_date.Year & "/0" & w_date.Month
                Else
                    w_mes = w_date.Year & "/" & w_date.Month
                End If
                Call sx_PutString("MES", w_mes)

                Call sx_PutString("VEND", mVend)
                Call sx_PutString("DEPT", w_dept)
                Call sx_PutString("CLASSE", w_class)
                Call sx_PutString("TIPOCLI", w_clitp)
                Call sx_PutDouble("UNIT", mUnit)
                Call sx_PutDouble("QUANT", mQuant)
                Call sx_PutDouble("CUSTO", w_custo)
                Call sx_PutDouble("PESO", w_pesoLine)
            End If

            ' The lookups moved the current area to other tables, so the movement area is
            ' reselected before skipping.
            Call sx_Select(w_movarea)
            Call sx_Skip(1)
            If sx_Eof <> 0 Then
            Else
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    w_date = xNodate
                Else
                    w_date = xx_GetDateString("A_DATE")
                End If

                ' Once a record falls after To, the code goes to the last record and skips past
                ' it. This forces Eof and ends the loop without reading the rest of the table.
                If w_date > sDateTo.Value Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If


        Loop
        Call sx_CloseAll()

        ' Forced to the maximum, because the 50-record steps rarely land exactly on it.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    ''' <summary>
    ''' Reads invoice headers from the From date onward through tag PCFFCT3 until one is dated after
    ''' To. Each header of type F, C, D or $ with status B, C or X gets one row. The row carries
    ''' header fields, the seller's name, the client's type and postal code, and a weight summed
    ''' from the document's movement lines.
    ''' </summary>
    Function xExtraidadosFact()

        Dim w_nr_from = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_nr_to = Format(sDateTo.Value, "yyyyMMdd")
        Dim w_selstatus = "BCX"
        Dim w_seldoctp = "FCD$"

        Dim w_fctarea = XUSE(fPCFFCT, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim w_seek0 As String
        w_seek0 = Format(sDateFrom.Value, "yyyyMMdd")
        ' As in the per-family scan, the whole table's record count sizes the progress bar. The
        ' soft seek detects whether any header exists at or after the From key.
        Dim w_nregs = sx_RecCount()
        Call sx_SetSoftSeek(-1)
        Call sx_Seek(w_seek0)
        If sx_Eof = -1 Then
            Call sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            Call sx_Close()
            lCancel = True
            btnPrint.Enabled = True
            Exit Function
        End If
        Call sx_SetSoftSeek(0)

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        ' Seller, client, movement and product tables are opened in shared mode, each ordered
        ' right after its open. They are used only for lookups inside the loop.
        Dim w_vendarea = XUSE(fPCFVEN, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFVEN1"))
        Dim w_cliarea = XUSE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim w_movarea = XUSE(fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV2"))
        Dim w_prodarea = XUSE(fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        '---------------------------------------------
        Dim w_tmparea = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))

        Call sx_Select(w_fctarea)
        Dim w_cnt = 0

        UltraProgressBar1.Visible = True

        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = w_nregs / 50

        Do Until sx_Eof()
            Application.DoEvents()
            If lCancel Then
                Call sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            w_cnt += 1
            If w_cnt Mod 50 = 0 Then
                UltraProgressBar1.Value = w_cnt / 50
                UltraProgressBar1.Refresh()
            End If

            mDocTp = sx_GetString("F_TYPE")

            Dim w_nr_pri = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            mNumber = sx_GetString("F_NUMBER")
            Dim w_datecab As Date
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                w_datecab = xNodate
            Else
                w_datecab = xx_GetDateString("F_INV_DT")
            End If
            Dim w_previno
            ' The previous date follows the same blank-means-xNodate rule as the invoice date.
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                w_previno = xNodate
            Else
                w_previno = CDate(xx_GetDateString("F_PREV_DT"))
            End If
            mStatus = sx_GetString("F_STATUS")
            mVend = sx_GetString("F_VEND")
            Dim w_sin = sx_GetString("F_SIN")
            Dim w_oper = sx_GetString("F_OPER")
            mTermId = sx_GetString("F_TERMID")
            Dim w_moeda = sx_GetString("F_MOEDA")
            Dim w_dept = sx_GetString("F_DEPT")
            Dim w_class = sx_GetString("F_CLASS")
            Dim w_obra = sx_GetString("F_OBRA")
            Dim w_stocktp = sx_GetString("F_STOCK_TP")
            Dim wrecnum = sx_GetString("F_RECNUM")

            Dim w_valor = sx_GetDouble("F_TOTLIQ")
            ' Values not in EUR are divided by mEscEcu and rounded to two decimals. EUR values
            ' pass through unchanged.
            If w_moeda <> "EUR" Then
                w_valor = Round(w_valor / mEscEcu, 2)
            End If
            Dim w_iva = sx_GetDouble("F_IVA")
            Dim w_custo = sx_GetDouble("F_TOTCUS")
            Dim w_rec = sx_GetDouble("F_RECVD")

            ' For type C the value, VAT and cost are negated. RECVD and the summed weight keep
            ' their sign.
            If mDocTp = "C" Then
                w_valor *= -1
                w_iva *= -1
                w_custo *= -1
            End If


            '----------------------------------
            ' Selecao de transaccoes
            '-----------------------------------
            Dim lSel = True
            ' Only document types F, C, D or $ with status B, C or X are written. Other records are still read so
            ' the loop can reach the end of the range.
            If InStr(w_seldoctp, mDocTp) <= 0 Then
                lSel = False
            ElseIf InStr(w_selstatus, mStatus) <= 0 Then
                lSel = False
            End If

            Dim w_clitp
            Dim w_postal
            ' The client lookup runs for every header, selected or not. The header area is then
            ' reselected before any further reads.
            Call sx_Select(w_cliarea)
            Call sx_Seek(w_nr_pri)
            If sx_Eof = 0 Then
                w_clitp = Trim(sx_GetString("C_TYPE"))
                w_postal = sx_GetString("C_POSTAL")
            Else
                w_clitp = "?"
                w_postal = ""
            End If
            Call sx_Select(w_fctarea)

            If lSel = True Then
                Dim w_vendnm
                Call sx_Select(w_vendarea)
                Call sx_Seek(mVend)
                If sx_Eof = 0 Then
                    w_vendnm = sx_GetString("A_NAME")
                Else
                    w_vendnm = ""
                End If

                ' The weight is summed over movement lines found by seeking "2" plus the document
                ' number in the current order. It reads forward while A_TYPE is "2" and A_NUMBER
                ' matches.
                Dim w_peso = 0
                Call sx_Select(w_movarea)
                Call sx_Seek("2" & mNumber)
                While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof = 0
                    mProduct = sx_GetString("A_PRODUCT")
                    mQuant = sx_GetDouble("A_QUANT")
                    ' Lines with a blank product code add no weight.
                    If Trim(mProduct) <> "" Then
                        Dim w_cabo
                        Dim w_pesoUnit
                        Call sx_Select(w_prodarea)
                        Call sx_Seek(mProduct)
                        If sx_Eof = 0 Then
                            w_cabo = sx_GetString("P_CABO")
                            ' When P_CABO is "S", P_WEIGHT2 counts per 100 units; otherwise
                            ' P_WEIGHT counts per unit. For example, a P_WEIGHT2 of 30 and a
                            ' quantity of 200 give 60, while a P_WEIGHT of 2.5 and a quantity of 4
                            ' give 10. An unknown product adds 0.
                            If w_cabo = "S" Then
                                w_pesoUnit = sx_GetDouble("P_WEIGHT2")
                            Else
                                w_pesoUnit = sx_GetDouble("P_WEIGHT")
                            End If
                        Else
                            w_cabo = "N"
                            w_pesoUnit = 0
                        End If
                        If w_cabo = "S" Then
                            w_peso += w_pesoUnit * mQuant / 100
                        Else
                            w_peso += w_pesoUnit * mQuant
                        End If
                    End If

                    ' The product lookup changed the current area, so the movement area is
                    ' reselected before stepping to the next line.
                    Call sx_Select(w_movarea)
                    Call sx_Skip(1)

                End While
                Call sx_Select(w_tmparea)
                Call sx_AppendBlank()

                Call sx_PutString("TIPO", mDocTp)
                Call sx_PutString("CLIENTE", w_nr_pri)
                Call sx_PutString("NOME", mCliName)
                Call sx_PutString("NUMERO", mNumber)

                Call sx_PutDateString("DATA", w_datecab)

                Dim w_mes
                ' Same year/two-digit-month format as the per-family table, taken from the invoice
                ' date.
                If w_datecab.Month < 10 Then
                    w_mes = w_datecab.Year & "/0" & w_datecab.Month
                Else
                    w_mes = w_datecab.Year & "/" & w_datecab.Month
                End If

                Call sx_PutDateString("PREV_DT", w_previno)
                Call sx_PutString("MES", w_mes)
                Call sx_PutString("SIT", mStatus)
                Call sx_PutString("VEND", mVend)
                Call sx_PutString("OBRA", w_obra)
                Call sx_PutString("VENDNM", w_vendnm)
                Call sx_PutString("OPER", w_oper)
                Call sx_PutString("TERMID", mTermId)
                Call sx_PutString("MOEDA", w_moeda)
                Call sx_PutString("DEPT", w_dept)
                Call sx_PutString("CLASSE", w_class)
                Call sx_PutString("TIPOCLI", w_clitp)
                Call sx_PutString("STOCK_TP", w_stocktp)
                Call sx_PutString("CONTRIB", w_sin)
                Call sx_PutString("RECNUM", wrecnum)
                Call sx_PutDouble("VALOR", w_valor)
                Call sx_PutDouble("IVA", w_iva)
                Call sx_PutDouble("CUSTO", w_custo)
                Call sx_PutDouble("RECVD", w_rec)
                Call sx_PutDouble("PESO", w_peso)
                Call sx_PutString("POSTAL", w_postal)
            End If

            ' Steps to the next header and ends the loop once a header's date passes To, using the
            ' same go-bottom-and-skip step.
            Call sx_Select(w_fctarea)
            Call sx_Skip(1)
            If sx_Eof <> 0 Then
            Else
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    w_datecab = xNodate
                Else
                    w_datecab = xx_GetDateString("F_INV_DT")
                End If

                If w_datecab > sDateTo.Value Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If


        Loop
        Call sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()



    End Function


    ''' <summary>
    ''' Walks the products whose P_CABO is 'S'. For each one, it seeks that product's movements from
    ''' the From date through tag PCFMOV3 and nets quantity and weight over the range. A row is
    ''' written only when either total is nonzero.
    ''' </summary>
    Function xExtraidadosProduct()
        Dim w_cnt

        ' These bounds are compared as yyyyMMdd text with xMovDateKey results. Fixed-width digit
        ' strings sort as text in date order.
        Dim w_nr_from = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_nr_to = Format(sDateTo.Value, "yyyyMMdd")

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        '-----------------------
        Dim w_prodarea = XUSE(fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim w_movarea = XUSE(fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV3"))

        '---------------------------------------------
        Dim w_tmparea = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        '---------------------------------------------
        Call sx_Select(w_prodarea)

        ' The query limits the product scan to records with P_CABO equal to 'S'. GoTop then starts
        ' at the first such record.
        Call sx_Query("P_CABO='S'")
        Call sx_GoTop()
        Do Until sx_Eof()
            Dim w_prod = sx_GetString("P_PRODUCT")
            Dim w_name = Trim(sx_GetString("P_NAME"))
            Dim w_stock = sx_GetDouble("P_STK_INI")
            Dim w_peso = sx_GetDouble("P_WEIGHT")
            Dim w_peso2 = sx_GetDouble("P_WEIGHT2")

            Application.DoEvents()
            If lCancel Then
                Call sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            w_cnt += 1
            If w_cnt Mod 50 = 0 Then
                UltraProgressBar1.Value = w_cnt / 50
                UltraProgressBar1.Refresh()
            End If

            '---------------------------------------------
            Call sx_Select(w_movarea)

            Dim w_seek0
            ' Soft seek on product code plus From date stops at this product's first movement on
            ' or after From. It stops at a later product if there is none, which the loop
            ' condition then rejects.
            w_seek0 = w_prod + Format(sDateFrom.Value, "yyyyMMdd")
            Call sx_SetSoftSeek(-1)
            Call sx_Seek(w_seek0)
            Call sx_SetSoftSeek(0)

            Dim w_quant As Double = 0
            Dim w_weight As Double = 0

            Dim w_prodmov = sx_GetString("A_PRODUCT")
            Dim w_dateMov = xMovDateKey()

            Dim w_weightline
            ' The loop runs while the record is for the same product, dated within the range, and
            ' not at Eof. A blank date gives an empty key, which sorts below w_nr_from and ends
            ' the loop.
            Do While sx_GetString("A_PRODUCT") = w_prod And xMovDateKey() >= w_nr_from And xMovDateKey() <= w_nr_to And sx_Eof() = 0


                '----------------------------------
                ' Selecao de transaccoes
                '-----------------------------------
                Dim lSel As Boolean = True
                ' A movement counts only with status B, C or X, document type F, C, D or $, and
                ' A_TYPE "2".
                If InStr("BCX", sx_GetString("A_STATUS")) = 0 Then lSel = False
                If InStr("FCD$", sx_GetString("A_DOC_TP")) = 0 Then lSel = False
                If sx_GetString("A_TYPE") <> "2" Then lSel = False

                If lSel = True Then
                    '--------------------------------------
                    '--------------------------------------
                    If sx_GetString("A_DOC_TP") = "C" And sx_GetString("A_STOCK_TP") = "N" Then
                        mQuant = 0
                        w_weightline = 0
                    Else
                        mQuant = sx_GetDouble("A_QUANT")
                        ' P_WEIGHT2 is scaled per 100 of quantity here. For example, a P_WEIGHT2 of
                        ' 30 and a quantity of 200 give 30 / 100 × 200 = 60.
                        w_weightline = mQuant * (w_peso2 / 100)
                    End If

                    ' Type C movements are subtracted. For example, a sale of 200 and a credit of
                    ' 50 with a P_WEIGHT2 of 30 net a quantity of 150 and a weight of 60 − 15 =
                    ' 45.
                    If sx_GetString("A_DOC_TP") = "C" Then
                        w_quant -= mQuant
                        w_weight -= w_weightline
                    Else
                        w_quant += mQuant
                        w_weight += w_weightline
                    End If
                End If

                '---------------------------------------------
                Call sx_Skip(1)
                Dim w_mvrecno = sx_RecNo()
                ' Leaves as soon as the next movement is dated after To, without evaluating the
                ' loop condition again.
                If xMovDateKey() > w_nr_to Then Exit Do
            Loop

            ' Products whose movements net to zero in both quantity and weight, or that have none
            ' in the range, produce no row.
            If w_quant <> 0 Or w_weight <> 0 Then
                Call sx_Select(w_tmparea)
                Call sx_AppendBlank()
                Call sx_PutString("PRODUCT", w_prod)
                Call sx_PutString("NAME", w_name)
                Call sx_PutDouble("STK_INI", w_stock)
                Call sx_PutDouble("QUANT", w_quant)
                Call sx_PutDouble("WEIGHT", w_weight)
                Call sx_PutDouble("PESO1", w_peso)
                Call sx_PutDouble("PESO2", w_peso2)
            End If
            ' The product area is reselected so the skip moves to the next product that passes the
            ' P_CABO query.
            Call sx_Select(w_prodarea)
            Call sx_Skip(1)

        Loop
        Call sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    ''' <summary>
    ''' Reads A_DATE from whichever area is current, so callers keep the movement area selected. A
    ''' blank date returns an empty string; otherwise the date is returned as yyyyMMdd text for
    ''' range comparisons.
    ''' </summary>
    Private Function xMovDateKey() As String
        If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then Return ""
        Return DTOS(CDate(xx_GetDateString("A_DATE")))
    End Function

    ''' <summary>
    ''' Shows a description of the selected layout in Label6 each time the choice changes.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If Me.sMapType.CheckedIndex = 0 Then
            Label6.Text = "Este mapa mostra uma lista dos pesos vendidos em cada Fatura, N/Crédito, N/Débito ou Venda a Dinheiro. Situações B, C ou X."

        ElseIf Me.sMapType.CheckedIndex = 1 Then
            Label6.Text = "Este mapa ainda não está implementado"
        ElseIf Me.sMapType.CheckedIndex = 2 Then
            Label6.Text = "Este mapa produz uma lista de vendas por PRODUTO em termos de peso, para um determinado periodo." & vbCrLf & vbCrLf & _
            "Os calculos são com base em Faturas, N/Crédito, N/Débito e Vendas a Dinheiro. Situações B, C ou X."

        End If
    End Sub
End Class
