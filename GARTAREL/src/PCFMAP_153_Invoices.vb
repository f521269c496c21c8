' Builds a temporary invoice table for the date range and filters chosen on this form, then hands
' it to the CR_PCF153 report through CRPrint. On load, the client and vendor combos and the
' client-type and department grids are filled from shared tables. The client and vendor combos
' switch between a narrow code mode and a wide name mode; xPosCli and xPosVend turn a chosen name
' back into a code before extraction reads the combo text. On print, xCriaTempFile recreates the
' table and xExtraiDados walks PCFFCT from the start date, filtering and appending rows. All sx_
' calls act on the currently selected work area, so the order of XUSE, sx_Use and sx_Select calls
' decides which table each read or write touches.
Imports System.IO                      'for File, StreamReader, StreamWriter
Imports Apollo.ApolloAPI

Public Class PCFMAP_153_Invoices

    ''' <summary>
    ''' mWid1 is the combo width for code mode and mWid2 for name mode; every mode test compares the
    ''' combo width against these values.
    ''' </summary>
    Dim mWid1 As Integer = 100
    Dim mWid2 As Integer = 270
    Dim mTop1 As Integer = 24
    Dim mTop2 As Integer = 48
    ''' <summary>
    ''' mLef and mRig are the X positions of the toggle buttons beside a narrow or a wide combo;
    ''' mTop1 and mTop2 are the Y positions for the client and vendor rows.
    ''' </summary>
    Dim mLef As Integer = 240
    Dim mRig As Integer = 405

    Dim w_file As String
    ''' <summary>
    ''' Set by the cancel button and polled inside the extraction loop, which calls DoEvents so the
    ''' click can be processed mid-run.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_153_Invoices_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        'fills combos
        sCliCode.Items.Clear()
        ' Each list is loaded by opening the table shared, walking it in tag order and closing it,
        ' so no work area stays open after load.
        LasernetX.XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        sVendCode.Items.Clear()
        LasernetX.XUSE(Lasernet1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        'fills client types
        LasernetX.XUSE(Lasernet1.fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        Dim mCount = sx_RecCount()
        ' MaxVisible is set to the record count so every client type can be shown in the drop-down
        ' list.
        sType.MaxVisible = mCount
        sx_GoTop()
        Dim i = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(i, 0) = sx_GetString("T_CODE")
            sType.ItemText(i, 1) = sx_GetString("T_NAME")
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()

        'fills departments
        LasernetX.XUSE(Lasernet1.fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        mCount = sx_RecCount()
        sDept.MaxVisible = mCount
        sx_GoTop()
        ' The row counter is reset because ItemText addresses rows by the index AddRow has just
        ' created.
        i = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(i, 0) = sx_GetString("A_CODE")
            sDept.ItemText(i, 1) = sx_GetString("A_NAME")
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        sInv.Checked = True                                 'Mostrar Faturas
        sGR.Checked = False                                 'Mostrar Guias de Remessa
        sNC.Checked = True                              'Mostrar Notas de Crédito
        sND.Checked = True                              'Mostrar Notas de Débito
        sVD.Checked = False                                 'Mostrar Faturas/Recibo
        sGT.Checked = False                               'Mostrar Guias de Transporte

        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sAnulados.Checked = False


        ' The date range defaults to the first day of the current month through today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today

        lExtract.Visible = False
        UltraProgressBar1.Visible = False

    End Sub

    Private Sub btnPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrint.Click

        ' Disabled at once to block a second run while extraction is in progress; it is enabled
        ' again only on the early exits below.
        btnPrint.Enabled = False
        ' Resolves a client name to a code and resets both combos to code mode before extraction
        ' reads their text.
        If sCliCode.Width = mWid2 Then xPosCli()
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        'creates temp file
        w_file = Lasernet1.mTempFolder & "T0000153"
        Call xCriaTempFile(w_file)

        Dim lHasData As Boolean = xExtraiDados()

        ' After a cancel, the form has already been disposed by btnCancel_Click, so nothing more
        ' is done here.
        If lCancel Then Exit Sub
        If Not lHasData Then
            btnPrint.Enabled = True
            Exit Sub
        End If

        Lasernet1.mReport = Lasernet1.mPath8 & "CR_PCF153.rpt"
        Lasernet1.mRepName = "Lista de Faturas entre " & sDateFrom.Text & " e " & sDateTo.Text
        Lasernet1.mSubRep = ""
        Lasernet1.mPrtFilter = ""
        Lasernet1.mChangeSeq = True
        Lasernet1.mSelectedSort = ""
        Me.Cursor = Cursors.Default
        If Not File.Exists(Lasernet1.mReport) Then
            MsgBox("O mapa " & Lasernet1.mReport & " não existe", MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            Exit Sub
        End If

        ' The form is hidden before the modal report viewer opens, and it stays hidden when the
        ' viewer closes.
        Me.Hide()

        Dim mFrm As New CRPrint
        mFrm.ShowDialog()
        mFrm.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs when the client combo is in name mode: the typed name is looked up and replaced with
    ''' the matching C_CLIENT code, and the combo returns to code width. The code is also stored in
    ''' Lasernet1.mCliCode.
    ''' </summary>
    Function xPosCli()

        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1

        Dim w_code As String = sCliCode.Text
        LasernetX.XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name is padded to 35 characters to seek on NORVALIA2, the index the name list uses.
        sx_Seek(Mid(w_code & Space(35), 1, 35))
        Lasernet1.mCliCode = sx_GetString("C_CLIENT")
        sx_Close()

        sCliCode.Text = Lasernet1.mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Vendor counterpart of xPosCli. It finds the vendor by exact A_NAME through sx_Locate and
    ''' puts its A_CODE in the combo, or an empty string when no name matches, which then disables
    ''' the vendor filter.
    ''' </summary>
    Function xPosVend()

        VendControl.Location = New Point(mLef, mTop2)

        Dim w_name As String = Trim(sVendCode.Text)
        LasernetX.XUSE(Lasernet1.fPCFVEN, "SHARE")
        Dim w_code
        ' The quote character is picked so that it cannot clash with the name. For example, a name
        ' containing an apostrophe produces A_NAME = "name", with double quotes around it.
        Dim w_q As String = If(InStr(w_name, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & w_q & w_name & w_q, 0, 0) <> 0 Then
            w_code = sx_GetString("A_CODE")
        Else
            w_code = ""
        End If
        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = w_code
        sVendCode.Refresh()

    End Function

    ''' <summary>
    ''' Deletes any earlier DBF and CDX and then creates a FoxPro-format table with 29 fields; the
    ''' 29 passed to sx_CreateNew matches the number of sx_CreateField calls below.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        File.Delete(w_file & ".DBF")
        Dim w_idx1 As String = w_file & ".CDX"
        File.Delete(w_idx1)

        Dim i As Integer
        i = 29
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, i)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("CREDYCAU", "C", 10, 0)
        sx_CreateField("CONTRIB", "C", 14, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("PREV_DT", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("DEPTNM", "C", 40, 0)
        sx_CreateField("OBRA", "C", 8, 0)
        sx_CreateField("OBRANM", "C", 40, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("TERMID", "C", 2, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("TIPOCLI", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        ' RECNUM is wide enough to hold the F_RECNUM text copied from each invoice.
        sx_CreateField("RECNUM", "C", 135, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("RECVD", "N", 12, 2)
        sx_CreateField("LOGO", "C", 30, 0)
        sx_CreateExec()
        sx_Close()
        ' The table is reopened exclusively so the index can be built; the CLIENTE+DTOS(DATA) tag
        ' keeps appended rows ordered by client and then by date.
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(w_idx1, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Returns True after the full scan, False when the range has no invoices, and no value when
    ''' the operator cancels. Each PCFFCT record is tested against every filter, and records that
    ''' pass are appended to the temp table.
    ''' </summary>
    Function xExtraiDados()

        Dim w_data1 = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_data2 = Format(sDateTo.Value, "yyyyMMdd")
        Dim w_status = ""
        ' Status and document-type filters are built as strings of letters and tested later with
        ' InStr. With the defaults, statuses give "BC" and types give "FCD", so a credit note with
        ' status C passes both tests.
        If sOpen.Checked Then w_status = "A"
        If sPend.Checked Then w_status = w_status & "B"
        If sClosed.Checked Then w_status = w_status & "C"
        If sStatusX.Checked Then w_status = w_status & "X"
        If sAnulados.Checked Then w_status = w_status & "D"
        Dim w_DocTypes = ""
        If sInv.Checked Then w_DocTypes = "F"
        If sGR.Checked Then w_DocTypes = w_DocTypes & "G"
        If sNC.Checked Then w_DocTypes = w_DocTypes & "C"
        ' Checking the credit-on-VD box also adds "C", so credit notes get through the type test
        ' even when sNC is clear; the VD-specific rule further down then decides which of them are
        ' kept.
        If sNC_VD.Checked Then w_DocTypes = w_DocTypes & "C" 'Se X Crédito de VD's
        If sND.Checked Then w_DocTypes = w_DocTypes & "D"
        If sVD.Checked Then w_DocTypes = w_DocTypes & "$"
        If sGT.Checked Then w_DocTypes = w_DocTypes & "T"

        Dim curIndexFt = LasernetX.XUSE(Lasernet1.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim lKey As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' w_max is the count of the whole invoice table, not of the range, so it sets only the
        ' scale of the progress bar.
        Dim w_max = sx_RecCount()
        sx_SetSoftSeek(-1)              'fica no registo anterior se nao encontrar exacto
        ' Soft seek on the yyyyMMdd start date positions the table on the date-ordered PCFFCT3 tag
        ' near the first invoice of the range. The loop below depends on that ordering.
        sx_Seek(lKey)
        sx_SetSoftSeek(0)
        ' End of file here, or a first date past the end date, means nothing is stored in the range.
        If sx_Eof() = -1 OrElse xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value) Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Return False
        End If

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        ' Vendor and client tables are opened once here and stay open for the whole loop, which
        ' switches between work areas with sx_Select instead of reopening them per record.
        Dim mVenIndex = LasernetX.XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Dim mCliIndex = LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim curIndextmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' The invoice area must be selected again before the loop, because the sx_Use just above
        ' made the temp table current.
        sx_Select(curIndexFt)

        Dim counter = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar counts in steps of 50 records; for example, 1000 records give a maximum of 20,
        ' and the value moves by one every 50 records.
        UltraProgressBar1.Maximum = w_max / 50
        Do While sx_Eof() = 0

            System.Windows.Forms.Application.DoEvents()
            If Me.lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            counter = counter + 1
            If counter Mod 50 = 0 Then
                UltraProgressBar1.Value = counter / 50
                UltraProgressBar1.Refresh()
            End If

            Lasernet1.mDocTp = sx_GetString("F_TYPE")
            Dim w_cliente = sx_GetString("F_CLIENT")
            Lasernet1.mCliName = sx_GetString("F_NAME")
            Lasernet1.mNumber = sx_GetString("F_NUMBER")
            Dim w_data = sx_GetString("F_INV_DT")
            Dim xData As Date
            ' A blank date, or one with a leading space, is replaced by Lasernet1.xNodate so the
            ' date conversion is skipped.
            If Len(Trim(w_data)) = 0 Or Mid(w_data, 1, 1) = Space(1) Then
                xData = Lasernet1.xNodate
            Else
                xData = xx_GetDateString("F_INV_DT")
            End If
            Dim w_prev_dt = sx_GetString("F_PREV_DT")
            Dim xData1
            If Len(Trim(w_prev_dt)) = 0 Or Mid(w_prev_dt, 1, 1) = Space(1) Then
                xData1 = Lasernet1.xNodate
            Else
                xData1 = CDate(xx_GetDateString("F_PREV_DT"))
            End If
            Lasernet1.mStatus = sx_GetString("F_STATUS")
            Lasernet1.mVend = sx_GetString("F_VEND")
            Dim w_nif = sx_GetString("F_SIN")
            Dim w_operacao = sx_GetString("F_OPER")
            Lasernet1.mTermId = sx_GetString("F_TERMID")
            Dim w_moeda = sx_GetString("F_MOEDA")
            Dim w_departamento = sx_GetString("F_DEPT")
            Dim w_classe = sx_GetString("F_CLASS")
            Dim w_obra = sx_GetString("F_OBRA")
            Dim w_stocktp = sx_GetString("F_STOCK_TP")
            Dim w_recnum = sx_GetString("F_RECNUM")
            Dim w_total = sx_GetDouble("F_TOTLIQ")
            ' F_TOTLIQ, IVA, cost and received amounts are all divided by mEscEcu.
            If w_moeda <> "EUR" Then w_total = Lasernet1.Round(w_total / Lasernet1.mEscEcu, 2)
            Dim w_iva = sx_GetDouble("F_IVA")
            Dim w_custo = sx_GetDouble("F_TOTCUS")
            Dim w_recvd = sx_GetDouble("F_RECVD")
            ' Amounts in any currency other than EUR are divided by Lasernet1.mEscEcu and rounded
            ' to 2 decimals, so every row is written in one currency.
            If w_moeda <> "EUR" Then
                w_iva = Lasernet1.Round(w_iva / Lasernet1.mEscEcu, 2)
                w_custo = Lasernet1.Round(w_custo / Lasernet1.mEscEcu, 2)
                w_recvd = Lasernet1.Round(w_recvd / Lasernet1.mEscEcu, 2)
            End If

            ' Credit notes are negated so that report totals subtract them from invoices and debit
            ' notes.
            If Lasernet1.mDocTp = "C" Then
                w_total = w_total * -1
                w_recvd = w_recvd * -1
                w_iva = w_iva * -1
                w_custo = w_custo * -1
            End If

            ' lWrite starts True and each filter can only clear it, so a record is kept only when
            ' every active filter matches.
            Dim lWrite As Boolean = True

            If sCliCode.Text <> "" Then
                ' Codes are padded with spaces to the stored field width before comparing. For
                ' example, client "123" becomes "123" followed by five spaces, 8 characters in
                ' total.
                If w_cliente <> Mid(sCliCode.Text & Space(8), 1, 8) Then lWrite = False
            End If

            If sVendCode.Text <> "" Then
                ' The vendor code is padded and cut to 4 characters, the width of F_VEND.
                If Lasernet1.mVend <> Mid(sVendCode.Text & Space(8), 1, 4) Then lWrite = False
            End If

            If sObra.Text <> "" Then
                If w_obra <> Mid(sObra.Text & Space(8), 1, 8) Then lWrite = False
            End If

            If InStr(w_DocTypes, Lasernet1.mDocTp) <= 0 Then
                lWrite = False
            ElseIf InStr(w_status, Lasernet1.mStatus) <= 0 Then
                lWrite = False
            End If

            'adaptado para "C" Crédito de VD's
            If Lasernet1.mDocTp = "C" Then
                If sNC.Checked And sNC_VD.Checked Then
                    'mostra "C" e "99999999" Crédito de VD's
                Else
                    If sNC.Checked = True And sNC_VD.Checked = False Then
                        If w_cliente = "99999999" Then lWrite = False
                    ElseIf sNC.Checked = False And sNC_VD.Checked = True Then
                        If w_cliente <> "99999999" Then lWrite = False
                    Else
                        If sNC.Checked = False And sNC_VD.Checked = False Then
                            lWrite = False
                        End If
                    End If
                End If
            End If

            If sContrib.Text <> "" Then
                If w_nif <> Mid(sContrib.Text & Space(14), 1, 14) Then lWrite = False
            End If

            ' The client lookup runs for every record, even ones already rejected, because the
            ' client-type filter below needs C_TYPE. An unknown client gets type "?".
            sx_Select(mCliIndex)
            sx_Seek(w_cliente)
            Dim w_climtp, w_cred_ycau
            If sx_Eof() = 0 Then
                w_climtp = Trim(sx_GetString("C_TYPE"))
                w_cred_ycau = Trim(sx_GetString("C_CCNUM"))
            Else
                w_climtp = "?"
                w_cred_ycau = ""
            End If
            ' The invoice area must be current again before the next filters and the skip that
            ' ends the iteration.
            sx_Select(curIndexFt)
            If Trim(sType.EditText) <> "" Then
                If Trim(sType.EditText) <> w_climtp Then lWrite = False
            End If


            If sDept.EditText <> "" Then
                ' The department text is padded by one space and cut to 2 characters. For example,
                ' "5" is compared as "5" followed by a space, matching the 2-character F_DEPT.
                If w_departamento <> Mid(sDept.EditText & Space(1), 1, 2) Then lWrite = False
            End If

            If lWrite = True Then
                ' The vendor name is looked up only for rows that will be written.
                sx_Select(mVenIndex)
                sx_Seek(Lasernet1.mVend)
                Dim w_vendnm As String
                If sx_Eof() = 0 Then
                    w_vendnm = sx_GetString("A_NAME")
                Else
                    w_vendnm = ""
                End If

                ' Appending goes to the temp area; sx_PutString and sx_PutDouble then fill the new
                ' blank record.
                sx_Select(curIndextmp)
                sx_AppendBlank()
                sx_PutString("TIPO", Lasernet1.mDocTp)
                sx_PutString("CLIENTE", w_cliente)
                sx_PutString("NOME", Lasernet1.mCliName)
                sx_PutString("NUMERO", Lasernet1.mNumber)
                sx_PutString("CREDYCAU", w_cred_ycau)
                sx_PutString("CONTRIB", w_nif)
                sx_PutDateString("DATA", xData)
                Dim w_mes As String
                ' MES holds year and zero-padded month. For example, month 3 gives the year
                ' followed by "/03", so months sort correctly as text.
                If xData.Month < 10 Then
                    w_mes = xData.Year & "/0" & xData.Month
                Else
                    w_mes = xData.Year & "/" & xData.Month
                End If
                sx_PutDateString("PREV_DT", xData1)
                sx_PutString("MES", w_mes)
                sx_PutString("SIT", Lasernet1.mStatus)
                sx_PutString("VEND", Lasernet1.mVend)
                sx_PutString("OBRA", w_obra)
                sx_PutString("VENDNM", w_vendnm)
                sx_PutString("OPER", w_operacao)
                sx_PutString("TERMID", Lasernet1.mTermId)
                sx_PutString("MOEDA", w_moeda)
                sx_PutString("DEPT", w_departamento)
                sx_PutString("CLASSE", w_classe)
                sx_PutString("TIPOCLI", w_climtp)
                sx_PutString("STOCK_TP", w_stocktp)
                sx_PutString("CONTRIB", w_nif)
                sx_PutString("RECNUM", w_recnum)
                sx_PutDouble("VALOR", w_total)
                sx_PutDouble("IVA", w_iva)
                sx_PutDouble("CUSTO", w_custo)
                sx_PutDouble("RECVD", w_recvd)
            End If

            ' The invoice area is reselected before skipping, because the append above left the
            ' temp area current.
            sx_Select(curIndexFt)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                w_data = sx_GetString("F_INV_DT")
                If Mid(w_data, 1, 1) = Space(1) Then
                    xData = Lasernet1.xNodate
                Else
                    xData = xx_GetDateString("F_INV_DT")
                End If

                ' Once the next invoice is past the end date, the scan jumps to the bottom and
                ' skips past it, which forces Eof and ends the loop without reading the rest of
                ' the file.
                If xData > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        ' Closes every open area, including the temp table, so the report can open it afterwards.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        Return True

    End Function

    ''' <summary>
    ''' The first click widens the vendor combo into name mode. A click in name mode resolves the
    ''' name through xPosVend, which shrinks the combo back, so the width test below then reloads
    ''' codes.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()
        LasernetX.XUSE(Lasernet1.fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            ' Name mode lists A_NAME in whatever order the table opens with, since no tag is set
            ' here.
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Same toggle as VendControl_Click for clients. After resolving a name, focus moves to the
    ''' vendor combo; names are listed in NORVALIA2 order, the same tag xPosCli seeks on.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()
        LasernetX.XUSE(Lasernet1.fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Leaving the client combo for the vendor combo while in name mode resolves the client name
    ''' first.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' Focusing the print button resolves a vendor name still in name mode, so extraction compares
    ''' a code and not a name.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles btnPrint.GotFocus

        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If

    End Sub

    Private Sub PCFL32S_KeyDown(ByVal sender As Object, _
         ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form the same way the cancel button does, without setting lCancel.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

End Class
