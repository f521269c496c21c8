' Builds a sales-by-salesperson report from the invoice table PCFFCT, by issue date or by
' collection date. On load it fills the salesperson picker and sets default filters. On print,
' xCriaTempFile first recreates an empty indexed temporary table, and xExtraiDados then walks
' PCFFCT between the two dates, filters each record and appends the matches to that table before
' CRPrint is shown. lCancel is shared by the cancel button and the extraction loop, which polls it
' through DoEvents. The client picker loads only once, guarded by mLoaded.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_151_Vendas_por_Vendedor

    ''' <summary>
    ''' Base path of the temporary table, without extension; set in btnPrint_Click and reopened by
    ''' xExtraiDados.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Becomes True after the client picker has been filled, so later drop-downs skip the reload.
    ''' </summary>
    Dim mLoaded As Boolean = False

    ''' <summary>
    ''' Seconds taken from VB.Timer; Start and TotalTime give the elapsed time reported at the end
    ''' of xExtraiDados.
    ''' </summary>
    Private Start As Double
    Private Finish As Double
    Private TotalTime As Double
    ' Create a thread
    Private t As System.Threading.Thread

    ''' <summary>
    ''' Set by the cancel button; the extraction loop checks it on each record and btnPrint_Click
    ''' checks it after extraction.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_151_Vendas_por_Vendedor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds the record count first, then is reused as the zero-based row index for ItemText.
        Dim sJustVend As Object
        XUSE(Lasernet1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        sJustVend = sx_RecCount()
        sVend.MaxVisible = sJustVend
        sx_GoTop()
        sJustVend = 0
        ' Walks PCFVEN in PCFVEN1 order; each pass adds a row before filling it, so the index
        ' always points at the row just added.
        While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(sJustVend, 0) = sx_GetString("A_CODE")
            sVend.ItemText(sJustVend, 1) = sx_GetString("A_NAME")
            sJustVend += 1
            sx_Skip(1)
        End While
        sx_Close()

        ' Defaults include invoices, credit notes, VD sales and NC_VD and exclude debit notes.
        Me.sInv.Checked = 1
        Me.sNC.Checked = 1
        Me.sND.Checked = 0
        Me.sVD.Checked = 1
        Me.sNC_VD.Checked = 1

        ' Index 0 is the issue-date map, which makes xExtraiDados use tag PCFFCT3.
        Me.sMapType.CheckedIndex = 0

        Me.sAnulados.Checked = 0

        Me.sReportNm.Text = "Vendas por Vendedor"

        ' The default range runs from the first day of the current month to today, e.g. on the
        ' 17th it covers days 1 to 17.
        Me.sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        Me.sDateTo.Value = Today

        Gauge1.Visible = False

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Gauge2.Visible = True
        mPrtFilter = ""
        Lasernet1.mRepName = Trim(sReportNm.Text)

        ' xCriaTempFile appends ".DBF" and ".CDX" to this base name.
        w_file = mTempFolder + "T0000151"
        btnPrint.Enabled = False
        xCriaTempFile(w_file)

        ' xExtraiDados returns False when no data is in range and Nothing on cancel;
        ' CBool(Nothing) is False, so both cases leave here, re-enabling the button only if the
        ' form still exists.
        Dim mRetVal As Boolean = CBool(xExtraiDados())

        If mRetVal = False Then
            If Not Me.IsDisposed Then btnPrint.Enabled = True
            Exit Sub
        End If

        btnPrint.Enabled = False

        If lCancel = True Then Exit Sub

        ' These shared report settings are set before CRPrint opens.
        mReport = mPath8 + "CR_PCF151.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""

        Me.Cursor = Cursors.Default
        ' Cursor is reset first; if the report file is missing the user is told and the form stays
        ' visible.
        If System.IO.File.Exists(Lasernet1.mReport) = False Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' The form is hidden while the modal print dialog runs and is not shown again here.
        Me.Hide()

        Dim CRF As New CRPrint
        CRF = New CRPrint
        CRF.ShowDialog()
        CRF.Dispose()

    End Sub

    ''' <summary>
    ''' The flag is set before Dispose so that a running extraction loop sees it on its next pass
    ''' and closes every table.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and CDX, creates the 18-field table, then reopens it exclusively to
    ''' build tag TmpCdx1, so rows stay ordered by client and then by date. File.Delete does not
    ''' fail when the file is absent.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_file2 As String
        Dim nCols As Integer
        Dim mRetVal As Object
        Dim w_rc As Object

        File.Delete(w_file + ".DBF")
        w_file2 = w_file + ".CDX"
        File.Delete(w_file2)

        ' Must match the number of sx_CreateField calls below, which is 18.
        nCols = 18
        mRetVal = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, nCols)

        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREV_DT", "D", 8, 0)
        sx_CreateField("DATA_PAG", "D", 8, 0)
        sx_CreateField("MES_PAG", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("RECNUM", "C", 135, 0)
        ' Amount fields hold 12 digits with 2 decimals.
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("RECVD", "N", 12, 2)

        sx_CreateExec()
        sx_Close()

        w_rc = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The key is the 8-character client code followed by DATA as yyyyMMdd.
        w_rc = sx_IndexTag(w_file2, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()
    End Function

    ''' <summary>
    ''' Returns True after filling the temporary table, False when the start position is already
    ''' past the end date, and Nothing when cancelled. It needs xCriaTempFile to have run first, and
    ''' it leaves all work areas closed.
    ''' </summary>
    Function xExtraiDados()

        Dim w_FromDateStr, w_ToDateStr, w_DiffMonths As String
        Dim mProxMes As Date

        w_FromDateStr = Format(sDateFrom.Value, "yyyyMMdd")
        w_ToDateStr = Format(sDateTo.Value, "yyyyMMdd")

        ' Each ticked status adds its letter, e.g. Pend plus Closed gives "BC"; InStr later tests
        ' each record's F_STATUS against this string.
        Dim mStatusSel As Object
        mStatusSel = ""
        If sOpen.Checked = True Then
            mStatusSel = "A"
        End If
        If sPend.Checked = True Then
            mStatusSel = mStatusSel & "B"
        End If
        If sClosed.Checked = True Then
            mStatusSel = mStatusSel & "C"
        End If
        If sStatusX.Checked = True Then
            mStatusSel = mStatusSel & "X"
        End If
        If sAnulados.Checked = True Then
            mStatusSel = mStatusSel & "D"
        End If

        ' NC and NC_VD both add "C", so credit notes pass this stage if either is ticked, e.g.
        ' "FC$C"; the two kinds are told apart later by client code.
        Dim mDocTypes As Object
        mDocTypes = ""
        If sInv.Checked = True Then
            mDocTypes = "F"
        End If
        If sNC.Checked = True Then
            mDocTypes = mDocTypes & "C"
        End If
        If sND.Checked = True Then
            mDocTypes = mDocTypes & "D"
        End If
        If sVD.Checked = True Then
            mDocTypes = mDocTypes & "$"
        End If
        If sNC_VD.Checked = True Then
            mDocTypes = mDocTypes & "C"
        End If

        Start = VB.Timer

        Dim mFct As Object
        Dim mRetVal As Object

        mFct = XUSE(Lasernet1.fPCFFCT, "SHARE")

        ' PCFFCT3 orders by issue date and PCFFCT7 by received date; both are sought with a
        ' yyyyMMdd string.
        If sMapType.CheckedIndex = 0 Then
            sx_SetOrder(sx_TagArea("PCFFCT3"))
        Else
            sx_SetOrder(sx_TagArea("PCFFCT7"))
        End If


        Dim mCount As Object
        Dim mCount2 As Object

        mCount = sx_RecCount()
        ' With soft seek on, a seek that finds no exact key stops at the next higher key instead
        ' of at EOF.
        sx_SetSoftSeek(-1)
        sx_Seek(Format(sDateTo.Value, "yyyyMMdd"))
        If sx_Eof() = True Then
            mCount2 = sx_RecCount()
        Else
            mCount2 = sx_RecNo()
        End If

        ' The seek places PCFFCT on the first record on or after the start date, which is where
        ' the main loop begins.
        sx_Seek(Format(sDateFrom.Value, "yyyyMMdd"))
        If sx_Eof() = 0 Then
            If sMapType.CheckedIndex = 0 Then
                If Not Trim(sx_GetString("F_INV_DT")) = "" Then mProxMes = xx_GetDateString("F_INV_DT")
            Else
                If Not Trim(sx_GetString("F_RECVD_DT")) = "" Then mProxMes = xx_GetDateString("F_RECVD_DT")
            End If
        End If
        ' Nothing to report if the seek ran off the end or the first record found is already after
        ' the end date.
        If sx_Eof() = True Or mProxMes > CDate(sDateTo.Value) Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Return False
        End If
        ' Soft seek is turned off so the later client and salesperson seeks need exact matches.
        sx_SetSoftSeek(0)

        mCount = CInt((mCount - mCount2) / 4)

        Dim mVen As Object
        ' Shared handles are kept so sx_Select can switch between work areas inside the loop.
        mVen = XUSE(Lasernet1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))

        Dim mCli As Object
        mCli = XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim mTmp As Object
        ' Temporary table opened exclusively in TmpCdx1 order, so appended rows update the index.
        mTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(mFct)
        Dim x As Object
        Dim i As Object
        Dim j As Object

        x = 0
        i = 0
        j = 0
        ' Pointer shows x/10 on a 0–200 scale; x restarts at 0 once the pointer passes 200, at
        ' 2010 records. i counts records read and j counts records written.
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = 200

        While sx_Eof() = 0

            ' Lets a cancel click be handled while the loop runs.
            System.Windows.Forms.Application.DoEvents()

            If lCancel = True Then

                ' Closes every open area, including the temporary table.
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Return Nothing

            End If

            x = x + 1
            i = i + 1

            If x Mod 10 = 0 Then

                Gauge2.LinearGauges("Default").Pointers("Default").Value = CInt(x / 10)
                Gauge2.Refresh()

                If CInt(x / 10) > 200 Then
                    x = 0
                End If
            Else

            End If

            mDocTp = sx_GetString("F_TYPE")

            Dim cCliNo As Object
            cCliNo = sx_GetString("F_CLIENT")

            mCliName = sx_GetString("F_NAME")
            mNumber = sx_GetString("F_NUMBER")
            Dim mDate As Date
            ' A date field starting with a space is treated as blank and mapped to mNodate. mMonth
            ' is "year/MM", e.g. month 3 gives "YYYY/03" and month 11 gives "YYYY/11".
            mDate = IIf(Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1), mNodate, CDate(xx_GetDateString("F_INV_DT")))
            Dim mMonth As Object
            mMonth = IIf(mDate.Month < 10, mDate.Year & "/0" & mDate.Month, mDate.Year & "/" & mDate.Month)

            Dim mPrevDt As Date
            If Trim(sx_GetString("F_PREV_DT")) = "" Then
                mPrevDt = mNodate
            Else
                mPrevDt = xx_GetDateString("F_PREV_DT")
            End If
            Dim mPrevDtMnth As Object
            mPrevDtMnth = IIf(mPrevDt.Month < 10, mPrevDt.Year & "/0" & mPrevDt.Month, mPrevDt.Year & "/" & mPrevDt.Month)

            ' Data de pagamento está gravado na F_RECVD_DT

            Dim mDtPag As Date
            If Trim(sx_GetString("F_RECVD_DT")) = "" Then
                mDtPag = mNodate
            Else
                mDtPag = xx_GetDateString("F_RECVD_DT")
            End If
            ' mPrevDtMnth is recomputed from the payment date, and this value goes to MES_PAG.
            mPrevDtMnth = IIf(mDtPag.Month < 10, mDtPag.Year & "/0" & mDtPag.Month, mDtPag.Year & "/" & mDtPag.Month)

            mStatus = sx_GetString("F_STATUS") ' Open, Final, Cancel
            mVend = sx_GetString("F_VEND")

            Dim cMoeda As Object
            cMoeda = sx_GetString("F_MOEDA")

            Dim cRecNum As Object
            cRecNum = sx_GetString("F_RECNUM")

            Dim mTotLiq As Object
            Dim mIVA As Object
            Dim mCusto As Object
            Dim mRecVD As Object
            mTotLiq = sx_GetDouble("F_TOTLIQ")

            ' Only the net total is divided by mEscEcu and rounded to 2 decimals; VAT, cost and
            ' received amounts are kept as stored.
            If Not cMoeda = "EUR" Then
                ' Converte a valor do cambio à data de venda
                mTotLiq = Round(mTotLiq / mEscEcu, 2)
            Else
            End If

            mIVA = sx_GetDouble("F_IVA")
            mCusto = sx_GetDouble("F_TOTCUS")
            mRecVD = sx_GetDouble("F_RECVD")

            ' Credit-note amounts are negated so they reduce totals; the received amount keeps its
            ' sign.
            If mDocTp = "C" Then
                mTotLiq = mTotLiq * (-1)
                mIVA = mIVA * (-1)
                mCusto = mCusto * (-1)
            End If

            ' The record starts selected, and each test below can only clear it.
            mRetVal = True

            ' Input is padded to the fixed field width, e.g. "123" becomes "123" followed by five
            ' spaces, to compare with the 8-character client field.
            If (Not sCliCode.EditText = "") Then
                If Not cCliNo = Mid(Trim(sCliCode.EditText) + Space(8), 1, 8) Then

                    mRetVal = False
                End If
            End If
            If (Not sVend.EditText = "") Then
                If Not mVend = Mid(Trim(sVend.EditText) + Space(4), 1, 4) Then
                    mRetVal = False
                End If
            End If

            ' Type is tested first; the status is checked only when the type passes.
            If InStr(mDocTypes, mDocTp) <= 0 Then
                mRetVal = False
            ElseIf InStr(mStatusSel, mStatus) <= 0 Then
                mRetVal = False
            End If

            ' Credit notes for client "99999999" count as NC_VD and all others as NC; ticking one
            ' box keeps only that kind, and ticking neither rejects all credit notes.
            If mDocTp = "C" Then

                If sNC.Checked = True And sNC_VD.Checked = True Then

                    ' Seleccionou ambos (NC e NC_VD
                    ' Não Anda

                ElseIf sNC.Checked = True And Not sNC_VD.Checked = True Then

                    ' Seleccionou apenas as NC e não as NC_VD

                    If cCliNo = "99999999" Then
                        mRetVal = False
                    End If

                ElseIf Not sNC.Checked = True And sNC_VD.Checked = True Then

                    ' Seleccionou apenas as NC_VD e não as NC

                    If Not cCliNo = "99999999" Then
                        mRetVal = False
                    End If
                Else

                    ' Não selecconou NC_VD nem NC

                    mRetVal = False
                End If

            End If

            ' Collection mode only: days from issue to payment. Index 1 keeps up to 90, 2 keeps up
            ' to 120, 3 keeps over 120, and 0 keeps all; e.g. 100 days fails 1 and 3 but passes 2.
            If sMapType.CheckedIndex = 1 Then
                Dim mDateDif As Object
                mDateDif = DateDiff(DateInterval.Day, mDate, mDtPag)
                If sLimiteDias.CheckedIndex = 1 And mDateDif > 90 Then
                    mRetVal = False
                End If
                If sLimiteDias.CheckedIndex = 2 And mDateDif > 120 Then
                    mRetVal = False
                End If
                If sLimiteDias.CheckedIndex = 3 And mDateDif <= 120 Then
                    mRetVal = False
                End If
            End If

            ' Moves only the client table's pointer; PCFFCT is selected again before anything else
            ' is read.
            sx_Select(mCli)
            sx_Seek(cCliNo)
            If sx_Eof() = 0 Then
                Dim mCliType As Object
                mCliType = Trim(sx_GetString("C_TYPE"))
            Else
            End If

            sx_Select(mFct)

            If mRetVal = True Then

                ' Cria toda a informação no fichero temporário

                j = j + 1
                ' The salesperson name comes from PCFVEN, and is blank when the code is not found.
                sx_Select(mVen)
                sx_Seek(mVend)
                Dim mVendName As Object
                If sx_Eof() = 0 Then
                    mVendName = sx_GetString("A_NAME")

                Else
                    mVendName = ""
                End If
                sx_Select(mTmp)
                sx_AppendBlank()
                sx_PutString("TIPO", mDocTp)
                sx_PutString("CLIENTE", cCliNo)
                sx_PutString("NOME", mCliName)
                sx_PutString("NUMERO", mNumber)
                ' Dates with year 1900 are left empty in the temporary row.
                If Not mDate.Year = 1900 Then
                    sx_PutDateString("DATA", mDate.ToShortDateString)
                End If
                sx_PutString("MES", mMonth)
                If Not mPrevDt.Year = 1900 Then
                    sx_PutDateString("PREV_DT", mPrevDt.ToShortDateString)
                End If
                If Not mDtPag.Year = 1900 Then
                    sx_PutDateString("DATA_PAG", mDtPag.ToShortDateString)
                End If

                ' The payment month is written only when a payment date exists.
                If Not mDtPag.Year = 1900 Then
                    sx_PutString("MES_PAG", mPrevDtMnth)
                End If
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutString("VENDNM", mVendName)
                sx_PutString("MOEDA", cMoeda)
                sx_PutString("RECNUM", cRecNum)
                sx_PutDouble("VALOR", mTotLiq)
                sx_PutDouble("IVA", mIVA)
                sx_PutDouble("CUSTO", mCusto)
                sx_PutDouble("RECVD", mRecVD)
            End If

            sx_Select(mFct)
            sx_Skip(1)

            ' Reads the next record's date for the active mode; at EOF mProxMes keeps its earlier
            ' value.
            If sx_Eof() = 0 Then
                ' Avança o Ponteiro

                If sMapType.CheckedIndex = 0 Then

                    ' Se for o mapa de vendas por vendedor, verifica a data
                    ' de emissão da factura/nota de crédito

                    If Trim(sx_GetString("F_INV_DT")) = "" Then
                        mProxMes = mNodate
                    Else
                        mProxMes = xx_GetDateString("F_INV_DT")
                    End If

                Else

                    ' Se for o mapa de vendas cobradas, verifica apenas 
                    ' o recebimento

                    If Trim(sx_GetString("F_RECVD_DT")) = "" Then
                        mProxMes = mNodate
                    Else
                        mProxMes = xx_GetDateString("F_RECVD_DT")
                    End If

                End If

            End If

            ' Once the next record is past the end date, going to the bottom and skipping once
            ' forces EOF so the loop ends.
            If mProxMes > CDate(sDateTo.Value) Then
                sx_GoBottom()
                sx_Skip(1)
            End If

        End While


        ' Closes every area opened here, including the temporary table.
        sx_CloseAll()

        Gauge2.Visible = False

        TotalTime = VB.Timer - Start
        MsgBox("Analisou " & CStr(i) & " registos, seleccionou " & CStr(j) & " registos em " & Lasernet1.Round(TotalTime, 2) & " segundos")

        Return True


    End Function

    ''' <summary>
    ''' Escape disposes the form like Cancel does, but leaves lCancel unchanged.
    ''' </summary>
    Private Sub PCFMAP_151_Vendas_por_Vendedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Changing the mode resets the statuses. Issue mode ticks Pend and Closed and hides the day
    ''' limit; collection mode ticks only Closed and shows the day limit set to index 0. Both modes
    ''' set a matching report title.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged

        If sMapType.CheckedIndex = 0 Then

            ' Vendas por Vendedor (Data de Emissao)

            Label2.Text = "Emitidas entre"

            Me.sOpen.Checked = 0
            Me.sPend.Checked = 1
            Me.sClosed.Checked = 1
            Me.sStatusX.Checked = 0

            Me.sAnulados.Checked = 0

            sLimiteDias.Visible = 0

            sReportNm.Text = "Vendas por Vendedor (Data de Emissão)"

        Else

            ' Vendas por Vendedor (Data de Pagamento)

            Label2.Text = "Cobradas entre"

            ' Inicializa campos

            Me.sOpen.Checked = 0
            Me.sPend.Checked = 0
            Me.sClosed.Checked = 1
            Me.sStatusX.Checked = 0

            Me.sAnulados.Checked = 0

            sLimiteDias.Visible = True

            sLimiteDias.CheckedIndex = 0

            sReportNm.Text = "Vendas por Vendedor (Data de Cobrança)"

        End If

    End Sub

    Private Sub sCliCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCliCode.DropDown

        ' The client list is loaded only once per form.
        If mLoaded = True Then Exit Sub

        XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sCliCode.AllHeaderCaptions = "Cod;Cliente"

        sx_SetTurboRead(True)

        Dim mTotalNumber As Double

        mTotalNumber = sx_RecCount()


        Dim mGpSize As Double
        ' Group size is a twentieth of the count, rounded, at least 1, so the gauge moves in about
        ' 20 steps; e.g. 1000 clients gives 50 per step, and 7 clients gives 1.
        mGpSize = mTotalNumber / 20
        mGpSize = CInt(mGpSize)
        If mGpSize < 1 Then
            mGpSize = 1
        End If

        ' Mapa de CockPit

        Gauge1.Visible = True
        Gauge1.CircularGauges("Default").Scales("Default").Minimum = 0
        Gauge1.CircularGauges("Default").Scales("Default").Maximum = CInt(mTotalNumber / mGpSize)


        Dim mCli As Object

        ' The drop-down shows at most 10 rows at a time.
        If mTotalNumber > 10 Then
            sCliCode.MaxVisible = 10
        Else
            sCliCode.MaxVisible = mTotalNumber
        End If

        Dim mJust As Object

        mCli = 0

        sx_GoTop()

        ' Rows are added in NORVALIA1 order; mCli is both the row index and the running count.
        While sx_Eof() = 0

            sCliCode.AddRow()
            sCliCode.ItemText(mCli, 0) = sx_GetString("C_CLIENT")
            sCliCode.ItemText(mCli, 1) = sx_GetString("C_NAME")
            mCli = mCli + 1

            ' Progress is updated after each group, and the numeric indicator shows the rows
            ' loaded so far.
            If mCli Mod mGpSize = 0 Then
                mJust = CInt(mCli / mGpSize)
                Gauge1.CircularGauges("Default").Pointers("Default").Value = mJust
                Gauge1.NumericIndicators("NumericIndicator1").Value = mCli
                Gauge1.Refresh()
            End If

            sx_Skip(1)

        End While

        sx_Close()

        Gauge1.Visible = False

        ' Set only after the full load, so an exception part way through would allow a reload.
        mLoaded = True

    End Sub


End Class
