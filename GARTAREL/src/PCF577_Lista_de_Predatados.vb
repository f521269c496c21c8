' Shows the total of post-dated cheques due from a chosen start date, grouped by Monday-to-Sunday
' week, and can print the full list. On load the salesperson combo is filled from fPCFVEN, the
' start date is set and xCalcula runs. sInicio_ValueChanged turns the start date into week-start
' bounds, mDFr1 to mDFr99, and both xCalcula and xGravaDados use them to place each cheque in week
' 0 to 7. xCalcula only sums into the mAccum fields and enables btnPrint. Printing rebuilds a
' temporary DBF with xCriaTempFile, fills it with xGravaDados and opens a CRPrint dialog for
' CR_PCF577.rpt. Both readers keep only cheques of type P, in EUR and, when a salesperson is
' chosen, with that salesperson's code.
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinSchedule
Public Class PCF577_Lista_de_Predatados
    ''' <summary>
    ''' Base path, without extension, of the temporary work file. btnPrint_Click sets it, and both
    ''' xCriaTempFile and xGravaDados use it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Per-week totals filled by xCalcula: mAccum0 holds cheques due before mDFr1, mAccum1 to
    ''' mAccum6 hold weeks 1 to 6, and mAccum99 holds everything due from mDFr99 on.
    ''' </summary>
    Dim mAccum0 As Double
    Dim mAccum1 As Double
    Dim mAccum2 As Double
    Dim mAccum3 As Double
    Dim mAccum4 As Double
    Dim mAccum5 As Double
    Dim mAccum6 As Double
    Dim mAccum99 As Double
    ''' <summary>
    ''' Mondays that open each week, set by sInicio_ValueChanged. mDFr1 is the Monday of the start
    ''' date's week and each following bound is one week later, so mDFr99 is 42 days after mDFr1. A
    ''' week runs from its Monday up to, but not including, the next bound.
    ''' </summary>
    Dim mDFr1 As Date
    Dim mDFr2 As Date
    Dim mDFr3 As Date
    Dim mDFr4 As Date
    Dim mDFr5 As Date
    Dim mDFr6 As Date
    Dim mDFr99 As Date
    Dim mDays As Integer
    ''' <summary>
    ''' Due date of the record being classified, shared by xCalcula and xGravaDados.
    ''' </summary>
    Dim mVencDt As Date

    Private Sub PCF577_Lista_de_Predatados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' *****************************
        ' * Racalcula constante Vendd *
        ' *****************************
        xUse(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        ' The record count sets how many rows the list shows, so every salesperson is visible.
        ' mKount is then reused as the row index while rows are added.
        Dim mKount As Object = sx_RecCount()
        sVend.MaxVisible = mKount
        Call sx_GoTop()
        mKount = 0
        Do While sx_Eof() = False
            sVend.AddRow()
            sVend.set_ItemText(mKount, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(mKount, 1, sx_GetString("A_NAME"))
            mKount = mKount + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' ***************************
        ' * Define Data de arranque *
        ' ***************************
        sInicio.Value = Today
        ' The progress label stays hidden until xCalcula finds a record, and printing stays off
        ' until a calculation has found data.
        lExtract.Visible = False
        btnPrint.Enabled = False

        ' ********************************
        ' * Coloca informacao explicativa*
        ' ********************************
        Dim w_disp As Object = ""
        w_disp = w_disp & "Este programa cálcula o valor dos Cheques Pré Datados em carteira a partir da data indicada pelo operador." & vbCrLf & vbCrLf
        w_disp = w_disp & "As semanas são automaticamente seleccionadas pelo sistema iniciando-se na Segunda-Feira e vão até ao Domingo seguinte." & vbCrLf & vbCrLf
        w_disp = w_disp & "ATENÇÃO: o valor calculado para a Semana 1 (semana corrente) inclui apenas os cheques em carteira a partir da data indicada (inclusive)." & vbCrLf & vbCrLf
        w_disp = w_disp & "Uma lista completa de Cheques Pré-datados pode ser impressa usando a opção Imprime." & vbCrLf & vbCrLf
        Label6.Text = w_disp
        ' xCalcula classifies by the week bounds derived from sInicio, so it runs only after the
        ' start date has been set above.
        xCalcula()


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' Recalculates with the current start date and salesperson; the week bounds were already
        ' refreshed when sInicio last changed.
        xCalcula()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Cursor = Cursors.WaitCursor
        mPrtFilter = ""
        ' The report title names the salesperson only when the combo has text; an empty combo
        ' means cheques of all salespeople are listed.
        If Trim(sVend.EditText) = "" Then
            mRepName = "Lista de Cheques Pré Datados"
        Else
            mRepName = "Lista de Cheques Pré Datados para o Vendedor " & Trim(sVend.EditText)
        End If

        ' The work file is rebuilt on every print, so its rows always follow the current start
        ' date and salesperson filter.
        w_file = mtempfolder & "T0000577"
        xCriaTempFile(w_file)
        xGravaDados()

        ' **************************
        ' * Pede impressao do mapa *
        ' **************************
        mReport = mPath8 & "CR_PCF577.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""
        ' If the report file is missing, the work file has already been built, but no dialog opens
        ' and the form stays open.
        If System.IO.File.Exists(mreport) = False Then
            cursor = Cursors.Default
            MsgBox("O mapa " & mreport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The report settings above are shared variables, not arguments. The dialog is shown
        ' modally, and after it closes the form disposes itself.
        Dim mPrintForm As New CRPrint
        Dim CRPrint As New CRPrint
        CRPrint.ShowDialog()
        CRPrint.Dispose()
        mPrintForm.Dispose()
        Cursor = Cursors.Default
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes any old .DBF and .CDX with this base name, then defines a fresh table with one
    ''' cheque per row: client, salesperson, entry and due dates, week code and label, cheque, bank,
    ''' value, reference and receipt. The table is closed at the end so that xGravaDados can reopen
    ''' it exclusively.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim lCount As Integer = 0

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")
        lCount = sx_CreateNew(w_file & ".DBF", "Tmp", sdefox, 13)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLI_NM", "C", 40, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VEND_NM", "C", 40, 0)
        sx_CreateField("COB_DT", "D", 8, 0)
        sx_CreateField("VENC_DT", "D", 8, 0)
        sx_CreateField("SEMANA", "C", 1, 0)
        sx_CreateField("XSEMANA", "C", 40, 0)
        sx_CreateField("CHEQUE", "C", 12, 0)
        sx_CreateField("BANCO", "C", 8, 0)
        sx_CreateField("VALOR", "N", 18, 2)
        sx_CreateField("REF", "C", 225, 0)
        sx_CreateField("RECIBO", "C", 8, 0)
        sx_CreateExec()
        sx_Close()
    End Function

    ''' <summary>
    ''' Fills the work file for the report. It reads like xCalcula, from a soft seek on the start
    ''' date to the end of the file, with the same filter and week bounds, but each kept cheque
    ''' becomes a row instead of a sum. If nothing is found from the start date on, it shows a
    ''' message and leaves the work file empty.
    ''' </summary>
    Public Function xGravaDados()
        Dim lCount As Object
        Dim mClient As Object
        Dim mDesc As Object
        Dim mDocum As Object
        Dim mCobr_dt As Object
        Dim mName As Object
        Dim mValue As Object
        Dim mRef As Object
        Dim mRecnum As Object
        Dim mXsemana As Object
        Dim mSemana As Object
        Dim mStatus As Object
        Dim mDt As Object

        ' *****************
        ' * Abre ficheiro *
        ' *****************
        Dim mRecDoc As Object = xUse(fPCFREC, "RW")
        ' The receipts file is opened read-write because each record's R_NAME is rewritten below.
        ' The client file is ordered by NORVALIA1 so that it can be sought by client code.
        sx_SetOrder(sx_TagArea("PCFREC3"))
        Dim mrecCli = xUse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' Exclusive opening works only because xCriaTempFile closed the table after creating it.
        Dim mTemp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, sdefox)

        ' ******************
        ' * Posiciona 1/6  *
        ' ******************
        mDt = DTOS(sInicio.Value)
        ' Soft seek is on only for this one seek, so a start date with no exact key lands on the
        ' next higher key instead of at end of file.
        sx_Select(mRecDoc)
        sx_SetSoftSeek(-1)
        sx_Seek(mDt)
        sx_SetSoftSeek(0)
        ' sx_CloseAll also closes the empty work file. btnPrint_Click still goes on to open the
        ' print dialog afterwards.
        If sx_Eof() = True Then
            sx_CloseAll()
            MsgBox("Não existem Cheques pre datados com data de vencimento superior a " & sInicio.Value, MsgBoxStyle.Exclamation)
            GoTo point999
        End If

        ' *****************
        ' * Comeca a ler  *
        ' *****************
        Do While Not sx_Eof()
            lCount = lCount + 1
            ' The due date being read is shown on every 50th record, so a long scan shows progress
            ' without repainting on every row.
            If lCount Mod 50 = 0 Then
                Label5.Text = xx_GetDateString("R_VENC_DT")
                Label5.Refresh()
            End If
            ' *****************************
            ' * Cria temporario para NAme *
            ' *****************************
            mClient = sx_GetString("R_CLIENT")
            ' A record is kept only if it is of type P and in EUR, and, when a salesperson is
            ' chosen, only if R_VEND equals the first four characters of the combo text.
            mVend = sx_GetString("R_VEND")
            mStatus = True
            If sx_GetString("R_TYPE") <> "P" Then mStatus = False
            If sVend.EditText <> "" Then
                If mVend <> Mid(sVend.EditText, 1, 4) Then mStatus = False
            End If
            If sx_GetString("R_MODO") <> "EUR" Then mStatus = False
            ' ***********************
            ' * Acerta codigo Cliem *
            ' ***********************
            sx_Select(mrecCli)
            sx_Seek(mClient)
            If sx_Eof() = 0 Then
                mName = sx_GetString("C_NAME")
            Else
                mName = ""
            End If
            sx_Select(mRecDoc)
            ' *****************************
            ' * Data de vencimento posita *
            ' *****************************
            sx_PutString("R_NAME", mName)
            sx_Commit()
            If mStatus = True Then
                mClient = sx_GetString("R_CLIENT")
                mDocum = sx_GetString("R_DOCUM")
                mCobr_dt = CDate(xx_GetDateString("R_ENTRY_DT"))
                mVencDt = CDate(xx_GetDateString("R_VENC_DT"))
                mName = sx_GetString("R_NAME")
                mValue = sx_GetDouble("R_VALUE")
                mDesc = sx_GetDouble("R_DESC")
                mRef = sx_GetString("R_REF")
                mRecnum = sx_GetString("R_RECNUM")
                mBank = sx_GetString("R_BANK")
                mVend = sx_GetString("R_VEND")

                ' ******************************************
                ' * Define a semana do documento a acumula *
                ' ******************************************
                If mVencDt.Year > 2002 And mVencDt < mDFr1 Then
                    mXsemana = "Semana 0 - vencidos ate " & DateAdd(DateInterval.Day, -1, mDFr1)
                    mSemana = "0"
                ElseIf mVencDt >= mDFr1 And mVencDt < mDFr2 Then
                    mSemana = "1"
                    mXsemana = "Semana 1 - " & mDFr1 & " a " & DateAdd(DateInterval.Day, -1, mDFr2)
                ElseIf mVencDt >= mDFr2 And mVencDt < mDFr3 Then
                    mSemana = "2"
                    mXsemana = "Semana 2 - " & mDFr2 & " a " & DateAdd(DateInterval.Day, -1, mDFr3)
                ElseIf mVencDt >= mDFr3 And mVencDt < mDFr4 Then
                    mSemana = "3"
                    mXsemana = "Semana 3 - " & mDFr3 & " a " & DateAdd(DateInterval.Day, -1, mDFr4)
                ElseIf mVencDt >= mDFr4 And mVencDt < mDFr5 Then
                    mSemana = "4"
                    mXsemana = "Semana 4 - " & mDFr4 & " a " & DateAdd(DateInterval.Day, -1, mDFr5)
                ElseIf mVencDt >= mDFr5 And mVencDt < mDFr6 Then
                    mSemana = "5"
                    mXsemana = "Semana 5 - " & mDFr5 & " a " & DateAdd(DateInterval.Day, -1, mDFr6)
                ElseIf mVencDt >= mDFr6 And mVencDt < mDFr99 Then
                    mSemana = "6"
                    mXsemana = "Semana 6 - " & mDFr6 & " a " & DateAdd(DateInterval.Day, -1, mDFr99)
                ElseIf mVencDt >= mDFr99 Then
                    mSemana = "7"
                    mXsemana = "Semanas seguintes"
                End If
                ' Each kept cheque appends one blank row, which is filled and committed before
                ' control returns to the receipts file.
                sx_Select(mTemp)
                sx_AppendBlank()
                ' ******************
                ' * Grava no fich. 
                ' ******************
                sx_PutString("CLIENTE", mClient)
                sx_PutString("CLI_NM", mName)
                sx_PutString("VEND", mVend)
                sx_PutString("VEND_NM", "")
                sx_PutDateString("COB_DT", mCobr_dt)
                sx_PutDateString("VENC_DT", mVencDt)
                sx_PutString("SEMANA", mSemana)
                sx_PutString("XSEMANA", mXsemana)
                sx_PutString("CHEQUE", mDocum)
                sx_PutString("BANCO", mBank)
                sx_PutDouble("VALOR", mValue)
                sx_PutString("REF", mRef)
                sx_PutString("RECIBO", mRecnum)
                sx_Commit()
            End If
            ' The receipts file must be selected again before the skip, since the client lookup
            ' and the append moved the current area.
            sx_Select(mRecDoc)
            sx_Skip(1)
        Loop
        sx_CloseAll()
point999:
        ' *******************
        ' * WorkFile criado *
        ' *******************
    End Function


    Private Sub sInicio_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sInicio.ValueChanged

        Dim WW_ORIG_DATE As Date
        Dim mWeek As Object
        Dim mWeekBegin As Object

        WW_ORIG_DATE = CDate(sInicio.Value)
        mWeek = DatePart(DateInterval.Weekday, WW_ORIG_DATE, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        If mWeek = 1 Then mWeek = 8
        ' Weekday counts from Sunday as 1, so Monday is 2 and (mWeek - 2) is the step back to
        ' Monday. Wednesday gives 4 and moves back two days, while Sunday is taken as 8 and moves
        ' six days back to the Monday before.
        mWeekBegin = DateAdd(DateInterval.Day, (mWeek - 2) * (-1), WW_ORIG_DATE)

        ' ************************
        ' * Calcula caderno inicio 
        ' ************************

        mDFr1 = DateAdd(DateInterval.WeekOfYear, 0, CDate(mWeekBegin))
        ' Adding whole weeks to a Monday keeps every bound on a Monday. mDFr99 opens the last,
        ' open-ended bucket.
        mDFr2 = DateAdd(DateInterval.WeekOfYear, 1, CDate(mWeekBegin))
        mDFr3 = DateAdd(DateInterval.WeekOfYear, 2, CDate(mWeekBegin))
        mDFr4 = DateAdd(DateInterval.WeekOfYear, 3, CDate(mWeekBegin))
        mDFr5 = DateAdd(DateInterval.WeekOfYear, 4, CDate(mWeekBegin))
        mDFr6 = DateAdd(DateInterval.WeekOfYear, 5, CDate(mWeekBegin))
        mDFr99 = DateAdd(DateInterval.WeekOfYear, 6, CDate(mWeekBegin))

        ' The boxes show the starts of weeks 1 to 6; neither week 0 nor the bucket from mDFr99 has
        ' a date shown.
        S1.Text = mDFr1
        S2.Text = mDFr2
        S3.Text = mDFr3
        S4.Text = mDFr4
        S5.Text = mDFr5
        S6.Text = mDFr6

        ' *****************
        ' * Ate quando    *
        ' *****************
        sTo1.Text = DateAdd(DateInterval.Day, 6, mDFr1)
        ' Each end date, like sTo1 above, is its Monday plus six days, which is the Sunday just
        ' before the next bound.
        sTo2.Text = DateAdd(DateInterval.Day, 6, mDFr2)
        sTo3.Text = DateAdd(DateInterval.Day, 6, mDFr3)
        sTo4.Text = DateAdd(DateInterval.Day, 6, mDFr4)
        sTo5.Text = DateAdd(DateInterval.Day, 6, mDFr5)
        sTo6.Text = DateAdd(DateInterval.Day, 6, mDFr6)

    End Sub

    ''' <summary>
    ''' Totals the kept cheques into the week buckets, then shows each bucket and a grand total. It
    ''' reads from the start date to the end of the receipts file in PCFREC3 order and relies on the
    ''' bounds set by sInicio_ValueChanged.
    ''' </summary>
    Public Function xCalcula()
        ' *****************
        ' * Abre ficheiro *
        ' *****************
        Dim mRecDoc As Object = xUse(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC3"))

        ' ******************
        ' * Posiciona 1/6  *
        ' ******************
        Dim mDt As Object
        mDt = DTOS(sInicio.Value)
        sx_SetSoftSeek(-1)
        sx_Seek(mDt)
        sx_SetSoftSeek(0)
        ' With nothing from the start date on, the fields are set to zero and btnPrint
        ' is disabled.
        If sx_Eof() = True Then
            ' With nothing from the start date on, every total shows zero and the message below is
            ' shown.
            sx_Close()
            sR1.Text = Format(0, "###,##0.00")
            sR2.Text = Format(0, "###,##0.00")
            sR3.Text = Format(0, "###,##0.00")
            sR4.Text = Format(0, "###,##0.00")
            sR5.Text = Format(0, "###,##0.00")
            sR6.Text = Format(0, "###,##0.00")
            sR99.Text = Format(0, "###,##0.00")
            sRTot.Text = Format(0, "###,##0.00")
            btnPrint.Enabled = False
            MsgBox("Não existem Cheques pre datados com data de vencimento superior a " & sInicio.Value, MsgBoxStyle.Exclamation)
            GoTo point999
        End If
        lExtract.Visible = True
        Label5.Visible = True
        lExtract.Refresh()

        ' **************************
        ' * Calcula total a cobrar *
        ' **************************

        ' *****************
        ' * Comeca a ler  *
        ' *****************
        Dim lCount As Object = 0
        ' The accumulators are reset on each run, so repeated calculations do not add to earlier
        ' totals.
        mAccum0 = 0
        mAccum1 = 0
        mAccum2 = 0
        mAccum3 = 0
        mAccum4 = 0
        mAccum5 = 0
        mAccum6 = 0
        mAccum99 = 0

        Do While Not sx_Eof()
            lCount = lCount + 1
            If lCount Mod 50 = 0 Then
                Label5.Text = xx_GetDateString("R_VENC_DT")
                Label5.Refresh()
            End If
            Dim mDummy As Object = xx_GetDateString("R_VENC_DT")
            mVend = sx_GetString("R_VEND")
            Dim mValue As Object = sx_GetDouble("R_VALUE")
            Dim mOk As Object
            mOk = True
            If sx_GetString("R_TYPE") <> "P" Then mOk = False
            If sVend.EditText <> "" Then
                If mVend <> Mid(sVend.EditText, 1, 4) Then mOk = False
            End If
            If sx_GetString("R_MODO") <> "EUR" Then mOk = False
            If mOk = True Then
                ' ************************
                ' * Verifica vencimento e*
                ' * acumula              *
                ' ************************
                mVencDt = CDate(xx_GetDateString("R_VENC_DT"))
                ' Lower bounds are inclusive and upper bounds exclusive. A cheque of 100.00 due
                ' exactly on mDFr2 therefore adds 100.00 to mAccum2, not mAccum1. A due date in
                ' 2002 or earlier that is before mDFr1 matches no branch and is left out of every
                ' bucket and of the total.
                If mVencDt.Year > 2002 And mVencDt < mDFr1 Then
                    mAccum0 = mAccum0 + mValue
                ElseIf mVencDt >= mDFr1 And mVencDt < mDFr2 Then
                    mAccum1 = mAccum1 + mValue
                ElseIf mVencDt >= mDFr2 And mVencDt < mDFr3 Then
                    mAccum2 = mAccum2 + mValue
                ElseIf mVencDt >= mDFr3 And mVencDt < mDFr4 Then
                    mAccum3 = mAccum3 + mValue
                ElseIf mVencDt >= mDFr4 And mVencDt < mDFr5 Then
                    mAccum4 = mAccum4 + mValue
                ElseIf mVencDt >= mDFr5 And mVencDt < mDFr6 Then
                    mAccum5 = mAccum5 + mValue
                ElseIf mVencDt >= mDFr6 And mVencDt < mDFr99 Then
                    mAccum6 = mAccum6 + mValue
                ElseIf mVencDt >= mDFr99 Then
                    mAccum99 = mAccum99 + mValue
                End If
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        sR1.Text = Format(mAccum1, "###,##0.00")
        sR2.Text = Format(mAccum2, "###,##0.00")
        sR3.Text = Format(mAccum3, "###,##0.00")
        sR4.Text = Format(mAccum4, "###,##0.00")
        sR5.Text = Format(mAccum5, "###,##0.00")
        sR6.Text = Format(mAccum6, "###,##0.00")
        sR99.Text = Format(mAccum99, "###,##0.00")
        Dim mTotal As Object
        ' The total includes mAccum0, which has no field of its own, so it can exceed the sum of
        ' the week fields shown.
        mTotal = mAccum0 + mAccum1 + mAccum2 + mAccum3 + mAccum4 + mAccum5 + mAccum6 + mAccum99
        sRTot.Text = Format(mTotal, "###,##0.00")
        ' Printing is enabled even when the filter kept no cheque, since only an empty seek result
        ' disables it.
        btnPrint.Enabled = True
        ' The progress label ends on a completion text instead of the last due date read.
        Label5.Text = "Completo"
        Label5.Refresh()
point999:
    End Function

End Class
