' Builds a temporary xBase table of sales documents for a date range and then opens a report form
' to print it. The print button runs three steps in order. xCriaTempFile first recreates the empty
' indexed file named by w_file. xExtraiDados then walks the PCFFCT table by date, looks up each
' client in NORVALIA and appends the rows that pass the filters. Finally the module-level report
' settings are filled in and CRPrint is shown. Extraction opens the file exclusively with the
' TmpCdx1 tag, so it depends on xCriaTempFile having run first.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO
Imports Microsoft.Win32
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Shared
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Resources
Imports Infragistics.Win.UltraWinTabControl
Imports System.Data.OleDb
Imports Apollo.ApolloAPI

Public Class PCFMAP_CLI_Seguradora
    ''' <summary>
    ''' Base path of the temporary table, without extension. btnPrint_Click sets it and xExtraiDados
    ''' reads it, so extraction needs it assigned first.
    ''' </summary>
    Dim w_file As String = ""
    Private Sub PCFMAP_CLI_Seguradora_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strText = ""

        strText = strText & "Este programa produz um mapa de todas as vendas realizadas num determinado período agrupadas por Grupo de Risco." & ControlChars.NewLine & ControlChars.NewLine
        strText = strText & "O Grupo de Risco é atribuido pela Seguradora e é definido na ficha de Cliente." & ControlChars.NewLine & ControlChars.NewLine

        Label6.Text = strText

        ' The default range is the previous calendar month. In January, Month - 1 is 0 and
        ' DateSerial rolls back to December of the previous year.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month - 1, 1)
        ' Last day of the month: the first day plus one month, minus one day. Starting on the 1st
        ' of February gives the 28th or 29th.
        sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))

        lExtract.Visible = False
        UltraProgressBar1.Visible = False
        ' Index 1 keeps only clients with a non-blank risk code; index 0 keeps every client (see
        ' the filter in xExtraiDados).
        sGrupoRisco.CheckedIndex = 1
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' The name is fixed, so each run deletes and replaces the previous run's file.
        w_file = mTempFolder + "T0000SEG"
        xCriaTempFile(w_file)

        xExtraiDados()

        ' These module-level report settings are assigned before CRPrint is shown, and the report
        ' path is checked for existence just below.
        mReport = mPath8 + "CR_PCFSEG.rpt"
        mSubRep = ""
        mPrtFilter = ""

        mChangeSeq = False
        mSelectedSort = "CLIENTE"
        mFunction = ""
        mRepName = "Mapa para a Seguradora entre " + sDateFrom.Text + " e " + sDateTo.Text

        Me.Cursor = Cursors.Default
        ' A missing report file stops here and leaves the form open; the extracted table stays on
        ' disk.
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        Else
            Dim frmImp As New CRPrint()
            frmImp.ShowDialog()
            frmImp.Dispose()
        End If
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Deletes any old DBF and CDX, creates the table, then reopens it exclusively to build tag
    ''' TmpCdx1. Always returns True.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        File.Delete(w_file + ".DBF")
        Dim w_cdx As String = w_file + ".CDX"
        File.Delete(w_cdx)
        ' Field count passed to sx_CreateNew; it equals the 25 sx_CreateField calls that follow.
        Dim w_nfields As Integer = 25
        Dim r As Object = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_nfields)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("RISCO", "C", 1, 0)
        sx_CreateField("CREDYCAU", "C", 10, 0)
        sx_CreateField("CONTRIB", "C", 14, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("PREV_DT", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("TIPOCLI", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        sx_CreateField("RECNUM", "C", 135, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("COND", "N", 3, 0)
        ' Five decimals because this field holds VALOR times a small percentage rate.
        sx_CreateField("PRECO", "N", 12, 5)
        sx_CreateField("RECVD", "N", 12, 2)
        sx_CreateField("LOGO", "C", 30, 0)
        sx_CreateExec()
        sx_Close()
        r = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS gives a yyyymmdd string, so the key sorts by client and, within each client,
        ' chronologically.
        r = sx_IndexTag(w_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()
        Return True
    End Function

    ''' <summary>
    ''' Soft-seeks PCFFCT to the start date and reads forward. A record is kept if its type is in
    ''' w_validDocs, its status is in w_invalidStatus, it is not client 99999999, and it passes the
    ''' risk-group option. Values are signed and converted, a rate-based PRECO is computed, and the
    ''' row is appended to the temporary table. The loop stops at the first record dated after
    ''' sDateTo.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_dtini As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_dtfim As String = Format(sDateTo.Value, "yyyyMMdd")
        Dim w_invalidStatus As Object = "BCX"
        Dim w_validDocs As Object = "FCD"
        Dim w_pcffct As Object = XUSE(fPCFFCT, "SHARE")
        ' The seek below uses a yyyyMMdd string, so positioning assumes this tag's key begins with
        ' the date in that form.
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        Dim w_date As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_reccount As Object = sx_RecCount()
        ' With soft seek on, a missing key leaves the pointer on the next higher key, so a start
        ' day with no sales still finds later days.
        sx_SetSoftSeek(-1)
        sx_Seek(w_date)
        ' Abort if nothing lies at or after the start date, or if the first record found is
        ' already past the end date. Blank dates (a leading space) skip the second test.
        If sx_Eof() = -1 OrElse (Mid(sx_GetString("F_INV_DT"), 1, 1) <> Space(1) AndAlso xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value)) Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Exit Function
        End If
        sx_SetSoftSeek(0)

        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()
        Dim w_Cli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim w_Temp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_pcffct)
        Dim k As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar advances once per 50 records and is scaled on the whole table's count, so it is
        ' forced to its maximum after the loop.
        UltraProgressBar1.Maximum = w_reccount / 50
        Dim w_cancel As Object
        While sx_Eof() = 0
            Application.DoEvents()
            If w_cancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            k += 1
            If k Mod 50 = 0 Then
                UltraProgressBar1.Value = k / 50
                UltraProgressBar1.Refresh()
            End If
            mDocTp = sx_GetString("F_TYPE")
            Dim w_clinum As Object = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            mNumber = sx_GetString("F_NUMBER")
            Dim w_date1 As Object = sx_GetString("F_INV_DT")
            Dim w_dinv As Date
            ' Empty or space-led dates become xNodate so the Date variable always holds a value.
            If VB.Len(Trim(w_date1)) = 0 Or Mid(w_date1, 1, 1) = Space(1) Then
                w_dinv = xNodate
            Else
                w_dinv = xx_GetDateString("F_INV_DT")
            End If
            Dim w_date2 As Object = sx_GetString("F_PREV_DT")
            Dim w_dprv As Object
            If VB.Len(Trim(w_date2)) = 0 Or Mid(w_date2, 1, 1) = Space(1) Then
                w_dprv = xNodate
            Else
                w_dprv = CDate(xx_GetDateString("F_PREV_DT"))
            End If

            mStatus = sx_GetString("F_STATUS")
            mVend = sx_GetString("F_VEND")
            Dim w_contribuinte As Object = sx_GetString("F_SIN")
            Dim w_operador As Object = sx_GetString("F_OPER")
            mTermId = sx_GetString("F_TERMID")
            Dim w_moeda As Object = sx_GetString("F_MOEDA")
            Dim w_dept As Object = sx_GetString("F_DEPT")
            Dim w_class As Object = sx_GetString("F_CLASS")
            Dim w_cond As Object = sx_GetDouble("F_DAYS_PP")
            Dim w_tpodoc As Object = sx_GetString("F_STOCK_TP")
            Dim w_recnum As Object = sx_GetString("F_RECNUM")
            Dim w_totliq As Object = sx_GetDouble("F_TOTLIQ")
            ' Only F_TOTLIQ is converted. It is divided by mEscEcu and rounded to two decimals,
            ' while IVA, cost and received keep their stored values.
            If w_moeda <> "EUR" Then
                Dim w_preco As Object = w_totliq / mEscEcu
                w_totliq = Round(w_preco, 2)
            End If
            Dim w_iva As Object = sx_GetDouble("F_IVA")
            Dim w_custo As Object = sx_GetDouble("F_TOTCUS")
            Dim w_recvd As Object = sx_GetDouble("F_RECVD")
            ' Type C documents are negated so they reduce totals; a value of 100.00 is stored as
            ' -100.00. RECVD is not negated.
            If mDocTp = "C" Then
                w_totliq = w_totliq * -1
                w_iva = w_iva * -1
                w_custo = w_custo * -1
            End If
            Dim w_isdoc As Object = True
            ' InStr returns 0 when the character is absent, so a type outside F, C, D or a status
            ' outside B, C, X rejects the record.
            If InStr(w_validDocs, mDocTp) <= 0 Or w_clinum = "99999999" Then
                w_isdoc = False
            Else
                If InStr(w_invalidStatus, mStatus) <= 0 Then
                    w_isdoc = False
                Else
                    w_isdoc = True
                End If

            End If

            ' The client lookup switches work area. A missing client gives a blank type and risk,
            ' which the default risk option then rejects.
            sx_Select(w_Cli)
            sx_Seek(w_clinum)
            Dim w_tipo As Object
            Dim w_numcc As Object
            Dim w_risco As Object
            If sx_Eof() = 0 Then
                w_tipo = Trim(sx_GetString("C_TYPE"))
                w_numcc = Trim(sx_GetString("C_CCNUM"))
                w_risco = sx_GetString("C_CODE1")
            Else
                w_tipo = Space(1)
                w_numcc = ""
                w_risco = Space(1)

            End If
            If w_isdoc = True Then
                If sGrupoRisco.CheckedIndex = 0 Then
                    w_isdoc = True
                ElseIf VB.Len(Trim(w_risco)) > 0 Then
                    w_isdoc = True
                Else
                    w_isdoc = False
                End If
            End If

            ' Reselect PCFFCT, because the append below and the skip further down depend on which
            ' area is current.
            sx_Select(w_pcffct)
            If w_isdoc = True Then
                sx_Select(w_Temp)
                sx_AppendBlank()
                sx_PutString("TIPO", mDocTp)
                sx_PutString("CLIENTE", w_clinum)
                sx_PutString("NOME", mCliName)
                sx_PutString("NUMERO", mNumber)
                sx_PutString("CREDYCAU", w_numcc)
                sx_PutString("CONTRIB", w_contribuinte)
                sx_PutDateString("DATA", w_dinv)
                Dim w_mes As String
                ' MES is year, slash and two-digit month, so March gives the year followed by
                ' "/03". This keeps text sorting in calendar order.
                If w_dinv.Month < 10 Then
                    w_mes = w_dinv.Year & "/0" & w_dinv.Month
                Else
                    w_mes = w_dinv.Year & "/" & w_dinv.Month
                End If
                sx_PutDateString("PREV_DT", w_dprv)
                sx_PutString("MES", w_mes)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutString("MOEDA", w_moeda)
                sx_PutString("DEPT", w_dept)
                sx_PutString("CLASSE", w_class)
                sx_PutString("TIPOCLI", w_tipo)
                sx_PutString("RECNUM", w_recnum)
                sx_PutDouble("VALOR", w_totliq)
                sx_PutDouble("IVA", w_iva)
                sx_PutDouble("CUSTO", w_custo)
                sx_PutDouble("RECVD", w_recvd)
                sx_PutDouble("COND", w_cond)
                sx_PutString("RISCO", w_risco)
                Dim w_unitPrice As Double
                ' Payment terms (F_DAYS_PP) of 90 days or less use the first rate table; longer
                ' terms use the second. Risk codes "0" to "7" pick a rate, and any other code
                ' gives 0.
                If w_cond <= 90 Then
                    If w_risco = "0" Then
                        w_unitPrice = 0.15895
                    ElseIf w_risco = "1" Then
                        w_unitPrice = 0.2465
                    ElseIf w_risco = "2" Then
                        w_unitPrice = 0.3434
                    ElseIf w_risco = "3" Then
                        w_unitPrice = 0.4454
                    ElseIf w_risco = "4" Then
                        w_unitPrice = 0.6613
                    ElseIf w_risco = "5" Then
                        w_unitPrice = 0.92905
                    ElseIf w_risco = "6" Then
                        w_unitPrice = 1.45945
                    ElseIf w_risco = "7" Then
                        w_unitPrice = 2.4565
                    Else
                        w_unitPrice = 0
                    End If

                Else
                    If w_risco = "0" Then
                        w_unitPrice = 0.19869
                    ElseIf w_risco = "1" Then
                        w_unitPrice = 0.30812
                    ElseIf w_risco = "2" Then
                        w_unitPrice = 0.42925
                    ElseIf w_risco = "3" Then
                        w_unitPrice = 0.55675
                    ElseIf w_risco = "4" Then
                        w_unitPrice = 0.82662
                    ElseIf w_risco = "5" Then
                        w_unitPrice = 1.16131
                    ElseIf w_risco = "6" Then
                        w_unitPrice = 1.82431
                    ElseIf w_risco = "7" Then
                        w_unitPrice = 3.07062
                    Else
                        w_unitPrice = 0
                    End If
                End If
                ' PRECO is VALOR times the rate divided by 100. A VALOR of 1000 with risk "1" and
                ' terms of 90 days or less gives 1000 × 0.2465 / 100 = 2.465. Credit notes yield a
                ' negative PRECO.
                sx_PutDouble("PRECO", (w_totliq * w_unitPrice) / 100)
            End If

            sx_Select(w_pcffct)
            ' Look ahead at the next record's date. If it is past sDateTo, GoBottom followed by
            ' Skip(1) forces end-of-file and ends the loop.
            sx_Skip(1)
            If sx_Eof() = 0 Then
                w_date1 = sx_GetString("F_INV_DT")
                If Mid(w_date1, 1, 1) = Space(1) Then
                    w_dinv = xNodate
                Else
                    w_dinv = xx_GetDateString("F_INV_DT")
                End If
                If w_dinv > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While
        ' Closes every work area, including the temporary table, before control returns to the
        ' print step.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    Private Sub sDateFrom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDateFrom.TextChanged
        ' Each change of the start date resets the end date to the last day of that month,
        ' overriding any end date typed earlier.
        sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))
    End Sub
End Class
