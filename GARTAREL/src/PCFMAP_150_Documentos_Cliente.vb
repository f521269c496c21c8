' Builds a temporary table of customer documents for a date range, filtered by the choices on this
' form, and then opens the report viewer on it. Load fills the combos and grids from lookup
' tables. The client and salesperson combos switch between a code list and a name list; xPosCli
' and xPosVend turn a chosen name back into a code. Print runs xCriaTempFile, then xExtraiDados,
' then sets the shared report values and shows CRPrint. Each table is opened with XUSE, read
' through sx_ calls on the current area and closed again. During extraction several areas stay
' open at once and sx_Select switches between them.
Imports Apollo.ApolloAPI
Imports GARTAREL.Lasernet1

Public Class PCFMAP_150_Documentos_Cliente
    ''' <summary>
    ''' mWid1 is the narrow width used when a combo lists codes and mWid2 the wide width used when
    ''' it lists names. The combo's current width is also the only record of which mode it is in.
    ''' </summary>
    Private mWid1 As Integer = 104
    Private mWid2 As Integer = 312
    ''' <summary>
    ''' mTop1 and mTop2 are the rows of the client and salesperson toggle buttons; mLef and mRig are
    ''' their x positions in code mode and name mode.
    ''' </summary>
    Private mTop1 As Integer = 80
    Private mTop2 As Integer = 104
    Private mLef As Integer = 208
    Private mRig As Integer = 412
    ''' <summary>
    ''' Base path of the temporary table without extension; btnPrint_Click sets it and xExtraiDados
    ''' opens it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set by Cancel, Escape and the no-data branch of xExtraiDados; the extraction loop polls it
    ''' and btnPrint_Click reads it to skip the report.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_150_Documentos_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(mLang)

        ' The client combo starts in code mode, filled from NORVALIA1.
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        ' The operator grid has two columns, code and name; w_oper is the running row index,
        ' reused for the following grids.
        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE1"))
        sOper.MaxVisible = 6
        sx_GoTop()
        Dim w_oper As Object = 0
        While sx_Eof() = 0
            sOper.AddRow()
            sOper.ItemText(w_oper, 0) = sx_GetString("O_OPER")
            sOper.ItemText(w_oper, 1) = sx_GetString("O_NAME")
            w_oper = w_oper + 1
            sx_Skip(1)
        End While
        sx_Close()

        XUSE(fPCFTER, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTER1"))
        sTermid.MaxVisible = 6
        sx_GoTop()
        w_oper = 0
        While sx_Eof() = 0
            sTermid.AddRow()
            sTermid.ItemText(w_oper, 0) = sx_GetString("T_TERMID")
            sTermid.ItemText(w_oper, 1) = sx_GetString("T_LOCAL")
            w_oper = w_oper + 1
            sx_Skip(1)
        End While
        sx_Close()

        ' No order is set on this table, so the types appear in the table's natural order, and
        ' MaxVisible equals the record count so every type shows at once.
        XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        Dim nf As Object = sx_RecCount()
        sType.MaxVisible = CInt(nf)
        sx_GoTop()
        w_oper = 0
        While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(w_oper, 0) = sx_GetString("T_CODE")
            sType.ItemText(w_oper, 1) = sx_GetString("T_NAME")
            w_oper = w_oper + 1
            sx_Skip(1)
        End While
        sx_Close()

        XUSE(fPCFDPT, "SHARE")
        sDept.AllHeaderCaptions = "Cod;Dept"
        nf = sx_RecCount()
        sDept.MaxVisible = CInt(nf)
        sx_GoTop()
        w_oper = 0
        While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(w_oper, 0) = sx_GetString("A_CODE")
            sDept.ItemText(w_oper, 1) = sx_GetString("A_NAME")
            w_oper = w_oper + 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Both combos start narrow, which the toggle handlers read as code mode.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = True
        sNC_VD.Checked = True

        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sStatusD.Checked = False
        ' The default range runs from the first day of the current month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Stays disabled until the cancel path below re-enables it, so a second click cannot start
        ' another extraction while one is running.
        btnPrint.Enabled = False
        lCancel = False
        ' A client combo left in name mode holds a name, but the extraction compares against
        ' client codes, so the name is resolved to a code first.
        If sCliCode.Width = mWid2 Then xPosCli()
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        ' xCriaTempFile and xExtraiDados append .DBF and .CDX to this base name.
        w_file = mTempFolder + "T0000150"
        xCriaTempFile(w_file)
        xExtraiDados()
        ' A cancelled extraction, or one that found no transactions, skips the report; with no
        ' transactions the form stays open for another choice, a cancel has disposed it.
        If lCancel Then
            ' The form may already be disposed when Cancel or Escape ended the loop, so the button
            ' is touched only if the form still exists.
            If Not Me.IsDisposed Then btnPrint.Enabled = True
            Exit Sub
        End If
        ' These shared values are set here, before CRPrint is shown, and name the report file, its
        ' title and the sort field NUMERO.
        mReport = mPath8 + "CR_PCF150.rpt"
        mRepName = "Documentos de Clientes entre " + sDateFrom.Text + " e " + sDateTo.Text
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "NUMERO"
        ' mSummary is only ever set to True here, never cleared.
        If sSumario.Checked = True Then
            mSummary = True
        End If
        Me.Cursor = Cursors.Default
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The selection form is hidden while the report dialog runs modally, and the report form
        ' is disposed when it closes.
        Me.Hide()
        Dim mForm As CRPrint
        mForm = New CRPrint
        mForm.ShowDialog()
        mForm.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The extraction loop calls DoEvents on every record, so this click can arrive mid-run;
        ' the loop sees lCancel, closes all areas and exits.
        lCancel = True
        Me.Dispose()
    End Sub

    Function xPosCli()
        ' Moves the toggle button back to its code-mode position and narrows the combo.
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim w_code As String = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The typed name is padded and cut to 35 characters and sought on NORVALIA2, the order used
        ' when the combo lists names.
        sx_Seek(Mid(w_code & Space(35), 1, 35))
        ' The code is read from wherever the seek leaves the record pointer. It is also stored in
        ' the shared mCliCode.
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    Function xPosVend()
        ' Resolves a salesperson name typed or chosen in name mode into its code, and puts the
        ' button back in code-mode position.
        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        Dim w1 As String = Trim(sVendCode.Text)
        Dim w_quote As String = "'"
        ' The name goes inside a quoted locate expression, so a name containing an apostrophe is
        ' wrapped in double quotes instead, e.g. O'Neil becomes A_NAME = "O'Neil".
        If InStr(w1, "'") > 0 Then w_quote = """"
        XUSE(fPCFVEN, "SHARE")
        Dim w_code
        If sx_Locate("A_NAME = " & w_quote & w1 & w_quote, 0, 0) <> 0 Then
            w_code = sx_GetString("A_CODE")
        Else
            ' An unmatched name leaves the combo empty, which then means no salesperson filter.
            w_code = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = w_code
        sVendCode.Refresh()
    End Function

    Function xCriaTempFile(ByRef w_file As String)
        ' Deleting the old .DBF and .CDX makes every run start from an empty table.
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_file_cdx As String = w_file & ".CDX"
        System.IO.File.Delete(w_file_cdx)
        Dim nr As Object
        Dim nc As Integer = 29
        ' nc matches the 29 fields created below. The numeric fields are 12 wide with 2 decimals.
        nr = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, CShort(nc))
        sx_CreateField("TIPO", "C", 1, CShort(0))          ' 1  PCFFCT.F_TYPE
        sx_CreateField("CLIENTE", "C", 8, CShort(0))
        sx_CreateField("NOME", "C", 40, CShort(0))
        sx_CreateField("GRUPO", "C", 50, CShort(0))
        sx_CreateField("NUMERO", "C", 8, CShort(0))        ' 5  PCFFCT.F_NUMBER
        sx_CreateField("DATA", "D", 8, CShort(0))          ' 10  PCFFCT.F_INV_DT
        sx_CreateField("PREV_DT", "D", 8, CShort(0))       ' 7  PCFFCT.F_PREV_DT
        sx_CreateField("MES", "C", 7, CShort(0))
        sx_CreateField("SIT", "C", 1, CShort(0))          ' 6  PCFFCT.F_STATUS
        sx_CreateField("VEND", "C", 4, CShort(0))          ' 8  PCFFCT.F_VEND
        sx_CreateField("VENDNM", "C", 40, CShort(0))
        sx_CreateField("OBRA", "C", 8, CShort(0))
        sx_CreateField("OBRANM", "C", 40, CShort(0))
        sx_CreateField("DEPT", "C", 2, CShort(0))
        sx_CreateField("DEPTNM", "C", 40, CShort(0))

        sx_CreateField("CONTRIB", "C", 14, CShort(0))
        sx_CreateField("OPER", "C", 4, CShort(0))
        sx_CreateField("TERMID", "C", 2, CShort(0))
        sx_CreateField("MOEDA", "C", 3, CShort(0))
        sx_CreateField("CLASSE", "C", 1, CShort(0))
        sx_CreateField("TIPOCLI", "C", 1, CShort(0))
        sx_CreateField("STOCK_TP", "C", 1, CShort(0))       ' 7  PCFFCT.F_STOCK_TP
        sx_CreateField("RECNUM", "C", 135, CShort(0))             ' 8  PCFFCT.F_RECNUM
        sx_CreateField("VALOR", "N", 12, CShort(2))          ' 9  PCFFCT.F_TOTLIQ
        sx_CreateField("PESO", "N", 12, CShort(2))
        sx_CreateField("IVA", "N", 12, CShort(2))          ' 10 PCFFCT.F_IVA
        sx_CreateField("CUSTO", "N", 12, CShort(2))        ' 9  PCFFCT.F_TOTCUS
        sx_CreateField("RECVD", "N", 12, CShort(2))        ' 10 PCFFCT.F_RECVD
        sx_CreateField("LOGO", "C", 30, CShort(0))
        sx_CreateExec()
        sx_Close()

        ' The new table is reopened exclusively just to build TmpCdx1: client code followed by the
        ' date as yyyyMMdd text, so rows are kept in client order and then date order.
        nr = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        nr = sx_IndexTag(w_file_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)", CShort(0), 0, "")
        sx_Close()
    End Function

    Function xExtraiDados()
        Dim w_from As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_to As String = Format(sDateTo.Value, "yyyyMMdd")

        ' Each checked status adds its letter and a record passes when its status is one of them;
        ' the defaults give "BC".
        Dim w_status As Object = ""
        If sOpen.Checked = True Then w_status = "A"
        If sPend.Checked = True Then w_status = w_status & "B"
        If sClosed.Checked = True Then w_status = w_status & "C"
        If sStatusX.Checked = True Then w_status = w_status & "X"
        If sStatusD.Checked = True Then w_status = w_status & "D"

        ' Built the same way for document types. With the defaults both credit boxes add "C",
        ' giving "FCCD$T"; a repeated letter does not change the InStr test.
        Dim w_doctypes As Object = ""
        If sInv.Checked = True Then w_doctypes = "F"
        If sGR.Checked = True Then w_doctypes = w_doctypes & "G"
        If sNC.Checked = True Then w_doctypes = w_doctypes & "C"
        If sNC_VD.Checked = True Then w_doctypes = w_doctypes & "C"
        If sND.Checked = True Then w_doctypes = w_doctypes & "D"
        If sVD.Checked = True Then w_doctypes = w_doctypes & "$"
        If sGT.Checked = True Then w_doctypes = w_doctypes & "T"

        Dim fFct As Object = XUSE(fPCFFCT, "SHARE")

        ' Soft seek makes a missed key land on the next higher one, so this positions on the first
        ' document on or after the start date. Eof therefore means there is nothing from that date
        ' on.
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        Dim w_sd As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' The total record count of the whole table sets the progress scale, one step per 50
        ' records; e.g. 10,000 records give a maximum of 200, and after 500 records the bar shows
        ' 10.
        Dim nr As Object = sx_RecCount()
        sx_SetSoftSeek(-1)
        sx_Seek(w_sd)
        If sx_Eof() = -1 Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data", MsgBoxStyle.OkOnly)
            sx_Close()
            ' lCancel doubles as the no-data flag so btnPrint_Click skips the report but leaves
            ' the form open.
            lCancel = True
            Exit Function
        End If
        sx_SetSoftSeek(0)
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()
        ' Each sx_SetOrder applies to the area just opened by the line before it, so the lookup
        ' tables are indexed by code for the seeks below.
        Dim fVend As Object = XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Dim fDept As Object = XUSE(fPCFDPT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDPT1"))
        Dim fCli As Object = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim fTmp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Switches back to the documents area, still positioned at the start date, before the loop
        ' reads it.
        sx_Select(CShort(fFct))
        Dim w_count As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(nr / 50)
        While sx_Eof() = 0
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            w_count = w_count + 1
            If w_count Mod 50 = 0 Then
                UltraProgressBar1.Value = w_count / 50
                UltraProgressBar1.Refresh()
            End If
            mDocTp = sx_GetString("F_TYPE")
            Dim CliCode As Object = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            mNumber = sx_GetString("F_NUMBER")
            Dim w_invdt As Date
            ' A blank stored date, seen by a space in its first character, becomes mNodate instead
            ' of being parsed.
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                w_invdt = mNodate
            Else
                w_invdt = xx_GetDateString("F_INV_DT")
            End If
            Dim w_prevdt As Object
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                w_prevdt = mNodate
            Else
                w_prevdt = CDate(xx_GetDateString("F_PREV_DT"))
            End If
            mStatus = sx_GetString("F_STATUS")
            mVend = sx_GetString("F_VEND")
            Dim w_contrib As Object = sx_GetString("F_SIN")
            Dim w_oper As Object = sx_GetString("F_OPER")
            mTermid = sx_GetString("F_TERMID")
            Dim w_currency As Object = sx_GetString("F_MOEDA")
            Dim w_classe As Object = sx_GetString("F_CLASS")
            Dim w_obra As Object = sx_GetString("F_OBRA")
            Dim w_dept As Object = sx_GetString("F_DEPT")
            mGrupo = sx_GetString("F_GROUP")
            Dim w_stock_tp As Object = sx_GetString("F_STOCK_TP")
            Dim w_recnum As Object = sx_GetString("F_RECNUM")
            Dim w_totliq As Object = sx_GetDouble("F_TOTLIQ")
            ' Only the net total is converted from non-EUR currency, dividing by mEscEcu and
            ' rounding to 2 places; VAT, cost and received stay as stored.
            If w_currency <> "EUR" Then w_totliq = Round(w_totliq / mEscEcu, 2)
            Dim w_iva As Object = sx_GetDouble("F_IVA")
            Dim w_totcus As Object = sx_GetDouble("F_TOTCUS")
            Dim w_recvd As Object = sx_GetDouble("F_RECVD")
            ' Credit notes are negated on every amount so report totals net them against invoices.
            If mDocTp = "C" Then
                w_totliq = w_totliq * -1
                w_iva = w_iva * -1
                w_totcus = w_totcus * -1
                w_recvd = w_recvd * -1
            End If

            ' A record is kept only if every non-empty filter matches. Screen text is padded with
            ' spaces and cut to the stored field width, e.g. salesperson "12" is compared as "12
            ' ".
            Dim w_append As Object = True
            If sCliCode.Text <> "" Then
                If CliCode <> Mid(sCliCode.Text & Space(8), 1, 8) Then w_append = False
            End If
            If sVendCode.Text <> "" Then
                If mVend <> Mid(sVendCode.Text & Space(8), 1, 4) Then w_append = False
            End If
            If sOper.EditText <> "" Then
                If w_oper <> Mid(sOper.EditText & Space(8), 1, 4) Then w_append = False
            End If
            If sTermid.EditText <> "" Then
                If mTermid <> Mid(sTermid.EditText & Space(8), 1, 2) Then w_append = False
            End If
            If sObra.Text <> "" Then
                If w_obra <> Mid(sObra.Text & Space(8), 1, 8) Then w_append = False
            End If
            If sDept.EditText <> "" Then
                ' Department text is padded with one space to two characters, so "5" is compared
                ' as "5 ".
                If w_dept <> Mid(sDept.EditText & Space(1), 1, 2) Then w_append = False
            End If
            If sClass.Text <> "" Then
                If w_classe <> Mid(sClass.Text & Space(1), 1, 1) Then w_append = False
            End If
            If sGrupo.Text <> "" Then
                If mGrupo <> Mid((sGrupo.Text & Space(2)), 1, 2) Then w_append = False
            End If

            ' Status is checked only for records whose type passed; either failure drops the
            ' record.
            If InStr(w_doctypes, mDocTp) <= 0 Then
                w_append = False
            ElseIf InStr(w_status, mStatus) <= 0 Then
                w_append = False
            End If
            ' Credit notes are split by client 99999999: with only sNC checked those are dropped,
            ' with only sNC_VD checked only they are kept, and with both checked all credit notes
            ' pass.
            If mDocTp = "C" Then
                If Not (sNC.Checked And sNC_VD.Checked) Then
                    If sNC.Checked And sNC_VD.Checked = False Then
                        If CliCode = "99999999" Then w_append = False
                    ElseIf Not sNC.Checked And sNC_VD.Checked = True Then
                        If CliCode <> "99999999" Then w_append = False
                    ElseIf Not sNC.Checked And Not sNC_VD.Checked Then
                        w_append = False
                    End If
                End If
            End If

            ' sDias is a minimum age: with 30, a document dated 10 days before today is dropped.
            ' Zero or non-numeric text disables the test.
            If Int(Val(sDias.Text)) > 0 Then
                If DateDiff(DateInterval.Day, w_invdt, Today) < Int(Val(sDias.Text)) Then
                    w_append = False
                End If
            End If
            If sContrib.Text <> "" Then
                If w_contrib <> Mid(sContrib.Text & Space(14), 1, 14) Then w_append = False
            End If
            ' Client type is looked up for every record by code on NORVALIA1. A client that is not
            ' found gets "?", which fails any type filter.
            sx_Select(CShort(fCli))
            sx_Seek(CliCode)
            Dim w_cli_type As Object
            If sx_Eof() = 0 Then
                w_cli_type = Trim(sx_GetString("C_TYPE"))
            Else
                w_cli_type = "?"
            End If
            sx_Select(CShort(fFct))
            If Trim(sType.EditText) <> "" Then
                If Trim(sType.EditText) <> w_cli_type Then w_append = False
            End If
            If w_append = True Then
                ' Salesperson and department names are fetched only for kept records and stay
                ' blank when the code is not found.
                sx_Select(CShort(fVend))
                sx_Seek(mVend)
                Dim w_vend_nm As Object
                If sx_Eof() = 0 Then
                    w_vend_nm = sx_GetString("A_NAME")
                Else
                    w_vend_nm = ""
                End If
                sx_Select(CShort(fDept))
                sx_Seek(w_dept)
                Dim w_dept_nm As Object
                If sx_Eof() = 0 Then
                    w_dept_nm = sx_GetString("A_NAME")
                Else
                    w_dept_nm = ""
                End If
                sx_Select(CShort(fTmp))
                sx_AppendBlank()
                sx_PutString("TIPO", mDocTp)
                ' Client 99999999 is written as "F.R." in both CLIENTE and GRUPO.
                If CliCode = "99999999" Then CliCode = "F.R."
                sx_PutString("CLIENTE", CliCode)
                sx_PutString("NOME", mCliName)
                sx_PutString("GRUPO", CliCode + " " + Trim(mCliName))
                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", w_invdt)
                Dim w_mes As String
                ' MES is "year/month" with a two-digit month, e.g. March gives "/03" after the
                ' year, so months sort as text.
                If w_invdt.Month < 10 Then
                    w_mes = w_invdt.Year & "/0" & w_invdt.Month
                Else
                    w_mes = w_invdt.Year & "/" & w_invdt.Month
                End If
                sx_PutDateString("PREV_DT", w_prevdt)
                sx_PutString("MES", w_mes)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutString("OBRA", w_obra)
                sx_PutString("VENDNM", w_vend_nm)
                sx_PutString("OPER", w_oper)
                sx_PutString("TERMID", mTermid)
                sx_PutString("MOEDA", w_currency)
                sx_PutString("DEPT", w_dept)
                sx_PutString("DEPTNM", w_dept_nm)
                sx_PutString("CLASSE", w_classe)
                sx_PutString("TIPOCLI", w_cli_type)
                sx_PutString("STOCK_TP", w_stock_tp)
                sx_PutString("CONTRIB", w_contrib)
                sx_PutString("RECNUM", w_recnum)
                sx_PutDouble("VALOR", w_totliq)
                sx_PutDouble("IVA", w_iva)
                sx_PutDouble("CUSTO", w_totcus)
                sx_PutDouble("RECVD", w_recvd)
            End If

            ' Returns to the documents area before moving on, since the lookups and the append
            ' changed the selected area.
            sx_Select(CShort(fFct))
            sx_Skip(1)

            ' Looks at the next document's date. When it is past the end date, moving beyond the
            ' last record sets Eof and ends the loop. This relies on PCFFCT3 running in date
            ' order, as the start seek does.
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    w_invdt = xNodate
                Else
                    w_invdt = xx_GetDateString("F_INV_DT")
                End If
                If w_invdt > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While
        ' Closes every open area, including the temporary table, so the report can read it.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        ' Code mode switches to name mode by widening the combo and moving the button right. Name
        ' mode first resolves the chosen name back to a code.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        ' The list is refilled to match the new width: codes in PCFVEN1 order, or names in
        ' whatever order the area opens with.
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' Same toggle as for the salesperson, but names are listed in NORVALIA2 order, the order
        ' xPosCli seeks on, and focus moves on to the salesperson field.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        ' Leaving the client combo in name mode for the salesperson field resolves the client name
        ' at once.
        If sCliCode.Width = mWid2 Then xPosCli()
    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' The salesperson name is resolved when Print takes focus, because btnPrint_Click itself
        ' converts only the client.
        If sVendCode.Width = mWid2 Then xPosVend()
    End Sub

    Private Sub PCFMAP_150_Documentos_Cliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape behaves like Cancel: it flags any running extraction and disposes the form.
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then lCancel = True : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only "p", "e" and "s" change the texts; any other language code leaves the texts set at
    ''' design time.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Critério de Selecção"
            UltraLabel1.Text = "Documentos de Clientes"
            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Selection Criteria"
            UltraLabel1.Text = "Client Documents"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Documentos de Clientes"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        End If
    End Function

End Class
