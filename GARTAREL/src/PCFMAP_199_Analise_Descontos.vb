' Builds a discount analysis report from the PCFMAP movement lines in a chosen date range. On
' load, the form fills the family grid and the client and vendor combos. Print rebuilds a
' temporary DBF and CDX with xCriaTempFile, then fills it with filtered movement lines through
' xExtraiDados, and opens CRPrint. The client and vendor combos switch between showing codes and
' showing names. Their width is the mode flag, and xPosCli and xPosVend turn a chosen name back
' into a code before the filters use it. lCancel links the Desiste button, the extraction loop and
' the print handler.
Imports System.IO
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinGrid
Public Class PCFMAP_199_Analise_Descontos


    ''' <summary>
    ''' mWid1 is the narrow width, meaning a combo lists codes; mWid2 is the wide width, meaning it
    ''' lists names. The toggle handlers test Width against these values, so changing one changes
    ''' the mode detection. mTop1 and mTop2 are the client and vendor rows, and mLef and mRig are
    ''' the two x positions of the toggle buttons.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    ''' <summary>
    ''' Base path of the temporary table, without extension. It is set in btnPrint_Click, and
    ''' xCriaTempFile adds .DBF and .CDX to it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Set by Desiste, or when no transactions are found, and checked during extraction and after it.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Each lookup table is opened, read in key order and closed before the next one, because the
    ''' sx_* calls act on the most recently opened work area.
    ''' </summary>
    Private Sub PCFMAP_199_Analise_Descontos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LasernetX.XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        Call sx_GoTop
        ' vRow tracks the row just added by AddRow, so column 0 gets the family code and column 1
        ' its name.
        Dim vRow = 0
        Do Until sx_Eof
            sFam.AddRow()
            sFam.ItemText(vRow, 0) = sx_GetString("F_CODE")
            sFam.ItemText(vRow, 1) = sx_GetString("F_NAME")
            vRow = vRow + 1
            sx_Skip(1)

        Loop
        sx_Close()

        sCliCode.Items.Clear()
        LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        sVendCode.Items.Clear()
        LasernetX.XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()


        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sSumario.Checked = True


        ' The start date defaults to the first of the current month, for example the 17th becomes
        ' the 1st; the end date is left as the control has it.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)

        ' The extraction label stays hidden until xExtraiDados has found at least one record on or
        ' after the start date.
        lExtract.Visible = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is set before disposing, because the extraction loop calls DoEvents and can
        ' process this click mid-run; on its next pass it sees lCancel and closes the work areas.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Disabled so the DoEvents calls inside the extraction cannot start a second run; the
        ' lCancel branch below re-enables it.
        btnPrint.Enabled = False
        lCancel = False
        mPrtFilter = ""

        mRepName = "Análise de Descontos entre " & sDateFrom.Text & " e " & sDateTo.Text
        ' A fixed name in mTempFolder, so each run deletes and replaces the table left by the
        ' previous one.
        w_file = mTempFolder & "T0000190"

        ' The order matters: xExtraiDados opens the table with sx_Use and relies on the TmpCdx1
        ' tag created here.
        xCriaTempFile(w_file)
        xExtraiDados()

        ' A cancelled extraction, or one that found no transactions, ends here; with no
        ' transactions the form stays open for another choice, a cancel has disposed it.
        If lCancel Then
            If Not Me.IsDisposed Then btnPrint.Enabled = True
            Exit Sub
        End If

        mReport = mPath8 & "CR_PCF195.rpt"
        mSubRep = ""

        mPrtFilter = ""

        mChangeSeq = True

        If sSumario.Checked = True Then
            mSummary = True
        End If

        ' "MES" matches the MES field, which holds a zero-padded year/month key.
        mSelectedSort = "MES"

        Me.Cursor = System.Windows.Forms.Cursors.Default

        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The form is hidden while the modal CRPrint dialog runs.
        Me.Hide()
        Dim tmpPrint As New CRPrint
        Dim mCRPrint As New CRPrint
        mCRPrint.ShowDialog()
        mCRPrint.Dispose()
        tmpPrint.Dispose()

    End Sub

    ''' <summary>
    ''' Turns the client combo back to code mode by seeking the typed text in NORVALIA2 and putting
    ''' that record's C_CLIENT into the combo. The seek result is not tested, so C_CLIENT comes from
    ''' whichever record is current afterward.
    ''' </summary>
    Function xPosCli()

        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim w_client As String = sCliCode.Text

        LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The text is padded or cut to 35 characters to match the key length; for example "ABC"
        ' becomes "ABC" followed by 32 spaces.
        sx_Seek(Mid(w_client & Space(35), 1, 35))

        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Turns a vendor name back into its code with a locate on A_NAME. If nothing matches, the
    ''' combo is emptied, and an empty combo means xExtraiDados applies no vendor filter.
    ''' </summary>
    Function xPosVend()

        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        Dim w_vendName = Trim(sVendCode.Text)
        Dim w_vendcode

        LasernetX.XUSE(fPCFVEN, "SHARE")
        Dim w_delim As String = "'"
        ' The quote character is switched when the name contains an apostrophe, so O'Neil gives
        ' the expression A_NAME = "O'Neil" and the apostrophe does not end the string.
        If InStr(w_vendName, "'") > 0 Then w_delim = """"
        If sx_Locate("A_NAME = " & w_delim & w_vendName & w_delim, 0, 0) Then
            w_vendcode = sx_GetString("A_CODE")
        Else
            w_vendcode = ""
        End If

        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = w_vendcode
        sVendCode.Refresh()


    End Function

    ''' <summary>
    ''' Deletes the old table and index, then creates the field layout. It reopens the table
    ''' exclusively to build 13 index tags in the CDX, then closes it so xExtraiDados can open it
    ''' itself. The ByRef parameter hides the field of the same name.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        File.Delete(w_file & ".DBF")
        Dim w_file_cdx As String = w_file & ".CDX"
        File.Delete(w_file_cdx)

        Dim sRc As Object
        Dim iOpenMode = 32

        sRc = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, iOpenMode)

        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DOCTP", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("FAMILIA", "C", 12, 0)
        sx_CreateField("DESC1", "C", 35, 0)
        sx_CreateField("DESC2", "C", 35, 0)
        sx_CreateField("DESC3", "C", 35, 0)
        sx_CreateField("DESC4", "C", 35, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        ' Seven characters hold the "YYYY/MM" text built in xExtraiDados.
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("TERMID", "C", 2, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("UNIT1", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 6, 2)
        sx_CreateField("DESCT2", "N", 6, 2)
        sx_CreateField("DESCT3", "N", 6, 2)
        sx_CreateField("DESCT4", "N", 6, 2)
        sx_CreateField("UNIT2", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)

        sx_CreateExec()
        sx_Close()

        sRc = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' DTOS gives the date as yyyymmdd text, so within each grouping value the records sort by
        ' date.
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx1", "TIPO+DTOS(DATA)", 0, 0, "")  'Drill Down Tipo / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx2", "DOCTP+DTOS(DATA)", 0, 0, "")  'Drill Down doctp / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx3", "PRODUTO+DTOS(DATA)", 0, 0, "")  'Drill Down Produto / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx4", "FAMILIA+DTOS(DATA)", 0, 0, "")  'Drill Down Familia / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx5", "CLIENTE+DTOS(DATA)", 0, 0, "")  'Drill Down Cliente / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx6", "NUMERO+DTOS(DATA)", 0, 0, "")  'Drill Down Número Doc / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx7", "MES+DTOS(DATA)", 0, 0, "")  'Drill Down Mes (YYYY/MM)
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx8", "TIPO+DTOS(DATA)", 0, 0, "")  'Drill Down Tipo / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdx9", "VEND+DTOS(DATA)", 0, 0, "")  'Drill Down Vendedor / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdxA", "DEPT+DTOS(DATA)", 0, 0, "")  'Drill Down Depart / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdxB", "CLASSE+DTOS(DATA)", 0, 0, "")  'Drill Down Classe / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdxC", "OPER+DTOS(DATA)", 0, 0, "")  'Drill Down Operador / Data
        sRc = sx_IndexTag(w_file_cdx, "TmpCdxD", "TERMID+DTOS(DATA)", 0, 0, "") 'Drill Down TermID / Data

        sx_Close()

    End Function

    ''' <summary>
    ''' Reads movement lines in date order from the start date up to the end date. It applies the
    ''' type, client, vendor, document-type and status filters, and appends each kept line to the
    ''' temporary table with its computed amounts. It stops at the first record past the end date,
    ''' at end of file, or when lCancel is raised.
    ''' </summary>
    Function xExtraiDados()

        Dim w_cliName As Object
        Dim w_month As Object
        Dim w_currency As Object

        Dim w_DateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_DateTo = Format(sDateTo.Value, "yyyyMMdd")

        Dim w_doctp As Object = ""

        ' The allowed document types are collected as one letter each. The default checkboxes give
        ' "FCD$", and the later InStr test keeps a line only if its A_DOC_TP letter is in this
        ' string.
        If sInv.Checked = True Then w_doctp = "F"
        If sGR.Checked = True Then w_doctp = w_doctp & "G"
        If sNC.Checked = True Then w_doctp = w_doctp & "C"
        If sND.Checked = True Then w_doctp = w_doctp & "D"
        If sVD.Checked = True Then w_doctp = w_doctp & "$"

        ' The returned work-area handle is kept so the loop can switch back to this table with
        ' sx_Select.
        Dim w_file_mov As Object = LasernetX.XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        Dim w_seekDateFrom = Format(sDateFrom.Value, "yyyyMMdd")

        ' This counts the whole table, not just the date range, so the progress bar can stop well
        ' short of full before the jump to 100% at the end.
        Dim w_recCount As Object = sx_RecCount()

        ' With soft seek on, a missing key leaves the pointer on the next higher key. For example,
        ' a start on the 1st with the first movement on the 3rd lands on the 3rd, and only a start
        ' after every record gives EOF.
        sx_SetSoftSeek(-1)
        sx_Seek(w_seekDateFrom)

        If sx_Eof() = -1 Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            lCancel = True
            Exit Function
        End If
        sx_SetSoftSeek(0)
        lExtract.Visible = True
        lExtract.Refresh()

        Dim w_recs As Object = 0

        Dim w_file_cli As Object = LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' sx_* calls act on the selected work area, so the loop selects NORVALIA, the temporary
        ' table and PCFMOV in turn.
        Dim w_rc As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_file_mov)

        Dim w_contador As Object = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0

        ' Maximum is an Integer, so the quotient is rounded: 12,345 records give 246.9, which
        ' becomes 247. Value is set only at multiples of 50, so it always gets a whole number.
        UltraProgressBar1.Maximum = w_recCount / 50

        ' The first record's date is checked the same way as the peek at the end of the loop.
        Dim w_firstDate As Date = mNodate
        If Mid("" & (sx_GetString("A_DATE")), 1, 1) <> Space(1) Then w_firstDate = xx_GetDateString("A_DATE")
        ' If even the first match is past the end date, GoBottom and Skip(1) move to EOF, so the
        ' loop body never runs.
        If w_firstDate > CDate(sDateTo.Value) Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        'Store PCFMOV detail into the temporary file
        Do While sx_Eof() = 0

            ' Lets the Desiste click run during the loop; the check just below then sees lCancel.
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            w_contador = w_contador + 1

            If (w_contador Mod 50) = 0 Then
                UltraProgressBar1.Value = w_contador / 50
                UltraProgressBar1.Refresh()
            End If

            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            mStockTp = sx_GetString("A_STOCK_TP")
            Dim w_productCode = sx_GetString("A_PRODUCT")
            Dim w_desc1 = sx_GetString("A_DESC_1")
            Dim w_desc2 = sx_GetString("A_DESC_2")
            Dim w_desc3 = sx_GetString("A_DESC_3")
            Dim w_desc4 = sx_GetString("A_DESC_4")
            Dim w_cliCode = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")

            Dim w_zero = Mid("" & (sx_GetString("A_DATE")), 1, 1)

            Dim w_Data As Date

            If w_zero = Space(1) Then
                w_Data = xNodate
            Else
                w_Data = xx_GetDateString("A_DATE")
            End If

            mStatus = sx_GetString("A_STATUS")
            mVend = sx_GetString("A_VEND")
            Dim w_oper = sx_GetString("A_OPER")
            mTermId = sx_GetString("A_TERMID")
            Dim w_dept = sx_GetString("A_DEPT")
            Dim w_class = sx_GetString("A_CLASS")

            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")
            ' Quantities on type C documents are negated, so 5 becomes -5, and CUSTO, computed
            ' from mQuant below, turns negative with them.
            If mDocTp = "C" Then mQuant = mQuant * -1
            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            Dim w_ivaTp = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetDouble("A_IVA")
            mCusto = sx_GetDouble("A_CUSTOS")

            ' mLiq and mUnitAfterDiscount are read after this call and are not assigned anywhere
            ' else in this loop.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, w_ivaTp, mTaxaIva, mMoeda, mCambio)

            '---Include Discount in Item Amount
            If sx_GetString("A_DOWN_TP") = "2" Then
                ' With A_DOWN_TP "2", A_DOWN is a percentage taken off the net: mLiq 200 with
                ' A_DOWN 10 gives 200 × 90 / 100 = 180.
                mLiq = mLiq * ((100 - sx_GetDouble("A_DOWN")) / 100)
            End If

            Dim w_include = True

            ' This is a string comparison, so "0", "1" and an empty type all sort before "2" and
            ' are dropped.
            If mType < "2" Then w_include = False
            ' Lines with no product code and zero quantity are dropped.
            If Trim(w_productCode) = "" And mQuant = 0 Then w_include = False
            If w_include = True AndAlso sCliCode.Text <> "" Then
                ' Only the first 8 characters of the combo are compared, so it must hold a code;
                ' btnPrint_GotFocus and sVendCode_Enter convert names back to codes first.
                If w_cliCode <> Mid(sCliCode.Text, 1, 8) Then w_include = False
            End If
            If w_include = True AndAlso sVendCode.Text <> "" Then
                If Not mVend = Mid(sVendCode.Text, 1, 4) Then w_include = False
            End If
            If w_include = True Then
                If InStr(w_doctp, mDocTp) <= 0 Then
                    w_include = False
                End If
            End If
            '---- Exclude disabled documents
            If w_include = True Then
                If mStatus = "D" Then
                    w_include = False
                End If
            End If
            '----Exclude Invoices without Customer Code if Invoices not selected
            If sVD.Checked = False And w_cliCode = "99999999" Then
                w_include = False
            End If
            If w_include = True Then

                ' Clients are looked up by code. On a match, CLIENTE gets "code - name" and NOME
                ' gets the name; on a miss, the bare code is kept and NOME stays empty.
                sx_Select(w_file_cli)
                w_cliName = ""
                sx_Seek(w_cliCode)
                If sx_Eof() = 0 Then
                    w_cliName = Trim(sx_GetString("C_NAME"))
                    w_cliCode = w_cliCode & " - " & w_cliName
                End If

                ' The temporary table must be selected before AppendBlank, or the blank record
                ' would go into the client table.
                sx_Select(w_rc)
                sx_AppendBlank()

                sx_PutString("TIPO", mType)
                sx_PutString("DOCTP", mDocTp)
                sx_PutString("STOCK_TP", mStockTp)
                sx_PutString("PRODUTO", w_productCode)
                ' The family is the first N characters of the product, where N comes from sFamLen;
                ' "AB12345" with 3 gives "AB1".
                sx_PutString("FAMILIA", Mid(w_productCode, 1, sFamLen.Text))
                sx_PutString("DESC1", w_desc1)
                sx_PutString("DESC2", w_desc2)
                sx_PutString("DESC3", w_desc3)
                sx_PutString("DESC4", w_desc4)
                sx_PutString("CLIENTE", w_cliCode)
                sx_PutString("NOME", w_cliName)
                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", w_Data)

                ' The month is zero-padded, so month 3 gives "/03" and month 11 gives "/11", and
                ' MES sorts as text in calendar order.
                If w_Data.Month < 10 Then
                    w_month = w_Data.Year & "/0" & w_Data.Month
                Else
                    w_month = w_Data.Year & "/" & w_Data.Month
                End If

                sx_PutString("MES", w_month)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutString("OPER", w_oper)
                sx_PutString("TERMID", mTermId)
                sx_PutString("DEPT", w_dept)
                sx_PutString("CLASSE", w_class)
                sx_PutString("MOEDA", mMoeda)

                sx_PutDouble("CAMBIO", mCambio)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT1", mUnit)
                sx_PutDouble("DESCT1", mDesct1)
                sx_PutDouble("DESCT2", mDesct2)
                sx_PutDouble("DESCT3", mDesct3)
                sx_PutDouble("DESCT4", mDesct4)
                sx_PutDouble("UNIT2", mUnitAfterDiscount)
                sx_PutDouble("LIQ", mLiq)
                ' The total cost is unit cost times the signed quantity, so type C lines reduce
                ' the cost totals.
                sx_PutDouble("CUSTO", mCusto * mQuant)

                w_recs = w_recs + 1

            End If

            ' The movement table is selected again before Skip, because the temporary table or the
            ' client table is still selected.
            sx_Select(w_file_mov)
            sx_Skip(1)

            ' The next record's date is checked here, and a date past the end date jumps to EOF.
            ' This only ends the loop correctly because PCFMOV5 keeps records in date order.
            If sx_Eof() = 0 Then
                If Mid("" & (sx_GetString("A_DATE")), 1, 1) = Space(1) Then
                    w_Data = xNodate
                Else
                    w_Data = xx_GetDateString("A_DATE")
                End If
                If w_Data > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        Loop
        ' Closes the movement, client and temporary tables together.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    ''' <summary>
    ''' A narrow combo widens and lists vendor names; a wide one goes through xPosVend, which
    ''' narrows it and swaps the name for its code, and then lists codes. No order is set for the
    ''' name list, so names come in the order the table has after opening.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VendControl.Click

        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()
        LasernetX.XUSE(fPCFVEN, "SHARE")

        ' Width is tested again after the toggle above, so this branch reflects the new mode.
        If sVendCode.Width = mWid1 Then

            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop

        Else

            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop

        End If

        sx_Close()

    End Sub

    ''' <summary>
    ''' Same toggle for the client combo. Names are listed in NORVALIA2 order.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            ' Focus moves to the vendor combo after switching back to codes; sVendCode_Enter does
            ' nothing then, because the client combo is already narrow.
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()
        LasernetX.XUSE(fNORVALIA, "SHARE")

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

    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter

        ' Leaving the client combo in name mode by entering the vendor combo turns the chosen name
        ' into a code.
        If sCliCode.Width = mWid2 Then xPosCli()

    End Sub

    ''' <summary>
    ''' Runs before the click, so the client and vendor filters compare against codes rather than names.
    ''' </summary>
    Private Sub btnPrint_GotFocus(sender As Object, e As EventArgs) Handles btnPrint.GotFocus

        If sCliCode.Width = mWid2 Then xPosCli()
        If sVendCode.Width = mWid2 Then xPosVend()


    End Sub
End Class
