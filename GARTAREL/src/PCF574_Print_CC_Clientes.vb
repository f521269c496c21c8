' Builds one of three customer reports, picked by the module-level mSubFunction: "Extrato" lists
' invoices, credit notes and debit notes between two dates, "Saldos" gives each client's balance
' at one date, and any other value gives the current-account ledger. The load handler sets the
' captions and fills the client combo, which the CliControl button switches between client codes
' and client names. Printing first builds an empty temporary DBF with xCriaTempFile or
' xCriaTempFile3 and stores its path in w_file. It then fills that file through xExtraiDados1, 2
' or 3 and opens CRPrint on the Crystal report named in mReport. Each extraction loop calls
' DoEvents and checks lCancel, so the Cancel button can stop it partway.
Imports C1.C1Excel
Imports System
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports Apollo.ApolloAPI


''' <summary>
''' Form for printing customer statements, balances and current-account ledgers, with an optional
''' single client chosen in sCliCode.
''' </summary>
Public Class PCF574_Print_CC_Clientes
    ''' <summary>
    ''' Combo width in code mode; the form also uses this exact value to tell the two combo modes
    ''' apart.
    ''' </summary>
    Dim mWid1 As Integer = 104
    ''' <summary>
    ''' Combo width in name mode.
    ''' </summary>
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 72
    Dim mTop2 As Integer = 96
    Dim mLef As Integer = 240
    ''' <summary>
    ''' Button x position in name mode, 312 + 240 - 104 = 448, so the button moves right by 208, the
    ''' same amount the combo grows.
    ''' </summary>
    Dim mRig As Integer = mWid2 + mLef - mWid1
    ''' <summary>
    ''' Temp DBF path without extension, set by btnPrint_Click before the extraction methods open
    ''' it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Client code of the group the extraction loops are working on.
    ''' </summary>
    Dim mAccount As String
    ''' <summary>
    ''' Set by the Cancel button and polled inside every extraction loop after DoEvents.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Loads client codes in NORVALIA1 order and adapts dates, visible fields and the help text to
    ''' the chosen mode.
    ''' </summary>
    Private Sub PCF574_Print_CC_Clientes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do Until sx_Eof()
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        NicePanel01.HeaderText = "Notas"
        ' Starts in code mode to match the list just loaded; CliControl_Click and
        ' btnPrint_GotFocus read this width as the mode flag.
        sCliCode.Width = mWid1

        If mSubFunction = "Extrato" Then
            lFrom.Text = "Inicío em"
            lFrom2.Visible = True
            sDate2.Visible = True
            ' Statement mode defaults to the first day of the current year through today.
            sDate1.Value = DateSerial(Today.Year, 1, 1)
            sDate2.Value = DateSerial(Today.Year, Today.Month, Today.Day)
            UltraLabel1.Text = "Extrato de Conta"
            sSaldoZero.Visible = False
            mMsg = "O sistema imprime uma lista de transacções, com inicio e fim nas datas indicadas," & _
                " usando como base o ficheiro de Faturas, Notas de Crédito e Notas de Débito (PCFFCT)."
            Label01.Text = mMsg

        ElseIf mSubFunction = "Saldos" Then
            lFrom.Text = "Saldo em"
            lFrom2.Visible = False
            sDate2.Visible = False
            ' Balance mode needs only one date, so the second date picker is hidden and the first
            ' defaults to today.
            sDate1.Value = DateSerial(Today.Year, Today.Month, Today.Day)
            UltraLabel1.Text = "Lista de Saldos"
            sSaldoZero.Visible = False
            mMsg = "O sistema determina o Saldo de cada cliente, na data indicada," & _
                " usando como base o ficheiro de Contas Correntes (PCFCUR)."
            Label01.Text = mMsg

        Else
            lFrom2.Visible = True
            sDate2.Visible = True
            sDate1.Value = DateSerial(Today.Year, 1, 1)
            sDate2.Value = DateSerial(Today.Year, Today.Month, Today.Day)
            UltraLabel1.Text = "Conta Corrente"
            ' The zero-balance option only exists in ledger mode, where xExtraiDados3 uses it to
            ' drop clients whose final balance is zero.
            sSaldoZero.Visible = True
            sSaldoZero.Checked = True
            mMsg = "O sistema imprime uma lista das entradas na Conta Corrente de cada cliente, com início e fim nas datas indicadas," & _
                " usando como base o ficheiro de Contas Correntes (PCFCUR)."
            mMsg += vbCrLf & vbCrLf & "O sistema analisa em seguida o ficheiro de Faturas e compara o Valor Pago que é registado no cabeçalho de cada" & _
            " Fatura com o saldo proveniente do Contas a Receber."
            mMsg += vbCrLf & vbCrLf & "Se existirem diferenças elas são assinaladas."
            Label01.Text = mMsg
        End If

        lExtract.Visible = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Flag is set before disposing, so a running extraction loop sees it on its next DoEvents
        ' poll and stops.
        lCancel = True
        Dispose()
    End Sub

    ''' <summary>
    ''' Picks the temp layout, extractor and report file for the mode, fills the temp file, then
    ''' opens the print form.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Returns the combo to code mode. By now btnPrint_GotFocus has already turned any chosen
        ' name back into a code.
        sCliCode.Width = mWid1

        If mSubFunction = "Extrato" Then
            ' Statement and balance modes share the T0000574 file and its 14-field layout. Ledger
            ' mode uses T0000CCF with its own layout.
            w_file = mTempFolder & "T0000574"
            xCriaTempFile(w_file)
            ' A blank client code means all clients. The extractors apply the same rule when
            ' deciding where their scan starts.
            If Trim(sCliCode.Text) = "" Then
                mRepName = "Extractos de Conta entre " & sDate1.Text & " e " & sDate2.Text & " (todos os clientes)"
            Else
                mRepName = "Extracto de Conta entre " & sDate1.Text & " e " & sDate2.Text & sCliCode.Text
            End If
            xExtraiDados1()
            mReport = mPath8 & "CR_PCF574A.rpt"
        ElseIf mSubFunction = "Saldos" Then
            w_file = mTempFolder & "T0000574"
            xCriaTempFile(w_file)
            mRepName = "Saldos de Clientes em " & sDate1.Text
            xExtraiDados2()
            mReport = mPath8 & "CR_PCF574B.rpt"
        Else
            w_file = mTempFolder & "T0000CCF"
            xCriaTempFile3(w_file)
            mRepName = "Conta Corrente de Cliente"
            xExtraiDados3()
            mReport = mPath8 & "CR_PCFCCC.rpt"
        End If

        ' A cancelled extraction has already closed its tables, so no report is shown.
        If lCancel = True Then Exit Sub

        ' Clears the shared print settings before the print form is opened.
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""
        Me.Cursor = Cursors.Default

        ' Checks the report file only after extraction, so a missing report is reported only after
        ' the temp file has been built.
        If System.IO.File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mFRM As New CRPrint
        Dim fPrint As CRPrint = mFRM
        ' Shown modally, so the form disposes itself only after the print dialog closes.
        fPrint.ShowDialog()
        fPrint.Dispose()
        Dispose()

    End Sub

    ''' <summary>
    ''' Switches the combo back to code mode. It looks up the name currently in the combo in
    ''' NORVALIA2 and puts that record's C_CLIENT in its place.
    ''' </summary>
    Function xPosCli()
        ' Puts the button back beside the narrow combo.
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1

        Dim mCode As String

        mCode = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The key is padded or cut to 35 characters. For example, "ABC" becomes ABC followed by 32
        ' spaces, and a 40-character name keeps only its first 35.
        sx_Seek(Mid(mCode & Space(35), 1, 35))
        ' The result goes through mCliCode before it reaches the combo.
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Switches the combo between code and name mode, then refills its list to match the new mode.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        ' The combo's width is the mode flag. Narrow means the list holds client codes, and wide
        ' means it holds names from NORVALIA2.
        If sCliCode.Width = mWid1 Then
            ' Widens the combo for names and shifts the button right by the same 208 pixels.
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            ' Going back to code mode goes through xPosCli, which turns the name shown into its
            ' code before the list is refilled with codes.
            xPosCli()
        End If

        ' The list is rebuilt from NORVALIA every time, using C_CLIENT in code mode and C_NAME in
        ' name mode.
        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do Until sx_Eof()
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do Until sx_Eof()
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' The extractors seek by sCliCode.Text as a client code, so a name left in the combo is
    ''' converted before printing starts.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub PCF574_Print_CC_Clientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape disposes the form without setting lCancel.
        If e.KeyCode = Keys.Escape Then Dispose()
    End Sub

    ''' <summary>
    ''' Recreates the statement and balance temp table: it deletes any old DBF and CDX, creates 14
    ''' fields and builds one index tag.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")

        Dim mTempDBF As String
        Dim mTempCDX As String
        Dim mTempFields As Integer

        mTempDBF = w_file & ".DBF"
        mTempCDX = w_file & ".CDX"
        System.IO.File.Delete(mTempCDX)

        ' Must equal the number of sx_CreateField calls that follow.
        mTempFields = 14
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mTempFields)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("TIPO", "C", 12, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("MODO", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 15, 6)
        sx_CreateField("REF", "C", 35, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("RECEBIDO", "N", 12, 2)
        sx_CreateField("BALANCO", "N", 18, 3)
        sx_CreateField("FaturaS", "N", 18, 3)
        sx_CreateField("SIT", "C", 1, 0) ' B=Saldo Devedor - C=Crédito
        sx_CreateExec()
        sx_Close()
        '
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The key sorts each client's rows by date and then by type. DTOS gives year, month and
        ' day as digits, so sorting the text also sorts the dates.
        sx_IndexTag(mTempCDX, "TmpCdx1", "CLIENTE+DTOS(DATA)+TIPO", 0, 0, "")
        sx_Close()

    End Function
    ''' <summary>
    ''' Same pattern as xCriaTempFile, but with the 12-field ledger layout: debit and credit columns
    ''' and a single-letter type.
    ''' </summary>
    Function xCriaTempFile3(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")

        Dim mTempDBF As String
        Dim mTempCDX As String
        Dim mTempFields As Integer

        mTempDBF = w_file & ".DBF"
        mTempCDX = w_file & ".CDX"
        System.IO.File.Delete(mTempCDX)

        mTempFields = 12
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mTempFields)
        sx_CreateField("CONTA", "C", 8, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DESCR", "C", 20, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MODO", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 15, 6)
        sx_CreateField("DEB", "N", 18, 2)
        sx_CreateField("CRE", "N", 18, 2)
        sx_CreateField("BALANCO", "N", 18, 3)
        sx_CreateField("REF", "C", 35, 0)
        sx_CreateExec()
        sx_Close()
        '
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The ledger rows are ordered by account and date. xExtraiDados3 also seeks this tag by
        ' account when it deletes zero-balance clients.
        sx_IndexTag(mTempCDX, "TmpCdx1", "CONTA+DTOS(DATA)", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Builds the statement from PCFFCT. For each client, documents up to sDate1 are summed into
    ''' one "Saldo" row. Documents after sDate1 and up to sDate2 become individual rows. Payments
    ''' above the invoice total are collected for a warning.
    ''' </summary>
    Function xExtraiDados1()

        Dim s_Cli As Object
        Dim s_Tmp As Object
        Dim x_Transforma As Object
        Dim w_Records As Object
        Dim w_Count As Object
        Dim w_okFAT As Boolean

        Dim mCheck As Object

        Dim w_DateS As Date
        Dim w_Name As Object

        Dim w_TotDiff As Double

        Dim w_SubTit As String

        Dim mBalDeb As Object
        Dim mBalCre As Object
        Dim w_Check As Object
        Dim w_DateSaldo As Object
        Dim mDates As Object
        Dim mTmpTot As Object
        Dim mDiff As Object

        mCheck = False
        w_TotDiff = 0
        w_SubTit = ""

        ' The loops below assume PCFFCT2 keeps each client's documents together and in rising
        ' F_INV_DT order, because they stop a client at its first date past sDate2.
        s_Cli = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        sx_Query("F_CLIENT <> '99999999'")
        w_Records = sx_RecCount()

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' With 1,230 records, CInt(24.6) is 25, so Maximum is 26. The value is set to count/50 on
        ' every 50th record, so it reaches at most 24.
        UltraProgressBar1.Maximum = CInt(w_Records / 50) + 1

        ' Opening the temp table selects its area. The order is set there, and then the invoice
        ' area is selected again before the scan.
        s_Tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(s_Cli)
        If Len(Trim(sCliCode.Text)) > 0 Then
            ' With a client chosen, the scan starts at that client's first document. The check
            ' further down stops it once the client changes.
            sx_Seek(Trim(sCliCode.Text))
        Else
            sx_GoTop()
        End If

        w_Count = 0

        Do While Not sx_Eof()

            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' Per-client totals for documents dated up to sDate1: mBalDeb sums document totals and
            ' mBalCre sums received plus proforma amounts.
            mBalDeb = 0
            mBalCre = 0
            ' Becomes true once this client's opening "Saldo" row has been written, so the row is
            ' never written twice.
            w_Check = False
            mAccount = sx_GetString("F_CLIENT")
            w_Name = sx_GetString("F_NAME")

            Label2.Text = mAccount

            Do While sx_GetString("F_CLIENT") = mAccount And Not sx_Eof()

                w_Count = w_Count + 1
                If w_Count Mod 50 = 0 Then
                    UltraProgressBar1.Value = w_Count / 50
                    UltraProgressBar1.Refresh()
                End If

                w_okFAT = True
                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")

                ' Only numbered documents of type F, C or D with status B or C are counted.
                If Len(Trim(sx_GetString("F_NUMBER"))) = 0 Then w_okFAT = False
                If InStr("FCD", mType) = 0 Then w_okFAT = False
                If InStr("BC", mStatus) = 0 Then w_okFAT = False

                If w_okFAT = True Then
                    w_DateS = xx_GetDateString("F_INV_DT")

                    ' The start date itself counts towards the opening balance, not towards the
                    ' printed rows.
                    If xx_GetDateString("F_INV_DT") <= sDate1.Value Then

                        mTotLiq = sx_GetDouble("F_TOTLIQ") 'Total Fatura
                        mTmpTot = sx_GetDouble("F_RECVD") + sx_GetDouble("F_PROFORMA")
                        ' Example: total 100, received 90 and proforma 20 give 110, a difference
                        ' of 10. That is over 5, so received is capped at 100, the number is
                        ' listed, and 10 is added to w_TotDiff.
                        mDiff = mTmpTot - mTotLiq
                        If mDiff > 5 Then
                            w_SubTit = w_SubTit & sx_GetString("F_NUMBER") & ","
                            mTmpTot = mTotLiq
                            mCheck = True
                            w_TotDiff = w_TotDiff + mDiff
                        End If

                        ' Credit notes are negated, so they lower both sums. A fully settled note
                        ' of 50 adds -50 to each.
                        If mType = "C" Then
                            mTotLiq = mTotLiq * -1
                            mTmpTot = mTmpTot * -1
                        End If
                        mBalDeb = mBalDeb + mTotLiq
                        mBalCre = mBalCre + mTmpTot

                    ElseIf w_DateS <= CDate(sDate2.Value) Then

                        ' The first document in range writes the opening row first, with BALANCO
                        ' set to mBalDeb - mBalCre, so the balance row always comes before that
                        ' client's documents.
                        If w_Check = False Then
                            w_Check = True
                            sx_Select(s_Tmp)
                            sx_AppendBlank()
                            sx_PutString("CLIENTE", mAccount)
                            sx_PutString("NOME", w_Name)
                            sx_PutString("TIPO", "Saldo")
                            sx_PutString("DOCUM", "")
                            sx_PutDateString("DATA", sDate1.Text)
                            w_DateSaldo = CDate(sDate1.Text)
                            ' Pads the month to two digits after the year, so month 3 gives "/03"
                            ' and month 11 gives "/11".
                            If w_DateSaldo.Month < 10 Then
                                mDates = w_DateSaldo.Year & "/0" & w_DateSaldo.Month
                            Else
                                mDates = w_DateSaldo.Year & "/" & w_DateSaldo.Month
                            End If
                            sx_PutString("MES", mDates)
                            sx_PutDouble("VALOR", 0)
                            sx_PutDouble("RECEBIDO", 0)
                            sx_PutDouble("BALANCO", (mBalDeb - mBalCre))
                            sx_PutString("MODO", "EUR")
                            sx_PutDouble("CAMBIO", 1)
                            sx_PutString("REF", "-")
                            sx_Commit()
                            sx_Select(s_Cli)
                        End If

                        ' Turns the one-letter type into the label printed in TIPO. Any other
                        ' letter is printed as it is.
                        If mType = "F" Then
                            x_Transforma = "Fatura"
                        ElseIf mType = "C" Then
                            x_Transforma = "N/Crédito"
                        ElseIf mType = "D" Then
                            x_Transforma = "N/Débito"
                        Else
                            x_Transforma = mType
                        End If

                        mNumber = sx_GetString("F_NUMBER")
                        mTotLiq = sx_GetDouble("F_TOTLIQ") 'Total Fatura
                        mTmpTot = sx_GetDouble("F_RECVD") + sx_GetDouble("F_PROFORMA")
                        mDiff = mTmpTot - mTotLiq
                        ' Same cap and warning as for the opening-balance documents, applied to
                        ' documents in range.
                        If mDiff > 5 Then
                            mCheck = True
                            w_SubTit = w_SubTit & sx_GetString("F_NUMBER") & ","
                            mTmpTot = mTotLiq
                            w_TotDiff = w_TotDiff + mDiff
                        End If
                        If mType = "C" Then
                            mTotLiq = mTotLiq * -1
                            mTmpTot = mTmpTot * -1
                        End If

                        sx_Select(s_Tmp)
                        sx_AppendBlank()
                        sx_PutString("CLIENTE", mAccount)
                        sx_PutString("NOME", w_Name)
                        sx_PutString("TIPO", x_Transforma)
                        sx_PutString("DOCUM", mNumber)
                        sx_PutDateString("DATA", w_DateS)

                        If w_DateS.Month < 10 Then
                            mDates = w_DateS.Year & "/0" & w_DateS.Month
                        Else
                            mDates = w_DateS.Year & "/" & w_DateS.Month
                        End If
                        sx_PutString("MES", mDates)
                        sx_PutDouble("VALOR", mTotLiq)
                        sx_PutDouble("RECEBIDO", mTmpTot)
                        ' The row's BALANCO is what is still owed on that document after the cap.
                        sx_PutDouble("BALANCO", (mTotLiq - mTmpTot))
                        sx_PutString("MODO", "EUR")
                        sx_PutDouble("CAMBIO", 1)
                        sx_PutString("REF", "")
                        sx_Commit()
                    End If
                    ' Selects the invoice area again, because the skip below acts on whichever
                    ' area is selected.
                    sx_Select(s_Cli)
                End If

                sx_Skip(1)

                ' Looks at the next record. If its date is past sDate2, the rest of this client's
                ' documents are skipped. A blank date is replaced by mNodate before the test.
                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        w_DateS = mNodate
                    Else
                        w_DateS = xx_GetDateString("F_INV_DT")
                    End If

                    If w_DateS > CDate(sDate2.Value) Then
                        Do While sx_GetString("F_CLIENT") = mAccount And sx_Eof() = 0
                            sx_Skip(1)
                        Loop
                    End If
                End If

                ' With one client chosen, a change of client jumps past the last record. The
                ' resulting Eof ends both the inner and the outer loop.
                If Len(Trim(sCliCode.Text)) > 0 Then
                    If sx_GetString("F_CLIENT") <> sCliCode.Value Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If

            Loop

            ' A client with no documents in range still gets a "Saldo" row if its opening
            ' difference is nonzero. The inner test lets any such difference through except
            ' exactly 1.
            If (mBalDeb - mBalCre <> 0) And (w_Check = False) Then
                If (mBalDeb - mBalCre < 1) Or (mBalDeb - mBalCre > 1) Then
                    w_Check = True
                    sx_Select(s_Tmp)
                    sx_AppendBlank()
                    sx_PutString("CLIENTE", mAccount)
                    sx_PutString("NOME", w_Name)
                    sx_PutString("TIPO", "Saldo")
                    sx_PutString("DOCUM", "-")
                    sx_PutDateString("DATA", sDate1.Text)
                    w_DateSaldo = CDate(sDate1.Text)
                    If w_DateSaldo.Month < 10 Then
                        mDates = w_DateSaldo.Year & "/0" & w_DateSaldo.Month
                    Else
                        mDates = w_DateSaldo.Year & "/" & w_DateSaldo.Month
                    End If
                    sx_PutString("MES", mDates)
                    sx_PutDouble("VALOR", 0)
                    sx_PutDouble("RECEBIDO", 0)
                    sx_PutDouble("BALANCO", (mBalDeb - mBalCre))

                    sx_PutString("MODO", "EUR")
                    sx_PutDouble("CAMBIO", 1)
                    sx_PutString("REF", "-")
                    sx_Commit()
                    sx_Select(s_Cli)
                End If
            End If

        Loop

        sx_Select(s_Tmp)
        w_Count = sx_RecCount()
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        If mCheck = True Then
            ' Lists every document whose payment was capped, with the total amount above the
            ' invoice values, formatted with thousands separators and two decimals.
            MsgBox("Aviso: foram detectados pagamentos superiores ao valor da Fatura nos seguintes documentos" & vbCrLf & w_SubTit & " num total de " & vbCrLf & Format(w_TotDiff, "###,##0.00"), MsgBoxStyle.Information)
        End If

    End Function

    ''' <summary>
    ''' Builds the balance list. For each client in PCFCUR it sums entries up to sDate1 into
    ''' mBalance. It also sums the open amounts of that client's PCFFCT documents into FaturaS,
    ''' adding back PCFRPG payments made after the date. It writes one row per client unless both
    ''' totals are under 1 in size.
    ''' </summary>
    Function xExtraiDados2()

        Dim w_Data As Object
        Dim s_Cli As Object
        Dim s_Fat As Object
        Dim s_Cur As Object
        Dim w_DateS As Date

        Dim s_Tmp As Object
        Dim w_Name As Object
        Dim w_Currency As Object
        Dim w_Ref As Object
        Dim w_Records As Object
        Dim w_Count As Object
        Dim dNota As Object
        Dim dFatura As Object
        Dim dBalance As Object
        Dim mValue As Object
        Dim w_okFAT As Object
        Dim w_TotLiq As Object
        Dim w_Recvd As Object
        Dim mDates As Object

        Dim s_Rpg As Object

        ' The date as yyyyMMdd text, compared with DTOS results further down so that dates are
        ' compared as strings.
        w_Data = Format(sDate1.Value, "yyyyMMdd")

        lExtract.Visible = True
        lExtract.Refresh()

        s_Cur = XUSE(fPCFCUR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCUR1"))
        ' Leaves out the 99999999 account and blank client codes.
        sx_Query("C_CLIENT <> '99999999' .AND. C_CLIENT <> SPACE(8)")
        w_Records = sx_RecCount()

        s_Cli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' Opens five areas. Each later seek or read first selects its own area, because sx_ calls
        ' act on the area selected last.
        s_Tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        s_Fat = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        s_Rpg = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG4"))

        sx_Select(s_Cur)
        If Len(Trim(sCliCode.Text)) > 0 Then
            sx_Seek(Trim(sCliCode.Text))
        Else
            sx_GoTop()
        End If

        w_Count = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(w_Records / 50) + 1

        Do Until sx_Eof()
            mAccount = sx_GetString("C_CLIENT")
            Label2.Text = mAccount
            sx_Select(s_Cli)
            sx_Seek(mAccount)
            ' A seek that does not end at Eof means the client was found in NORVALIA.
            If sx_Eof() = 0 Then
                w_Name = sx_GetString("C_NAME")
            Else
                w_Name = "Desconhecido: " & mAccount
            End If

            sx_Select(s_Cur)
            ' mBalance is reset for each client.
            mBalance = 0

            Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0

                Application.DoEvents()
                If lCancel = True Then
                    sx_CloseAll()
                    MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                w_Count = w_Count + 1
                If w_Count Mod 50 = 0 Then
                    UltraProgressBar1.Value = w_Count / 50
                    UltraProgressBar1.Refresh()
                End If

                ' A blank entry date falls back to xNodate here, but to mNodate in the look-ahead
                ' below.
                If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                    w_DateS = xNodate
                Else
                    w_DateS = xx_GetDateString("C_ENTRY_DT")
                End If

                If w_DateS <= CDate(sDate1.Value) Then

                    dNota = sx_GetString("C_DOCUM")
                    w_Currency = sx_GetString("C_MODO")
                    mCambio = sx_GetDouble("C_CAMBIO")
                    w_Ref = sx_GetString("C_REF")
                    mType = sx_GetString("C_TYPE")
                    ' Non-EUR values are divided by mEscEcu. All values are rounded to cents: an
                    ' EUR value of 100.456 counts as 100.46.
                    If w_Currency = "EUR" Then
                        mValue = Round(sx_GetDouble("C_VALUE"), 2)
                    Else
                        mValue = Round(sx_GetDouble("C_VALUE") / mEscEcu, 2)
                    End If

                    ' Payments, pre-dated items, credit notes and the types Y, L and N lower the
                    ' balance. F, D, X, V, M and B raise it. Any other type shows a message and is
                    ' left out of the balance.
                    If InStr("RPCYLN", mType) > 0 Then
                        mBalance = mBalance - mValue
                    ElseIf InStr("FDXVM", mType) > 0 Then
                        mBalance = mBalance + mValue
                    ElseIf mType = "B" Then
                        mBalance = mBalance + mValue
                    Else
                        MsgBox(mAccount & " Tipo inválido " & mType, MsgBoxStyle.Critical)
                    End If
                End If
                sx_Skip(1)

                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                        w_DateS = mNodate
                    Else
                        w_DateS = xx_GetDateString("C_ENTRY_DT")
                    End If

                    ' Entries are in date order, so once the next entry is past sDate1 the rest of
                    ' the client's entries are skipped.
                    If w_DateS > CDate(sDate1.Value) Then

                        Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0
                            sx_Skip(1)
                        Loop
                    End If
                End If
                If Len(Trim(sCliCode.Text)) > 0 Then
                    If sx_GetString("C_CLIENT") <> sCliCode.Value Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If

            Loop

            ' Holds the client's open invoice balances at sDate1.
            Dim FaturaS As Object = 0

            sx_Select(s_Fat)
            sx_Seek(mAccount)
            Do While sx_GetString("F_CLIENT") = mAccount And Not sx_Eof()

                Application.DoEvents()
                If lCancel = True Then
                    sx_CloseAll()
                    MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    w_DateS = mNodate
                Else
                    w_DateS = xx_GetDateString("F_INV_DT")
                End If

                w_okFAT = True
                If mStatus <> "B" And mStatus <> "C" Then w_okFAT = False
                If mType <> "F" And mType <> "C" And mType <> "D" Then w_okFAT = False
                ' Documents dated after the balance date are excluded by comparing the yyyyMMdd
                ' strings.
                If DTOS(w_DateS) > w_Data Then w_okFAT = False

                If w_okFAT = True Then
                    mNumber = sx_GetString("F_NUMBER")
                    w_Name = sx_GetString("F_NAME")
                    w_TotLiq = sx_GetDouble("F_TOTLIQ")
                    w_Recvd = sx_GetDouble("F_RECVD")
                    ' Credit notes are negated so they reduce FaturaS. The later-payment sum is
                    ' added unchanged.
                    If mType = "C" Then
                        w_TotLiq = w_TotLiq * -1
                        w_Recvd = w_Recvd * -1
                    End If

                    dFatura = 0
                    sx_Select(s_Rpg)
                    sx_Seek(mNumber)
                    ' Sums the payments on this document dated after the balance date.
                    Do While sx_GetString("R_DOCUM") = mNumber And Not sx_Eof()
                        If DTOS(xx_GetDateString("R_DATE")) > w_Data Then
                            dFatura = dFatura + sx_GetDouble("R_AMOUNT")
                        End If
                        sx_Skip(1)
                    Loop
                    sx_Select(s_Fat)

                    ' Example: total 100, received 100, of which 40 was paid after sDate1, gives
                    ' 100 - 100 + 40 = 40 still open at that date.
                    dBalance = w_TotLiq - w_Recvd + dFatura
                    FaturaS = FaturaS + dBalance
                End If

                sx_Skip(1)

                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                        w_DateS = mNodate
                    Else
                        w_DateS = xx_GetDateString("F_INV_DT")
                    End If
                    ' Moving to the bottom here only ends this client's invoice scan. The next
                    ' client seeks its own position again.
                    If w_DateS > CDate(sDate1.Value) Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If

            Loop

            Dim w_Ok As Object
            w_Ok = True

            ' Example: mBalance 0.40 and FaturaS -0.80 leave the client out, while mBalance 1.00
            ' keeps it in.
            If mBalance > -1 And mBalance < 1 And FaturaS > -1 And FaturaS < 1 Then w_Ok = False

            If w_Ok = True Then

                sx_Select(s_Tmp)
                sx_AppendBlank()
                sx_PutString("CLIENTE", mAccount)
                ' NOME holds the F_NAME of the last counted invoice if there was one, otherwise
                ' the NORVALIA name or the "Desconhecido" text.
                sx_PutString("NOME", w_Name)
                sx_PutString("TIPO", Space(1))
                sx_PutString("DOCUM", Space(1))
                ' DATA is the last date either scan read. MODO, CAMBIO and REF come from the last
                ' PCFCUR entry that was counted.
                sx_PutDateString("DATA", w_DateS)

                If w_DateS.Month < 10 Then
                    mDates = w_DateS.Year & "/0" & w_DateS.Month
                Else
                    mDates = w_DateS.Year & "/" & w_DateS.Month
                End If
                sx_PutString("MES", mDates)
                sx_PutDouble("VALOR", mBalance)
                sx_PutString("MODO", w_Currency)
                sx_PutDouble("CAMBIO", mCambio)
                sx_PutString("REF", w_Ref)
                sx_PutDouble("FaturaS", FaturaS)

                ' SIT is B only for a positive balance. A zero or negative balance is marked C.
                If mBalance > 0 Then
                    sx_PutString("SIT", "B")
                Else
                    sx_PutString("SIT", "C")
                End If

                sx_Select(s_Cur)

            End If

            ' The outer loop tests Eof on whichever area is selected, so the current-account area
            ' must be selected again here.
            sx_Select(s_Cur)

        Loop

        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()


    End Function

    ''' <summary>
    ''' Builds the ledger from PCFCUR. Entries before sDate1 are folded into an opening balance row,
    ''' and entries from sDate1 to sDate2 are written with a running balance. Afterwards the clients
    ''' whose balance is zero can be removed and the table is packed.
    ''' </summary>
    Function xExtraiDados3()


        Dim s_Cur As Object
        Dim s_Tmp As Object
        Dim w_Name As Object
        Dim w_Currency As Object
        Dim w_Ref As Object
        Dim w_DateS As Object
        Dim dFatura As Object
        Dim w_Records As Object
        Dim w_Count As Object
        Dim s_Cli As Object


        Dim mTitle As Object
        Dim mOpenBalance As Object
        Dim BalanceOpen As Object
        Dim mNum As Object
        Dim mValue As Object

        s_Cur = XUSE(fPCFCUR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCUR1"))
        sx_Query("C_CLIENT <> '99999999' .AND. C_CLIENT <> SPACE(8)")
        w_Records = sx_RecCount()

        s_Cli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The temp table's order is not set here. Rows are added in scan order, and the index is
        ' only used later to find a client's rows for deletion.
        s_Tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(s_Cur)
        If Len(Trim(sCliCode.Text)) > 0 Then
            sx_Seek(Trim(sCliCode.Text))
        Else
            sx_GoTop()
        End If

        w_Count = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(w_Records / 50) + 1

        Do Until sx_Eof()

            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            mAccount = sx_GetString("C_CLIENT")
            sx_Select(s_Cli)
            sx_Seek(mAccount)
            If sx_Eof() = 0 Then
                w_Name = sx_GetString("C_NAME")
            Else
                ' A client missing from NORVALIA gets an empty name here, while the balance list
                ' writes "Desconhecido:" followed by the code.
                w_Name = ""
            End If
            sx_Select(s_Cur)

            dFatura = 0
            mOpenBalance = False
            ' mBalance is the running balance written into each row. BalanceOpen collects the
            ' entries dated before sDate1.
            mBalance = 0

            BalanceOpen = 0
            Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0

                w_Count = w_Count + 1
                If w_Count Mod 50 = 0 Then
                    UltraProgressBar1.Value = w_Count / 50
                    UltraProgressBar1.Refresh()
                End If

                mType = sx_GetString("C_TYPE")
                mNum = sx_GetString("C_DOCUM")
                w_Currency = sx_GetString("C_MODO")
                mCambio = sx_GetDouble("C_CAMBIO")
                mValue = sx_GetDouble("C_VALUE")
                ' Converts non-EUR values: ESC is divided by 200.482, PTS by 166.386, and any
                ' other currency by the entry's own C_CAMBIO. For example, 1,000 ESC becomes about
                ' 4.988. Nothing is rounded here.
                If w_Currency <> "EUR" Then
                    If w_Currency = "ESC" Then
                        mValue = mValue / 200.482
                    ElseIf w_Currency = "PTS" Then
                        mValue = mValue / 166.386
                    Else
                        mValue = mValue / mCambio
                    End If
                End If

                w_Ref = sx_GetString("C_REF")
                If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                    w_DateS = xNodate
                Else
                    w_DateS = CDate(xx_GetDateString("C_ENTRY_DT"))
                End If

                ' Entries before sDate1 go to the else branch, which feeds BalanceOpen. Entries
                ' after sDate2 are neither written nor added.
                If w_DateS >= CDate(sDate1.Value) Then

                    If w_DateS <= CDate(sDate2.Value) Then

                        ' The first entry in range writes the opening row, which puts BalanceOpen
                        ' into the DEB and BALANCO columns, and carries that amount into mBalance.
                        ' The opening row therefore always comes before the client's first entry
                        ' in range.
                        If mOpenBalance = False Then
                            sx_Select(s_Tmp)
                            sx_AppendBlank()
                            sx_PutString("CONTA", mAccount)
                            sx_PutString("NOME", w_Name)
                            sx_PutString("TIPO", "B")
                            sx_PutDouble("DEB", BalanceOpen)
                            sx_PutDouble("BALANCO", BalanceOpen)
                            sx_PutString("DESCR", "Balanco Inicial")
                            sx_PutString("DOCUM", "")
                            sx_PutDateString("DATA", sDate1.Text)
                            sx_PutString("MODO", w_Currency)
                            sx_PutDouble("CAMBIO", mCambio)
                            sx_PutString("REF", "-")
                            sx_Commit()
                            mBalance = mBalance + BalanceOpen
                            mOpenBalance = True
                            dFatura = dFatura + 1
                            sx_Select(s_Cur)
                        End If

                        sx_Select(s_Tmp)
                        sx_AppendBlank()
                        sx_PutString("CONTA", mAccount)
                        sx_PutString("NOME", w_Name)
                        sx_PutString("TIPO", mType)

                        ' Debit types add to DEB and to the running balance, and credit types add
                        ' to CRE and subtract. Example: opening 100, an invoice of 50 gives
                        ' BALANCO 150, and a payment of 30 then gives 120.
                        Select Case mType

                            Case "F"
                                mTitle = "Fatura"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue) 'incrementa divida
                                mBalance = mBalance + mValue
                            Case "D"
                                mTitle = "N/Debito"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue) 'incrementa divida
                                mBalance = mBalance + mValue
                            Case "X"
                                mTitle = "Ajustamento"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "V"
                                mTitle = "???"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "B"
                                mTitle = "Balanco Inicial"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                                mOpenBalance = True
                            Case "M"
                                mTitle = "???"
                                sx_PutDouble("DEB", mValue)
                                sx_PutDouble("BALANCO", mBalance + mValue)
                                mBalance = mBalance + mValue
                            Case "P"
                                mTitle = "Pre Datado"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue)
                                mBalance = mBalance - mValue
                            Case "R"
                                mTitle = "Pagamento"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue) 'incrementa credito
                                mBalance = mBalance - mValue
                            Case "C"
                                mTitle = "N/Credito"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue) 'incrementa credito
                                mBalance = mBalance - mValue
                            Case "Y"
                                mTitle = "Ajustamento"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue) 'incrementa credito
                                mBalance = mBalance - mValue
                            Case "L"
                                mTitle = "Letra"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue) 'incrementa credito
                                mBalance = mBalance - mValue
                            Case "N"
                                mTitle = "???"
                                sx_PutDouble("CRE", mValue)
                                sx_PutDouble("BALANCO", mBalance - mValue) 'incrementa credito
                                mBalance = mBalance - mValue
                            Case Else
                                ' For an unknown type the row is still written below, but with
                                ' neither DEB nor CRE set and mBalance unchanged.
                                MsgBox(mAccount & " - Tipo Inválido " & mType, MsgBoxStyle.Critical)
                        End Select

                        sx_PutString("DESCR", mTitle)
                        sx_PutString("DOCUM", mNum)
                        sx_PutDateString("DATA", w_DateS)
                        sx_PutString("MODO", w_Currency)
                        sx_PutDouble("CAMBIO", mCambio)
                        sx_PutString("REF", w_Ref)
                        sx_Commit()
                        ' dFatura counts the rows written for this client, including the opening
                        ' row.
                        dFatura = dFatura + 1

                    End If

                Else
                    ' Uses the same debit and credit split as the rows above, so the opening
                    ' balance agrees with the running balance.
                    Select Case mType
                        Case "F"
                            BalanceOpen = BalanceOpen + mValue
                        Case "D"
                            BalanceOpen = BalanceOpen + mValue
                        Case "X"
                            BalanceOpen = BalanceOpen + mValue
                        Case "V"
                            BalanceOpen = BalanceOpen + mValue
                        Case "B"
                            BalanceOpen = BalanceOpen + mValue
                        Case "M"
                            BalanceOpen = BalanceOpen + mValue
                        Case "P"
                            BalanceOpen = BalanceOpen - mValue
                        Case "R"
                            BalanceOpen = BalanceOpen - mValue
                        Case "C"
                            BalanceOpen = BalanceOpen - mValue
                        Case "Y"
                            BalanceOpen = BalanceOpen - mValue
                        Case "L"
                            BalanceOpen = BalanceOpen - mValue
                        Case "N"
                            BalanceOpen = BalanceOpen - mValue
                        Case Else
                            MsgBox(mAccount & " - Tipo Inválido " & mType, MsgBoxStyle.Critical)
                    End Select

                End If

                ' Rows have just been written to the temp area, so the current-account area is
                ' selected again before skipping.
                sx_Select(s_Cur)
                sx_Skip(1)

                If sx_Eof() = 0 Then
                    If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                        w_DateS = mNodate
                    Else
                        w_DateS = CDate(xx_GetDateString("C_ENTRY_DT"))
                    End If

                    ' Past sDate2, the rest of this client's entries are skipped, relying on
                    ' entries being in date order.
                    If w_DateS > CDate(sDate2.Value) Then

                        Do While sx_GetString("C_CLIENT") = mAccount And sx_Eof() = 0
                            sx_Skip(1)
                        Loop
                    End If

                End If

                If Len(Trim(sCliCode.Text)) > 0 Then
                    If sx_GetString("C_CLIENT") <> sCliCode.Value Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If

            Loop

            ' A client with no entries in range still gets its opening row, so every client that
            ' is scanned has at least one row before the zero filter runs.
            If mOpenBalance = False Then
                sx_Select(s_Tmp)
                sx_AppendBlank()
                sx_PutString("CONTA", mAccount)
                sx_PutString("NOME", w_Name)
                sx_PutString("TIPO", "B")
                sx_PutDouble("DEB", BalanceOpen)
                sx_PutDouble("BALANCO", BalanceOpen)
                sx_PutString("DESCR", "Balanco Inicial")
                sx_PutString("DOCUM", "")
                sx_PutDateString("DATA", sDate1.Text)
                sx_PutString("MODO", w_Currency)
                sx_PutDouble("CAMBIO", mCambio)
                sx_PutString("REF", "-")
                sx_Commit()
                mBalance = mBalance + BalanceOpen
                mOpenBalance = True
                dFatura = dFatura + 1
                sx_Select(s_Cur)
            End If


            ' With the option checked, a client whose final balance rounds to 0.00 loses all its
            ' rows. The loop seeks and deletes again until the seek leaves the table at Eof.
            If ((sSaldoZero.Checked) And (Round(mBalance, 2) = 0)) Then
                sx_Select(s_Tmp)
                sx_SetOrder(sx_TagArea("TmpCdx1"))
                sx_Seek(mAccount)
                Do Until sx_Eof()
                    sx_Delete()
                    sx_Seek(mAccount)
                Loop
                sx_Select(s_Cur)
            End If

        Loop

        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' Reopens the temp table exclusively so the pack can remove the rows deleted above before
        ' the report reads the file.
        s_Tmp = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Pack()
        sx_Close()

    End Function

End Class
