' Builds a selection form for a report of received payments (collections), then extracts the
' matching receipt records into a temporary table for the report viewer. Client and salesperson
' combos each switch between a code mode and a name mode. The combo's Width is the mode flag:
' mWid1 means codes, mWid2 means names. Printing first recreates the temporary DBF and its index
' in xCriaTempFile, then fills it in xExtraiDados, then sets the shared report globals and opens
' CRPrint modally. The two steps must run in that order because both use the w_file path set in
' btnPrint_Click.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports Infragistics.Win
Imports System.Windows.Forms
Imports Apollo.ApolloAPI

Public Class PCF572_Lista_de_Cobranças
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 72
    Dim mTop2 As Integer = 96
    Dim mLef As Integer = 240
    ''' <summary>
    ''' The arrow button's X position when a combo is widened to name mode. With 312 + 240 - 104 =
    ''' 448, the button sits just past the right edge of the 312-pixel combo.
    ''' </summary>
    Dim mRig As Integer = mWid2 + mLef - mWid1
    Dim w_file As String

    Private Sub PCF572_Lista_de_Cobranças_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The combos start in code mode, listing C_CLIENT values by the NORVALIA1 tag and A_CODE
        ' values by the PCFVEN1 tag.
        Call set_prompts(mLang)

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        sRecibos.Checked = True
        sCPD.Checked = True
        sNC.Checked = True
        sLetras.Checked = True
        ' The start date defaults to day 1 of the current month. The four document-type boxes
        ' start checked, so every type is extracted unless the user clears some.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        mPrtFilter = ""
        mRepName = "Cobranças entre " & sDateFrom.Text & " e " & sDateTo.Text

        ' The path without an extension is passed on; xCriaTempFile adds ".DBF" and ".CDX".
        w_file = mTempFolder & "T0000572"
        xCriaTempFile(w_file)

        ' Extraction runs before the report file check below, so the temporary table is filled
        ' even if the report then turns out to be missing.
        Call xExtraiDados()

        mReport = mPath8 & "CR_PCF572.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "TIPO"

        Me.Cursor = Cursors.Default

        ' When the report is missing, this form stays open after the message; only a successful
        ' viewer session disposes it.
        If Not File.Exists(mReport) Then                                'Tests whether Report Exists
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim pForm As New CRPrint
        pForm = New CRPrint
        pForm.ShowDialog()
        pForm.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Turns the name typed or picked in name mode back into a client code, and returns the combo
    ''' and its button to code-mode size and position.
    ''' </summary>
    Function xPosCli()

        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim wCli As String = sCliCode.Text

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name is padded or cut to exactly 35 characters before the seek on NORVALIA2.
        sx_Seek(Mid(wCli & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Finds the salesperson whose A_NAME equals the trimmed combo text and puts its A_CODE in the
    ''' combo, or an empty string when none matches.
    ''' </summary>
    Function xPosVend()

        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        Dim wVendedor As String

        Dim mVend As String = Trim(sVendCode.Text)
        Dim wQuote As String = "'"
        ' Double quotes delimit the locate expression when the name contains an apostrophe, so a
        ' name with an apostrophe does not end the string literal early.
        If InStr(mVend, "'") > 0 Then wQuote = """"
        XUSE(fPCFVEN, "SHARE")
        If sx_Locate("A_NAME = " & wQuote & mVend & wQuote, 0, 0) Then
            wVendedor = sx_GetString("A_CODE")
        Else
            wVendedor = ""
        End If
        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = wVendedor
        sVendCode.Refresh()

    End Function

    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        ' The first click widens the combo into name mode. A second click resolves the chosen name
        ' to a code, which also narrows the combo back to mWid1. The list below is then rebuilt
        ' for whichever mode results.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            Call xPosVend()
        End If

        'Fill the combo with the data needes

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            ' Names are listed without setting a tag order first, unlike the code list.
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            ' Resolving the name narrows the combo, so the list is rebuilt with codes, and focus
            ' moves on to the salesperson field.
            Call xPosCli()
            sVendCode.Focus()
        End If

        'Fill the combo with the data needes

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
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
        ' Leaving the client field while it is in name mode resolves the name first, so the filter
        ' always sees a code.
        If sCliCode.Width = mWid2 Then Call xPosCli()
    End Sub

    Private Sub btnPrint_GotFocus(sender As Object, e As EventArgs) Handles btnPrint.GotFocus
        ' Entering Print resolves any combo still in name mode, so xExtraiDados compares codes,
        ' not names.
        If sCliCode.Width = mWid2 Then Call xPosCli()
        If sVendCode.Width = mWid2 Then Call xPosVend()
    End Sub

    Private Sub PCF572_Lista_de_Cobranças_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets captions for "p", "e" or "s"; any other value leaves the captions set in the designer.
    ''' </summary>
    Function set_prompts(mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Critério de Selecção"
            UltraLabel1.Text = "Lista de Cobranças"
            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"

            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"

        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Selection Criteria"
            UltraLabel1.Text = "List of Received Payments"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"

            lCli.Text = "Client"
            lVend.Text = "Salesperson"

        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Lista de Pagos de Cliente"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"

            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"

        End If
    End Function

    ''' <summary>
    ''' The ByRef parameter hides the class field of the same name inside this method.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        ' W_FILE = TEMPORARY FILE NAME 

        '------------ Deletes existing file copies ----------------------

        '-- Database and index files

        File.Delete(w_file & ".DBF")
        Dim wCDX As String = w_file & ".CDX"
        File.Delete(wCDX)

        '------------ Creates the temporary files -----------------------

        '-- Creates temporary file structure

        Dim x_Erase As Integer = 16   'OVERWRITE ANY EXISTING DUMMY FILE COPIES (16)

        Dim rc As Object = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, x_Erase)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("DOCUM", "C", 12, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("DATA_PAG", "D", 8, 0)
        sx_CreateField("MES_PAG", "C", 7, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("BANK", "C", 8, 0)
        sx_CreateField("RECNUM", "C", 8, 0)
        sx_CreateField("REF", "C", 225, 0)
        sx_CreateField("DESCR", "C", 30, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("DESC", "N", 12, 2)
        sx_CreateExec()
        sx_Close()

        '-- Creates temporary index (Cliente + Data)

        Call sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' DTOS turns DATA into yyyymmdd text, so the tag sorts by client code and then by date
        ' within each client.
        Call sx_IndexTag(wCDX, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()


    End Function

    ''' <summary>
    ''' Walks the receipts table from the start date onward and applies the user's filters. Each
    ''' passing record is copied into the temporary table with the client name looked up from
    ''' NORVALIA1.
    ''' </summary>
    Function xExtraiDados()

        Dim xf As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim xt As String = Format(sDateTo.Value, "yyyyMMdd")

        ' Builds a string of the selected type letters for the InStr test below. For example, with
        ' Recibos and NC checked it is "RC", so a record of type "P" gives InStr = 0 and is
        ' skipped.
        Dim DocumC As String = ""
        If sRecibos.Checked = True Then DocumC = "R"
        If sCPD.Checked = True Then DocumC = DocumC & "P"
        If sNC.Checked = True Then DocumC = DocumC & "C"
        If sLetras.Checked = True Then DocumC = DocumC & "L"

        Dim wArqRec = XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC5"))
        Dim wKey As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim W_RECS As Object = sx_RecCount()
        ' Soft seek is on only for this seek, so the pointer lands on the first key at or after
        ' the start date, even if no record has that exact date. Eof here means nothing is on or
        ' after that date.
        sx_SetSoftSeek(-1)
        Call sx_Seek(wKey)
        sx_SetSoftSeek(0)
        If sx_Eof() = -1 Then
            MsgBox("Não existem cobranças para essa data")
            sx_Close()
            Exit Function
        End If

        lExtract.Visible = True
        lExtract.Refresh()

        Dim wArqCli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' The temporary table, created and indexed just before, is opened exclusively as a third
        ' work area alongside the receipts and clients tables.
        Dim wArqTmp As Integer = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(wArqRec)

        Dim nCont As Integer = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' Maximum is based on the whole table's record count, not just the date range, and the bar
        ' moves once every 50 records. For example, 12,000 records give a Maximum of 240, and
        ' record 100 sets the value to 2.
        UltraProgressBar1.Maximum = W_RECS / 50
        Do While sx_Eof() = 0
            nCont = nCont + 1
            If nCont Mod 50 = 0 Then
                UltraProgressBar1.Value = nCont / 50
                UltraProgressBar1.Refresh()
            End If


            mType = sx_GetString("R_TYPE")
            Dim _wCliRec As String = sx_GetString("R_CLIENT")
            Dim _wDocum As String = sx_GetString("R_DOCUM")

            Dim wEntry_dt As Date
            ' A leading space marks a blank date field, which is replaced by xNodate instead of
            ' being parsed.
            If Mid(sx_GetString("R_ENTRY_DT"), 1, 1) = Space(1) Then
                wEntry_dt = xNodate
            Else
                wEntry_dt = xx_GetDateString("R_ENTRY_DT")
            End If

            Dim wVenc_dt As Date
            If Mid(sx_GetString("R_VENC_DT"), 1, 1) = Space(1) Then
                wVenc_dt = xNodate
            Else
                wVenc_dt = xx_GetDateString("R_VENC_DT")
            End If

            mVend = sx_GetString("R_VEND")
            mBank = sx_GetString("R_BANK")
            mVend = sx_GetString("R_VEND")
            Dim mReferencia As String = sx_GetString("R_REF")
            Dim mRecNum As String = sx_GetString("R_RECNUM")
            Dim mValue As Double = sx_GetDouble("R_VALUE")
            Dim mDesc As Double = sx_GetDouble("R_DESC")
            Dim _passou As Boolean = True
            If wEntry_dt > CDate(sDateTo.Value) Then _passou = False

            If Trim(sCliCode.Text) <> "" Then
                ' Only the first 8 characters of the combo are compared, the width of a client
                ' code. The salesperson test below uses 4, the width of VEND.
                If _wCliRec <> Mid(sCliCode.Text, 1, 8) Then _passou = False
            End If

            If Trim(sVendCode.Text) <> "" Then
                If mVend <> Mid(sVendCode.Text, 1, 4) Then _passou = False
            End If

            ' With the pre-dated option on, cheques ("P") and bills ("L") whose due date is after
            ' the end date are left out.
            If mType = "P" And sExcluiPreDatados.Checked = True Then
                If wVenc_dt > sDateTo.Value Then _passou = False
            End If

            If mType = "L" And sExcluiPreDatados.Checked = True Then
                If wVenc_dt > sDateTo.Value Then _passou = False
            End If

            Dim pos As Integer = InStr(DocumC, mType)
            If pos <= 0 Then _passou = False

            If _passou = True Then

                ' Get Client Name
                sx_Select(wArqCli)
                ' NORVALIA1 is the current order on the clients area, so this is a seek by client
                ' code. A missing client gives an empty name instead of stopping the write.
                sx_Seek(_wCliRec)
                Dim w_Nome As String
                If sx_Eof() = 0 Then
                    w_Nome = sx_GetString("C_NAME")
                Else
                    w_Nome = ""
                End If

                ' Write Infomation           
                sx_Select(wArqTmp)
                sx_AppendBlank()
                sx_PutString("TIPO", mType)
                sx_PutString("CLIENTE", _wCliRec)
                sx_PutString("NOME", w_Nome)
                sx_PutString("DOCUM", _wDocum)
                sx_PutDateString("DATA", wEntry_dt)
                Dim mes As String
                If wEntry_dt.Month < 10 Then
                    ' MES holds the year, a slash and a two-digit month. For example, month 3
                    ' gives "/03" after the year and month 11 gives "/11", so the text sorts in
                    ' month order.
                    mes = wEntry_dt.Year & "/0" & wEntry_dt.Month
                Else
                    mes = wEntry_dt.Year & "/" & wEntry_dt.Month
                End If
                sx_PutString("MES", mes)
                sx_PutDateString("DATA_PAG", wVenc_dt)
                If wVenc_dt.Month < 10 Then
                    mes = wVenc_dt.Year & "/0" & wVenc_dt.Month
                Else
                    mes = wVenc_dt.Year & "/" & wVenc_dt.Month
                End If
                sx_PutString("MES_PAG", mes)
                sx_PutString("VEND", mVend)
                sx_PutString("BANK", mBank)
                sx_PutString("REF", mReferencia)
                sx_PutString("RECNUM", mRecNum)
                ' VALOR holds the value plus the discount, and the discount is kept separately in
                ' DESC.
                sx_PutDouble("VALOR", mValue + mDesc)
                sx_PutDouble("DESC", mDesc)
            End If

            sx_Select(wArqRec)
            sx_Skip(1)
            ' Looks ahead at the next record's entry date. If it is after the end date, GoBottom
            ' followed by Skip(1) forces Eof, so the scan ends there instead of reading the rest
            ' of the table.
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("R_ENTRY_DT"), 1, 1) = Space(1) Then
                    wEntry_dt = xNodate
                Else
                    wEntry_dt = xx_GetDateString("R_ENTRY_DT")
                End If
                If wEntry_dt > CDate(sDateTo.Value) Then 'garante que não processa mais records 
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        ' Closes the receipts, clients and temporary work areas together before the bar is shown
        ' as full.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

End Class
