' Builds a receivables report from selection criteria entered on this form. Print creates a
' temporary DBF table with xCriaTempFile, fills it with xExtraiDados, and then shows CRPrint.
' xExtraiDados scans open documents, backs out receipts dated after the cut-off, and sorts each
' balance into an age bucket. It can then freeze overdue clients, and xLetrasAll and xCPDs can add
' bill and post-dated rows to the same table. The routines share w_file, mDays and lCancel, and
' each one opens the tables it needs and closes them with sx_Close or sx_CloseAll before
' returning. The client and salesperson combos switch between a narrow list of codes and a wide
' list of names. A name is turned back into a code when the combo is collapsed or left.
Imports Apollo.ApolloAPI

Public Class PCF570_Saldos_a_Receber
    ''' <summary>
    ''' mWid1 and mWid2 are the narrow (code) and wide (name) combo widths. Comparing a combo's
    ''' Width with them is how the toggle handlers and focus events decide which mode the combo is
    ''' in.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    Dim mTop1 As Integer = 72
    Dim mTop2 As Integer = 96
    Dim mLef As Integer = 240
    ''' <summary>
    ''' This is where a toggle button moves when its combo widens. It is mLef shifted by the extra
    ''' width the combo gains: 240 + 312 - 104 = 448.
    ''' </summary>
    Dim mRig As Integer = mWid2 + mLef - mWid1
    ''' <summary>
    ''' This is the path and base name of the temporary table, without an extension. btnPrint_Click
    ''' sets it, and the extract routines open it as w_file.DBF.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' This is the fixed payment term in days, used when sPrazo is at index 1. The slider keeps it
    ''' updated, and a switch to index 1 resets it to 60.
    ''' </summary>
    Dim mDays As Integer
    ''' <summary>
    ''' The Cancel button sets this flag. The extraction loops check it after each
    ''' Application.DoEvents, and btnPrint_Click checks it to avoid touching a form that has been
    ''' disposed.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Applies the language prompts, fills both combos with codes in index order, and sets the
    ''' default criteria and the help text.
    ''' </summary>
    Private Sub PCF570_Saldos_a_Receber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(mLang)
        '  load CliCodes:
        sCliCode.Items.Clear()
        ' XUSE opens the table shared and makes it the current area. The following sx_ calls act
        ' on that area until sx_Close releases it, so no table stays open between events.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()
        ' load Vendcodes
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()
        ' set some variables
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        sSoAtrazadas.Checked = False
        sLetras.Checked = False
        sLimit.Value = Today
        lExtract.Visible = False
        ' Index 1 picks CR_PCF571.rpt in btnPrint_Click, and index 0 picks CR_PCF570.rpt.
        sMapType.CheckedIndex = 1
        ' This is the threshold in days for freezing clients. The freeze pass compares each row's
        ' ATRAZO against it.
        sDias.Text = 90
        sFreeze.Checked = False
        ' Index 0 means each document's own due date and term are used, while index 1 means the
        ' fixed term held in mDays is used.
        sPrazo.CheckedIndex = 0
        ' Slider and mDays start at the same 60 days; after this, mDays follows the slider.
        TrackBar1.Value = 60
        mDays = 60
        ' Builds the help text shown in Label6 by joining the paragraphs with blank lines.
        Dim mStr As Object = ""
        mStr = mStr & "Este programa imprime listagens de Contas a Receber." & vbCrLf & vbCrLf
        mStr = mStr & "O critério de selecção permite produzir mapas de diversos tipos e conteúdo à escolha do Operador." & vbCrLf & vbCrLf
        mStr = mStr & "A opção para «congelar» clientes coloca automaticamente na situação X todos os clientes com atrasos " &
                      "superiores ao número de dias indicado pelo Operador"
        Label6.Text = CStr(mStr)
    End Sub
    ''' <summary>
    ''' lCancel is set before the form is disposed, so an extraction still running under DoEvents
    ''' sees it at the next record and closes its tables.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Collapses the client combo and turns the name it holds into a client code. It seeks the name
    ''' in NORVALIA2 and writes C_CLIENT of the record found back into the combo.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        ' In wide mode the combo text is a client name, not a code.
        Dim mArea = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name is padded with spaces and cut to 35 characters to form the NORVALIA2 seek key; a
        ' 10-character name gets 25 trailing spaces.
        sx_Seek(Mid(mArea & Space(35), 1, 35))
        ' mCliCode is not declared locally here, so the value goes into a variable declared
        ' outside this class.
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Collapses the salesperson combo and replaces the name it holds with the matching A_CODE. If
    ''' sx_Locate finds no record with that A_NAME, it puts an empty code in the combo, which turns
    ''' off the salesperson filter.
    ''' </summary>
    Function xPosVend()
        VendControl.Location = New System.Drawing.Point(mLef, mTop2)
        Dim mArea = Trim(sVendCode.Text)
        XUSE(fPCFVEN, "SHARE")
        Dim mVend
        ' The quote character is chosen so that a name containing an apostrophe still forms a
        ' valid expression. For example, AB'C becomes A_NAME = "AB'C", while ABC becomes A_NAME =
        ' 'ABC'.
        Dim mQ As String = If(InStr(mArea, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & mQ & mArea & mQ) Then
            mVend = sx_GetString("A_CODE")
        Else
            mVend = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = mVend
        sVendCode.Refresh()
    End Function
    ''' <summary>
    ''' Toggles the salesperson combo between modes and then reloads its list to match the new
    ''' width.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        '' repositions and load Vendors:
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New System.Drawing.Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If
        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        ' The width after the toggle decides what to list: codes in PCFVEN1 order when narrow,
        ' names when wide.
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            ' No index tag is set before listing names, unlike the client branch, which uses
            ' NORVALIA2.
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub
    ''' <summary>
    ''' Does the same toggle for the client combo. The list uses NORVALIA1 for codes and NORVALIA2
    ''' for names.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            ' Focus moves to the salesperson combo after collapsing. Its Enter handler calls
            ' xPosCli only while the client combo is wide, and it is already narrow here, so the
            ' name is not resolved a second time.
            sVendCode.Focus()
        End If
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
    ''' <summary>
    ''' Leaving the client combo in name mode without pressing its toggle still turns the name into
    ''' a code before salesperson entry.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub
    ''' <summary>
    ''' This converts a salesperson name before printing. btnPrint_Click itself only narrows the
    ''' combos and does not resolve any text.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub
    ''' <summary>
    ''' Escape closes the form without going through btnCancel_Click.
    ''' </summary>
    Private Sub PCF570_Saldos_a_Receber_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Sets the captions for language "p", "e" or "s". Any other value leaves the designer texts
    ''' unchanged, and only the form title, heading, buttons and the two combo labels change.
    ''' </summary>
    Function set_prompts(ByVal mLang As String) As Object
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Critério de Selecção"
            UltraLabel1.Text = "Lista de Contas a Receber"
            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Selection Criteria"
            UltraLabel1.Text = "List of Accounts Receivables"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Lista de Cuentas a Ricibir"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        End If
    End Function
    ''' <summary>
    ''' Recreates the temporary table from scratch. It deletes any old DBF and CDX, defines 25
    ''' fields, and builds two index tags in the CDX.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        ' System.IO.File.Delete does not raise an error when the file does not exist, so a first
        ' run needs no existence check.
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_indx = w_file & ".CDX"
        System.IO.File.Delete(CStr(w_indx))
        Dim mCreate As Object
        ' This count matches the 25 sx_CreateField calls below.
        Dim nFields As Integer = 25
        mCreate = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, nFields)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        ' MES and MES_PRV hold year/month as seven characters with a two-digit month. Month 3 is
        ' written as "/03".
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("DATA_PRV", "D", 8, 0)
        sx_CreateField("MES_PRV", "C", 7, 0)
        sx_CreateField("PRAZO", "N", 5, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("VENDNM", "C", 40, 0)
        sx_CreateField("DEPT", "C", 4, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        ' VALOR is the document total and FALTA is the balance still due. Exactly one of VALORA to
        ' VALORF gets that balance, chosen by how many days the row is late.
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("VALORA", "N", 12, 2)     '/* Valor corrente
        sx_CreateField("VALORB", "N", 12, 2)     '/* Valor com atraso 0 a 30 dias
        sx_CreateField("VALORC", "N", 12, 2)     '/* Valor com atraso 31 a 60 dias
        sx_CreateField("VALORD", "N", 12, 2)     '/* Valor com atraso 61 a 90 dias
        sx_CreateField("VALORE", "N", 12, 2)     '/* Valor com atraso 91 a 120 dias
        sx_CreateField("VALORF", "N", 12, 2)     '/* Valor com atraso > 120 dias
        sx_CreateField("RECEBIDO", "N", 12, 2)
        sx_CreateField("FALTA", "N", 12, 2)
        sx_CreateField("ATRAZO", "N", 5, 0)
        ' Each STATUS text starts with a bucket letter from A to F. TmpCdx1
        ' (STATUS+CLIENTE+DTOS(DATA)) therefore orders rows by age bucket, then client, then date.
        sx_CreateField("STATUS", "C", 20, 0)
        sx_CreateField("OBS", "C", 50, 0)
        sx_CreateExec()
        sx_Close()
        ' The table is reopened exclusively to build the tags. TmpCdx2 groups rows by client and
        ' date for the freeze pass.
        mCreate = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        mCreate = sx_IndexTag(CStr(w_indx), "TmpCdx1", "STATUS+CLIENTE+DTOS(DATA)", 0)
        mCreate = sx_IndexTag(CStr(w_indx), "TmpCdx2", "CLIENTE+DTOS(DATA)", 0)
        sx_Close()
    End Function
    ''' <summary>
    ''' Fills the temporary table and runs the optional freeze, bills and post-dated passes. It
    ''' returns True when it finishes. An early exit or a cancel returns nothing, which
    ''' btnPrint_Click reads as Nothing and stops.
    ''' </summary>
    Function xExtraiDados()
        ' The cut-off is a yyyyMMdd string, so comparing it as text with DTOS values gives date
        ' order.
        Dim mDeadline = Format(sLimit.Value, "yyyyMMdd")
        Dim lAll As Boolean
        ' A cut-off before today means a historical view. Status-C documents are scanned too, and
        ' receipts dated after the cut-off are backed out, so balances are as they stood on the
        ' cut-off date.
        If mDeadline < DTOS(Today) Then
            lAll = True
        Else
            lAll = False
        End If
        Dim lInvoices As Boolean = False
        Dim lProformas As Boolean = False
        Dim mFct = XUSE(fPCFFCT, "SHARE")
        ' PCFFCTA is sought by F_STATUS, or by F_STATUS followed by F_TYPE ("B", then "BF", "BC"
        ' and "BD"). Each status/type pair therefore forms a contiguous block of records.
        sx_SetOrder(sx_TagArea("PCFFCTA"))
        Dim mTotRecs As Long = sx_RecCount()
        ' This seek only tests whether any status-B record exists. Reaching end of file means none
        ' does.
        sx_Seek("B")
        If sx_Eof() = 0 Then
            lInvoices = True
        End If
        sx_Seek("C")
        If sx_Eof() = 0 Then
            lProformas = True
        End If
        ' A current view needs status-B documents. A historical view can run on status-C documents
        ' alone.
        If lAll = False Then
            If lInvoices = False Then
                sx_Close()
                MsgBox("Não existem Faturas por liquidar", vbInformation)
                Exit Function
            End If
        ElseIf lInvoices = False And lProformas = False Then
            sx_Close()
            MsgBox("Não existem Faturas que possam ser incluida no mapa", vbInformation)
            Exit Function
        End If
        lExtract.Visible = True
        lExtract.Refresh()
        Dim mTemp As Object
        mTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        Dim mRcb As Object
        ' PCFRPG4 is sought by document number, so each document's receipts are read as the block
        ' where R_DOCUM equals that number.
        mRcb = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG4"))
        sx_Select(mFct)
        Dim mRecCount As Object
        mRecCount = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar moves one step per 50 records. A table of 12,000 records gives a Maximum of 240.
        ' Because mTotRecs counts the whole table, the bar is set to full at the end.
        UltraProgressBar1.Maximum = mTotRecs / 50
        Dim mExecType = "F"
        ' Three passes read the status-B blocks for types F, C and D, in that order. The If after
        ' the loop moves mExecType to the next type.
        For zInv = 1 To 3
            sx_Seek("B" & mExecType)
            ' The loop ends at the first record outside the current status/type block, or at end
            ' of file.
            While (sx_GetString("F_STATUS") = "B" And sx_GetString("F_TYPE") = mExecType And Not sx_Eof())
                ' This lets the form handle a Cancel click while the scan runs.
                Application.DoEvents()
                If lCancel Then
                    sx_CloseAll()
                    MsgBox("Operação interrompida pelo Operador", vbExclamation)
                    Exit Function
                End If
                mRecCount = mRecCount + 1
                If mRecCount Mod 50 = 0 Then
                    UltraProgressBar1.Value = mRecCount / 50
                    UltraProgressBar1.Refresh()
                End If
                mType = sx_GetString("F_TYPE")
                mStatus = sx_GetString("F_STATUS")
                Dim mCliCode As Object = sx_GetString("F_CLIENT")
                Dim mName As Object = sx_GetString("F_NAME")
                mNumber = sx_GetString("F_NUMBER")
                Dim mDept As Object = sx_GetString("F_DEPT")
                Dim mClass As Object = sx_GetString("F_CLASS")
                mVend = sx_GetString("F_VEND")
                Dim mTotalB As Object = sx_GetDouble("F_TOTLIQ")
                Dim mRecvd As Object = sx_GetDouble("F_RECVD")
                Dim mTotalA = sx_GetDouble("F_PROFORMA")
                Dim mDaysPP As Object = sx_GetDouble("F_DAYS_PP")
                ' Type C amounts are negated, so these documents reduce the balance in the report.
                If mType = "C" Then
                    mTotalB = mTotalB * (-1)
                End If
                Dim mValueR As Object = 0
                sx_Select(mRcb)
                sx_Seek(mNumber)
                ' Adds up the receipts for this document dated after the cut-off. They are taken
                ' back off F_RECVD below to give the amount received by the cut-off.
                While sx_GetString("R_DOCUM") = mNumber And Not sx_Eof()
                    If DTOS(xx_GetDateString("R_DATE")) > mDeadline Then
                        mValueR = mValueR + sx_GetDouble("R_AMOUNT")
                    End If
                    sx_Skip(1)
                End While
                ' With F_TOTLIQ 500, F_RECVD 300 and 100 received after the cut-off, the received
                ' amount becomes 200 and the balance becomes 300. For type C both figures are
                ' negated.
                mRecvd = mRecvd - mValueR
                If mType = "C" Then
                    mRecvd = mRecvd * (-1)
                End If
                sx_Select(mFct)
                Dim mDifer As Object = mTotalB - mRecvd
                Dim mEData As Date
                ' A date field whose first character is a space is blank, and mNodate is used in
                ' its place.
                If Mid(CStr(sx_GetString("F_INV_DT")), 1, 1) = Space(1) Then
                    mEData = mNodate
                Else
                    mEData = xx_GetDateString("F_INV_DT")
                End If
                Dim mPrevDt As Date
                If Mid(CStr(sx_GetString("F_PREV_DT")), 1, 1) = Space(1) Then
                    mPrevDt = mNodate
                Else
                    mPrevDt = xx_GetDateString("F_PREV_DT")
                End If
                If sPrazo.CheckedIndex = 1 Then
                    ' With the fixed term, the due date is the document date plus mDays. A 60-day
                    ' term on a document counts 60 days forward, whatever F_PREV_DT holds.
                    mPrevDt = DateAdd(DateInterval.Day, mDays, mEData)
                End If
                ' mDelay is the number of days past due, clamped at zero. A due date later than
                ' today therefore counts as current.
                Dim mDelay As Integer = DateDiff(DateInterval.Day, mPrevDt, Today)
                If mDelay < 0 Then mDelay = 0
                ' A record is kept only if it has a non-zero balance and is within the selected
                ' view. It must also pass the overdue-only option, the client and salesperson
                ' filters, the EUR currency test and the non-zero F_TOTLIQ test.
                Dim lExec As Boolean = True
                If mDifer = 0 Then lExec = False
                If lAll = False And mStatus = "C" Then lExec = False
                If sSoAtrazadas.Checked = True And mDelay = 0 Then lExec = False
                If sCliCode.Text <> "" Then
                    ' Only the first 8 characters of the combo text are compared, which matches
                    ' the 8-character CLIENTE field. Likewise 4 characters are compared for the
                    ' salesperson.
                    If mCliCode <> Mid(sCliCode.Text, 1, 8) Then lExec = False
                End If
                If sVendCode.Text <> "" Then
                    If mVend <> Mid(sVendCode.Text, 1, 4) Then lExec = False
                End If
                If sx_GetString("F_MOEDA") <> "EUR" Then lExec = False
                If sx_GetDouble("F_TOTLIQ") = 0 Then lExec = False
                If lExec = True Then
                    sx_Select(mTemp)
                    sx_AppendBlank()
                    sx_PutString("TIPO", mType)
                    sx_PutString("CLIENTE", mCliCode)
                    sx_PutString("NOME", mName)
                    sx_PutString("NUMERO", mNumber)
                    sx_PutDateString("DATA", mEData)
                    Dim mMes As String
                    ' The month is zero-padded by hand, so month 7 gives "/07" and month 11 gives
                    ' "/11".
                    If mEData.Month < 10 Then
                        mMes = mEData.Year & "/0" & mEData.Month
                    Else
                        mMes = mEData.Year & "/" & mEData.Month
                    End If
                    sx_PutString("MES", mMes)
                    sx_PutDateString("DATA_PRV", mPrevDt)
                    If mPrevDt.Month < 10 Then
                        mMes = mPrevDt.Year & "/0" & mPrevDt.Month
                    Else
                        mMes = mPrevDt.Year & "/" & mPrevDt.Month
                    End If
                    sx_PutString("MES_PRV", mMes)
                    ' PRAZO stores the document's own F_DAYS_PP under index 0. Under the fixed
                    ' term it stores mDays.
                    If sPrazo.CheckedIndex = 0 Then
                        sx_PutDouble("PRAZO", mDaysPP)
                    Else
                        sx_PutDouble("PRAZO", mDays)
                    End If
                    sx_PutString("VEND", mVend)
                    sx_PutString("DEPT", mDept)
                    sx_PutString("CLASSE", mClass)
                    sx_PutDouble("VALOR", mTotalB)
                    sx_PutDouble("RECEBIDO", mRecvd)
                    sx_PutDouble("ATRAZO", mDelay)
                    Dim mFalta = mTotalB - mRecvd
                    sx_PutDouble("FALTA", mFalta)
                    ' The bucket comes from mDelay. A delay of 45 gives "C - 31 a 60 dias" with
                    ' the balance in VALORC. Delay 0 goes to A, so bucket B actually holds 1 to 30
                    ' days.
                    If mDelay = 0 Then
                        sx_PutString("STATUS", "A - Corrente")
                        sx_PutDouble("VALORA", mFalta)
                    ElseIf mDelay <= 30 Then
                        sx_PutString("STATUS", "B - 0 a 30 dias")
                        sx_PutDouble("VALORB", mFalta)
                    ElseIf mDelay <= 60 Then
                        sx_PutString("STATUS", "C - 31 a 60 dias")
                        sx_PutDouble("VALORC", mFalta)
                    ElseIf mDelay <= 90 Then
                        sx_PutString("STATUS", "D - 61 a 90 dias")
                        sx_PutDouble("VALORD", mFalta)
                    ElseIf mDelay <= 120 Then
                        sx_PutString("STATUS", "E - 91 a 120 dias")
                        sx_PutDouble("VALORE", mFalta)
                    Else
                        sx_PutString("STATUS", "F - Mais de 120 dias")
                        sx_PutDouble("VALORF", mFalta)
                        ' OBS is filled only for rows more than 120 days late, and it states which
                        ' kind of term produced the delay.
                        If sPrazo.CheckedIndex = 0 Then
                            sx_PutString("OBS", "Prazo acordado")
                        ElseIf sPrazo.CheckedIndex = 1 Then
                            sx_PutString("OBS", "Prazo de Pagamento constante de  " & CStr(mDays) & " dias")
                        End If
                    End If
                End If
                ' Each record is committed as it is processed.
                sx_Commit()
                sx_Select(mFct)
                sx_Skip(1)
                ' Looks at the date of the next document. If it is after the cut-off, GoBottom
                ' followed by Skip(1) forces end of file and ends this pass. The next type starts
                ' again with a fresh seek.
                If sx_Eof() = 0 Then
                    If Mid(CStr(sx_GetString("F_INV_DT")), 1, 1) = Space(1) Then
                        mEData = mNodate
                    Else
                        mEData = xx_GetDateString("F_INV_DT")
                    End If
                    If mEData > CDate(sLimit.Value) Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If
            End While
            If mExecType = "F" Then
                mExecType = "C"
            ElseIf mExecType = "C" Then
                mExecType = "D"
            End If
        Next zInv
        ' The second scan repeats the per-record logic for the status-C blocks, and runs only for
        ' a historical cut-off. The status test is dropped here because every record in these
        ' blocks is status C.
        If lAll = True Then
            mRecCount = 0
            UltraProgressBar1.Visible = True
            UltraProgressBar1.Maximum = 0
            UltraProgressBar1.Maximum = mTotRecs / 50
            sx_Select(mFct)
            mExecType = "F"
            For zInv = 1 To 3
                sx_Seek("C" & mExecType)
                While (sx_GetString("F_STATUS") = "C" And sx_GetString("F_TYPE") = mExecType And Not sx_Eof())
                    Application.DoEvents()
                    If lCancel Then
                        sx_CloseAll()
                        MsgBox("Operação interrompida pelo Operador", vbExclamation)
                        Exit Function
                    End If
                    mRecCount = mRecCount + 1
                    If mRecCount Mod 50 = 0 Then
                        UltraProgressBar1.Value = mRecCount / 50
                        UltraProgressBar1.Refresh()
                    End If
                    mType = sx_GetString("F_TYPE")
                    mStatus = sx_GetString("F_STATUS")
                    Dim mCliCode As Object = sx_GetString("F_CLIENT")
                    Dim mName As Object = sx_GetString("F_NAME")
                    mNumber = sx_GetString("F_NUMBER")
                    Dim mDept As Object = sx_GetString("F_DEPT")
                    Dim mClass As Object = sx_GetString("F_CLASS")
                    mVend = sx_GetString("F_VEND")
                    Dim mTotalB As Object = sx_GetDouble("F_TOTLIQ")
                    Dim mRecvd As Object = sx_GetDouble("F_RECVD")
                    Dim mTotalA = sx_GetDouble("F_PROFORMA")
                    Dim mDaysPP As Object = sx_GetDouble("F_DAYS_PP")
                    If mType = "C" Then
                        mTotalB = mTotalB * (-1)
                    End If
                    Dim mValueR As Object = 0
                    sx_Select(mRcb)
                    sx_Seek(mNumber)
                    While sx_GetString("R_DOCUM") = mNumber And Not sx_Eof()
                        If DTOS(xx_GetDateString("R_DATE")) > mDeadline Then
                            mValueR = mValueR + sx_GetDouble("R_AMOUNT")
                        End If
                        sx_Skip(1)
                    End While
                    sx_Select(mFct)
                    mRecvd = mRecvd - mValueR
                    If mType = "C" Then
                        mRecvd = mRecvd * (-1)
                    End If
                    Dim mDifer As Object = mTotalB - mRecvd
                    Dim mEData As Date
                    If Mid(CStr(sx_GetString("F_INV_DT")), 1, 1) = Space(1) Then
                        mEData = mNodate
                    Else
                        mEData = xx_GetDateString("F_INV_DT")
                    End If
                    Dim mPrevDt As Date
                    If Mid(CStr(sx_GetString("F_PREV_DT")), 1, 1) = Space(1) Then
                        mPrevDt = mNodate
                    Else
                        mPrevDt = xx_GetDateString("F_PREV_DT")
                    End If
                    If sPrazo.CheckedIndex = 1 Then
                        mPrevDt = DateAdd(DateInterval.Day, mDays, mEData)
                    End If
                    Dim mDelay As Integer = DateDiff(DateInterval.Day, mPrevDt, Today)
                    If mDelay < 0 Then mDelay = 0
                    Dim lExec As Boolean = True
                    If mDifer = 0 Then lExec = False
                    If sSoAtrazadas.Checked = True And mDelay = 0 Then lExec = False
                    If sCliCode.Text <> "" Then
                        If mCliCode <> Mid(sCliCode.Text, 1, 8) Then lExec = False
                    End If
                    If sVendCode.Text <> "" Then
                        If mVend <> Mid(sVendCode.Text, 1, 4) Then lExec = False
                    End If
                    If sx_GetString("F_MOEDA") <> "EUR" Then lExec = False
                    If sx_GetDouble("F_TOTLIQ") = 0 Then lExec = False
                    If lExec = True Then
                        sx_Select(mTemp)
                        sx_AppendBlank()
                        sx_PutString("TIPO", mType)
                        sx_PutString("CLIENTE", mCliCode)
                        sx_PutString("NOME", mName)
                        sx_PutString("NUMERO", mNumber)
                        sx_PutDateString("DATA", mEData)
                        Dim mMes As String
                        If mEData.Month < 10 Then
                            mMes = mEData.Year & "/0" & mEData.Month
                        Else
                            mMes = mEData.Year & "/" & mEData.Month
                        End If
                        sx_PutString("MES", mMes)
                        sx_PutDateString("DATA_PRV", mPrevDt)
                        If mPrevDt.Month < 10 Then
                            mMes = mPrevDt.Year & "/0" & mPrevDt.Month
                        Else
                            mMes = mPrevDt.Year & "/" & mPrevDt.Month
                        End If
                        sx_PutString("MES_PRV", mMes)
                        If sPrazo.CheckedIndex = 0 Then
                            sx_PutDouble("PRAZO", mDaysPP)
                        Else
                            sx_PutDouble("PRAZO", mDays)
                        End If
                        sx_PutString("VEND", mVend)
                        sx_PutString("DEPT", mDept)
                        sx_PutString("CLASSE", mClass)
                        sx_PutDouble("VALOR", mTotalB)
                        sx_PutDouble("RECEBIDO", mRecvd)
                        sx_PutDouble("ATRAZO", mDelay)
                        Dim mFalta = mTotalB - mRecvd
                        sx_PutDouble("FALTA", mFalta)
                        If mDelay = 0 Then
                            sx_PutString("STATUS", "A - Corrente")
                            sx_PutDouble("VALORA", mFalta)
                        ElseIf mDelay <= 30 Then
                            sx_PutString("STATUS", "B - 0 a 30 dias")
                            sx_PutDouble("VALORB", mFalta)
                        ElseIf mDelay <= 60 Then
                            sx_PutString("STATUS", "C - 31 a 60 dias")
                            sx_PutDouble("VALORC", mFalta)
                        ElseIf mDelay <= 90 Then
                            sx_PutString("STATUS", "D - 61 a 90 dias")
                            sx_PutDouble("VALORD", mFalta)
                        ElseIf mDelay <= 120 Then
                            sx_PutString("STATUS", "E - 91 a 120 dias")
                            sx_PutDouble("VALORE", mFalta)
                        Else
                            sx_PutString("STATUS", "F - Mais de 120 dias")
                            sx_PutDouble("VALORF", mFalta)
                            If sPrazo.CheckedIndex = 0 Then
                                sx_PutString("OBS", "Prazo acordado")
                            ElseIf sPrazo.CheckedIndex = 1 Then
                                sx_PutString("OBS", "Prazo de Pagamento constante de  " & CStr(mDays) & " dias")
                            End If
                        End If
                    End If
                    sx_Commit()
                    sx_Select(mFct)
                    sx_Skip(1)
                    If sx_Eof() = 0 Then
                        If Mid(CStr(sx_GetString("F_INV_DT")), 1, 1) = Space(1) Then
                            mEData = mNodate
                        Else
                            mEData = xx_GetDateString("F_INV_DT")
                        End If
                        If mEData > CDate(sLimit.Value) Then
                            sx_GoBottom()
                            sx_Skip(1)
                        End If
                    End If
                End While
                If mExecType = "F" Then
                    mExecType = "C"
                ElseIf mExecType = "C" Then
                    mExecType = "D"
                End If
            Next zInv
        End If

        ' All areas are closed so the freeze pass can reopen the temporary table with its client
        ' index and open NORVALIA for writing.
        sx_CloseAll()
        ' Freezing is the only step that writes to a shared table: C_STATUS of matching clients is
        ' set to X in NORVALIA and stays so whatever happens to the report afterwards.
        If sFreeze.Checked Then
            Dim mBlocked As Integer = 0
            Dim mBlkList = ""
            mTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            ' TmpCdx2 puts all of a client's rows next to each other, so the inner loop handles
            ' one client at a time.
            sx_SetOrder(sx_TagArea("TmpCdx2"))
            Dim mCli = XUSE(fNORVALIA, "RW")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_Select(mTemp)
            sx_GoTop()
            While sx_Eof() = 0
                Dim mCliCode As Object = sx_GetString("CLIENTE")
                Dim lFirst As Boolean = False
                While (sx_GetString("CLIENTE") = mCliCode And sx_Eof() = 0)
                    ' Only rows of type F or D are tested. lFirst stops further checks for a
                    ' client once this pass has frozen it.
                    If lFirst = False AndAlso (sx_GetString("TIPO") = "F" Or sx_GetString("TIPO") = "D") Then
                        Dim mDelay As Object = sx_GetDouble("ATRAZO")
                        ' ATRAZO is compared with the text of sDias, which Visual Basic converts
                        ' to a number. A row 95 days late with sDias at "90" freezes the client.
                        If mDelay > sDias.Text Then
                            sx_Select(mCli)
                            sx_Seek(mCliCode)
                            If sx_Eof() = 0 Then
                                mStatus = sx_GetString("C_STATUS")
                                ' Clients already at X are neither counted nor added to the
                                ' comma-separated list shown at the end.
                                If mStatus <> "X" Then
                                    sx_PutString("C_STATUS", "X")
                                    sx_Commit()
                                    mBlocked = mBlocked + 1
                                    If Len(Trim(mBlkList)) > 0 Then
                                        mBlkList = mBlkList + ","
                                    End If
                                    mBlkList = mBlkList + Trim(mCliCode)
                                    lFirst = True
                                End If
                            End If
                            sx_Select(mTemp)
                        End If
                    End If
                    sx_Skip(1)
                End While
            End While
            sx_CloseAll()
            If mBlocked = 0 Then
                MsgBox("Não congelou nenhum Cliente", vbExclamation)
            Else
                MsgBox("Congelou " & CStr(mBlocked) & " Clientes:" & vbCrLf & mBlkList, vbCritical)
            End If
        End If
        ' Bills and post-dated rows are added after the freeze pass, so they never take part in
        ' freezing.
        If sLetras.Checked Then
            xLetrasAll()
        End If
        If sCPDs.Checked Then
            xCPDs()
        End If
        ' The bar is set to full because the scan covers only part of the records counted in
        ' mTotRecs.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        Return True
    End Function
    ''' <summary>
    ''' Narrows both combos, builds the report title from the options and cut-off, creates and fills
    ''' the temporary table, then sets the shared report variables and opens CRPrint.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        mPrtFilter = ""
        Dim Intro As Object
        If sSoAtrazadas.Checked = True Then
            Intro = "Contas a Receber Atrazadas "
        Else
            Intro = "Contas a Receber "
        End If
        If sCPDs.Checked = True And sLetras.Checked = True Then
            mRepName = Intro & "(com CPDs e Letras) até " & sLimit.Text
        ElseIf sCPDs.Checked = True And sLetras.Checked = False Then
            mRepName = Intro & "(com CPDs) até " & sLimit.Text
        ElseIf sCPDs.Checked = False And sLetras.Checked = True Then
            mRepName = Intro & "(com Letras) até " & sLimit.Text
        Else
            mRepName = Intro & "até " & sLimit.Text
        End If
        ' The temporary table has a fixed name under mTempFolder, so each run replaces the
        ' previous one.
        w_file = mTempFolder & "T0000570"
        xCriaTempFile(w_file)
        If xExtraiDados() Is Nothing Then
            ' After a cancel the form has already been disposed, so the cursor is left alone.
            If Not lCancel Then Me.Cursor = Cursors.Default
            Exit Sub
        End If
        If sMapType.CheckedIndex = 0 Then
            mReport = mPath8 & "CR_PCF570.rpt"
        Else
            mReport = mPath8 & "CR_PCF571.rpt"
        End If
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""
        ' The report file is checked only after the extraction, so a missing report is reported
        ' after the table has been filled.
        If System.IO.File.Exists(mReport) = False Then
            Me.Cursor = Cursors.Default
            MsgBox("O mapa " & mReport & " não existe", vbCritical)
            Exit Sub
        End If
        Dim Crp1 = New CRPrint()
        Dim Crp As CRPrint = New CRPrint()
        ' CRPrint is shown modally. This form is disposed only after that dialog closes.
        Crp.ShowDialog()
        Crp.Dispose()
        Crp1.Dispose()
        Me.Cursor = Cursors.Default
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Appends bills from PCFLCL as current rows of type L. It walks one client at a time in
    ''' PCFLCL1 order and skips bills entered after the cut-off, bills whose status is not among A
    ''' to D, and bills with a zero value.
    ''' </summary>
    Function xLetrasAll()
        Dim mDeadline = Format(sLimit.Value, "yyyyMMdd")
        Dim lReturn As Boolean
        Dim mLcl = XUSE(fPCFLCL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLCL1"))
        Dim mCli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim mtemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(mLcl)
        sx_GoTop()
        While sx_Eof() = 0
            Dim mCliCode = sx_GetString("L_CLIENT")
            sx_Select(mCli)
            sx_Seek(mCliCode)
            Dim mName As Object
            If sx_Eof() = 0 Then
                mName = sx_GetString("C_NAME")
            Else
                mName = ""
            End If
            sx_Select(mLcl)
            ' PCFLCL1 must keep each client's bills together; the client name is looked up once
            ' per run and left empty if NORVALIA has no match.
            While (mCliCode = sx_GetString("L_CLIENT") And sx_Eof() = 0)
                lReturn = True
                mStatus = sx_GetString("L_STATUS")
                ' The same yyyyMMdd comparison as xExtraiDados excludes bills entered after the
                ' cut-off.
                If DTOS(xx_GetDateString("L_ENTRY_DT")) > mDeadline Then
                    lReturn = False
                End If
                ' InStr returns zero when the status does not appear in "ABCD", so status A, B, C
                ' or D keeps the bill.
                If InStr("ABCD", mStatus) = 0 Then
                    lReturn = False
                End If
                Dim mPrevDt As Date
                Dim mVenc As Date
                If Mid(CStr(sx_GetString("L_ENTRY_DT")), 1, 1) = Space(1) Then   ''' TEM DE HAVER DATA
                    mPrevDt = mNodate
                Else
                    mPrevDt = xx_GetDateString("L_ENTRY_DT")
                End If
                If Mid(CStr(sx_GetString("L_VENC_DT")), 1, 1) = Space(1) Then
                    mVenc = mNodate
                Else
                    mVenc = xx_GetDateString("L_VENC_DT")
                End If
                ' Under the fixed term, the due date used for the delay is the entry date plus
                ' mDays. DATA_PRV still stores the bill's own L_VENC_DT read below.
                If sPrazo.CheckedIndex = 1 Then
                    mVenc = DateAdd(DateInterval.Day, mDays, mPrevDt)
                End If
                Dim mDelay As Integer = DateDiff(DateInterval.Day, mVenc, Today)
                If mDelay < 0 Then mDelay = 0
                ' The delay is used only for the overdue-only filter. Every bill written gets
                ' ATRAZO 0 and bucket A.
                If sSoAtrazadas.Checked = True And mDelay = 0 Then lReturn = False
                If lReturn = True Then
                    mNumber = sx_GetString("L_NUMBER")
                    Dim xDtVenc As Date
                    If Mid(CStr(sx_GetString("L_VENC_DT")), 1, 1) = Space(1) Then
                        xDtVenc = mNodate
                    Else
                        xDtVenc = xx_GetDateString("L_VENC_DT")
                    End If
                    Dim mValue = sx_GetDouble("L_VALUE")
                    Dim mMes As String
                    If mValue <> 0 Then
                        sx_Select(mtemp)
                        sx_AppendBlank()
                        sx_PutString("TIPO", "L")
                        sx_PutString("CLIENTE", mCliCode)
                        sx_PutString("NOME", mName)
                        sx_PutString("NUMERO", mNumber)
                        sx_PutDateString("DATA", mPrevDt)
                        If mPrevDt.Month < 10 Then
                            mMes = mPrevDt.Year & "/0" & mPrevDt.Month
                        Else
                            mMes = mPrevDt.Year & "/" & mPrevDt.Month
                        End If
                        sx_PutString("MES", mMes)
                        sx_PutDateString("DATA_PRV", xDtVenc)
                        If xDtVenc.Month < 10 Then
                            mMes = xDtVenc.Year & "/0" & xDtVenc.Month
                        Else
                            mMes = xDtVenc.Year & "/" & xDtVenc.Month
                        End If
                        sx_PutString("MES_PRV", mMes)
                        sx_PutDouble("PRAZO", 0)
                        sx_PutString("VEND", "")
                        sx_PutString("DEPT", "")
                        sx_PutString("CLASSE", "")
                        sx_PutDouble("VALOR", mValue)
                        sx_PutDouble("RECEBIDO", 0)
                        sx_PutDouble("ATRAZO", 0)
                        sx_PutDouble("FALTA", mValue)
                        sx_PutString("STATUS", "A - Corrente")
                        sx_PutDouble("VALORA", mValue)
                        sx_Commit()
                    End If
                End If
                sx_Select(mLcl)
                sx_Skip(1)
            End While
        End While
        sx_CloseAll()
    End Function
    ''' <summary>
    ''' Appends post-dated items of type "P" from PCFREC as current rows of type P, keeping only
    ''' those due after today. No client, salesperson or cut-off filter is applied here.
    ''' </summary>
    Function xCPDs()
        Dim mRec = XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC6"))
        Dim mtemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(mRec)
        ' The seek reaches the first "P" record in PCFREC6 order, and the loop stops at the first
        ' record of another type.
        sx_Seek("P")
        While sx_GetString("R_TYPE") = "P" And sx_Eof() = 0
            Dim lReturn = True
            ' Items due today or earlier are left out.
            If xx_GetDateString("R_VENC_DT") <= Today Then lReturn = False
            If lReturn = True Then
                Dim mCliCode = sx_GetString("R_CLIENT")
                Dim mName = sx_GetString("R_NAME")
                mNumber = sx_GetString("R_RECNUM")
                Dim mVenc As Date
                If Mid(CStr(sx_GetString("R_VENC_DT")), 1, 1) = Space(1) Then
                    mVenc = mNodate
                Else
                    mVenc = xx_GetDateString("R_VENC_DT")
                End If
                Dim mValue = sx_GetDouble("R_VALUE")
                sx_Select(mtemp)
                sx_AppendBlank()
                sx_PutString("TIPO", "P")
                sx_PutString("CLIENTE", mCliCode)
                sx_PutString("NOME", mName)
                sx_PutString("NUMERO", mNumber)
                ' The due date fills both DATA and DATA_PRV, and its month fills both MES and
                ' MES_PRV.
                sx_PutDateString("DATA", mVenc)
                sx_PutDateString("DATA_PRV", mVenc)
                ' MES is "yyyy/MM" with the month padded to two digits, as in the other rows.
                Dim mMes As String = mVenc.Year & "/" & Format(mVenc.Month, "00")
                sx_PutString("MES", mMes)
                sx_PutString("MES_PRV", mMes)
                sx_PutDouble("PRAZO", 0)
                sx_PutString("VEND", "")
                sx_PutString("DEPT", "")
                sx_PutString("CLASSE", "")
                sx_PutDouble("VALOR", mValue)
                sx_PutDouble("RECEBIDO", 0)
                sx_PutDouble("ATRAZO", 0)
                Dim mDifer = mValue
                sx_PutDouble("FALTA", mDifer)
                sx_PutString("STATUS", "A - Corrente")
                sx_PutDouble("VALORA", mDifer)
                sx_Commit()
            End If
            sx_Select(mRec)
            sx_Skip(1)
        End While
        sx_CloseAll()
    End Function
    ''' <summary>
    ''' Index 0 hides the slider. Index 1 shows it and resets both it and mDays to 60, so an earlier
    ''' choice on the slider is discarded.
    ''' </summary>
    Private Sub sPrazo_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sPrazo.ValueChanged
        If sPrazo.CheckedIndex = 0 Then
            TrackBar1.Visible = False
        ElseIf sPrazo.CheckedIndex = 1 Then
            TrackBar1.Visible = True
            TrackBar1.Value = 60
            mDays = 60
        End If
        Label3.Refresh()
    End Sub
    ''' <summary>
    ''' mDays follows the slider as it moves, and the tooltip shows the current number of days.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar1.Scroll
        mDays = TrackBar1.Value
        ToolTip1.SetToolTip(TrackBar1, mDays & "  dias")
    End Sub
End Class
