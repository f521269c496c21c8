' Builds a sales-by-customer report. The form offers customer, seller, client-type and department
' filters plus a date range. It extracts the matching invoice records into a temporary FoxPro
' table with one row per customer, then opens the CRPrint dialog on CR_PCF154.rpt. Print runs
' xCriaTempFile and then xExtraiDados, which share the w_file path, and lCancel tells Print
' whether to stop. The customer and seller combos switch between listing codes and listing names,
' and their width serves as the mode flag. The xPos routines turn a chosen name back into a code
' before extraction.
Imports Apollo.ApolloAPI
Imports System.IO

Public Class PCFMAP_154_Vendas_por_Cliente
    ''' <summary>
    ''' mWid1 is the narrow width used while a combo lists codes, and mWid2 the wide width used
    ''' while it lists names. The click, Enter, GotFocus and Print handlers compare Width against
    ''' these values to tell which mode a combo is in, so the two values must differ.
    ''' </summary>
    Dim mWid1 As Integer = 104, mWid2 As Integer = 312
    ''' <summary>
    ''' mTop1 and mTop2 are the Y positions of the client and seller toggle buttons; mLef and mRig
    ''' are a button's X position in narrow and wide mode.
    ''' </summary>
    Dim mTop1 As Integer = 80, mTop2 As Integer = 104
    Dim mLef As Integer = 208, mRig As Integer = 412
    ''' <summary>
    ''' Temp table path without extension; Print sets it, xCriaTempFile creates the table from it
    ''' and xExtraiDados opens it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Raised by Cancel, by Escape or by an empty date range; xExtraiDados polls it during the
    ''' extract and Print reads it afterwards to decide whether to go on to the report.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_154_Vendas_por_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Build valid Customer  codes
        sCliCode.Items.Clear()
        ' Each lookup table is opened shared, read from top to end and closed before the next, so
        ' only one work area is current at a time.
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()
        ' Build valid Seller codes
        sVendCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()
        'Build Client types
        DranovikX.XUSE(Dranovik1.fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        ' MaxVisible is set to the record count so every type row shows; the grid's EditText later
        ' acts as the client-type filter.
        Dim mCount As Object = sx_RecCount()
        sType.MaxVisible = mCount
        sx_GoTop()
        Dim mRow As Object = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(mRow, 0) = sx_GetString("T_CODE")
            sType.ItemText(mRow, 1) = sx_GetString("T_NAME")
            mRow = mRow + 1
            sx_Skip(1)
        Loop
        sx_Close()
        'Build Client Department
        DranovikX.XUSE(Dranovik1.fPCFDPT, "SHARE")
        ' Built the same way as the type grid; its EditText is compared with F_DEPT during
        ' extraction.
        sDept.AllHeaderCaptions = "Cod;Dept"
        mCount = sx_RecCount()
        sDept.MaxVisible = mCount
        sx_GoTop()
        mRow = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(mRow, 0) = sx_GetString("A_CODE")
            sDept.ItemText(mRow, 1) = sx_GetString("A_NAME")
            mRow = mRow + 1
            sx_Skip(1)
        Loop
        sx_Close()
        'Present Screen options
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        ' The default range runs from the first of the current month through today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today()
        'Hide Operator control during extract
        lExtract.Visible = False
        UltraProgressBar1.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' lCancel is set before Dispose so a running extract loop sees it after its DoEvents call
        ' and stops.
        lCancel = True
        Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The button stays disabled during the extract, so a second click cannot start another
        ' run.
        btnPrint.Enabled = False
        lCancel = False
        ' If the customer combo still shows names, the chosen name is converted to its code first,
        ' because the extraction compares codes only.
        If sCliCode.Width = mWid2 Then Call xPosCli()
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' Fixed name in the temp folder, so each run deletes and rebuilds the same table.
        w_file = mTempFolder & "T0000154"
        Call xCriaTempFile(w_file)
        Call xExtraiDados()
        ' With no transactions the form stays open for another choice; a cancel has disposed it.
        If lCancel Then
            If Not Me.IsDisposed Then btnPrint.Enabled = True
            Exit Sub
        End If

        ' These shared values are set just before CRPrint is shown; the title carries the date
        ' texts as they appear on the form.
        mReport = Dranovik1.mPath8 & "CR_PCF154.rpt"
        mRepName = "Vendas por Cliente entre " & sDateFrom.Text & " e " & sDateTo.Text
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        Cursor = Cursors.Default

        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The form is hidden while the modal CRPrint dialog runs.
        Me.Hide()
        Dim PCFMAP_154 As CRPrint = New CRPrint
        PCFMAP_154 = New CRPrint
        PCFMAP_154.ShowDialog()
        PCFMAP_154.Dispose()
    End Sub

    ''' <summary>
    ''' Turns a customer name chosen from the wide list back into its code. The name is padded to 35
    ''' characters for the NORVALIA2 seek.
    ''' </summary>
    Function xPosCli()
        ' Moving the button back to the left and narrowing the combo returns it to code mode.
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mCliName As String = Me.sCliCode.Text

        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        sx_Seek(Mid(mCliName + Space(35), 1, 35))
        ' mCliCode is not a local variable; it is overwritten here and then copied into the combo
        ' text.
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    ''' <summary>
    ''' Turns a seller name chosen in wide mode back into its code, using a locate on A_NAME instead
    ''' of an index seek. An unmatched name leaves the combo empty, which the extraction treats as
    ''' no seller filter.
    ''' </summary>
    Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)
        Dim mVendCode As String
        Dim mVendName As String
        Dim mQuote As String

        mVendName = Trim(sVendCode.Text)
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        ' The quote character wraps the name in the locate expression. A name containing an
        ' apostrophe, such as ab'c, is wrapped in double quotes so the apostrophe does not end the
        ' literal.
        If InStr(mVendName, "'") > 0 Then
            mQuote = Chr(34)
        Else
            mQuote = "'"
        End If
        ' A nonzero return means a matching record is now current.
        If sx_Locate("A_NAME = " & mQuote & mVendName & mQuote, 0, 0) <> 0 Then
            mVendCode = sx_GetString("A_CODE")
        Else
            mVendCode = ""
        End If
        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = mVendCode
        sVendCode.Refresh()
    End Function

    ''' <summary>
    ''' Deletes any old temp DBF and CDX and defines the extract table. It then reopens the table
    ''' exclusive to build the TmpCdx1 tag on CLIENTE, which xExtraiDados seeks on to find each
    ''' customer's running row. The parameter shadows the w_file field.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim IndexFile As String
        'Delete existing DBF and CDX files
        File.Delete(w_file & ".DBF")
        IndexFile = w_file & ".CDX"
        File.Delete(IndexFile)

        'Create temporary DBF to hold extract
        Dim j As Integer
        Dim mFox As Object
        mFox = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 17)
        ' CLIENTE is 8 characters, the width the customer filter pads codes to. VEND and DEPT
        ' match the 4- and 2-character seller and department cuts.
        j = sx_CreateField("CLIENTE", "C", 8, 0)
        j = sx_CreateField("NOME", "C", 40, 0)
        j = sx_CreateField("VEND", "C", 4, 0)
        j = sx_CreateField("VENDNM", "C", 40, 0)
        j = sx_CreateField("DEPT", "C", 2, 0)
        j = sx_CreateField("DEPTNM", "C", 40, 0)
        j = sx_CreateField("CONTRIB", "C", 14, 0)
        j = sx_CreateField("MOEDA", "C", 3, 0)
        j = sx_CreateField("CLASSE", "C", 1, 0)
        j = sx_CreateField("TIPOCLI", "C", 1, 0)
        ' VALOR, IVA, CUSTO and RECVD hold running totals per customer; RENTAB holds the margin
        ' percentage recomputed after each addition.
        j = sx_CreateField("VALOR", "N", 12, 2)
        j = sx_CreateField("PESO", "N", 12, 2)
        j = sx_CreateField("IVA", "N", 12, 2)
        j = sx_CreateField("CUSTO", "N", 12, 2)
        j = sx_CreateField("RENTAB", "N", 7, 2)
        j = sx_CreateField("LOGO", "C", 30, 0)
        j = sx_CreateField("RECVD", "N", 12, 2)
        j = sx_CreateExec()
        sx_Close()

        'Create Index for DBF
        mFox = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        mFox = sx_IndexTag(IndexFile, "TmpCdx1", "CLIENTE", 0, 0, "")
        sx_Close()
    End Function

    Function xExtraiDados()
        Dim mDateFrom As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim mDateTo As String = Format(sDateTo.Value, "yyyyMMdd")
        Dim mSeek As Object

        Dim mCliTp As String, mVendName As String, mDeptName As String, mLoteName As String
        Dim mSin As Object, mCl As Object, mDp As Object
        Dim mVa As Object, mIv As Object, mCu As Object
        Dim mSelect As Object
        Dim mt1 As Date
        Dim mHv As Object
        Dim mValor1 As Object, mValor2 As Object, mRecvd1 As Object, mRecvd2 As Object
        Dim mCusto1 As Object
        Dim mSubTot As Object, mRentab As Object
        Dim mCodigo As Object, mMoeda As Object
        Dim mTo1 As Object

        ' The invoice work area is kept in mSelect so the loop can return to it after each lookup
        ' in another area.
        mSelect = DranovikX.XUSE(Dranovik1.fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        mSeek = Format(sDateFrom.Value, "yyyyMMdd")
        Dim mRecCount As Object = sx_RecCount()
        ' Soft seek lands on the first key at or after the From date even when no invoice has that
        ' exact date. It is switched off again before the exact seeks made on the lookup tables.
        sx_SetSoftSeek(-1)
        sx_Seek(mSeek)
        sx_SetSoftSeek(0)
        ' There is no data when the seek runs past the end or the first record is already after
        ' the To date. lCancel then makes Print skip the report while the form stays open.
        If sx_Eof() = -1 OrElse xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value) Then
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            lCancel = True
            Exit Function
        End If
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        'Open files for Data Extraction 
        Dim mVen As Object = DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Dim mDpt As Object = DranovikX.XUSE(Dranovik1.fPCFDPT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDPT1"))
        Dim mCli As Object = DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' The temp table is opened exclusive and reindexed so that TmpCdx1 is current before any
        ' seek.
        Dim mTemp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Reindex()
        sx_Select(mSelect)
        Dim mPass As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar counts in steps of 50 records of the whole file, not of the date range. For
        ' example, 10,000 records give a maximum of 200, and the 500th record processed sets the
        ' value to 10.
        UltraProgressBar1.Maximum = mRecCount / 50
        Do While sx_Eof() = 0
            ' DoEvents lets the Cancel button and the Escape key run mid-loop; both set lCancel
            ' and dispose the form.
            System.Windows.Forms.Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            mPass = mPass + 1
            If mPass Mod 50 = 0 Then
                UltraProgressBar1.Value = mPass / 50
                UltraProgressBar1.Refresh()
            End If

            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            mCodigo = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                mt1 = mNodate
            Else
                mt1 = xx_GetDateString("F_INV_DT")
            End If
            mVend = sx_GetString("F_VEND")
            mSin = sx_GetString("F_SIN")
            mMoeda = sx_GetString("F_MOEDA")
            mCl = sx_GetString("F_CLASS")
            mDp = sx_GetString("F_DEPT")
            mVa = sx_GetDouble("F_TOTLIQ")
            mIv = sx_GetDouble("F_IVA")
            mCu = sx_GetDouble("F_TOTCUS")
            mRecvd2 = sx_GetDouble("F_RECVD")
            ' Amounts not in EUR are divided by mEscEcu and rounded to two places; for example,
            ' 300 with a divisor of 200 becomes 1.50.
            If mMoeda <> "EUR" Then
                mVa = Round(mVa / Dranovik1.mEscEcu, 2)
                mIv = Round(mIv / Dranovik1.mEscEcu, 2)
                mCu = Round(mCu / Dranovik1.mEscEcu, 2)
                mRecvd2 = Round(mRecvd2 / Dranovik1.mEscEcu, 2)
            End If
            ' Type C documents are negated so they reduce the customer's totals.
            If mDocTp = "C" Then
                mVa = mVa * -1
                mIv = mIv * -1
                mCu = mCu * -1
                mRecvd2 = mRecvd2 * -1
            End If

            ' mTo1 starts true and any failed filter clears it; an empty filter control imposes no
            ' restriction.
            mTo1 = True
            If sCliCode.Text <> "" Then
                ' The typed code is padded with spaces to 8 characters to match the fixed-width
                ' F_CLIENT value, so "123" is compared as "123" followed by five spaces.
                If mCodigo <> Mid(sCliCode.Text & Space(8), 1, 8) Then mTo1 = False
            End If
            If sVendCode.Text <> "" Then
                If mVend <> Mid(sVendCode.Text & Space(8), 1, 4) Then mTo1 = False
            End If
            If sDept.EditText <> "" Then
                ' The department is padded by one space and cut to 2 characters, so "5" is
                ' compared as "5 ".
                If mDp <> Mid(sDept.EditText & Space(1), 1, 2) Then mTo1 = False
            End If
            ' Only document types F, C, D and $ and statuses B, C and X pass, because InStr looks
            ' for the field's value inside these strings.
            mHv = "FCD$"
            mLoteName = "BCX"
            If InStr(mHv, mDocTp) <= 0 Then
                mTo1 = False
            Else
                If InStr(mLoteName, mStatus) <= 0 Then mTo1 = False
            End If
            ' The client type is read from the customer table for every record, since the type
            ' filter needs it. A code missing from that table gets "?".
            sx_Select(mCli)
            sx_Seek(mCodigo)
            If sx_Eof() = 0 Then
                mCliTp = Trim(sx_GetString("C_TYPE"))
            Else
                mCliTp = "?"
            End If
            sx_Select(mSelect)
            If Trim(sType.EditText) <> "" Then
                If Trim(sType.EditText) <> mCliTp Then mTo1 = False
            End If
            If mTo1 = True Then
                ' Seller and department names stay blank when their code is not found.
                sx_Select(mVen)
                sx_Seek(mVend)
                If sx_Eof() = 0 Then
                    mVendName = sx_GetString("A_NAME")
                Else
                    mVendName = ""
                End If
                sx_Select(mDpt)
                sx_Seek(mDp)
                If sx_Eof() = 0 Then
                    mDeptName = sx_GetString("A_NAME")
                Else
                    mDeptName = ""
                End If
                sx_Select(mTemp)
                ' Code 99999999 is stored as F.R., so all such documents accumulate in a single
                ' row.
                If mCodigo = "99999999" Then mCodigo = "F.R."
                sx_Seek(mCodigo)
                ' A customer's first document creates its row with that document's descriptive
                ' fields; later documents only add to the amounts.
                If sx_Found() = 0 Then
                    sx_AppendBlank()
                    sx_PutString("CLIENTE", mCodigo)
                    sx_PutString("NOME", mCliName)
                    sx_PutString("VEND", mVend)
                    sx_PutString("VENDNM", mVendName)
                    sx_PutString("DEPT", mDp)
                    sx_PutString("DEPTNM", mDeptName)
                    sx_PutString("CLASSE", mCl)
                    sx_PutString("TIPOCLI", mCliTp)
                    sx_PutString("CONTRIB", mSin)
                    sx_PutDouble("VALOR", 0)
                    sx_PutDouble("IVA", 0)
                    sx_PutDouble("CUSTO", 0)
                End If

                ' Each total is read, added to and written back on the current temp row.
                mValor1 = sx_GetDouble("VALOR")
                mValor2 = sx_GetDouble("IVA")
                mCusto1 = sx_GetDouble("CUSTO")
                mRecvd1 = sx_GetDouble("RECVD")
                sx_PutDouble("VALOR", mValor1 + mVa)
                sx_PutDouble("IVA", mValor2 + mIv)
                ' Cost is accumulated only when opRent is "S"; otherwise CUSTO keeps the zero
                ' written when the row was created.
                If opRent = "S" Then
                    sx_PutDouble("CUSTO", mCusto1 + mCu)
                End If
                sx_PutDouble("RECVD", mRecvd1 + mRecvd2)
                ' The margin base is VALOR minus IVA. For example, VALOR 1000, IVA 200 and CUSTO
                ' 600 give 100 - (600/800)*100 = 25, and a zero base gives 100.
                mSubTot = sx_GetDouble("VALOR") - sx_GetDouble("IVA")
                If opRent = "S" Then
                    mCusto = sx_GetDouble("CUSTO")
                    If mSubTot <> 0 Then
                        mRentab = 100 - ((mCusto / mSubTot) * 100)
                    Else
                        mRentab = 100
                    End If
                    sx_PutDouble("RENTAB", mRentab)
                End If
            End If
            sx_Select(mSelect)
            sx_Skip(1)
            ' The loop looks ahead at the next invoice. Once its date passes the To date, GoBottom
            ' then Skip(1) forces EOF and ends the loop, which relies on PCFFCT3 keeping records
            ' in date order.
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    mt1 = xNoDate
                Else
                    mt1 = xx_GetDateString("F_INV_DT")
                End If
                If mt1 > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        sx_CloseAll()
        ' The bar is filled to its maximum once the extract finishes.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    ''' <summary>
    ''' Toggles the seller combo between narrow code mode and wide name mode, moving the button to
    ''' match. Leaving name mode first converts the chosen name to its code, and the list is then
    ''' reloaded for the new width.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            Call xPosVend()
        End If
        sVendCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            ' No tag is set in this branch, so names come in whatever order the table opens with.
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Names are listed in NORVALIA2 order, the same tag xPosCli seeks on.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' Works like the seller toggle, but names are listed by NORVALIA2.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            Call xPosCli()
            ' After conversion the customer combo is already narrow, so the seller combo's Enter
            ' handler does nothing more.
            sVendCode.Focus()
        End If
        sCliCode.Items.Clear()
        DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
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

    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        ' Leaving the customer combo for the seller combo while it shows names converts the chosen
        ' name to a code.
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' Does the same for the seller combo when focus reaches Print, since the Print handler
        ' converts only the customer combo.
        If sVendCode.Width = mWid2 Then
            Call xPosVend()
        End If
    End Sub

    Private Sub PCFMAP_154_Vendas_por_Cliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape acts as Cancel; the form's KeyDown sees keys pressed in child controls only when
        ' KeyPreview is on.
        If e.KeyCode = Keys.Escape Then
            lCancel = True
            Dispose()
        End If
    End Sub

End Class
