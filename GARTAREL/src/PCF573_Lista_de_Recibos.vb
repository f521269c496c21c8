' Collects a client filter, a date range and receipt-type check boxes, then copies the matching
' receipt records into a temporary indexed DBF and opens a report viewer on it. Load fills the
' client combo with codes from the client table. The client button switches the combo between a
' code list and a name list, and xPosCli turns a chosen name back into a code. Print rebuilds the
' temporary table with xCriaTempFile before xExtraiDados appends rows to it. It then sets the
' shared report variables just before CRPrint is shown.
Imports Infragistics.Win
Imports Apollo.ApolloAPI

Public Class PCF573_Lista_de_Recibos

    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 72
    Dim mTop2 As Integer = 96
    Dim mLef As Integer = 240
    ''' <summary>
    ''' With the defaults, 312 + 240 - 104 = 448, so in name mode the button moves right by the 208
    ''' pixels the combo grows.
    ''' </summary>
    Dim mRig As Integer = mWid2 + mLef - mWid1
    ''' <summary>
    ''' Path of the temporary table without an extension. xCriaTempFile and xExtraiDados both build
    ''' their file names from it.
    ''' </summary>
    Dim w_file As String


    Private Sub PCF573_Lista_de_Recibos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(mLang)
        sCliCode.Items.Clear()
        ' Loads every C_CLIENT in NORVALIA1 order. The narrow width set below marks code mode,
        ' which CliControl_Click and btnPrint_GotFocus test.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()
        sCliCode.Width = mWid1
        sRecibos.Checked = True
        sCPD.Checked = True
        sNC.Checked = True
        sLetras.Checked = True
        ' The start date defaults to the first day of the current month. The end date keeps its
        ' designer value.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dispose()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frmPrint As CRPrint
        Me.Cursor = Cursors.WaitCursor
        ' Forces the combo back to the narrow width that marks code mode before the extraction
        ' reads its text.
        sCliCode.Width = mWid1
        mPrtFilter = ""
        mRepName = "Recibos entre " + sDateFrom.Text + " e " + sDateTo.Text
        w_file = mTempFolder + "T0000573"
        ' The table must be recreated before xExtraiDados, which opens it exclusively by name and
        ' appends to it.
        xCriaTempFile(w_file)
        xExtraiDados()
        mReport = mPath8 + "CR_PCF573.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "CLIENTE"
        Me.Cursor = Cursors.Default
        ' The report file is checked only after extraction, so the temporary table is rebuilt even
        ' when the report is missing.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        frmPrint = New CRPrint
        frmPrint.ShowDialog()
        frmPrint.Dispose()

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Turns the name in the combo back into its client code. The name is padded or cut to 35
    ''' characters for the NORVALIA2 seek, so "ABC" becomes "ABC" plus 32 spaces. The method also
    ''' returns the button and combo to code-mode position and width.
    ''' </summary>
    Function xPosCli() As Object
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mValue As String
        mValue = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        sx_Seek(Mid(mValue + Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    Private Sub CliControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' The combo width is the mode flag: narrow lists client codes from NORVALIA1, wide lists
        ' names from NORVALIA2.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
        End If
        ' The list is reloaded after the width has changed, so the test below reads the new mode.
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
    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' Leaving name mode puts a client code back in the text. xExtraiDados compares the first 8
        ' characters of that text with R_CLIENT.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub
    Private Sub PCF573_Lista_de_Recibos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Any other language value leaves the designer captions unchanged.
    ''' </summary>
    Function set_prompts(ByVal mLang As String) As Object
        If mLang = "p" Then
            Me.Text = "Dranovik 2000 - Critério de Selecção"
            UltraLabel1.Text = "Lista de Recibos"
            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
            lCli.Text = "Cliente"
        ElseIf mLang = "e" Then
            Me.Text = "Dranovik 2000 - Selection Criteria"
            UltraLabel1.Text = "List of Receipts"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
        ElseIf mLang = "s" Then
            Me.Text = "Dranovik 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Lista de Ricibos de Cliente"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
        End If
    End Function
    Function xCriaTempFile(ByRef w_file As String) As Object
        Dim w_index As String

        ' Removes the old table and its index so sx_CreateNew starts from nothing.
        System.IO.File.Delete(w_file & ".DBF")
        w_index = w_file & ".CDX"
        System.IO.File.Delete(w_index)

        ' Matches the eight sx_CreateField calls below.
        Dim mFields As Integer = 8
        Dim f As Object

        f = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, CShort(mFields))
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("RECNUM", "C", 8, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateExec()
        sx_Close()
        f = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Sorts by client and then by date as yyyymmdd. xExtraiDados selects this TmpCdx1 tag
        ' before appending.
        f = sx_IndexTag(w_index, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()
    End Function

    Function xExtraiDados() As Object
        Dim mDateFrom As String
        Dim mDateTo As String
        mDateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        mDateTo = Format(sDateTo.Value, "yyyyMMdd")
        ' Builds a string of the accepted type letters. For example, Recibos plus NC gives "RC",
        ' and the InStr test below keeps a record whose R_TYPE is in it. With no box checked the
        ' string is empty and no record passes.
        Dim mTypeRCPT As String = ""
        If sRecibos.Checked Then mTypeRCPT = "R"
        If sCPD.Checked Then mTypeRCPT = mTypeRCPT + "P"
        If sNC.Checked Then mTypeRCPT = mTypeRCPT + "C"
        If sLetras.Checked Then mTypeRCPT = mTypeRCPT + "L"
        Dim n1, f1, f2, t1, dr, d1, m1, m2, T2 As Object
        f1 = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG3"))
        Dim mDataD1 As String
        mDataD1 = Format(sDateFrom.Value, "yyyyMMdd")
        t1 = sx_RecCount()
        ' Soft seek leaves the pointer on the first key at or after the start date instead of at
        ' EOF. EOF here means no record lies at or after that date.
        sx_SetSoftSeek(-1)
        sx_Seek(mDataD1)
        sx_SetSoftSeek(0)
        If sx_Eof() = -1 Then
            MsgBox("Não existem recibos para essa data")
            sx_Close()
            Exit Function
        End If
        lExtract.Visible = True
        lExtract.Refresh()
        n1 = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        f2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(f1)
        ' The first character of R_DATE is a space when the date is blank. If the first record is
        ' already past the end date, going to the bottom and skipping forces EOF so the loop never
        ' runs.
        If Mid(sx_GetString("R_DATE"), 1, 1) <> Space(1) AndAlso xx_GetDateString("R_DATE") > CDate(sDateTo.Value) Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        m1 = 0
        UltraProgressBar1.Visible = True
        ' The bar moves one step per 50 records, so 1000 records give a maximum of 20. t1 counts
        ' the whole table, which is why the bar is filled at the end.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = t1 / 50
        While sx_Eof() = 0
            m1 = m1 + 1
            If m1 Mod 50 = 0 Then
                UltraProgressBar1.Value = m1 / 50
                UltraProgressBar1.Refresh()
            End If
            mType = sx_GetString("R_TYPE")
            mDocTp = sx_GetString("R_DOC_TP")
            Dim mCliCode As Object
            Dim mDocum As Object
            Dim mDataD As Date
            Dim mNumRecibo As Object
            Dim mValor As Double

            mCliCode = sx_GetString("R_CLIENT")
            mDocum = sx_GetString("R_DOCUM")
            If Mid(sx_GetString("R_DATE"), 1, 1) = Space(1) Then
                mDataD = xNodate
            Else
                mDataD = xx_GetDateString("R_DATE")
            End If

            mNumRecibo = sx_GetString("R_RECNUM")
            mValor = sx_GetDouble("R_AMOUNT")
            ' R_DOC_TP "C" records are stored as negative amounts, so report totals net them out.
            If mDocTp = "C" Then mValor = mValor * -1
            dr = True
            ' Only the first 8 characters of the combo are compared, matching the 8-character
            ' CLIENTE field. An empty combo accepts every client.
            If sCliCode.Text <> "" AndAlso mCliCode <> Mid(sCliCode.Text, 1, 8) Then dr = False
            If InStr(mTypeRCPT, mType) <= 0 Then dr = False

            If dr = True Then
                sx_Select(n1)
                sx_Seek(mCliCode)
                ' A client missing from NORVALIA1 gets a blank name instead of stopping the row.
                If sx_Eof() = 0 Then
                    d1 = sx_GetString("C_NAME")
                Else
                    d1 = ""
                End If
                sx_Select(f2)
                sx_AppendBlank()
                sx_PutString("TIPO", mType)
                sx_PutString("CLIENTE", mCliCode)
                sx_PutString("NOME", d1)
                sx_PutString("DOCUM", mDocum)
                sx_PutDateString("DATA", mDataD)
                ' Zero-pads the month into "year/MM", so month 3 gives "/03" and month 11 gives
                ' "/11".
                If mDataD.Month < 10 Then
                    m2 = mDataD.Year & "/0" & mDataD.Month
                Else
                    m2 = mDataD.Year & "/" & mDataD.Month
                End If

                sx_PutString("MES", m2)
                sx_PutString("RECNUM", mNumRecibo)
                sx_PutDouble("VALOR", mValor)
            End If

            ' The skip must run on the receipts work area. When the next record is dated past the
            ' end, the loop ends by forcing EOF.
            sx_Select(f1)
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("R_DATE"), 1, 1) = Space(1) Then
                    mDataD = xNodate
                Else
                    mDataD = xx_GetDateString("R_DATE")
                End If
                If mDataD > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While

        ' Closes the receipts, client and temporary tables, releasing the exclusive open on the
        ' temporary file before the report uses it.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function
End Class
