' Prints a list of bank transactions for the selected bank, filtered by date range, reconciled
' state, transaction type, and optionally a client/supplier code or a statement number. On Print,
' xCriaTempFile rebuilds the work table T0000S50 and xExtraiDados then scans the movement table
' T0000BAN, which it opens but does not build, and copies each matching row across. Report options
' travel to CRPrint through Dranovik1 fields. Dranovik1.mBank is read when the form loads and is
' rewritten during the scan.
Imports Infragistics.Win.UltraWinProgressBar
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports Apollo

Public Class PCFS50_Imprime_Transacções
    ''' <summary>
    ''' Base paths without extension; both stay empty until btnPrint_Click sets them, so
    ''' xExtraiDados must not run before that.
    ''' </summary>
    Dim w_file1 As String = ""
    Dim w_file2 As String = ""
    ''' <summary>
    ''' Trimmed bank name used in the report title, or "???" when the bank is not found.
    ''' </summary>
    Private mBankName As String

    Private Sub PCFS50_Imprime_Transacções_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The bank table is opened shared, and the sx_Close below releases it once the name is
        ' read.
        DranovikX.XUSE(Dranovik1.fPCFBAN, "SHARE")

        ' Looks up Dranovik1.mBank on tag PCFBAN1; a missing bank shows "???" instead of failing.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFBAN1"))
        ApolloAPI.sx_Seek(Dranovik1.mBank)
        If ApolloAPI.sx_Eof() Then
            mBankName = "???"
        Else
            mBankName = Trim(ApolloAPI.sx_GetString("B_NAME"))
        End If
        ApolloAPI.sx_Close()

        ' Every filter starts ticked, so the default listing has both reconciled states and all
        ' ten types.
        sNotRec.Checked = True
        sRec.Checked = True
        sDep.Checked = True
        sPre.Checked = True
        sLet.Checked = True
        sTBCred.Checked = True
        sTBDeb.Checked = True
        sPagChq.Checked = True
        sPagMB.Checked = True
        sLevCash.Checked = True
        sPagServ.Checked = True
        sJuros.Checked = True

        ' DateSerial rolls negative months back, so in month 1, Month - 2 is -1 and becomes month
        ' 11 of the previous year.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month - 2, 1)
        ' The day before the first of the current month is the last day of the previous month, so
        ' the default range covers the two full months before this one.
        sDateTo.Value = DateAdd(DateInterval.Day, -1, DateSerial(Today.Year, Today.Month, 1))

        Dim w_txt = "Este mapa imprime uma lista de Transacções Bancárias para o Banco correntemente seleccionado." & vbNewLine & vbNewLine
        w_txt = w_txt & "O operador pode imprimir todas a transacções ou então reduzir a listagem, escolhendo apenas determinados tipo de transações." & vbNewLine & vbNewLine
        w_txt = w_txt & "Se assim o pretender o Operador pode imprimir apenas as transacções para um determinado Cliente ou Fornecedor ou para um determinado número de Reconciliação."

        Label2.Text = w_txt
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The movement table is only opened, while T0000S50 is deleted and rebuilt on every print.
        w_file1 = Dranovik1.mTempFolder & "T0000BAN"
        w_file2 = Dranovik1.mTempFolder & "T0000S50"
        xCriaTempFile(w_file2)
        xExtraiDados()
    End Sub
    ''' <summary>
    ''' Removes any old DBF and CDX pair, so no stale index survives, then creates the empty
    ''' 18-field work table and closes it so xExtraiDados can reopen it exclusively.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file)
        '** APAGA SE JA EXISTIR
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")

        ' The 18 must match the number of sx_CreateField calls that follow.
        ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, 18)
        ApolloAPI.sx_CreateField("BANCO", "C", 8, 0)
        ApolloAPI.sx_CreateField("BANK_NM", "C", 40, 0)
        ApolloAPI.sx_CreateField("FROM", "D", 8, 0)
        ApolloAPI.sx_CreateField("TO", "D", 8, 0)
        ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        ' Seven characters hold the year, a slash and a two-digit month.
        ApolloAPI.sx_CreateField("MES", "C", 7, 0)
        ApolloAPI.sx_CreateField("RECIND", "C", 1, 0)
        ApolloAPI.sx_CreateField("TIPO", "C", 1, 0)
        ApolloAPI.sx_CreateField("TIPO_NM", "C", 30, 0)
        ApolloAPI.sx_CreateField("DESCR", "C", 40, 0)
        ApolloAPI.sx_CreateField("CHEQUE", "C", 20, 0)
        ' Numeric width 12 with 2 decimals.
        ApolloAPI.sx_CreateField("DEBITO", "N", 12, 2)
        ApolloAPI.sx_CreateField("CREDITO", "N", 12, 2)
        ApolloAPI.sx_CreateField("REF", "C", 40, 0)
        ApolloAPI.sx_CreateField("CLIFOR", "C", 8, 0)
        ApolloAPI.sx_CreateField("NOME", "C", 8, 0)
        ApolloAPI.sx_CreateField("EXTRATO", "C", 8, 0)
        ApolloAPI.sx_CreateField("EXTR_DT", "D", 8, 0)
        ApolloAPI.sx_CreateExec()
        ApolloAPI.sx_Close()
    End Function
    ''' <summary>
    ''' Builds filter strings from the check boxes, seeks the start date, and walks the movement
    ''' table until EOF or the first date after the end date. Each passing row is appended to
    ''' T0000S50, and the report is then launched.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_dataDe As String
        Dim w_dataAte As String
        w_dataDe = Format(sDateFrom.Value, "yyyyMMdd")
        w_dataAte = Format(sDateTo.Value, "yyyyMMdd")

        Dim recind, tipos As String

        '** RECONCILIADOS?
        recind = ""
        If sNotRec.Checked = True Then
            recind = "0"
        End If
        If sRec.Checked = True Then
            recind = recind & "1"
        End If

        '** TIPOS de TRANSACCOES.....
        tipos = ""
        If sDep.Checked = True Then
            tipos = tipos & "D"
        End If
        If sPre.Checked = True Then
            tipos = tipos & "P"
        End If
        If sLet.Checked = True Then
            tipos = tipos & "L"
        End If
        If sTBCred.Checked = True Then
            tipos = tipos & "Z"
        End If
        If sTBDeb.Checked = True Then
            tipos = tipos & "T"
        End If
        If sPagChq.Checked = True Then
            tipos = tipos & "C"
        End If
        If sPagMB.Checked = True Then
            tipos = tipos & "M"
        End If
        If sLevCash.Checked = True Then
            tipos = tipos & "$"
        End If
        If sPagServ.Checked = True Then
            tipos = tipos & "S"
        End If
        If sJuros.Checked = True Then
            tipos = tipos & "J"
        End If

        ' The name is read again untrimmed for the BANK_NM column, falling back to "?" rather than
        ' "???".
        DranovikX.XUSE(Dranovik1.fPCFBAN, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFBAN1"))
        ApolloAPI.sx_Seek(Dranovik1.mBank)
        Dim bankName As Object
        If Not ApolloAPI.sx_Eof() Then
            bankName = ApolloAPI.sx_GetString("B_NAME")
        Else
            bankName = "?"
        End If
        ApolloAPI.sx_Close()

        Dim file1 As Object, file2 As Object
        ' The scan depends on TmpCdx1 ordering rows by date ascending, since it seeks a yyyyMMdd
        ' key and stops at the first later date.
        file1 = ApolloAPI.sx_Use(w_file1, "Temp1", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("TmpCdx1"))
        file2 = ApolloAPI.sx_Use(w_file2, "Temp2", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        '** OK, FILTRA O FICHEIRO DO MOVIMENTO PELA DATA!
        ApolloAPI.sx_Select(file1)
        Dim w_inpData As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_recCountMov, l_flagOk As Object
        w_recCountMov = ApolloAPI.sx_RecCount
        ' Soft seek lands on the first key at or after the start date instead of EOF; it is
        ' switched off right away so later seeks stay exact. EOF here means every row is earlier.
        ApolloAPI.sx_SetSoftSeek(True)
        ApolloAPI.sx_Seek((w_inpData))
        ApolloAPI.sx_SetSoftSeek(False)
        If ApolloAPI.sx_Eof() = True Then
            MsgBox("Não existem transacções para essa data")
            ApolloAPI.sx_CloseAll()
            Exit Function
        End If
        Dim totalReg, w_recno, w_temp, w_passo As Object
        Dim l_TmStamp As Date
        ' The loop-bottom end-of-range test is applied to the first row found, so a start row
        ' already past the To date yields an empty scan.
        If Mid(Dranovik4.xx_GetDateString("DATA"), 1, 1) = Space(1) Then
            l_TmStamp = Dranovik1.xNodate
        Else
            l_TmStamp = Dranovik4.xx_GetDateString("DATA")
        End If
        If l_TmStamp > CDate(sDateTo.Value) Then
            ' GoBottom followed by Skip(1) moves past the last record, forcing EOF and ending the
            ' scan.
            ApolloAPI.sx_GoBottom()
            ApolloAPI.sx_Skip(1)
        End If

        Dim w_creclco, w_deb, w_cred, w_mes, w_cod, w_recind, extracto, extr_dt As Object, w_data As Date, w_descr As String, w_cheque As String
        totalReg = 0
        Dim totalExtr As Integer = 0
        Do While ApolloAPI.sx_Eof() = False
            w_creclco = ApolloAPI.sx_GetString("TIPO")
            ' "B" rows are never copied, but the cursor still advances past them at the loop
            ' bottom.
            If (w_creclco <> "B") Then
                w_cod = ApolloAPI.sx_GetString("CLIFOR")
                w_recind = ApolloAPI.sx_GetString("RECIND")
                extracto = ApolloAPI.sx_GetString("EXTRACTO")
                extr_dt = Dranovik4.xx_GetDateString("EXTR_DT")

                ' This overwrites the shared Dranovik1.mBank for every non-B record read, whether
                ' or not the record passes the filters.
                Dranovik1.mBank = ApolloAPI.sx_GetString("BANCO")
                w_data = Dranovik4.xx_GetDateString("DATA")
                w_descr = ApolloAPI.sx_GetString("DESCR")
                w_cheque = ApolloAPI.sx_GetString("CHEQUE")
                ' Codes D, P, Z, L and B put VALOR in w_deb and every other code puts it in
                ' w_cred; for example, Z with VALOR 100 gives w_deb 100 and w_cred 0.
                If InStr("DPZLB", w_creclco) > 0 Then
                    w_deb = ApolloAPI.sx_GetDouble("VALOR")
                    w_cred = 0
                Else
                    w_deb = 0
                    w_cred = ApolloAPI.sx_GetDouble("VALOR")
                End If
                w_recno = ApolloAPI.sx_RecNo
                l_flagOk = True

                ' Each test runs only while the row still passes, and a blank filter box disables
                ' its test.
                If (l_flagOk = True) Then
                    If (Trim(sCliFor.Text) <> "") Then
                        ' The typed code is padded with spaces and cut to 8 to match the field, so
                        ' "AB" compares as "AB" plus six spaces, and longer input is truncated.
                        If (w_cod <> Mid(sCliFor.Text & Space(8), 1, 8)) Then
                            l_flagOk = False
                        End If
                    End If
                End If
                If (l_flagOk = True) Then
                    If (Trim(sExtracto.Text) <> "") Then
                        If (extracto <> Mid(sExtracto.Text & Space(8), 1, 8)) Then
                            l_flagOk = False
                        End If
                    End If
                End If

                If (l_flagOk = True) Then
                    If (InStr(tipos, w_creclco) <= 0) Then
                        l_flagOk = False
                    End If
                End If
                If (l_flagOk = True) Then
                    If (InStr(recind, w_recind) <= 0) Then
                        l_flagOk = False
                    End If
                End If

                UltraProgressBar1.Visible = True
                UltraProgressBar1.Step = 10
                UltraProgressBar1.Maximum = 0
                UltraProgressBar1.Maximum = 250

                ' totalReg only drives the progress bar, while totalExtr is the true match count.
                ' Every 50 matches the bar shows totalReg \ 50; at 12500 matches that reaches 250,
                ' so totalReg resets to 50, the bar restarts at 0 and the phase label advances.
                If (l_flagOk = True) Then
                    totalReg = totalReg + 1
                    totalExtr = totalExtr + 1
                    If (totalReg Mod 50 = 0) Then
                        w_temp = totalReg \ 50
                        If w_temp >= UltraProgressBar1.Maximum Then
                            totalReg = 50
                            w_temp = 0
                            w_passo = w_passo + 1
                            lblFase.Text = "Fase " & w_passo
                            lblFase.Refresh()
                        End If
                        UltraProgressBar1.Value = w_temp
                        UltraProgressBar1.Refresh()
                    End If

                    '** ADICIONA REGISTO WK
                    ApolloAPI.sx_Select(file2)
                    ApolloAPI.sx_AppendBlank()
                    ApolloAPI.sx_PutString("BANCO", Dranovik1.mBank)
                    ApolloAPI.sx_PutString("BANK_NM", bankName)
                    ApolloAPI.sx_PutDateString("DATA", w_data)
                    ' The month is zero-padded, so month 3 gives "/03" and month 11 gives "/11".
                    If w_data.Month < 10 Then
                        w_mes = w_data.Year & "/0" & w_data.Month
                    Else
                        w_mes = w_data.Year & "/" & w_data.Month
                    End If

                    ApolloAPI.sx_PutString("MES", w_mes)
                    ' The selected range is stored on every row.
                    ApolloAPI.sx_PutDateString("FROM", sDateFrom.Value)
                    ApolloAPI.sx_PutDateString("TO", sDateTo.Value)
                    ApolloAPI.sx_PutString("RECIND", w_recind)
                    ApolloAPI.sx_PutString("TIPO", w_creclco)
                    If (w_creclco = "D") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "DEPOSITO - CHEQUE")
                    ElseIf (w_creclco = "P") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "DEPOSITO - CHEQUE PRE-DATADO")
                    ElseIf (w_creclco = "Z") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "TRANSFERENCIA - CREDITO")
                    ElseIf (w_creclco = "C") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - CHEQUE")
                    ElseIf (w_creclco = "M") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - MULTIBANCO")
                    ElseIf (w_creclco = "L") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "DEPOSITO - LETRA")
                    ElseIf (w_creclco = "$") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "LEVANTAMENTO - CASH")
                    ElseIf (w_creclco = "T") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "TRANSFERENCIA - DEBITO")
                    ElseIf (w_creclco = "S") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - SERVICOS")
                    ElseIf (w_creclco = "J") Then
                        ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - JUROS")
                    Else
                        ApolloAPI.sx_PutString("TIPO_NM", w_creclco & " DESCONHECIDO")
                    End If

                    ApolloAPI.sx_PutString("DESCR", w_descr)
                    ApolloAPI.sx_PutString("CHEQUE", w_cheque)
                    ApolloAPI.sx_PutDouble("DEBITO", w_cred)
                    ApolloAPI.sx_PutDouble("CREDITO", w_deb)

                    ApolloAPI.sx_PutString("EXTRATO", extracto)
                    ApolloAPI.sx_PutString("CLIFOR", w_cod)
                    ApolloAPI.sx_PutDateString("EXTR_DT", extr_dt)

                    ApolloAPI.sx_Commit()
                    ApolloAPI.sx_Select(file1)
                End If
            End If
            ' After advancing, the new row's date is checked; a row past the To date ends the scan
            ' through the same GoBottom/Skip trick.
            ApolloAPI.sx_Skip(1)
            If ApolloAPI.sx_Eof() = 0 Then
                ' A blank DATA, first character a space, is replaced by Dranovik1.xNodate before
                ' the comparison.
                If Mid(Dranovik4.xx_GetDateString("DATA"), 1, 1) = Space(1) Then
                    l_TmStamp = Dranovik1.xNodate
                Else
                    l_TmStamp = Dranovik4.xx_GetDateString("DATA")
                End If
                If l_TmStamp > CDate(sDateTo.Value) Then
                    ApolloAPI.sx_GoBottom()
                    ApolloAPI.sx_Skip(1)
                End If
            End If
        Loop
        ' Both temp tables are closed before the report step, and the bar is filled to show
        ' completion.
        ApolloAPI.sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        ' totalReg can be zero only when nothing matched, because the progress reset sets it to 50
        ' and never to 0.
        If (totalReg = 0) Then
            MsgBox("Não existem itens para imprimir.", MsgBoxStyle.Critical)
            Exit Function
        End If

        MsgBox("Extraiu " & totalExtr & " itens", MsgBoxStyle.Information)

        '** IMPRESSAO
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFS50.rpt"
        If Not File.Exists(Dranovik1.mReport) Then
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If

        Me.Cursor = Cursors.WaitCursor
        ' The title uses the trimmed name read at load time, not bankName.
        Dranovik1.mRepName = "Lista de Transacções Bancárias - " & Trim(mBankName)
        Dranovik1.mPrtFilter = ""
        Dranovik1.mSubRep = ""
        Dranovik1.mChangeSeq = True
        Dranovik1.mSelectedSort = ""
        Me.Cursor = Cursors.Default

        ' The report path and options are held in Dranovik1 fields, not on this form, so they stay
        ' set after the form is disposed.
        Me.Hide()
        ' The form is hidden first, and ShowDialog blocks until the report window closes.
        Dim x_vis As New CRPrint
        x_vis = New CRPrint
        x_vis.ShowDialog()
        x_vis.Dispose()
    End Function
End Class
