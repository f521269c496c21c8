' Shows one client's current account. The client code and name come from the NORVALIA record at
' Dranovik1.mPointerP2. xShowAccount walks that client's PCFCUR entries, converts each value,
' keeps a running balance that it writes back into each record, and fills dataTable1 for the grid.
' Activating a grid row reopens PCFCUR at the row's stored record number to fill the detail
' fields. The previous and next buttons move mPointerP2 through NORVALIA and rebuild the list.
' Printing recreates a temporary DBF, fills it with the same entries and a balance computed
' separately, indexes it, and then sets report settings on Dranovik1 before showing CRPrint.
Imports System.IO
Imports Apollo.ApolloAPI
Public Class NORVALIA_Conta_Corrente
    ''' <summary>
    ''' Its columns are added once in Load, and xShowAccount clears and refills only its rows. The
    ''' Recno column holds the PCFCUR record number that AfterRowActivate uses to reopen the entry.
    ''' </summary>
    Dim dataTable1 As New Data.DataTable("Account")
    ''' <summary>
    ''' This is the seek key and the loop bound in both xShowAccount and xExtraiDados, so it must be
    ''' set before either runs.
    ''' </summary>
    Dim zCliCode As String
    Dim zCliName As String
    ''' <summary>
    ''' This is the base path of the temporary print file, without an extension.
    ''' xPrintContaCorrenteCli sets it, and xExtraiDados reads this field.
    ''' </summary>
    Dim w_file As String

    Private Sub NORVALIA_Conta_Corrente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The column names must match those used in xShowAccount and UltraGrid1_InitializeLayout,
        ' or the row assignments and layout lookups fail.
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Tipo")
        dataTable1.Columns.Add("Documento")
        dataTable1.Columns.Add("Ref")
        dataTable1.Columns.Add("Deb")
        dataTable1.Columns.Add("Cred")
        dataTable1.Columns.Add("Saldo")
        dataTable1.Columns.Add("Recno")
        ' NORVALIA is opened only long enough to read the current client's code and name at
        ' mPointerP2, and is closed again before PCFCUR is opened.
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_Go(Dranovik1.mPointerP2)
        zCliCode = sx_GetString("C_CLIENT")
        zCliName = sx_GetString("C_NAME")
        sx_Close()
        ' Index 0 makes xShowAccount put every entry in the grid. Setting it here may also raise
        ' ValueChanged, which rebuilds the list.
        sTypes.CheckedIndex = 0
        If Dranovik1.mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If
        xShowAccount()
    End Sub


    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        ' The button is disabled so a second click can't act before the form is gone. This form is
        ' disposed first, and then NORVALIA_Ficha is shown modally in its place.
        btnFicha.Enabled = False
        Me.Dispose()
        Dim layout As New NORVALIA_Ficha
        layout.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xPrintContaCorrenteCli()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        btnPrev.Enabled = False
        'Proceder a leitura do registo anterior e o botão não deve estar enabled
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        ' The index order is chosen from mSeqP so that stepping back follows the same sequence as
        ' the client list. If mSeqP is not 1 to 3, the file's current order is kept.
        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        sx_Go(Dranovik1.mPointerP2)
        sx_Skip(-1)
        ' At the start of the file, mPointerP2 and the shown client stay unchanged. Only the
        ' button is re-enabled.
        If sx_Bof() Then
            sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information)
            btnPrev.Enabled = True
            Exit Sub
        Else
            ' mPointerP2 is moved to the new client, so later reads of NORVALIA use it.
            Dranovik1.mPointerP2 = sx_RecNo()
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
            sx_Close()
        End If

        ' The detail fields are cleared before the new client's list is built, so details from the
        ' old client are not left on screen.
        xClearData()


        xShowAccount()
        btnPrev.Enabled = True
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        btnNext.Enabled = False
        'Proceder a leitura do próximo registo e o botão não deve estar enabled
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        ' This uses the same order choice as btnPrev_Click, so that next and previous step through
        ' the same sequence.
        Select Case Dranovik1.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("NORVALIA1"))
            Case 2
                sx_SetOrder(sx_TagArea("NORVALIA2"))
            Case 3
                sx_SetOrder(sx_TagArea("NORVALIA3"))
        End Select

        sx_Go(Dranovik1.mPointerP2)
        sx_Skip(1)

        ' At the end of the file, the current client is kept and nothing is rebuilt.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            btnNext.Enabled = True
            Exit Sub
        Else
            Dranovik1.mPointerP2 = sx_RecNo()
            zCliCode = sx_GetString("C_CLIENT")
            zCliName = sx_GetString("C_NAME")
            sx_Close()
        End If

        xClearData()

        xShowAccount()
        btnNext.Enabled = True
    End Sub

    ''' <summary>
    ''' The list is rebuilt from PCFCUR for zCliCode. The totals and the running balance are
    ''' computed over every entry, whatever sTypes filters, so the footer totals describe the whole
    ''' account even when the grid shows only some rows.
    ''' </summary>
    Public Function xShowAccount()
        NicePanel4.HeaderText = Trim(zCliCode) & " - " & Trim(zCliName)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        dataTable1.Clear()
        'Criar todos os items de transações de clientes num data set e carrega-lo no query
        DranovikX.XUSE(Dranovik1.fPCFCUR, "RW")
        sx_SetOrder(sx_TagArea("PCFCUR1"))
        ' The seek positions on the first entry whose key matches the client. The loop then runs
        ' only while C_CLIENT still equals zCliCode, so it stops at the next client or at the end
        ' of the file.
        sx_Seek(zCliCode)
        Dim zValue, zModo, zBalance, zDebit, zCredit, zTotDebit, zTotCredit As Object
        zTotDebit = 0
        zTotCredit = 0
        zBalance = 0
        Dim xTotItems As Object
        xTotItems = 0

        Do While sx_GetString("C_CLIENT") = zCliCode And Not sx_Eof()
            zType = sx_GetString("C_TYPE")
            zValue = sx_GetDouble("C_VALUE")
            zModo = sx_GetString("C_MODO")

            ' For ESC and PTS, the value is divided by a fixed factor and rounded to 2 decimals.
            ' For example, 1000 in ESC becomes 1000 / 200.482 ≈ 4.98798, which rounds to 4.99. Any
            ' other mode is used unchanged.
            Select Case zModo
                Case "ESC"
                    zValue = Round(zValue / 200.482, 2)
                Case "PTS"
                    zValue = Round(zValue / 166.386, 2)
            End Select


            ' Types F, D, X, V, B and M add to the balance as debits, and types P, R, C, Y, L and
            ' N subtract as credits. For example, F 100 followed by R 40 gives balances of 100 and
            ' then 60.
            If InStr("FDXVBM", zType) > 0 Then
                zDebit = zValue
                zCredit = 0
                zBalance = zBalance + zDebit
            ElseIf InStr("PRCYLN", zType) > 0 Then
                zDebit = 0
                zCredit = zValue
                zBalance = zBalance - zCredit
            Else
                ' An unknown type shows a message for every such entry, adds nothing to either
                ' total, and leaves the balance unchanged. The unchanged balance is still written
                ' back to the record.
                MsgBox("Tipo de entrada desconhecido:" & zType, MsgBoxStyle.Exclamation)
                zDebit = 0
                zCredit = 0
            End If
            'Actualizar o saldo no ficheiro
            sx_RLock(sx_RecNo)
            sx_PutDouble("C_BALANCE", zBalance)
            zTotCredit = zTotCredit + zCredit
            zTotDebit = zTotDebit + zDebit

            Dim Switch As Object
            Dim zType1 As Object
            Dim Row As DataRow

            ' Switch decides only whether the entry gets a grid row. With index 0, every entry is
            ' shown.
            If sTypes.CheckedIndex = 0 Then
                Switch = True
            Else
                Switch = False
                Select Case sTypes.CheckedIndex
                    Case 0 + 1 And zType = "F"
                        Switch = True
                    Case 0 + 2 And zType = "D"
                        Switch = True
                    Case 0 + 3 And zType = "C"
                        Switch = True
                    Case 0 + 4 And zType = "R"
                        Switch = True
                    Case 0 + 5 And (zType = "X" Or zType = "Y")
                        Switch = True
                    Case 0 + 6 And zType = "L"
                        Switch = True
                End Select
            End If

            If Switch = True Then
                Row = dataTable1.NewRow()
                zType1 = xTipoDoc(zType)

                ' Deb, Cred and Saldo are stored as formatted text, so the grid displays them as
                ' strings rather than numbers.
                Row("Data") = xx_GetDateString("C_ENTRY_DT")
                Row("Tipo") = zType1
                Row("Documento") = sx_GetString("C_DOCUM")
                Row("Ref") = sx_GetString("C_REF")
                Row("Deb") = Format(zDebit, "###,###,##0.00")
                Row("Cred") = Format(zCredit, "###,###,##0.00")
                ' This reads back the C_BALANCE just written above, so it equals zBalance for this
                ' entry.
                Row("Saldo") = Format(sx_GetDouble("C_BALANCE"), "###,###,##0.00")
                Row("Recno") = sx_RecNo
                dataTable1.Rows.Add(Row)
                xTotItems = xTotItems + 1
            End If
            sx_Skip(1)
        Loop
        ' All areas are closed, which also releases the record locks taken in the loop.
        sx_CloseAll()
        sTotDeb.Text = Format(zTotDebit, "##,###,##0.00")
        sTotCred.Text = Format(zTotCredit, "##,###,##0.00")
        sSaldo.Text = Format(zBalance, "##,###,##0.00")
        UltraGrid1.DataSource = dataTable1

        ' With no rows there is nothing to activate, so the detail fields are cleared instead.
        If xTotItems = 0 Then
            xClearData()
        Else
            'Positiona-lo no ultimo item
            If UltraGrid1.Rows.Count > 10 Then
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 9)
            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            End If

            UltraGrid1.ActiveRow.Activate()
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Function

    ''' <summary>
    ''' This only blanks the detail panel and its header. The grid and the footer totals are left as
    ''' they are.
    ''' </summary>
    Public Function xClearData()
        NicePanel1.HeaderText = ""
        sValor.Text = ""
        sModo.Text = ""
        sDate.Text = ""
        sDocum.Text = ""
        sRef.Text = ""
        sModo.Text = ""
        sClasse.Text = ""
        sObs.Text = ""
    End Function

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        ' This form is disposed before NORVALIA_Generic_Info is shown modally, as in
        ' btnFicha_Click.
        btnGen.Enabled = False
        Me.Dispose()
        Dim layout As New NORVALIA_Generic_Info
        layout.ShowDialog()
    End Sub

    Private Sub sTypes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTypes.ValueChanged
        ' Changing the filter rebuilds the whole list, and also rewrites the balances in PCFCUR.
        xShowAccount()
    End Sub

    Private Sub NORVALIA_Conta_Corrente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        ' The guard stops ActiveRow from being read when the grid is empty.
        If UltraGrid1.Rows.Count > 0 Then
            Dim zRecNo As Object
            ' Recno holds the record number that xShowAccount stored, so the detail view reads the
            ' live record.
            zRecNo = UltraGrid1.ActiveRow.Cells("Recno").Value
            DranovikX.XUSE(Dranovik1.fPCFCUR, "SHARE")
            sx_Go(zRecNo)

            zType = sx_GetString("C_TYPE")
            NicePanel1.HeaderText = xTipoDoc(zType)
            ' This shows the raw stored value, not the converted amount shown in the grid.
            sValor.Text = sx_GetDouble("C_VALUE")
            sModo.Text = sx_GetString("C_MODO")
            sDate.Text = xx_GetDateString("C_ENTRY_DT")
            sDocum.Text = sx_GetString("C_DOCUM")
            sRef.Text = sx_GetString("C_REF")
            sModo.Text = sx_GetString("C_MODO")
            sClasse.Text = sx_GetString("C_CLASSE")
            sObs.Text = Trim(sx_GetString("C_OBS_1")) & " " & Trim(sx_GetString("C_OBS_2"))

            Dim zActRecno As Object
            zActRecno = sx_RecNo()
            sx_Close()
        End If
    End Sub

    ''' <summary>
    ''' This maps a type letter to the label used in the grid and in the detail header. An
    ''' unrecognised letter is shown after "Desconhecido:". xExtraiDados has its own labels for the
    ''' printed file.
    ''' </summary>
    Public Function xTipoDoc(ByVal zType As Object)
        Select Case zType
            Case "F"
                xTipoDoc = "Fatura"
            Case "D"
                xTipoDoc = "N/Debito"
            Case "X"
                xTipoDoc = "Ajustamento"
            Case "V"
                xTipoDoc = "V"
            Case "B"
                xTipoDoc = "Balanço Inicial"
            Case "M"
                xTipoDoc = "M"
            Case "P"
                xTipoDoc = "Cheque P/Datado"
            Case "R"
                xTipoDoc = "Recibo"
            Case "C"
                xTipoDoc = "N/Credito"
            Case "Y"
                xTipoDoc = "Ajustamento"
            Case "L"
                xTipoDoc = "Pag por Letra"
            Case "N"
                xTipoDoc = "N"
            Case Else
                xTipoDoc = "Desconhecido:" & zType
        End Select
    End Function

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        ' The columns are looked up by the names defined in Load. Money and record-number columns
        ' are right-aligned, and the date is centred.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Deb").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Cred").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Saldo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        ' This sets only the sort indicator shown on the Data column header.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending

    End Sub

    ''' <summary>
    ''' The order matters. xCriaTempFile must create the DBF before xExtraiDados opens it
    ''' exclusively. The Dranovik1 report settings are all set before CRPrint is shown.
    ''' </summary>
    Public Function xPrintContaCorrenteCli()
        w_file = Dranovik1.mTempFolder & "T0000CCF"
        xCriaTempFile(w_file)
        xExtraiDados()
        'Imprimir o Mapa Report
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFCCC.rpt"
        Dranovik1.mSubRep = ""
        Dranovik1.mSubRep2 = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mSubFilter = ""
        Dranovik1.mChangeSeq = False
        Dranovik1.mSelectedSort = ""
        Dranovik1.mRepName = "Conta Corrente de Cliente"

        ' If the report file is missing, the temporary file has already been built but no report
        ' is shown.
        If Not File.Exists(Dranovik1.mReport) Then
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Function
        Else
            Dim oform = New CRPrint
            Dim layout = New CRPrint
            layout.ShowDialog()
            layout.Dispose()
            oform.Dispose()
        End If
    End Function

    ''' <summary>
    ''' Any existing DBF and CDX are deleted first, so rows or an index from an earlier print cannot
    ''' be reused.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        File.Delete(w_file & ".DBF")
        File.Delete(w_file & ".CDX")
        Dim w_numfields As Integer

        Dim w_rtn As Object
        Select Case True
            Case True
                'Nao tem indices poque vai ser ordenado
                w_numfields = 12
                w_rtn = sx_Createnew((w_file & ".DBF"), "Tmp", Dranovik1.SDEFOX, w_numfields)
                sx_CreateField("CONTA", "C", 8, 0)
                sx_CreateField("NOME", "C", 50, 0)
                sx_CreateField("TIPO", "C", 1, 0)
                sx_CreateField("DESCR", "C", 20, 0)
                sx_CreateField("DOCUM", "C", 12, 0)
                sx_CreateField("DATA", "D", 8, 0)
                sx_CreateField("MODO", "C", 3, 0)
                ' CAMBIO keeps 6 decimals so that the rate read from C_CAMBIO is stored at full
                ' precision alongside each row.
                sx_CreateField("CAMBIO", "N", 15, 6)
                sx_CreateField("DEB", "N", 18, 2)
                sx_CreateField("CRE", "N", 18, 2)
                sx_CreateField("BALANCO", "N", 18, 3)
                sx_CreateField("REF", "C", 35, 0)
                sx_CreateExec()
                sx_Close()
        End Select
    End Function

    ''' <summary>
    ''' This fills the temporary file with one row per PCFCUR entry of the client, in PCFCUR1 order.
    ''' Each row gets a debit or credit and a running balance kept in Dranovik1.mBalance. The work
    ''' switches between the two work areas with sx_Select for every record.
    ''' </summary>
    Public Function xExtraiDados()
        Dim zArea As Object
        zArea = DranovikX.XUSE(Dranovik1.fPCFCUR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCUR1"))

        ' The temporary file is opened exclusively. sx_Select then returns to PCFCUR so that the
        ' seek and the loop act on the source file.
        Dranovik1.mTmp = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_Select(zArea)
        sx_Seek(zCliCode)
        Dim zDD, xModo As Object
        Dim zTotRegPrt As Object
        Dim zType1, zRef As Object
        zTotRegPrt = 0
        ' mBalance is shared through Dranovik1 and is reset here so each print starts from zero.
        Dranovik1.mBalance = 0
        Dim zValue As Object
        Do While sx_GetString("C_CLIENT") = zCliCode And sx_Eof = 0
            Dim zClient As Object
            Dim zDocum As Object
            zClient = sx_GetString("C_CLIENT")
            Dranovik1.mType = sx_GetString("C_TYPE")
            zDocum = sx_GetString("C_DOCUM")
            xModo = sx_GetString("C_MODO")
            Dranovik1.mCambio = sx_GetDouble("C_CAMBIO")

            zValue = sx_GetDouble("C_VALUE")
            ' EUR values stay unchanged, and ESC and PTS use fixed factors. Any other mode is
            ' divided by the entry's own C_CAMBIO. Unlike the grid, no rounding is done here.
            If Not xModo = "EUR" Then
                If xModo = "ESC" Then
                    zValue = zValue / 200.482
                ElseIf xModo = "PTS" Then
                    zValue = zValue / 166.386
                Else
                    zValue = zValue / Dranovik1.mCambio
                End If
            End If

            zRef = sx_GetString("C_REF")
            'Data
            If Mid(sx_GetString("C_ENTRY_DT"), 1, 1) = Space(1) Then
                zDD = Dranovik1.xNodate
            Else
                zDD = CDate(xx_GetDateString("C_ENTRY_DT"))
            End If

            'Registar a transacao no arquivo Balanco
            sx_Select(Dranovik1.mTmp)
            sx_AppendBlank()

            sx_PutString("CONTA", zClient)
            sx_PutString("NOME", zCliName)
            sx_PutString("TIPO", Dranovik1.mType)
            ' Debit types write DEB and add to mBalance. Credit types write CRE and subtract. An
            ' unknown type writes neither and leaves the balance unchanged. BALANCO is written
            ' from the balance before it is updated plus or minus the value, so it matches the new
            ' mBalance.
            Select Case Dranovik1.mType
                Case "F"
                    zType1 = "Fatura"
                    sx_PutDouble("DEB", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance + zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance + zValue
                Case "D"
                    zType1 = "N/Debito"
                    sx_PutDouble("DEB", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance + zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance + zValue
                Case "X"
                    zType1 = "Ajustamento"
                    sx_PutDouble("DEB", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance + zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance + zValue
                Case "V"
                    zType1 = "???"
                    sx_PutDouble("DEB", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance + zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance + zValue
                Case "B"
                    zType1 = "Balanco Inicial"
                    sx_PutDouble("DEB", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance + zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance + zValue
                Case "M"
                    zType1 = "???"
                    sx_PutDouble("DEB", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance + zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance + zValue
                Case "P"
                    zType1 = "Pre Datado"
                    sx_PutDouble("CRE", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance - zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance - zValue
                Case "R"
                    zType1 = "Pagamento"
                    sx_PutDouble("CRE", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance - zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance - zValue
                Case "C"
                    zType1 = "N/Credito"
                    sx_PutDouble("CRE", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance - zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance - zValue
                Case "Y"
                    zType1 = "Ajustamento"
                    sx_PutDouble("CRE", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance - zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance - zValue
                Case "L"
                    zType1 = "Letra"
                    sx_PutDouble("CRE", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance - zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance - zValue
                Case "N"
                    zType1 = "???"
                    sx_PutDouble("CRE", zValue)
                    sx_PutDouble("BALANCO", Dranovik1.mBalance - zValue)
                    Dranovik1.mBalance = Dranovik1.mBalance - zValue
                Case Else
                    zType1 = "Desconhecido:" & Dranovik1.mType
            End Select
            sx_PutString("DESCR", zType1)
            sx_PutString("DOCUM", zDocum)
            sx_PutDateString("DATA", zDD)
            sx_PutString("MODO", xModo)
            sx_PutDouble("CAMBIO", Dranovik1.mCambio)
            sx_PutString("REF", zRef)


            zTotRegPrt = zTotRegPrt + 1
            'Trazer o registo Pointer
            sx_Select(zArea)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        'Ordenar o balanco
        'Abre o ficheiro temp e fá-lo por ordem
        Dim zTmpArea, zIdxFile, xIdx As Object
        ' The temporary file is reopened on its own after all areas are closed. The tag orders
        ' rows by account, then by date as a DTOS text string, then by type.
        zTmpArea = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        xIdx = sx_IndexTag(zIdxFile, "TmpCdx1", "CONTA+DTOS(DATA)+TIPO", 0, 0, "")
        sx_Close()
    End Function

    Private Sub AdicionaUmAjustamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaUmAjustamentoToolStripMenuItem.Click
        MsgBox("Adiciona um Ajustamento ainda não está implementado")
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        MsgBox("Modifica um Ajustamento ainda não está implementado")
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click
        MsgBox("Elimina um Ajustamento ainda não está implementado")
    End Sub

    Private Sub DataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataToolStripMenuItem.Click
        MsgBox("Pesquisa uma data ainda não está implementado")
    End Sub

    Private Sub DocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentoToolStripMenuItem.Click
        MsgBox("Pesquisa um nº de documento ainda não está implementado")
    End Sub

    Private Sub ConfirmaBalançosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmaBalançosToolStripMenuItem.Click
        MsgBox("Confirma balanços ainda não está implementado")
    End Sub
End Class
