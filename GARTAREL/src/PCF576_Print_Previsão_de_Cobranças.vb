''' <summary>
''' Forecasts unpaid receivables and prints them as a one-record summary or as a list with one line
''' per document. Each unpaid balance goes into a bucket: already overdue, one of six
''' Monday-to-Sunday weeks, or everything later. The bucket start dates mDFr1 to mDFr99 are set by
''' sInicio_ValueChanged and the fixed term mDays by the trackbar. Both are read by btnCalc_Click
''' and xGravaDadosDet, which walk the documents table by status and type in the same way.
''' btnCalc_Click shows the totals and is what enables the two print buttons. Each print handler
''' builds a temporary DBF, fills it, then shows CRPrint. The client combo can switch between a list
''' of codes and a list of names, and xPosCli turns a chosen name back into a code before the
''' filters compare it.
''' </summary>
Public Class PCF576_Print_Previsão_de_Cobranças
    ''' <summary>
    ''' Path of the temporary table, without extension. Each print handler sets it before building
    ''' the table, and xGravaDadosSum and xGravaDadosDet open the table through this field, so it
    ''' must be set before either runs.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Totals per bucket. 0 holds due dates before mDFr1, 1 to 6 hold the six weeks, and 99 holds
    ''' everything from mDFr99 on. btnCalc_Click and xGravaDadosDet both reset and refill them, so
    ''' they hold the figures of whichever ran last.
    ''' </summary>
    Dim mAccum0, mAccum1, mAccum2, mAccum3, mAccum4, mAccum5, mAccum6, mAccum99 As Double
    ''' <summary>
    ''' Monday that starts each bucket, one week apart, with mDFr99 six weeks after mDFr1. A bucket
    ''' runs from its own date up to, but not including, the next one.
    ''' </summary>
    Dim mDFr1, mDFr2, mDFr3, mDFr4, mDFr5, mDFr6, mDFr99 As Date
    ''' <summary>
    ''' Fixed payment term in days. It is used only when sPrazo is on index 1, where the due date is
    ''' the invoice date plus mDays.
    ''' </summary>
    Dim mDays As Integer
    ''' <summary>
    ''' Layout of the client combo and its toggle button: the mWid1/mLef1 values for code mode and
    ''' the mWid2/mLef2 values for name mode. Both layouts leave an 8-pixel gap: 384+104=488 against
    ''' 496, and 384+304=688 against 696.
    ''' </summary>
    Dim mTop As Integer = 88
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 384
    Dim mLef1B As Integer = 496
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 384
    Dim mLef2B As Integer = 696

    Private Sub PCF576_Print_Previsão_de_Cobranças_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the salesman grid with code and name from fPCFVEN in table order. w_ind advances
        ' with each record so each record gets its own row, and MaxVisible is set to the record
        ' count.
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim w_recs = Apollo.ApolloAPI.sx_RecCount()
        sVend.MaxVisible = w_recs
        Call Apollo.ApolloAPI.sx_GoTop()
        Dim w_ind = 0
        While Apollo.ApolloAPI.sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(w_ind, 0) = Apollo.ApolloAPI.sx_GetString("A_CODE")
            sVend.ItemText(w_ind, 1) = Apollo.ApolloAPI.sx_GetString("A_NAME")
            w_ind = w_ind + 1
            Call Apollo.ApolloAPI.sx_Skip(1)
        End While
        Call Apollo.ApolloAPI.sx_Close()
        ' The client combo starts in code mode, listing C_CLIENT values in NORVALIA1 order.
        ' CliControl_Click and xPosCli switch it between modes.
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        Call Apollo.ApolloAPI.sx_GoTop()
        While Apollo.ApolloAPI.sx_Eof() = 0
            sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT"))
            Call Apollo.ApolloAPI.sx_Skip(1)
        End While
        Call Apollo.ApolloAPI.sx_Close()
        ' The bucket dates mDFr1 to mDFr99 are computed only in sInicio_ValueChanged, so the start
        ' date must have gone through that handler before a calculation gives meaningful buckets.
        sInicio.Value = Today
        lExtract.Visible = False
        ' Printing is enabled only by btnCalc_Click, because the summary writes the dates and
        ' totals left by the last calculation.
        btnPrintSum.Enabled = False
        btnPrintDet.Enabled = False
        ' Index 0 means the agreed term on each document. The trackbar and mDays start at 60 days,
        ' ready for index 1.
        sPrazo.CheckedIndex = 0
        TrackBar1.Value = 60
        mDays = 60

        Dim w_text = ""
        w_text = w_text & "Este programa cálcula os valores a Receber para a seis semanas seguintes à da data indicada pelo operador." & vbNewLine & vbNewLine
        w_text = w_text & "As semanas são automaticamente seleccionadas pelo sistema e vão de Segunda a Domingo." & vbNewLine & vbNewLine
        w_text = w_text & "O programa faz os cálculo com base nos prazos acordados. No entanto, o operador pode escolher um prazo fixo para todas as Faturas." & vbNewLine & vbNewLine
        w_text = w_text & "Os dados no ecrã podem ser impressos usando a opção Imprime Sumário." & vbNewLine & vbNewLine
        w_text = w_text & "Um mapa detalhado de Contas a Receber pode ser igualmente impresso usando a opção Imprime Detalhe." & vbNewLine & vbNewLine
        w_text = w_text & "Nota - Contas a Receber com data anterior a 1 de Janeiro de 2003 não são considerados por este programa." & vbNewLine & vbNewLine
        w_text = w_text & "Valores inferiores a 5 cêntimos (normalmente devidos a diferenças de arredondamentos) também não são considerados."
        Label6.Text = w_text

        ' All eight week checkboxes start ticked, so the detail list includes every bucket until
        ' the operator clears some. cb0 is the overdue bucket and cb7 the later bucket.
        cb0.Checked = True
        cb1.Checked = True
        cb2.Checked = True
        cb3.Checked = True
        cb4.Checked = True
        cb5.Checked = True
        cb6.Checked = True
        cb7.Checked = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' The seeks treat the PCFFCTA key as status followed by type. If a seek on "B" alone
        ' reaches end of file, no document with status B exists and the handler stops; sx_Eof
        ' returns -1 (True) in that case.
        DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCTA"))
        Call Apollo.ApolloAPI.sx_Seek("B")
        If Apollo.ApolloAPI.sx_Eof() = -1 Then
            Call Apollo.ApolloAPI.sx_Close()
            MsgBox("Não existem Contas a Receber", vbExclamation)
            Exit Sub
        End If
        lExtract.Visible = True
        Label5.Visible = True
        lExtract.Refresh()
        Dim w_reccount = 0
        mAccum0 = 0
        mAccum1 = 0
        mAccum2 = 0
        mAccum3 = 0
        mAccum4 = 0
        mAccum5 = 0
        mAccum6 = 0
        mAccum99 = 0
        ' Three passes, one per type: F, then C, then D. Each pass seeks the first record with
        ' status B and that type, and reads only while both still match, so other statuses and
        ' types are never visited.
        Dim w_type = "F"
        For w_count = 1 To 3
            Call Apollo.ApolloAPI.sx_Seek("B" & w_type)
            While Apollo.ApolloAPI.sx_GetString("F_STATUS") = "B" And Apollo.ApolloAPI.sx_GetString("F_TYPE") = w_type And Not Apollo.ApolloAPI.sx_Eof()

                w_reccount = w_reccount + 1
                ' The document number is shown every 50 records, on the 50th, the 100th and so on,
                ' so the label changes without slowing the loop on every record.
                If w_reccount Mod 50 = 0 Then
                    Label5.Text = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                    Label5.Refresh()
                End If
                mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")
                mStatus = Apollo.ApolloAPI.sx_GetString("F_STATUS")
                Dim mCliCode = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
                mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")
                Dim mTotal = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ")
                Dim mPago = Apollo.ApolloAPI.sx_GetDouble("F_RECVD")
                ' Type C amounts are negated so they reduce the totals. A total of 100 with 40
                ' received gives mTotal -100, mPago -40 and mResta -60.
                If mType = "C" Then
                    mTotal = mTotal * -1
                    mPago = mPago * -1
                End If
                Dim mResta = mTotal - mPago
                Dim w_ok As Boolean = True
                ' A balance strictly between -0.05 and 0.05 is skipped; a balance of exactly 0.05
                ' or -0.05 is kept.
                If mResta > -0.05 And mResta < 0.05 Then
                    w_ok = False
                End If
                ' The salesman filter compares F_VEND with the first 4 characters of the grid edit
                ' text. The client filter compares F_CLIENT with the first 8 characters of the
                ' combo text, which xPosCli keeps as a code. A blank filter lets every document
                ' through, and only EUR documents are counted.
                If Trim(sVend.EditText) <> "" Then
                    If mVend <> Mid(sVend.EditText, 1, 4) Then
                        w_ok = False
                    End If
                End If
                If Trim(sCliCode.Text) <> "" Then
                    If mCliCode <> Mid(sCliCode.Text, 1, 8) Then
                        w_ok = False
                    End If
                End If
                If Apollo.ApolloAPI.sx_GetString("F_MOEDA") <> "EUR" Then
                    w_ok = False
                End If

                If w_ok = True Then
                    Dim mData As Date
                    mData = xx_GetDateString("F_INV_DT")
                    Dim mDatavenc As New Date
                    ' Under agreed terms, type C is due on its invoice date and the other types on
                    ' F_PREV_DT. Under a fixed term, every type is due mDays after its invoice
                    ' date, for example 60 days.
                    If sPrazo.CheckedIndex = 0 Then
                        If mType = "C" Then
                            mDatavenc = xx_GetDateString("F_INV_DT")
                        Else
                            mDatavenc = xx_GetDateString("F_PREV_DT")
                        End If
                    Else
                        mDatavenc = DateAdd(DateInterval.Day, mDays, mData)
                    End If

                    ' Buckets include their start date and exclude the next one, so a due date
                    ' equal to mDFr2 goes to bucket 2, not bucket 1. The year test sits only on
                    ' the overdue branch: a due date in 2002 or earlier fails it, and while mDFr1
                    ' is later it fails every other branch too, so it is counted nowhere.
                    If mDatavenc.Year > 2002 And mDatavenc < mDFr1 Then ' Nao considera Faturas anteriores a 2003
                        mAccum0 = mAccum0 + mResta
                    ElseIf mDatavenc >= mDFr1 And mDatavenc < mDFr2 Then
                        mAccum1 = mAccum1 + mResta
                    ElseIf mDatavenc >= mDFr2 And mDatavenc < mDFr3 Then
                        mAccum2 = mAccum2 + mResta
                    ElseIf mDatavenc >= mDFr3 And mDatavenc < mDFr4 Then
                        mAccum3 = mAccum3 + mResta
                    ElseIf mDatavenc >= mDFr4 And mDatavenc < mDFr5 Then
                        mAccum4 = mAccum4 + mResta
                    ElseIf mDatavenc >= mDFr5 And mDatavenc < mDFr6 Then
                        mAccum5 = mAccum5 + mResta
                    ElseIf mDatavenc >= mDFr6 And mDatavenc < mDFr99 Then
                        mAccum6 = mAccum6 + mResta
                    ElseIf mDatavenc >= mDFr99 Then
                        mAccum99 = mAccum99 + mResta

                    End If

                End If
                Call Apollo.ApolloAPI.sx_Skip(1)
            End While
            ' Moves F to C and C to D for the next pass; after D the loop ends.
            If w_type = "F" Then
                w_type = "C"
            ElseIf w_type = "C" Then
                w_type = "D"
            End If
        Next

        ' All work areas are closed before the on-screen totals are written.
        Call Apollo.ApolloAPI.sx_CloseAll()
        sR0.Text = Format(mAccum0, "###,##0.00")
        sR1.Text = Format(mAccum1, "###,##0.00")
        sR2.Text = Format(mAccum2, "###,##0.00")
        sR3.Text = Format(mAccum3, "###,##0.00")
        sR4.Text = Format(mAccum4, "###,##0.00")
        sR5.Text = Format(mAccum5, "###,##0.00")
        sR6.Text = Format(mAccum6, "###,##0.00")
        sR99.Text = Format(mAccum99, "###,##0.00")
        ' The grand total adds all eight buckets, so it equals the sum of sR0 through sR99.
        Dim w_tot = mAccum0 + mAccum1 + mAccum2 + mAccum3 + mAccum4 + mAccum5 + mAccum6 + mAccum99
        sRTot.Text = Format(w_tot, "###,##0.00")
        btnPrintSum.Enabled = True
        btnPrintDet.Enabled = True
        Label5.Text = "Completo"
        Label5.Refresh()
    End Sub

    Private Sub btnPrintSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintSum.Click
        Me.Cursor = Cursors.WaitCursor

        mPrtFilter = ""
        If Trim(sVend.EditText) = "" Then
            mRepName = "Previsão de Cobranças"
        Else
            mRepName = "Previsão de Cobranças para o Vendedor " & Trim(sVend.EditText)
        End If

        ' The temporary table is rebuilt and filled before the report file is checked. If the
        ' report is missing, the handler stops with the table already written.
        w_file = mTempFolder & "T0000576"
        xCriaTempFileSum(w_file)
        xGravaDadosSum()
        mReport = mPath8 & "CR_PCF576.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""

        If System.IO.File.Exists(mReport) = False Then
            Me.Cursor = Cursors.Default
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Two CRPrint instances are created, but only frm is shown, modally; both are disposed
        ' once it closes. The report name, path, filter and sort values are assigned above, before
        ' the form opens.
        Dim cp As New CRPrint
        Dim frm As New CRPrint
        frm.ShowDialog()
        frm.Dispose()
        cp.Dispose()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Recreates the summary temporary table from scratch. The old .DBF and .CDX are deleted first,
    ''' and File.Delete does nothing when a file is absent, so the first run also works. The
    ''' structure is then defined and built by sx_CreateExec.
    ''' </summary>
    Function xCriaTempFileSum(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        ' w_recs is passed to sx_CreateNew and equals the 18 sx_CreateField calls below, so the
        ' two must change together.
        Dim w_recs = 18
        Dim wRetVal = Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_recs)

        Call Apollo.ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        Call Apollo.ApolloAPI.sx_CreateField("VENDNM", "C", 40, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA1", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA2", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA3", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA4", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA5", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA6", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA99", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM0", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM1", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM2", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM3", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM4", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM5", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM6", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ACCUM99", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("OBS", "C", 50, 0)
        Call Apollo.ApolloAPI.sx_CreateExec()
        Call Apollo.ApolloAPI.sx_Close()

    End Function

    Function xGravaDadosSum()
        Dim mVendNm
        If Trim(sVend.EditText) = "" Then
            mVendNm = "Todos os Vendedores"
        Else
            DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
            Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFVEN1"))
            Call Apollo.ApolloAPI.sx_Seek(sVend.EditText)
            If Apollo.ApolloAPI.sx_Eof() = False Then
                mVendNm = Apollo.ApolloAPI.sx_GetString("A_NAME")
            Else
                mVendNm = ""
            End If
            Call Apollo.ApolloAPI.sx_Close()
        End If
        ' Opens the table exclusively under the alias Temp, using the path btnPrintSum_Click set
        ' in w_file just before.
        Dim wRetVal = Apollo.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call Apollo.ApolloAPI.sx_AppendBlank()
        Call Apollo.ApolloAPI.sx_PutString("VEND", sVend.EditText)
        Call Apollo.ApolloAPI.sx_PutString("VENDNM", mVendNm)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA1", mDFr1)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA2", mDFr2)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA3", mDFr3)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA4", mDFr4)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA5", mDFr5)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA6", mDFr6)
        Call Apollo.ApolloAPI.sx_PutDateString("DATA99", mDFr99)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM0", mAccum0)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM1", mAccum1)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM2", mAccum2)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM3", mAccum3)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM4", mAccum4)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM5", mAccum5)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM6", mAccum6)
        Call Apollo.ApolloAPI.sx_PutDouble("ACCUM99", mAccum99)
        ' OBS records which term mode produced the figures, including mDays when the term is
        ' fixed.
        If sPrazo.CheckedIndex = 0 Then
            Call Apollo.ApolloAPI.sx_PutString("OBS", "Prazo acordado")
        ElseIf sPrazo.CheckedIndex = 1 Then
            Call Apollo.ApolloAPI.sx_PutString("OBS", "Prazo de Pagamento constante de  " & mDays & " dias")

        End If
        Call Apollo.ApolloAPI.sx_Commit()

        ' Closes the temporary table and every other open work area before returning.
        Call Apollo.ApolloAPI.sx_CloseAll()
    End Function
    ''' <summary>
    ''' Recreates the detail temporary table the same way as xCriaTempFileSum, with one record per
    ''' listed document. Here w_recs equals its 21 fields.
    ''' </summary>
    Function xCriaTempFileDet(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        Dim w_recs = 21
        Dim wRetVal = Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_recs)

        Call Apollo.ApolloAPI.sx_CreateField("XVEND_NM", "C", 40, 0)
        Call Apollo.ApolloAPI.sx_CreateField("INICIO", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("TIPO", "C", 1, 0)
        Call Apollo.ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        Call Apollo.ApolloAPI.sx_CreateField("VEND_NM", "C", 40, 0)
        Call Apollo.ApolloAPI.sx_CreateField("CLIENT", "C", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("CLI_NM", "C", 40, 0)
        Call Apollo.ApolloAPI.sx_CreateField("CLI_TEL", "C", 20, 0)
        Call Apollo.ApolloAPI.sx_CreateField("CLI_CON", "C", 40, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DOCNUM", "C", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("PRAZO", "N", 3, 0)
        Call Apollo.ApolloAPI.sx_CreateField("VENC_DT", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateField("SEMANA", "C", 1, 0)
        Call Apollo.ApolloAPI.sx_CreateField("XSEMANA", "C", 40, 0)
        Call Apollo.ApolloAPI.sx_CreateField("VALOR", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("PAGO", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("RESTA", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ULT_TIP", "C", 1, 0)
        Call Apollo.ApolloAPI.sx_CreateField("ULT_VAL", "N", 12, 2)
        Call Apollo.ApolloAPI.sx_CreateField("ULT_DT", "D", 8, 0)
        Call Apollo.ApolloAPI.sx_CreateExec()
        Call Apollo.ApolloAPI.sx_Close()

    End Function

    ''' <summary>
    ''' Recomputes the bucket totals while appending one record for each qualifying document whose
    ''' week checkbox is ticked. It makes the same F, C, D passes with the same filters as
    ''' btnCalc_Click, but drops due dates in 2002 or earlier outright. It also adds salesman name,
    ''' client phone and contact, and the client's last receipt. Several tables stay open at once,
    ''' and each is selected by the number XUSE or sx_Use returned for it.
    ''' </summary>
    Function xGravaDadosDet()
        lExtract.Visible = True
        Label5.Visible = True
        lExtract.Refresh()

        Dim w_reccount = 0
        mAccum0 = 0
        mAccum1 = 0
        mAccum2 = 0
        mAccum3 = 0
        mAccum4 = 0
        mAccum5 = 0
        mAccum6 = 0
        mAccum99 = 0
        Dim mVendNm, w, mNomeVend
        If Len(Trim(sVend.EditText)) = 0 Then
            mVendNm = "Todos os Vendedores"
        Else
            w = DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
            Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFVEN1"))
            Call Apollo.ApolloAPI.sx_Seek(Trim(sVend.EditText))
            If Apollo.ApolloAPI.sx_Eof() = False Then
                mVendNm = Trim(sVend.EditText) & " - " & Apollo.ApolloAPI.sx_GetString("A_NAME")
            Else
                mNomeVend = Trim(sVend.EditText)
                mVendNm = Trim(sVend.EditText)
            End If
            Call Apollo.ApolloAPI.sx_Close()
        End If

        ' Work areas: w1 is documents, w salesmen, w3 clients, w4 receipts and wUse the temporary
        ' table. The last one opened is current, so w1 is selected before the first seek.
        Dim w1 = DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCTA"))
        w = DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFVEN1"))
        Dim w3 = DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        Dim w4 = DranovikX.XUSE(Dranovik1.fPCFREC, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC7"))

        Dim wUse = Apollo.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call Apollo.ApolloAPI.sx_Select(w1)
        Call Apollo.ApolloAPI.sx_Seek("B")
        Dim w_type = "F"

        For w_count = 1 To 3
            Call Apollo.ApolloAPI.sx_Seek("B" & w_type)

            While Apollo.ApolloAPI.sx_GetString("F_STATUS") = "B" And Apollo.ApolloAPI.sx_GetString("F_TYPE") = w_type And Not Apollo.ApolloAPI.sx_Eof()
                w_reccount = w_reccount + 1
                If w_reccount Mod 50 = 0 Then
                    Label5.Text = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                    Label5.Refresh()
                End If
                mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")
                Dim mDocNum = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                Dim mCliCode = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
                Dim mCliName = Apollo.ApolloAPI.sx_GetString("F_NAME")
                mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")
                Dim mTotal = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ")
                Dim mPago = Apollo.ApolloAPI.sx_GetDouble("F_RECVD")
                If mType = "C" Then
                    mTotal = mTotal * -1
                    mPago = mPago * -1
                End If
                Dim mResta = mTotal - mPago
                Dim mData1 As Date = xx_GetDateString("F_INV_DT")
                Dim mDatavenc As New Date
                If sPrazo.CheckedIndex = 0 Then
                    If mType = "C" Then
                        mDatavenc = xx_GetDateString("F_INV_DT")
                    Else
                        mDatavenc = xx_GetDateString("F_PREV_DT")
                    End If
                Else

                    mDatavenc = DateAdd(DateInterval.Day, mDays, mData1)

                End If
                Dim w_ok As Boolean = True
                ' The detail list drops anything within 5 cents of zero, so a 0.05 balance is kept
                ' here, as in Calc.
                If mResta > -0.05 And mResta < 0.05 Then w_ok = False
                If sVend.EditText <> "" Then
                    If mVend <> Mid(sVend.EditText, 1, 4) Then
                        w_ok = False
                    End If
                End If
                If Trim(sCliCode.Text) <> "" Then
                    If mCliCode <> Mid(sCliCode.Text, 1, 8) Then
                        w_ok = False
                    End If
                End If
                If Apollo.ApolloAPI.sx_GetString("F_MOEDA") <> "EUR" Then
                    w_ok = False
                End If
                ' Unlike btnCalc_Click, due dates in 2002 or earlier are rejected here before
                ' bucketing, so they never reach mAccum0.
                If mDatavenc.Year <= 2002 Then ' nao considerar datas anterior a 2003
                    w_ok = False
                End If
                If w_ok = True Then
                    ' A blank salesman code is written as "----". Otherwise the name is looked up,
                    ' with a fixed text when the code is not in fPCFVEN.
                    If Trim(mVend) <> "" Then
                        Call Apollo.ApolloAPI.sx_Select(w)
                        Call Apollo.ApolloAPI.sx_Seek(mVend)
                        If Apollo.ApolloAPI.sx_Eof() = False Then
                            mNomeVend = Apollo.ApolloAPI.sx_GetString("A_NAME")
                        Else
                            mNomeVend = "Sem Nome na Tabela de Vendedores"
                        End If
                    Else
                        mVend = "----"
                        mNomeVend = "Sem Código de Vendedor"
                    End If
                    ' Phone and contact come from NORVALIA by client code, and are blank when the
                    ' client is not found.
                    Call Apollo.ApolloAPI.sx_Select(w3)
                    Call Apollo.ApolloAPI.sx_Seek(mCliCode)
                    Dim mCliTel, mcliCon
                    If Apollo.ApolloAPI.sx_Eof() = False Then
                        mCliTel = Apollo.ApolloAPI.sx_GetString("C_PHONE1")
                        mcliCon = Apollo.ApolloAPI.sx_GetString("C_CONTACT")
                    Else
                        mCliTel = ""
                        mcliCon = ""
                    End If
                    ' sx_IndexFlip reverses PCFREC7, so the seek lands on the client's last entry
                    ' in normal order. The R_CLIENT test rejects a record belonging to another
                    ' client. The receipt value is R_VALUE minus R_DESC. The second flip restores
                    ' normal order for the next document.
                    Call Apollo.ApolloAPI.sx_Select(w4)
                    Call Apollo.ApolloAPI.sx_IndexFlip()
                    Call Apollo.ApolloAPI.sx_Seek(mCliCode)
                    Dim mRType
                    Dim mRVal, mRDate
                    If Apollo.ApolloAPI.sx_Eof() = False Then

                        If Trim(Apollo.ApolloAPI.sx_GetString("R_CLIENT")) = Trim(mCliCode) Then
                            mRType = Apollo.ApolloAPI.sx_GetString("R_TYPE")
                            mRVal = Apollo.ApolloAPI.sx_GetDouble("R_VALUE") - Apollo.ApolloAPI.sx_GetDouble("R_DESC")
                            mRDate = xx_GetDateString("R_ENTRY_DT")
                        Else
                            mRType = ""
                            mRVal = 0
                            mRDate = ""
                        End If
                    Else
                        mRType = ""
                        mRVal = 0
                        mRDate = ""

                    End If
                    Call Apollo.ApolloAPI.sx_IndexFlip()

                    ' Uses the same buckets as btnCalc_Click. mSemana is the printed label, where
                    ' each week ends the day before the next boundary: week 1 runs from mDFr1 to
                    ' mDFr2 minus one day, a Sunday.
                    Dim mSemana = ""
                    Dim mSem As Integer = 0
                    If mDatavenc < mDFr1 Then
                        mSemana = "Ja vencido (em " & DateAdd(DateInterval.Day, -1, mDFr1) & ")"
                        mSem = "0"
                        mAccum0 = mAccum0 + mResta
                    ElseIf mDatavenc >= mDFr1 And mDatavenc < mDFr2 Then
                        mSemana = "Semana 1 - " & mDFr1 & " a " & DateAdd(DateInterval.Day, -1, mDFr2)
                        mSem = "1"
                        mAccum1 = mAccum1 + mResta
                    ElseIf mDatavenc >= mDFr2 And mDatavenc < mDFr3 Then
                        mSemana = "Semana 2 - " & mDFr2 & " a " & DateAdd(DateInterval.Day, -1, mDFr3)
                        mSem = "2"
                        mAccum2 = mAccum2 + mResta
                    ElseIf mDatavenc >= mDFr3 And mDatavenc < mDFr4 Then
                        mSemana = "Semana 3 - " & mDFr3 & " a " & DateAdd(DateInterval.Day, -1, mDFr4)
                        mSem = "3"
                        mAccum3 = mAccum3 + mResta
                    ElseIf mDatavenc >= mDFr4 And mDatavenc < mDFr5 Then
                        mSemana = "Semana 4 - " & mDFr4 & " a " & DateAdd(DateInterval.Day, -1, mDFr5)
                        mSem = "4"
                        mAccum4 = mAccum4 + mResta
                    ElseIf mDatavenc >= mDFr5 And mDatavenc < mDFr6 Then
                        mSemana = "Semana 5 - " & mDFr5 & " a " & DateAdd(DateInterval.Day, -1, mDFr6)
                        mSem = "5"
                        mAccum5 = mAccum5 + mResta
                    ElseIf mDatavenc >= mDFr6 And mDatavenc < mDFr99 Then
                        mSemana = "Semana 6 - " & mDFr6 & " a " & DateAdd(DateInterval.Day, -1, mDFr99)
                        mSem = "6"
                        mAccum6 = mAccum6 + mResta
                    ElseIf mDatavenc >= mDFr99 Then
                        mSemana = "Semanas Seguintes"
                        mSem = "7"
                        mAccum99 = mAccum99 + mResta
                    End If
                    ' The checkboxes only decide which documents are written; the totals above
                    ' already include every bucket.
                    Dim w_semok As Boolean = False
                    If mSem = "0" And cb0.Checked = True Then w_semok = True
                    If mSem = "1" And cb1.Checked = True Then w_semok = True
                    If mSem = "2" And cb2.Checked = True Then w_semok = True
                    If mSem = "3" And cb3.Checked = True Then w_semok = True
                    If mSem = "4" And cb4.Checked = True Then w_semok = True
                    If mSem = "5" And cb5.Checked = True Then w_semok = True
                    If mSem = "6" And cb6.Checked = True Then w_semok = True
                    If mSem = "7" And cb7.Checked = True Then w_semok = True
                    If w_semok = True Then

                        ' The temporary table is selected for the append. w1 is selected again at
                        ' the end of the loop so the skip moves through the documents table.
                        Call Apollo.ApolloAPI.sx_Select(wUse)
                        Call Apollo.ApolloAPI.sx_AppendBlank()
                        Call Apollo.ApolloAPI.sx_PutString("XVEND_NM", mVendNm)
                        Call Apollo.ApolloAPI.sx_PutDateString("INICIO", mDFr1)
                        Call Apollo.ApolloAPI.sx_PutString("TIPO", mType)
                        Call Apollo.ApolloAPI.sx_PutString("CLIENT", mCliCode)
                        Call Apollo.ApolloAPI.sx_PutString("CLI_NM", mCliName)
                        Call Apollo.ApolloAPI.sx_PutString("CLI_TEL", mCliTel)
                        Call Apollo.ApolloAPI.sx_PutString("CLI_CON", mcliCon)
                        Call Apollo.ApolloAPI.sx_PutString("VEND", mVend)
                        Call Apollo.ApolloAPI.sx_PutString("VEND_NM", mNomeVend)
                        Call Apollo.ApolloAPI.sx_PutString("DOCNUM", mDocNum)
                        Call Apollo.ApolloAPI.sx_PutDateString("DATA", mData1)
                        Call Apollo.ApolloAPI.sx_PutDateString("VENC_DT", mDatavenc)
                        Call Apollo.ApolloAPI.sx_PutDouble("PRAZO", Nothing)
                        Call Apollo.ApolloAPI.sx_PutString("SEMANA", mSem)
                        Call Apollo.ApolloAPI.sx_PutString("XSEMANA", mSemana)
                        Call Apollo.ApolloAPI.sx_PutDouble("VALOR", mTotal)
                        Call Apollo.ApolloAPI.sx_PutDouble("PAGO", mPago)
                        Call Apollo.ApolloAPI.sx_PutDouble("RESTA", mResta)
                        Call Apollo.ApolloAPI.sx_PutString("ULT_TIP", mRType)
                        Call Apollo.ApolloAPI.sx_PutDouble("ULT_VAL", mRVal)
                        Call Apollo.ApolloAPI.sx_PutDateString("ULT_DT", mRDate)
                        Call Apollo.ApolloAPI.sx_Commit()
                    End If

                End If
                Call Apollo.ApolloAPI.sx_Select(w1)
                Call Apollo.ApolloAPI.sx_Skip(1)
            End While
            If w_type = "F" Then
                w_type = "C"
            ElseIf w_type = "C" Then
                w_type = "D"
            End If
        Next

        Call Apollo.ApolloAPI.sx_CloseAll()
    End Function

    ''' <summary>
    ''' Rounds the chosen date back to the Monday of its week, then sets seven bucket starts one
    ''' week apart. With Sunday as the first day, DatePart gives 1 for Sunday, 2 for Monday and 7
    ''' for Saturday, and Sunday is moved to 8. So a Wednesday (4) steps back 2 days and a Sunday
    ''' (8) steps back 6, to the Monday before it.
    ''' </summary>
    Private Sub sInicio_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sInicio.ValueChanged
        Dim mDate As Date
        mDate = sInicio.Text
        Dim w_weekday = DatePart(DateInterval.Weekday, mDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        If w_weekday = 1 Then w_weekday = 8
        Dim mDFr = DateAdd(DateInterval.Day, (w_weekday - 2) * -1, mDate)
        mDFr1 = DateAdd(DateInterval.WeekOfYear, 0, mDFr)
        mDFr2 = DateAdd(DateInterval.WeekOfYear, 1, mDFr)
        mDFr3 = DateAdd(DateInterval.WeekOfYear, 2, mDFr)
        mDFr4 = DateAdd(DateInterval.WeekOfYear, 3, mDFr)
        mDFr5 = DateAdd(DateInterval.WeekOfYear, 4, mDFr)
        mDFr6 = DateAdd(DateInterval.WeekOfYear, 5, mDFr)
        mDFr99 = DateAdd(DateInterval.WeekOfYear, 6, mDFr)
        S1.Text = mDFr1
        S2.Text = mDFr2
        S3.Text = mDFr3
        S4.Text = mDFr4
        S5.Text = mDFr5
        S6.Text = mDFr6
        ' Each week shown ends on the Sunday six days after its Monday. The overdue label uses the
        ' Sunday before mDFr1.
        sTo1.Text = DateAdd(DateInterval.Day, 6, mDFr1)
        sTo2.Text = DateAdd(DateInterval.Day, 6, mDFr2)
        sTo3.Text = DateAdd(DateInterval.Day, 6, mDFr3)
        sTo4.Text = DateAdd(DateInterval.Day, 6, mDFr4)
        sTo5.Text = DateAdd(DateInterval.Day, 6, mDFr5)
        sTo6.Text = DateAdd(DateInterval.Day, 6, mDFr6)
        UltraLabel12.Text = "Vencido em " & DateAdd(DateInterval.Day, -1, mDFr1)
    End Sub

    ''' <summary>
    ''' Index 0 hides the trackbar. Index 1 shows it and resets the term to 60 days, so a term
    ''' chosen earlier is lost each time the option is switched.
    ''' </summary>
    Private Sub sPrazo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPrazo.ValueChanged
        If sPrazo.CheckedIndex = 0 Then
            Label3.Text = "Prazo acordado"
            TrackBar1.Visible = False
        ElseIf sPrazo.CheckedIndex = 1 Then
            TrackBar1.Visible = True
            TrackBar1.Value = 60
            mDays = 60
            Label3.Text = "Prazo de pagamento constante de " & mDays & " dias"
        End If
        Label3.Refresh()
    End Sub

    ''' <summary>
    ''' mDays follows the trackbar as it moves. The new value affects the figures only at the next
    ''' calculation or detail print.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        mDays = TrackBar1.Value
        Label3.Text = "Prazo de pagamento constante de " & mDays & " dias"
        ToolTip1.SetToolTip(TrackBar1, mDays & "  dias")
    End Sub

    ''' <summary>
    ''' Follows btnPrintSum_Click, using T0000576A and CR_PCF576A instead. Its data step recomputes
    ''' everything rather than using the on-screen totals.
    ''' </summary>
    Private Sub btnPrintDet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDet.Click
        Me.Cursor = Cursors.WaitCursor

        mPrtFilter = ""

        If Trim(sVend.EditText) = "" Then
            mRepName = "Lista de Cobranças"
        Else
            mRepName = "Lista de Cobranças para o Vendedor " & Trim(sVend.EditText)
        End If

        w_file = mTempFolder & "T0000576A"
        xCriaTempFileDet(w_file)
        xGravaDadosDet()
        mReport = mPath8 & "CR_PCF576A.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""

        If System.IO.File.Exists(mReport) = False Then
            Me.Cursor = Cursors.Default
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim cp As New CRPrint
        Dim frm As New CRPrint
        frm.ShowDialog()
        frm.Dispose()
        cp.Dispose()

        Me.Cursor = Cursors.Default


    End Sub


    ''' <summary>
    ''' Toggles the client combo. From code mode it widens the combo into name mode. From name mode,
    ''' xPosCli turns the chosen name into a code and narrows the combo, and focus moves to sInicio.
    ''' The list is then reloaded to match the new width.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' The combo's width doubles as its mode. mWid1 means it lists client codes in NORVALIA1
        ' order; mWid2 means it lists names in NORVALIA2 order for searching.
        If sCliCode.Width = mWid1 Then

            sCliCode.Width = mWid2
            sCliCode.Location = New System.Drawing.Point(mLef2T, mTop)
            CliControl.Location = New System.Drawing.Point(mLef2B, mTop)

        Else
            Call xPosCli()
            sInicio.Focus()
        End If
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
            Call Apollo.ApolloAPI.sx_GoTop()
            While Apollo.ApolloAPI.sx_Eof() = 0
                sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_CLIENT"))
                Call Apollo.ApolloAPI.sx_Skip(1)
            End While
        Else
            Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA2"))
            Call Apollo.ApolloAPI.sx_GoTop()
            While Apollo.ApolloAPI.sx_Eof() = 0
                sCliCode.Items.Add(Apollo.ApolloAPI.sx_GetString("C_NAME"))
                Call Apollo.ApolloAPI.sx_Skip(1)
            End While
        End If
        Call Apollo.ApolloAPI.sx_Close()
    End Sub

    ''' <summary>
    ''' Returns the combo to code mode. The text becomes the C_CLIENT of the record found by name
    ''' through NORVALIA2, so the client filter in both calculations compares codes.
    ''' </summary>
    Function xPosCli()
        sCliCode.Width = mWid1
        sCliCode.Location = New System.Drawing.Point(mLef1T, mTop)
        CliControl.Location = New System.Drawing.Point(mLef1B, mTop)
        Dim w_cliname = sCliCode.Text
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        Call Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA2"))
        ' The name is padded to 35 characters to match the NORVALIA2 key, so "ABC" becomes "ABC"
        ' followed by 32 spaces. The code read after the seek replaces the name in the combo, so
        ' the filter compares a code again.
        Call Apollo.ApolloAPI.sx_Seek(Mid(w_cliname & Space(35), 1, 35))
        mCliCode = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
        Call Apollo.ApolloAPI.sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    ''' <summary>
    ''' Giving focus to sInicio, sPrazo, btnCalc or either print button leaves name mode through
    ''' xPosCli, so a code is back in the combo before any of them is used.
    ''' </summary>
    Private Sub sInicio_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sInicio.GotFocus
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub sPrazo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPrazo.GotFocus
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub btnCalc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.GotFocus
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub btnPrintDet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintDet.GotFocus
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub btnPrintSum_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintSum.GotFocus
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub
End Class
