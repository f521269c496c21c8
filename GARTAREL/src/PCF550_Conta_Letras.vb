''' <summary>
''' Shows one client's account of letter entries in a grid, lets the user step to neighbouring
''' clients, and prints the same account as a report. The client is read from the client file record
''' at mPointerP2 and held in zCliCode and zCliName. Load, Prev and Next set these and then call
''' xShowAccount, which reads the client's entries, converts their values, totals debits, credits
''' and the running balance, and writes that balance back into each entry. Activating a grid row
''' uses its Recno to reread that entry into the details panel. Printing runs xCriaTempFile and then
''' xExtraiDados to build an indexed temporary table before opening CRPrint.
''' </summary>
Public Class PCF550_Conta_Letras

    ''' <summary>
    ''' Backs UltraGrid1; every column is untyped, so amounts are stored as already formatted text,
    ''' and Recno keeps the entry's record number so a selected row can be reread from the file.
    ''' </summary>
    Dim dataTable1 As New System.Data.DataTable("Account")
    ''' <summary>
    ''' zCliCode and zCliName identify the client being shown and are replaced on each Prev or Next
    ''' step; w_file is set only when printing and is then read by xExtraiDados.
    ''' </summary>
    Dim zCliCode, zCliName, w_file As String

    Private Sub PCF550_Conta_Letras_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' The columns are added once here, before xShowAccount first fills the table and binds it
        ' to the grid.
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Venc")
        dataTable1.Columns.Add("Tipo")
        dataTable1.Columns.Add("Documento")
        dataTable1.Columns.Add("Ref")
        dataTable1.Columns.Add("Deb")
        dataTable1.Columns.Add("Cred")
        dataTable1.Columns.Add("Saldo")
        dataTable1.Columns.Add("Recno")

        ' The client file is opened only long enough to read the code and name of the record at
        ' mPointerP2, then closed.
        XUSE(fNORVALIA, "SHARE")
        sx_Go(mPointerP2)
        zCliCode = sx_GetString("C_CLIENT") ' Obtem registo do cliente a mostrar * 
        zCliName = sx_GetString("C_NAME")
        sx_Close()

        ' Index 0 makes xShowAccount list every entry type.
        sTypes.CheckedIndex = 0

        xShowAccount() ' Mostra Conta Corrente Detalhada * 

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The button is disabled first so a second click cannot arrive while the form is being
        ' disposed.
        btnReturn.Enabled = False
        Me.Dispose()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        btnFicha.Enabled = False

        ' This form is disposed when the card closes, so closing the card does not come back
        ' here (under Mono a ShowDialog that follows a modal form's Dispose returns at once).
        Dim NORVALIA_Ficha As New NORVALIA_Ficha
        NORVALIA_Ficha.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        xPrintContaCorrenteCli()


    End Sub

    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        btnPrev.Enabled = False
        ' Both Prev and Next reopen the client file on every click because each successful step
        ' closes it again.
        XUSE(fNORVALIA, "SHARE")
        ' Clients are stepped through in NORVALIA1 order, starting from the record saved in
        ' mPointerP2.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Go(mPointerP2)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information, Nothing)
            Exit Sub
        Else
            ' mPointerP2 is advanced to the new record, so the next Prev or Next starts from the
            ' client now on screen.
            mPointerP2 = sx_RecNo()
            zCliCode = sx_GetString("C_CLIENT") ' Obtem registo do cliente a mostrar * 
            zCliName = sx_GetString("C_NAME")
            sx_Close()
            ' The details panel still shows the previous client's entry, so it is blanked before
            ' the new account is drawn.
            xClearData()
            xShowAccount()
            btnPrev.Enabled = True
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        btnNext.Enabled = False

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Go(mPointerP2)
        ' Same stepping as Prev but forwards; at end of file the message is shown and the current
        ' client stays displayed.
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information, Nothing)
            Exit Sub
        Else
            mPointerP2 = sx_RecNo()
            zCliCode = sx_GetString("C_CLIENT") ' Obtem registo do cliente a mostrar * 
            zCliName = sx_GetString("C_NAME")
            sx_Close()
            xClearData()
            xShowAccount()
            btnNext.Enabled = True
        End If
    End Sub

    Function xShowAccount()

        ' Mostra Conta Corrente Detalhada * 
        NicePanel4.HeaderText = Trim(zCliCode) + " - " + Trim(zCliName) ' Cria o Header do painel de resultados
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Clear keeps the column definitions and drops only the rows, so repeated calls from the
        ' filter or navigation do not duplicate entries.
        dataTable1.Clear() ' Limpa Grid
        ' The letters file is opened read-write because the loop writes L_BALANCE into each entry
        ' it reads.
        XUSE(fPCFLET, "RW") ' Activa Ficheiro de Letras
        sx_SetOrder(sx_TagArea("PCFLET3"))
        sx_Seek(zCliCode)

        ' tDeb and tCred total all of the client's entries, tSaldo is the running balance, and
        ' wctr counts only the rows actually listed.
        Dim tDeb, tCred, tSaldo, wctr As Object
        tDeb = 0 : tCred = 0 : tSaldo = 0 : wctr = 0

        ' The loop reads the client's block from the seek position in PCFLET3 order and stops at
        ' the first record of another client or at end of file; if the client has no entries,
        ' nothing is listed.
        Do While sx_GetString("L_CLIENT") = zCliCode And Not sx_Eof()
            zType = sx_GetString("L_TYPE")
            Dim tv As Object = sx_GetDouble("L_VALUE")
            Dim zModo As Object = sx_GetString("L_MODO")
            ' ESC and PTS values are divided by a fixed factor and rounded to two decimals, e.g.
            ' 20048.2 in ESC gives 20048.2 / 200.482 = 100.00; any other mode is used as stored.
            If zModo = "ESC" Then
                tv = Round(tv / 200.482, 2)
            ElseIf zModo = "PTS" Then
                tv = Round(tv / 166.386, 2)
            End If
            Dim DV As Object
            Dim CV As Object
            ' Types L, R, V, X and B raise the balance and D, A and Y lower it, e.g. L 100
            ' followed by D 30 gives balances 100 then 70.
            If InStr("LRVXB", zType) > 0 Then ' Debitos correspondem a Letras / Reformas / Devoluções / Ajustamentos * 
                DV = tv
                CV = 0
                tSaldo = tSaldo + DV
            ElseIf InStr("DAY", zType) > 0 Then ' Creditos * 
                DV = 0
                CV = tv
                tSaldo = tSaldo - CV
            Else
                MsgBox("Tipo de entrada desconhecido:" & zType, MsgBoxStyle.Exclamation, Nothing)
                DV = 0
                CV = 0
            End If
            ' The running balance is stored in every entry, including entries the filter hides, so
            ' the stored balances always follow the full sequence of the client's entries.
            sx_RLock(sx_RecNo()) : sx_PutDouble("L_BALANCE", tSaldo)
            tCred = tCred + CV
            tDeb = tDeb + DV

            ' Selecção dos tipos de Letras a Apresentar
            Dim ListIt As Object
            ' The totals and balance above are computed before this check, so the type filter
            ' changes only which rows are listed, not sTotDeb, sTotCred, sSaldo or the Saldo
            ' column.
            If sTypes.CheckedIndex = 0 Then
                ListIt = True
            Else
                ListIt = False
                Select Case sTypes.CheckedIndex
                    Case 1 And zType = "L"
                        ListIt = True
                    Case 2 And zType = "R"
                        ListIt = True
                    Case 3 And zType = "V"
                        ListIt = True
                    Case 4 And zType = "X"
                        ListIt = True
                    Case 4 And zType = "Y"
                        ListIt = True
                    Case 5 And zType = "D"
                        ListIt = True
                    Case 6 And zType = "A"
                        ListIt = True
                End Select
            End If

            If ListIt = True Then

                Dim row As System.Data.DataRow = dataTable1.NewRow() ' Salta directamente para a classe System.Data
                Dim tDoc = xTipoDoc(zType)
                row("Data") = xx_GetDateString("L_ENTRY_DT")
                row("Venc") = xx_GetDateString("L_VENC_DT")

                row("Tipo") = tDoc
                row("Documento") = sx_GetString("L_DOCUM")
                row("Ref") = sx_GetString("L_REF")
                row("Deb") = Format(DV, "###,###,##0.00")
                row("Cred") = Format(CV, "###,###,##0.00")
                ' Saldo is read back from the field just written, so the grid shows the stored
                ' running balance for this entry.
                row("Saldo") = Format(sx_GetDouble("L_BALANCE"), "###,###,##0.00")
                ' The record number lets UltraGrid1_AfterRowActivate go straight back to this
                ' entry.
                row("Recno") = sx_RecNo()
                dataTable1.Rows.Add(row)
                wctr = wctr + 1
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()

        ' These totals use a slightly shorter format mask than the grid cells, but both give group
        ' separators and two decimals.
        sTotDeb.Text = Format(tDeb, "##,###,##0.00")
        sTotCred.Text = Format(tCred, "##,###,##0.00")
        sSaldo.Text = Format(tSaldo, "##,###,##0.00")


        UltraGrid1.DataSource = dataTable1

        ' When the filter leaves no rows, the details panel is blanked because no row will be
        ' activated to refill it.
        If wctr = 0 Then
            xClearData()
        Else
            ' MOVE O CENROLAMENTO PARA A ULTIMA LINHA

            If UltraGrid1.Rows.Count > 10 Then
                ' With more than 10 rows the row at Count - 9 is activated, e.g. with 25 rows row
                ' index 16, so the last rows of the account are in view; otherwise the first row
                ' is activated.
                UltraGrid1.ActiveRow = UltraGrid1.Rows(UltraGrid1.Rows.Count - 9)
            Else
                UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
            End If
            ' Activating the row raises AfterRowActivate, which loads that entry into the details
            ' panel.
            UltraGrid1.ActiveRow.Activate()

        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Function

    Function xClearData()

        ' Only the details panel is blanked here; the grid and the totals are left as they are.
        NicePanel1.HeaderText = "" 'des * 
        sValor.Text = "" 'des * 
        sModo.Text = "" 'des * 
        sDate.Text = "" 'des * 
        sDocum.Text = "" 'des * 
        sRef.Text = "" 'des * 
        sVenc.Text = "" 'des * 
        sClasse.Text = "" 'des 
        sObs.Text = ""

    End Function

    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        btnGen.Enabled = False
        Dim NORVALIA_Generic_Info As New NORVALIA_Generic_Info
        NORVALIA_Generic_Info.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub sTypes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTypes.ValueChanged
        xShowAccount()
    End Sub

    Private Sub PCF550_Conta_Letras_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate
        ' Este sub mostra os detalhes de cada linha do cabeçalho * 
        If UltraGrid1.Rows.Count > 0 Then
            ' The grid's Recno column is the link back to the letters file record that this row
            ' came from.
            Dim wR As Object = UltraGrid1.ActiveRow.Cells("Recno").Value

            ' Mostra dados do artigo activo da grelha 
            XUSE(fPCFLET, "SHARE") ' Activa Ficheiro de Letras
            ' The file is opened shared and only read here, then closed at the end, so no file is
            ' left open between row changes.
            sx_Go(wR)
            zType = sx_GetString("L_TYPE")
            NicePanel1.HeaderText = CStr(xTipoDoc(zType)) 'des * 
            ' sValor shows L_VALUE in its own mode, without the conversion that the grid columns
            ' use.
            sValor.Text = sx_GetDouble("L_VALUE")
            sModo.Text = sx_GetString("L_MODO")
            sDate.Text = xx_GetDateString("L_ENTRY_DT")
            sVenc.Text = xx_GetDateString("L_VENC_DT")
            sDocum.Text = sx_GetString("L_DOCUM")
            sRef.Text = sx_GetString("L_REF")
            sModo.Text = sx_GetString("L_MODO")
            sClasse.Text = sx_GetString("L_CLASSE")
            sObs.Text = Trim(sx_GetString("L_OBS_1")) + " " + Trim(sx_GetString("L_OBS_2"))

            Dim xRecno = sx_RecNo()
            sx_Close()
        End If
    End Sub

    Function xTipoDoc(zType As Object) As Object
        ' Maps an entry type code to its label for the grid and details panel; an unknown code is
        ' shown after the prefix, e.g. Q gives "Desconhecido:Q".
        Select Case zType
            Case "L"
                xTipoDoc = "Letra (Original)"
            Case "R"
                xTipoDoc = "Reforma"
            Case "V"
                xTipoDoc = "Devolução de Letra"
            Case "X"
                xTipoDoc = "Ajustamento (Débito)"
            Case "B"
                xTipoDoc = "Balanço Inicial"
            Case "D"
                xTipoDoc = "Desconto"
            Case "A"
                xTipoDoc = "Amortização/Regularização"
            Case "Y"
                xTipoDoc = "Ajustamento (Crédito)"
            Case Else
                xTipoDoc = "Desconhecido:" & zType
        End Select
    End Function

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        '--------------------------------
        ' Evento de inicialização do grid  * 
        '--------------------------------
        UltraGrid1.DisplayLayout.Bands(0).Columns("Deb").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' Money columns and Recno are right aligned; the Data column is centred.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Cred").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Saldo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        With UltraGrid1.DisplayLayout.Bands(0)
            ' Sorting indicators are turned off on both date columns, which hold date text.
            .Columns("Data").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
            .Columns("Venc").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        End With


    End Sub

    Function xPrintContaCorrenteCli()

        ' The temporary table gets a fixed name in mTempFolder, so each print replaces the
        ' previous one.
        w_file = mTempFolder + "T0000CLC"
        xCriaTempFile(w_file)
        xExtraiDados()
        ' Report Options 
        mReport = mPath8 + "CR_PCFCLC.rpt"
        ' These shared report settings are all assigned before CRPrint is shown, and the report
        ' file is checked for existence first.
        mSubRep = ""
        mSubRep2 = ""
        mPrtFilter = ""
        mSubFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Conta Letras de Cliente"

        ' Add File Physical Existence Test * 
        If System.IO.File.Exists(mReport) = False Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical, Nothing)
            Exit Function
        End If

        ' Print report with prior dialog box 
        Dim XXXX As New CRPrint
        ' CRPrint is shown modally and disposed once the dialog closes.
        Dim CRPrint1 As New CRPrint ' Carrega formulário de impressão de acordo com parâmetros * 
        CRPrint1.ShowDialog()
        CRPrint1.Dispose()
        XXXX.Dispose()


    End Function

    Function xCriaTempFile(ByRef w_file As String)

        Dim zeroField As Object
        ' Any earlier DBF and its CDX are deleted first so the table is always created with a
        ' fresh layout.
        System.IO.File.Delete(w_file + ".DBF") ' Delete file *
        System.IO.File.Delete(w_file + ".CDX")


        Dim zNum As Integer = 13
        ' The field definitions below are added between sx_CreateNew and sx_CreateExec, which then
        ' writes the table to disk.
        zeroField = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, CShort(zNum)) ' Creates file * 
        sx_CreateField("CONTA", "C", 8, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DESCR", "C", 20, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("VENC", "D", 8, 0)
        sx_CreateField("MODO", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 15, 6)
        sx_CreateField("DEB", "N", 18, 2)
        sx_CreateField("CRE", "N", 18, 2)
        ' BALANCO keeps three decimals while DEB and CRE keep two.
        sx_CreateField("BALANCO", "N", 18, 3)
        sx_CreateField("REF", "C", 35, 0)
        sx_CreateExec() ' To create / Execute file 
        sx_Close() ' To Close File 

    End Function

    Function xExtraiDados()

        Dim wIndexFile As Object
        ' Get Data for Report 
        Dim wArea As Object = XUSE(fPCFLET, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLET3"))
        ' The temporary table and the letters file are open together, and each loop pass switches
        ' areas with sx_Select to read from one and append to the other.
        mTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ' The seek must run in the letters area under the PCFLET3 order set above, which is why
        ' that area is selected again before it.
        sx_Select(CShort(wArea))
        sx_Seek(zCliCode)
        Dim tDeb As Object = 0
        mBalance = 0
        ' The client's entries are read in the same block order as xShowAccount.
        Do While sx_GetString("L_CLIENT") = zCliCode And sx_Eof() = 0
            Dim L_CLIENT = sx_GetString("L_CLIENT")
            mType = sx_GetString("L_TYPE")
            Dim docum = sx_GetString("L_DOCUM")
            Dim mModo = sx_GetString("L_MODO")
            mCambio = sx_GetDouble("L_CAMBIO")
            Dim tDeb1 = sx_GetDouble("L_VALUE")
            ' Unlike the screen, values are not rounded, and a mode other than EUR, ESC or PTS is
            ' divided by the entry's own L_CAMBIO rate.
            If mModo <> "EUR" Then
                If mModo = "ESC" Then
                    tDeb1 = tDeb1 / 200.482
                ElseIf mModo = "PTS" Then
                    tDeb1 = tDeb1 / 166.386
                Else
                    tDeb1 = tDeb1 / mCambio
                End If
            End If
            Dim zRef = sx_GetString("L_REF")
            Dim mDate As Object
            ' A date field that begins with a space counts as blank and is written as xNodate
            ' instead of being converted with CDate.
            If Mid(sx_GetString("L_ENTRY_DT"), 1, 1) = Space(1) Then
                mDate = xNodate
            Else
                mDate = CDate(xx_GetDateString("L_ENTRY_DT"))
            End If
            Dim mVencData As Object
            If Mid(sx_GetString("L_VENC_DT"), 1, 1) = Space(1) Then
                mVencData = xNodate
            Else
                mVencData = CDate(xx_GetDateString("L_VENC_DT"))
            End If
            sx_Select(CShort(mTmp))
            sx_AppendBlank()
            sx_PutString("CONTA", L_CLIENT)
            sx_PutString("NOME", zCliName)
            sx_PutString("TIPO", mType)
            Dim mDesc As Object

            ' Debit types write DEB and credit types write CRE, and each one updates the running
            ' mBalance stored in BALANCO; the groups match the screen's debit and credit sets.
            Select Case mType
                Case "L"
                    mDesc = "Letra"
                    sx_PutDouble("DEB", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance + tDeb1))
                    mBalance = mBalance + tDeb1
                Case "R"
                    mDesc = "Reforma"
                    sx_PutDouble("DEB", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance + tDeb1))
                    mBalance = mBalance + tDeb1
                Case "V"
                    mDesc = "Devolução"
                    sx_PutDouble("DEB", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance + tDeb1))
                    mBalance = mBalance + tDeb1
                Case "X"
                    mDesc = "Ajustamento"
                    sx_PutDouble("DEB", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance + tDeb1))
                    mBalance = mBalance + tDeb1
                Case "B"
                    mDesc = "Balanco Inicial"
                    sx_PutDouble("DEB", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance + tDeb1))
                    mBalance = mBalance + tDeb1
                Case "D"
                    mDesc = "Desconto"
                    sx_PutDouble("CRE", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance - tDeb1))
                    mBalance = mBalance - tDeb1
                Case "A"
                    mDesc = "Amortização"
                    sx_PutDouble("CRE", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance - tDeb1))
                    mBalance = mBalance - tDeb1
                Case "Y"
                    mDesc = "Ajustamento"
                    sx_PutDouble("CRE", tDeb1)
                    sx_PutDouble("BALANCO", (mBalance - tDeb1))
                    mBalance = mBalance - tDeb1
                ' An unknown type writes neither DEB nor CRE, leaves BALANCO empty and does not
                ' change mBalance.
                Case Else
                    mDesc = "Desconhecido:" & mType
            End Select
            sx_PutString("DESCR", mDesc)
            sx_PutString("DOCUM", docum)
            sx_PutDateString("DATA", mDate)
            sx_PutDateString("VENC", mVencData)
            sx_PutString("MODO", mModo)
            sx_PutDouble("CAMBIO", mCambio)
            sx_PutString("REF", zRef)
            tDeb = tDeb + 1
            ' The letters area must be selected again before skipping, or sx_Skip would move in
            ' the temporary table.
            sx_Select(CShort(wArea))
            sx_Skip(1)
        Loop
        sx_CloseAll()
        ' After everything is closed, the temporary table is reopened exclusively to build a tag
        ' on account, entry date and type for the report.
        Dim wTmp As Object = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        Dim wIdx As Object = sx_IndexTag(wIndexFile, "TmpCdx1", "CONTA+DTOS(DATA)+TIPO", 0, 0, "")
        sx_Close()

    End Function

    Private Sub AdicionaAjustamentoManualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdicionaAjustamentoManualToolStripMenuItem.Click
        ' This entry and the menu entries below it each open PCFXXX_Not_Implemented_Yet as a modal
        ' dialog and leave the form open.
        Dim PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
        PCFXXX_Not_Implemented_Yet.ShowDialog()
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModificaToolStripMenuItem.Click
        Dim PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
        PCFXXX_Not_Implemented_Yet.ShowDialog()
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminaToolStripMenuItem.Click
        Dim PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
        PCFXXX_Not_Implemented_Yet.ShowDialog()
    End Sub
    Private Sub DataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataToolStripMenuItem.Click
        Dim PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
        PCFXXX_Not_Implemented_Yet.ShowDialog()
    End Sub

    Private Sub LetraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LetraToolStripMenuItem.Click
        Dim PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
        PCFXXX_Not_Implemented_Yet.ShowDialog()
    End Sub

    Private Sub ReformaUmaLetraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReformaUmaLetraToolStripMenuItem.Click
        Dim PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
        PCFXXX_Not_Implemented_Yet.ShowDialog()
    End Sub

    Private Sub AmortizaUmaLetraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmortizaUmaLetraToolStripMenuItem.Click

    End Sub
End Class
