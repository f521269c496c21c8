' Builds a customer financial-control report: the user filters customers by salesperson, type,
' region, department, credit limit (plafond), status and a minimum PMP, and one row per qualifying
' customer is written to a temporary DBF table that a report print dialog then reads. Load fills
' four lookup grids and sets defaults. The print button recreates the temp table with
' xCriaTempFile, fills it with xExtraiDados, then sets the shared report globals and opens
' CRPrint. xExtraiDados walks the customer table and, for each customer that passes the filters,
' calls xCalculaPMP. That method reads the customer's invoices and returns its results through the
' module fields below, so the three methods must run in that order.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_CLI_Print_Financeiro
    ''' <summary>
    ''' Base path of the temp table, without extension. It is set in btnPrint_Click and read by
    ''' xExtraiDados to open the table.
    ''' </summary>
    Dim w_file As String
    Dim mVendas As Double
    Dim mPMP As Double
    ''' <summary>
    ''' Work-area handle of the invoice table opened in xExtraiDados; xCalculaPMP selects it to read
    ''' invoices.
    ''' </summary>
    Dim mFct As Integer
    ''' <summary>
    ''' Per-customer accumulators filled by xCalculaPMP. The counts are Doubles and are written to
    ''' the table with sx_PutDouble.
    ''' </summary>
    Dim mNumeroFaturasPagas, mNumeroFaturasPorPagar As Double
    ''' <summary>
    ''' mTotDivida sums total minus received over both paid and unpaid documents; it, not
    ''' mValorFaturasPorPagar, is written to POR_LIQ_V.
    ''' </summary>
    Dim mValorFaturasPagas, mValorFaturasPorPagar, mTotDivida As Double

    Private Sub PCFMAP_CLI_Print_Financeiro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XUSE(fPCFVEN, "SHARE")
        Me.sVend.AllHeaderCaptions = "Cod;Nome"
        Dim K = sx_RecCount()
        Me.sVend.MaxVisible = K
        sx_GoTop()
        Dim I = 0
        While sx_Eof() = 0
            Me.sVend.AddRow()
            Me.sVend.set_ItemText(I, 0, sx_GetString("A_CODE"))
            Me.sVend.set_ItemText(I, 1, sx_GetString("A_NAME"))
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        XUSE(fPCFTIP, "SHARE")
        Me.sType.AllHeaderCaptions = "Cod;Tipo"
        K = sx_RecCount()
        Me.sType.MaxVisible = K
        sx_GoTop()
        I = 0
        While sx_Eof() = 0
            Me.sType.AddRow()
            Me.sType.set_ItemText(I, 0, sx_GetString("T_CODE"))
            Me.sType.set_ItemText(I, 1, sx_GetString("T_NAME"))
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        XUSE(fPCFREG, "SHARE")
        Me.sRegion.AllHeaderCaptions = "Cod;Região"
        K = sx_RecCount()
        Me.sRegion.MaxVisible = K
        sx_GoTop()
        I = 0
        While sx_Eof() = 0
            Me.sRegion.AddRow()
            Me.sRegion.set_ItemText(I, 0, sx_GetString("R_CODE"))
            Me.sRegion.set_ItemText(I, 1, sx_GetString("R_NAME"))
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        XUSE(fPCFDPT, "SHARE")
        Me.sDpt.AllHeaderCaptions = "Cod;Deptº"
        K = sx_RecCount()
        Me.sDpt.MaxVisible = K
        sx_GoTop()
        I = 0
        While sx_Eof() = 0
            Me.sDpt.AddRow()
            Me.sDpt.set_ItemText(I, 0, sx_GetString("A_CODE"))
            Me.sDpt.set_ItemText(I, 1, sx_GetString("A_NAME"))
            I += 1
            sx_Skip(1)
        End While
        sx_Close()

        'Texto descritivo de cálculo do PMP

        Dim kTEXTO = ""
        kTEXTO = kTEXTO & "O PMP (Prazo Médio de Pagamento) para Faturas e N.D.'s " &
            "pagos (situação C) é a diferença, em dias, entre a data do pagamento e a dada do documento." & vbCrLf & vbCrLf
        kTEXTO = kTEXTO & "Faturas e N.D's não pagas (situação B) não são consideradas " &
            "para efeitos de cálculo do PMP." & vbCrLf & vbCrLf
        Me.Label6.Text = kTEXTO

        ' Defaults: period from 1 January of the current year to today, with active customers
        ' included.
        Me.sDateFrom.Value = DateSerial(System.DateTime.Today.Year, 1, 1)
        Me.sDateTo.Value = System.DateTime.Today
        Me.sActive.Checked = True
        Me.lExtract.Visible = False
        Me.UltraProgressBar1.Visible = False

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' Fixed name inside mTempFolder, so each print overwrites the previous temp table.
        w_file = mTempFolder & "T" & "0000" & "CLI"
        xCriaTempFile(w_file)

        ' Extraction runs before the report file is checked, so the temp table is filled even when
        ' the report is missing.
        xExtraiDados()

        ' These globals are read by CRPrint and must be set before ShowDialog. The sort CODIGO
        ' matches the key of the temp index.
        mReport = mPath8 & "CR_NORVALIA3.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "CODIGO"
        mFunction = ""
        mRepName = "Lista de Clientes - Controlo Financeiro entre " & Me.sDateFrom.Text & " e " & Me.sDateTo.Text
        Me.Cursor = Cursors.Default
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim F As New CRPrint
        F.ShowDialog()
        F.Dispose()
        ' The form is disposed once the dialog closes, so each opening allows one print.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes any old DBF and CDX, creates the 24 fields counted in nCampos, then reopens the
    ''' table exclusively to build the TmpCdx1 tag on CODIGO, which xExtraiDados sets as the order.
    ''' Adding a field means raising nCampos too. The ByRef parameter shadows the field of the same
    ''' name.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim cdx = w_file & ".CDX"
        ' File.Delete does nothing when the file is absent, so a first run needs no checks.
        File.Delete(w_file & ".DBF")
        File.Delete(cdx)

        Dim RESULTADO
        Dim nCampos As Integer = 24
        RESULTADO = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, nCampos)
        sx_CreateField("CODIGO", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("STATUS", "C", 1, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("NIVEL", "C", 1, 0)
        sx_CreateField("REGIAO", "C", 4, 0)
        sx_CreateField("DIAS_PP", "N", 3, 0)
        sx_CreateField("DESCT_PP", "N", 5, 2)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("DEPT", "C", 2, 0)
        sx_CreateField("LOCAL", "C", 30, 0)
        sx_CreateField("TEL", "C", 20, 0)
        sx_CreateField("JA_LIQ_N", "N", 5, 0)
        sx_CreateField("JA_LIQ_V", "N", 18, 2)
        sx_CreateField("POR_LIQ_N", "N", 5, 0)
        sx_CreateField("POR_LIQ_V", "N", 18, 2)
        sx_CreateField("VENDAS", "N", 18, 2)
        sx_CreateField("RECEBIDO", "N", 18, 2)
        sx_CreateField("ATRAZADO", "N", 18, 2)
        sx_CreateField("PLAFOND", "N", 18, 2)
        sx_CreateField("ENCOMED", "N", 18, 2)
        sx_CreateField("GR", "N", 18, 2)
        sx_CreateField("PMP", "N", 6, 0)
        sx_CreateExec()
        sx_Close()
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(cdx, "TmpCdx1", "CODIGO", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Opens the customer table (Fim), the invoice table (mFct) and the temp table (FimT).
    ''' sx_Select switches the current area, so every read or write is preceded by selecting the
    ''' right one.
    ''' </summary>
    Function xExtraiDados()
        Dim Abort = False
        Dim Fim = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        mFct = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        Dim FimT = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(Fim)
        sx_GoTop()
        Dim I = 0
        UltraProgressBar1.Visible = True
        ' Setting the maximum to 0 first resets the bar before the 250 scale is applied.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        Do While sx_Eof() = 0
            I = I + 1
            If I Mod 50 = 0 Then
                Dim X = CInt(I / 50)
                If X >= UltraProgressBar1.Maximum Then
                    I = 50
                    X = 0
                End If
                UltraProgressBar1.Value = X
                UltraProgressBar1.Refresh()
            End If
            ' Lets the form repaint during the long loop.
            Application.DoEvents()
            If Abort = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If


            mVend = sx_GetString("C_VEND")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mStatus = sx_GetString("C_STATUS")
            mType = sx_GetString("C_TYPE")
            Dim mRegiao = sx_GetString("C_REGION")
            Dim mDPT = sx_GetString("C_DPT")
            Dim oPass = True
            ' Plafond filter: with a From of 0 and a To above 0, only the upper bound applies
            ' (0..5000 rejects 6000). With both above 0, the range is inclusive. A To of 0
            ' disables the filter.
            If Me.sPlafond1.Value = 0 And Me.sPlafond2.Value > 0 Then
                If mPlafond > Me.sPlafond2.Value Then
                    oPass = False
                End If
            ElseIf Me.sPlafond1.Value > 0 And Me.sPlafond2.Value > 0 AndAlso (mPlafond < Me.sPlafond1.Value Or mPlafond > Me.sPlafond2.Value) Then
                oPass = False
            End If


            If oPass = True Then
                ' Grid selections are compared by their leading characters: 4 for salesperson, 1
                ' for type, and 3 for region and department. The chosen text must therefore begin
                ' with the code.
                If Trim(Me.sVend.EditText) <> "" AndAlso mVend <> Mid(Me.sVend.EditText, 1, 4) Then
                    oPass = False
                End If
            End If

            If oPass = True Then
                If Trim(Me.sType.EditText) <> "" AndAlso mType <> Mid(Me.sType.EditText, 1, 1) Then
                    oPass = False
                End If
            End If


            If oPass = True Then
                If Trim(Me.sRegion.EditText) <> "" AndAlso mRegiao <> Mid(Me.sRegion.EditText, 1, 3) Then
                    oPass = False
                End If
            End If

            If oPass = True Then
                If Trim(Me.sDpt.EditText) <> "" AndAlso mDPT <> Mid(Me.sDpt.EditText, 1, 3) Then
                    oPass = False
                End If
            End If

            If oPass = True Then
                ' With Active unchecked, status A is dropped; with Frozen unchecked, status X is
                ' dropped. Other statuses always pass.
                If Me.sActive.Checked = False And mStatus = "A" Then oPass = False
            End If
            If oPass = True Then
                If Me.sFrozen.Checked = False And mStatus = "X" Then oPass = False
            End If

            If oPass = True Then
                sx_Select(Fim)
                ' mCliCode is the seek key that xCalculaPMP uses in the invoice table.
                mCliCode = sx_GetString("C_CLIENT")
                Dim mName = sx_GetString("C_NAME")
                mType = sx_GetString("C_TYPE")
                Dim mClass = sx_GetString("C_CLASS")
                mNivel = sx_GetString("C_NIVEL")
                mRegiao = sx_GetString("C_REGION")
                mDPT = sx_GetString("C_DPT")
                Dim mDays = sx_GetInteger("C_DAYS_PP")
                Dim mDistc = sx_GetDouble("C_DESCT_PP")
                Dim mLocal = sx_GetString("C_PTL_NM")
                Dim mTel = sx_GetString("C_PHONE1")
                mPMP = 0
                mNumeroFaturasPagas = 0
                mNumeroFaturasPorPagar = 0
                mValorFaturasPagas = 0
                mValorFaturasPorPagar = 0
                mTotDivida = 0
                xCalculaPMP()
                ' Total of paid plus unpaid documents, already converted to euros.
                mVendas = mValorFaturasPorPagar + mValorFaturasPagas
                ' A row is written only when sales are positive and PMP reaches the sPMP value,
                ' which must be numeric: PMP 45 against 30 is written, 25 is not.
                If mVendas > 0 And mPMP >= Me.sPMP.Text Then
                    sx_Select(FimT)
                    sx_AppendBlank()
                    sx_PutString("CODIGO", mCliCode)
                    sx_PutString("NOME", mName)
                    sx_PutString("TIPO", mType)
                    sx_PutString("STATUS", mStatus)
                    sx_PutString("CLASSE", mClass)
                    sx_PutString("NIVEL", mNivel)
                    sx_PutString("REGIAO", mRegiao)
                    sx_PutString("DEPT", mDPT)
                    sx_PutString("VEND", mVend)
                    sx_PutInteger("DIAS_PP", mDays)
                    sx_PutDouble("DESCT_PP", mDistc)
                    sx_PutString("LOCAL", mLocal)
                    sx_PutString("TEL", mTel)

                    sx_PutDouble("PLAFOND", mPlafond)
                    sx_PutDouble("POR_LIQ_N", mNumeroFaturasPorPagar)
                    sx_PutDouble("JA_LIQ_N", mNumeroFaturasPagas)
                    sx_PutDouble("JA_LIQ_V", mValorFaturasPagas)
                    sx_PutDouble("POR_LIQ_V", mTotDivida)
                    sx_PutDouble("VENDAS", mVendas)
                    sx_PutDouble("PMP", mPMP)
                End If
            End If
            ' The customer area is reselected because xCalculaPMP and the write left another area
            ' current.
            sx_Select(Fim)
            sx_Skip(1)
        Loop
        sx_CloseAll()

        ' Fills the bar to show completion.
        Me.UltraProgressBar1.Value = Me.UltraProgressBar1.Maximum
        Me.UltraProgressBar1.Refresh()
    End Function


    ''' <summary>
    ''' Soft-seeks the invoice table to the first key at or after the customer code followed by
    ''' sDateFrom as yyyyMMdd. It then scans that customer's documents, accumulating counts, euro
    ''' amounts and paid days, and sets mPMP.
    ''' </summary>
    Public Function xCalculaPMP()
        Dim dInv, dPgt, dPrv As Date
        Dim oPass As Object
        Dim oDias As Object
        Dim zTot, zPgt, zSld As Object
        Dim dDefault As Object
        Dim nFatPago As Integer : nFatPago = 0
        'Acerta variáveis

        mNumeroFaturasPagas = 0
        mNumeroFaturasPorPagar = 0
        mValorFaturasPagas = 0
        mValorFaturasPorPagar = 0
        mTotDivida = 0

        sx_Select(mFct)
        Dim oKey = mCliCode & Format(Me.sDateFrom.Value, "yyyyMMdd")
        ' With soft seek on, a missing exact key lands on the next higher one. It is switched off
        ' again so later seeks are exact.
        sx_SetSoftSeek(-1)
        sx_Seek(oKey)
        sx_SetSoftSeek(0)
        Do While sx_GetString("F_CLIENT") = mCliCode And sx_Eof() = 0
            'Desprezar faturas/ND anuladas

            oPass = True
            ' Only types F and D count, statuses A, D and X are skipped, and documents dated after
            ' sDateTo are skipped. A date whose first character is a space counts as blank.
            If InStr("FD", sx_GetString("F_TYPE")) = 0 Then oPass = False
            If InStr("ADX", sx_GetString("F_STATUS")) > 0 Then oPass = False
            If Mid(CObj(sx_GetString("F_INV_DT")), 1, 1) <> Space(1) AndAlso CDate(xx_GetDateString("F_INV_DT")) > CDate(Me.sDateTo.Value) Then oPass = False

            If oPass = True Then
                If Mid(CObj(sx_GetString("F_INV_DT")), 1, 1) = Space(1) Then
                    dInv = mNodate
                Else
                    dInv = xx_GetDateString("F_INV_DT")
                End If
                If Mid(CObj(sx_GetString("F_RECVD_DT")), 1, 1) = Space(1) Then
                    dPgt = mNodate
                Else
                    dPgt = xx_GetDateString("F_RECVD_DT")
                End If
                If Mid(CObj(sx_GetString("F_PREV_DT")), 1, 1) = Space(1) Then
                    dPrv = mNodate
                Else
                    dPrv = xx_GetDateString("F_PREV_DT")
                End If

                zTot = sx_GetDouble("F_TOTLIQ")
                zPgt = sx_GetDouble("F_RECVD")
                zSld = zTot - zPgt
                Dim zType = sx_GetString("F_TYPE")
                Dim zStatus = sx_GetString("F_STATUS")
                Dim zMoeda = sx_GetString("F_MOEDA")
                'Converter para Euros
                If zMoeda <> "EUR" Then
                    ' Non-EUR amounts are divided by mEscEcu and rounded to cents. The balance is
                    ' taken before conversion, in the document's own currency.
                    zTot = Round(zTot / mEscEcu, 2)
                    zSld = Round(zSld / mEscEcu, 2)
                End If
                'Determinar Número de Dias
                oDias = 0
                ' Unpaid (B) documents add to the unpaid count, value and debt. Their days are
                ' computed but never added to nFatPago, so they do not affect PMP.
                If zStatus = "B" Then
                    If dPrv <> mNodate And Date.Today > dPrv Then
                        oDias = DateDiff(DateInterval.Day, dInv, System.DateTime.Today)
                    Else
                        oDias = 0
                    End If
                    mNumeroFaturasPorPagar += 1
                    mValorFaturasPorPagar += zTot
                    mTotDivida += zSld
                End If


                ' Paid (C) documents need both the invoice and the payment date; without either,
                ' the document is left out of every total. Days of 30 and 50 give nFatPago 80.
                If zStatus = "C" Then
                    If dInv <> mNodate And dPgt <> mNodate Then
                        oDias = DateDiff(DateInterval.Day, dInv, dPgt)
                        mNumeroFaturasPagas += 1
                        mValorFaturasPagas += zTot
                        mTotDivida += zSld
                        nFatPago = nFatPago + oDias
                    End If
                End If
            End If

            ' Look-ahead: if the next record for the same customer is dated after sDateTo, the
            ' scan ends early, relying on the index order placing later dates after it.
            sx_Skip(1)
            If sx_GetString("F_CLIENT") = mCliCode And sx_Eof() = 0 Then
                Dim xCli = sx_GetString("F_CLIENT")
                If Mid(CObj(sx_GetString("F_INV_DT")), 1, 1) = Space(1) Then
                    dDefault = CDate(xNodate)
                Else
                    dDefault = CDate(xx_GetDateString("F_INV_DT"))
                End If
                If dDefault > CDate(Me.sDateTo.Value) Then
                    ' GoBottom followed by Skip(1) leaves the table at EOF, which ends the loop.
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        ' nFatPago changes only inside the paid branch, so when it is nonzero at least one
        ' document is paid and the division is safe. Int truncates: 81 days over 2 documents gives
        ' 40.
        If mNumeroFaturasPagas + mNumeroFaturasPorPagar = 0 Or nFatPago = 0 Then
            mPMP = 0
        Else
            mPMP = Int(nFatPago / mNumeroFaturasPagas)
        End If


    End Function

End Class
