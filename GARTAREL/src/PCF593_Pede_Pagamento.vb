' Prepares a payment-request letter for one client and shows that client's debt. On load it fills
' the table-format list, sets defaults and totals the client's status "B" invoices. Picking a
' letter type loads a header and footer file pair into editable boxes, and Save writes them back.
' Print and Word both run xSetupDocument, which checks the files, reads the client's address,
' totals the qualifying debts and reads both texts, then calls xCriaTempFile and xExtraiDados in
' that order to fill a temporary invoice table. Previous/Next move through a client list and
' update the shared mCliCode, mCliName and mPointer1.
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid

Public Class PCF593_Pede_Pagamento
    ''' <summary>
    ''' Base path, without extension, of the temporary invoice table; xSetupDocument sets it before
    ''' xCriaTempFile, and xExtraiDados reopens the same path.
    ''' </summary>
    Dim w_file1 As String
    ''' <summary>
    ''' Client list table walked by btnPrev_Click and btnNext_Click through its TmpCdx3 tag; the
    ''' path is built from mTempFolder when the form is created.
    ''' </summary>
    Dim w_file As String = mTempFolder & "T0000REC"
    ''' <summary>
    ''' Snapshot of the form fields taken on load; xSetupDocument later replaces mStdText1 and
    ''' mStdText2 with the contents of the header and footer files.
    ''' </summary>
    Dim mStdTemplate,                                            _
        mStdText1,                                               _
        mStdText2,                                               _
        mStdTableFmt As String

    ''' <summary>
    ''' Header and footer file paths for the selected letter type; they are set only in
    ''' sSelType_ValueChanged, and btnSave_Click writes to them.
    ''' </summary>
    Dim fH, fR As String
    Public Shared txtBox As TextBox

    ''' <summary>
    ''' Sum of qualifying debts computed in xSetupDocument; xValDivida declares a local with the
    ''' same name, so it never changes this field.
    ''' </summary>
    Dim mTotal As Double

    Private Sub PCF593_Pede_Pagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sFormat.AllHeaderCaptions = "Format"

        ' Preenche o sTableFmt para ser seguro
        Dim aFormat(43) As String
        aFormat(0) = "Simple 1"
        aFormat(1) = "Simple 2"
        aFormat(2) = "Simple 3"
        aFormat(3) = "Classic 1"
        aFormat(4) = "Classic 2"
        aFormat(5) = "Classic 3"
        aFormat(6) = "Classic 4"
        aFormat(7) = "Colorful 1"
        aFormat(8) = "Colorful 2"
        aFormat(9) = "Colorful 3"

        aFormat(10) = "Columns 1"
        aFormat(11) = "Columns 2"
        aFormat(12) = "Columns 3"
        aFormat(13) = "Columns 4"
        aFormat(14) = "Columns 5"
        aFormat(15) = "Grid 1"
        aFormat(16) = "Grid 2"
        aFormat(17) = "Grid 3"
        aFormat(18) = "Grid 4"
        aFormat(19) = "Grid 5"

        aFormat(20) = "Grid 6 "
        aFormat(21) = "Grid 7"
        aFormat(22) = "Grid 8"
        aFormat(23) = "List 1"
        aFormat(24) = "List 2"
        aFormat(25) = "List 3"
        aFormat(26) = "List 4"
        aFormat(27) = "List 5"
        aFormat(28) = "List 6"
        aFormat(29) = "List 7"

        aFormat(30) = "List 8"
        aFormat(31) = "3DEffects 1"
        aFormat(32) = "3DEffects 2"
        aFormat(33) = "3DEffects 3"
        aFormat(34) = "Contemporary"
        aFormat(35) = "Elegant"
        aFormat(36) = "Professional"
        aFormat(37) = "Subtle 1"
        aFormat(38) = "Subtle 2"
        aFormat(39) = "Web 1"

        aFormat(40) = "Web 2"
        aFormat(41) = "Web 3"

        Dim i As Integer
        ' Adds one grid row per name and fills column 0, giving 42 rows at indices 0 to 41.
        For i = 0 To 41
            sFormat.AddRow()
            sFormat.ItemText(i, 0) = aFormat(i)
        Next i

        ' Falls back to "Classic 4" only when no format text is present yet.
        If Trim(sFormat.EditText) = "" Then sFormat.EditText = "Classic 4"
        ' Selects the first letter type; sSelType_ValueChanged is the handler that sets fH and fR,
        ' which Save and the header/footer boxes depend on.
        sSelType.CheckedIndex = 0
        If Trim(sTemplate.Text) = "" Then sTemplate.Text = "E:\pcf32\Laser2.dot"

        ' Guarda o estado inicial
        mStdTableFmt = sFormat.Text
        ' At this point these hold the header and footer file paths from the text boxes, not the
        ' file contents.
        mStdText1 = sHeader.Text
        mStdText2 = sBottom.Text
        mStdTemplate = sTemplate.Text

        ' mCliCode and mCliName are module-level, so the client shown here is whatever the caller
        ' selected before opening the form.
        UltraLabel1.Text = Trim(mCliCode) & " - " & mCliName

        ' The date is set before xValDivida, which compares the due dates with it (an empty box fails the comparison).
        sDateMin.Text = New Date(2005, 1, 1)
        xValDivida()


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xSetupDocument("Print")

    End Sub

    Private Sub PCF593_Pede_Pagamento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Maps the checked index to a file pair: 0 gives C1/C2, 1 gives P1/P2 and 2 gives X1/X2, all
    ''' under mPath9; any other index leaves fH and fR as they were.
    ''' </summary>
    Private Sub sSelType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSelType.ValueChanged
        If sSelType.CheckedIndex = 0 Then
            fH = mPath9 & "C1.TXT"
            fR = mPath9 & "C2.TXT"
        ElseIf sSelType.CheckedIndex = 1 Then
            fH = mPath9 & "P1.TXT"
            fR = mPath9 & "P2.TXT"
        ElseIf sSelType.CheckedIndex = 2 Then
            fH = mPath9 & "X1.TXT"
            fR = mPath9 & "X2.TXT"
        End If
        ' If either file is missing, the paths and boxes keep their old values and the message
        ' names only the header file.
        If Not IO.File.Exists(fH) Or Not IO.File.Exists(fR) Then
            mMsg = "O ficheiro " & fH & " com o texto para este tipo de carta não existe." & vbCrLf &
                   "Use a opção Edit para criar esse texto"
            MsgBox(mMsg, vbExclamation)
            Exit Sub
        End If
        sHeader.Text = fH
        sBottom.Text = fR
        Me.txtHeader.Text = xReadTextFile(fH)
        Me.txtFooter.Text = xReadTextFile(fR)
    End Sub

    Private Sub btnWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWord.Click

        xSetupDocument("No Print")

    End Sub


    ''' <summary>
    ''' Control only reaches the extraction once all three files exist, the client record has been
    ''' read and a total under 10 has been confirmed; any early exit leaves the form open.
    ''' </summary>
    Function xSetupDocument(ByVal mPrintInd)
        Dim mLine, mPedid, mResto, mCliente As String
        Dim mFormat, mDocDate, mName, mAddress1, mAddress2, mCity, mPostal, mPostName, mPhone As Object
        Dim mCountry, mRef, mSIN As Object
        Dim mText, mTitle As Object

        Dim mDebt As Object
        Dim mValor, mRecebido, mDebito, mDate As Object
        Dim mLastPedid As Object
        Dim mDiferenca As Date
        Dim mResult As Object
        Dim mAtraso As Object
        Dim mOrdem As Object = 0
        Dim w_include As Object
        Dim mAtrasado As Object = 0
        Dim i As Integer


        Dim mTableFmt As String = Trim(sFormat.EditText)
        Dim mTitulo As String = Trim(sHeader.Text)
        Dim mFormato As String = Trim(sBottom.Text)
        Dim mTemplate As String = Trim(sTemplate.Text)
        ' Each check exits before any table is opened, so a missing file leaves no open work area
        ' behind.
        If Not System.IO.File.Exists(mTitulo) Then
            MsgBox("O ficheiro " & mTitulo & " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If
        If Not System.IO.File.Exists(mFormato) Then
            MsgBox("O ficheiro " & mFormato & " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If
        If Not System.IO.File.Exists(mTemplate) Then
            MsgBox("O ficheiro " & mTemplate & " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If

        mFormat = sFormat.FindItem(0, 0, sFormat.EditText)

        ' The client record is looked up by mCliCode on the NORVALIA1 tag; if none is found the
        ' fields stay Nothing, and Trim turns them into empty strings below.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)

        If Not sx_Eof() Then
            mName = Trim(sx_GetString("C_NAME"))
            mSIN = Trim(sx_GetString("C_SIN"))
            mAddress1 = Trim(sx_GetString("C_ADDR_1"))
            mAddress2 = Trim(sx_GetString("C_ADDR_2"))
            mCity = Trim(sx_GetString("C_CITY"))
            mPostal = Trim(sx_GetString("C_POSTAL"))
            mPostName = Trim(sx_GetString("C_PTL_NM"))
            mTitle = Trim(sx_GetString("C_TITLE"))
            mPhone = Trim(sx_GetString("C_PHONE2"))
            mCountry = Trim(sx_GetString("C_COUNTRY"))

            ' mVend is module-level, so reading the client record also changes that shared value.
            mVend = Trim(sx_GetString("C_VEND"))
        End If
        sx_Close()

        ' Preparacao  dos dados do cliente
        Dim mAddressPrinted As String = ""

        ' Len is used as a Boolean, so any non-empty value adds a line; for example, name "ANA"
        ' with a blank title gives just "ANA" on the first line.
        If Len(Trim(mName)) Then mAddressPrinted = mName
        If Len(Trim(mTitle)) Then mAddressPrinted = mAddressPrinted & vbCrLf & mTitle
        If Len(Trim(mAddress1)) Then mAddressPrinted = mAddressPrinted & vbCrLf & mAddress1
        If Len(Trim(mAddress2)) Then mAddressPrinted = mAddressPrinted & vbCrLf & mAddress2
        ' The city line is skipped when it equals the postal name, so the town is not printed
        ' twice; for example, city "LISBOA" with post name "LISBOA" and postal "1000-100" prints
        ' only "1000-100 LISBOA".
        If Len(Trim(mCity)) Then If Trim(mCity) <> Trim(mPostName) Then mAddressPrinted = mAddressPrinted & vbCrLf & mCity
        If Len(Trim(mPostal)) <> 0 And Len(Trim(mPostName)) <> 0 Then mAddressPrinted = mAddressPrinted & vbCrLf & Trim(mPostal) & " " & Trim(mPostName)
        If Len(Trim(mPostal)) = 0 And Len(Trim(mPostName)) <> 0 Then mAddressPrinted = mAddressPrinted & vbCrLf & mPostName
        ' The test is an exact string comparison, so any other spelling, and also a blank country,
        ' appends a line.
        If mCountry <> "PORTUGAL" Then mAddressPrinted = mAddressPrinted & vbCrLf & mCountry

        ' Efectua a procura de facturas em divida
        mOrdem = 0
        mTotal = 0
        ' Seeking "B" plus the client code on PCFFCT5 lands on that client's first status "B"
        ' invoice; the loop ends at the first record whose status or client differs, or at end of
        ' file.
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" & mCliCode)

        Do While sx_GetString("F_STATUS") = "B" And
                 sx_GetString("F_CLIENT") = mCliCode And
                 Not sx_Eof()
            mValor = sx_GetDouble("F_TOTLIQ")
            mRecebido = sx_GetDouble("F_RECVD")
            mType = sx_GetString("F_TYPE")
            ' Type "C" documents are negated so they reduce the debt; for example, a credit of 40
            ' received 0 counts as -40.
            If mType = "C" Then
                mValor = mValor * -1
                mRecebido = mRecebido * -1
            End If
            ' A leading blank in the due date means no date was set, and mNodate is used instead.
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                mDate = mNodate
            Else
                mDate = CDate(xx_GetDateString("F_PREV_DT"))
            End If
            mDebito = mValor - mRecebido
            ' Days past the due date, with future dates clamped to 0; for example, a due date 10
            ' days ago gives 10 and one due tomorrow gives 0.
            mAtraso = DateDiff(DateInterval.Day, mDate, Today)
            If mAtraso < 0 Then mAtraso = 0

            ' An invoice counts only if it is at least one day overdue, its due date is on or
            ' after sDateMin, its debt is outside the range (-1, 1) and its currency is EUR; for
            ' example, 0.50 is left out while -1.00 and 1.00 are kept.
            w_include = True
            If mAtraso = 0 Then w_include = False
            If mDate < sDateMin.Text() Then w_include = False
            If mDebito > -1.0# And mDebito < 1.0# Then w_include = False
            If sx_GetString("F_MOEDA") <> "EUR" Then w_include = False

            If w_include = True Then
                mOrdem = mOrdem + 1
                mTotal = mTotal + mDebito
            End If
            sx_Skip(1)
        Loop

        sx_Close()

        ' A total under 10 asks for confirmation, and answering No stops before the temporary
        ' table is built.
        If mTotal < 10 Then
            If MsgBox("Total de débitos: " & Format(mTotal, "#0.00" & vbCrLf & "Quer imprimir mesmo assim?"), MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Function
            End If
        End If

        sx_SetCentury(True)
        ' Cria os titulos
        mLine = "Data: " & FormatDateTime(Today, DateFormat.ShortDate)
        mRef = "Referência: " & mRef
        mPhone = "Fax: " & mPhone

        ' The header file is read line by line as UTF-8, and each line is ended with vbCrLf, so
        ' the text is rebuilt with Windows line breaks.
        mStdText1 = ""
        ' Primeiro titulo. precisa de dados do cliente ===================
        Dim reader As IO.StreamReader
        Dim line As String

        reader = New IO.StreamReader(mTitulo, System.Text.Encoding.UTF8, False, 512)
        line = reader.ReadLine()
        Do While Not line Is Nothing
            mStdText1 = mStdText1 & line & vbCrLf
            line = reader.ReadLine()
        Loop
        reader.Close()

        ' Ultima pagina =================================
        mStdText2 = ""
        reader = New IO.StreamReader(mFormato, System.Text.Encoding.UTF8, False, 512)
        line = reader.ReadLine()
        Do While Not line Is Nothing
            mStdText2 = mStdText2 & line & vbCrLf
            line = reader.ReadLine()
        Loop
        reader.Close()

        ' Agora o pedido detalhado
        ' ver se existem facturas atrasadas
        ' Passo1 - Extrai Dados para ficheiros temporarios
        w_file1 = mTempFolder & "T0000WRD"
        xCriaTempFile(w_file1)
        xExtraiDados()

        ' The form closes after extraction whether it was started by Print or by Word.
        Me.Dispose()
    End Function

    ''' <summary>
    ''' Deletes any old .DBF and .CDX, creates the seven-field table, then builds TmpCdx1 on
    ''' DTOS(DATA) so rows read in invoice date order. File.Delete does nothing when the file is
    ''' absent.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file1)
        Dim w_file
        w_file = w_file1 & ".CDX"
        System.IO.File.Delete(w_file1 & ".DBF")

        System.IO.File.Delete(w_file)
        Dim w_dbf As String = w_file1 & ".DBF"
        Dim w_ficheiro As Object = sx_CreateNew(w_dbf, "Tmp", SDEFOX, 7)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("DATA_PRV", "D", 8, 0)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("RECEBIDO", "N", 12, 2)
        sx_CreateField("RESTA", "N", 12, 2)
        sx_CreateField("ATRASO", "N", 4, 0)
        sx_CreateExec()
        sx_Close()

        ' Efectua a abertura do ficheiro com as facturas em divida
        Dim w_tmp As Object = sx_Use(w_file1, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' Indexa o ficheiro Temporario
        Dim w_idx_Tmp As Object = sx_IndexTag(w_file, "TmpCdx1", "DTOS(DATA)", 0, False, "")

        sx_Close()

    End Function

    ''' <summary>
    ''' Copies the client's qualifying invoices into the temporary table, using the same inclusion
    ''' tests as xSetupDocument and switching between two open work areas.
    ''' </summary>
    Function xExtraiDados()
        Dim mRecCount, mAtraso As Object
        Dim mDiferenca As Date
        Dim mDate_Prv As Date
        Dim mNumeroDoc As String
        Dim mClient, mCliName As String
        Dim w_area_fct As Object = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        Dim mValor, mdia, mMES, mAno As Object
        Dim mRecebido As Object
        Dim mDebito As Object
        Dim mDate As Date
        Dim mDateVenc As Date
        Dim w_include As Object

        ' Efectua a procura de facturas em divida
        mRecCount = sx_RecCount()
        sx_Seek("B" & mCliCode)

        ' When the client has no status "B" invoices, a message is shown and the temporary table
        ' stays empty and unopened.
        If sx_Eof() = True Then
            MsgBox("Não existem Faturas na situação B para este cliente", MsgBoxStyle.Exclamation)
            sx_Close()
            Exit Function
        End If
        ' From here two areas are open, and sx_Select decides which one the following sx_ calls
        ' read, write or move.
        Dim w_tmp As Object = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_area_fct)
        Dim mOrdem As Object = 0
        ' The seek is repeated once the invoice area is selected again, so the loop starts at this
        ' client's first status "B" invoice.
        sx_Seek("B" & mCliCode)

        Do While sx_GetString("F_STATUS") = "B" And
                 sx_GetString("F_CLIENT") = mCliCode And
                 Not sx_Eof()
            mType = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            mClient = sx_GetString("F_CLIENT")
            mCliName = sx_GetString("F_NAME")
            mNumber = sx_GetString("F_NUMBER")

            mValor = sx_GetDouble("F_TOTLIQ")
            mRecebido = sx_GetDouble("F_RECVD")
            If mType = "C" Then
                mValor = mValor * -1
                mRecebido = mRecebido * -1
            End If
            mDebito = mValor - mRecebido
            ' The invoice date fills DATA, which orders the rows through TmpCdx1, while the due
            ' date drives the overdue days and the filter.
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                mDate = mNodate
            Else
                mDate = xx_GetDateString("F_INV_DT")
            End If
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                mDate_Prv = mNodate
            Else
                mDate_Prv = xx_GetDateString("F_PREV_DT")
            End If
            mAtraso = DateDiff(DateInterval.Day, mDate_Prv, Today)
            If mAtraso < 0 Then mAtraso = 0

            w_include = True
            If mAtraso = 0 Then w_include = False
            ' Same filter as in xSetupDocument and xValDivida; changing it in only one place would
            ' make the letter rows disagree with the totals.
            If mDate_Prv < sDateMin.Text() Then w_include = False
            If mDebito > -1.0# And mDebito < 1.0# Then w_include = False
            If sx_GetString("F_MOEDA") <> "EUR" Then w_include = False

            If w_include = True Then
                sx_Select(w_tmp)
                sx_AppendBlank()
                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", mDate)
                sx_PutDateString("DATA_PRV", mDate_Prv)
                sx_PutDouble("VALOR", mValor)
                sx_PutDouble("RECEBIDO", mRecebido)
                ' RESTA is recomputed the same way as mDebito, so it carries the sign flip applied
                ' to credit notes.
                Dim mResta As Object = mValor - mRecebido
                sx_PutDouble("RESTA", mResta)
                ' ATRASO is a 4-digit numeric field, which holds up to 9999 days.
                sx_PutDouble("ATRASO", mAtraso)
                sx_Commit()
            End If
            ' The invoice area is reselected before skipping; otherwise sx_Skip would move the
            ' temporary table instead of the invoice table.
            sx_Select(w_area_fct)
            sx_Skip(1)
        Loop

        ' Closes both the invoice area and the temporary table.
        sx_CloseAll()
    End Function
    ''' <summary>
    ''' Overwrites the header and footer files with the trimmed box contents and creates them if
    ''' absent; it relies on fH and fR having been set by sSelType_ValueChanged.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mText As String
        Dim mLine As Object

        mText = Trim(txtHeader.Text)
        Dim writer As System.IO.StreamWriter
        writer = New IO.StreamWriter(fH)
        writer.Write(mText)
        writer.Close()

        mText = Trim(txtFooter.Text)
        writer = New IO.StreamWriter(fR)
        writer.Write(mText)
        writer.Close()


    End Sub

    ''' <summary>
    ''' Shows two sums for the client's status "B" invoices: lTotal adds every debt, and lAtrasado
    ''' adds only those that pass the inclusion tests. For example, 100 that is 30 days overdue plus
    ''' 50 not yet due shows 150.00 and 100.00.
    ''' </summary>
    Function xValDivida()
        Dim mDebt, mAtraso, mDiferenca, mDate, mResult As Object
        Dim mValor, mRecebido, mDebito As Object

        Dim mTotal As Double = 0
        Dim mAtrasado As Double = 0
        Dim w_include As Object
        Dim mOrdem As Object

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" & mCliCode)

        Do While sx_GetString("F_STATUS") = "B" And
                 sx_GetString("F_CLIENT") = mCliCode And
                 Not sx_Eof()
            mValor = sx_GetDouble("F_TOTLIQ")
            mRecebido = sx_GetDouble("F_RECVD")
            mType = sx_GetString("F_TYPE")
            If mType = "C" Then
                mValor = mValor * -1
                mRecebido = mRecebido * -1
            End If
            mDebito = mValor - mRecebido
            If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
                mDate = mNodate
            Else
                mDate = CDate(xx_GetDateString("F_PREV_DT"))
            End If
            mAtraso = DateDiff(DateInterval.Day, mDate, Today)
            If mAtraso < 0 Then mAtraso = 0

            w_include = True
            If mAtraso = 0 Then w_include = False
            If mDate < sDateMin.Text() Then w_include = False
            If mDebito > -1.0# And mDebito < 1.0# Then w_include = False
            If sx_GetString("F_MOEDA") <> "EUR" Then w_include = False

            If w_include = True Then
                mOrdem = mOrdem + 1
                mAtrasado = mAtrasado + mDebito
            End If
            mTotal = mTotal + mDebito
            sx_Skip(1)
        Loop

        sx_Close()

        ' The format gives two decimals with digit grouping, so 1234.5 shows as 1,234.50, with
        ' separators taken from the current culture.
        lAtrasado.Text = Format(mAtrasado, "###,##0.00")
        lTotal.Text = Format(mTotal, "###,##0.00")


    End Function

    ''' <summary>
    ''' Starts at the current client's record mPointer1 in TmpCdx3 order and steps back over that
    ''' client's rows; the first row for a different client becomes the new client.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(w_file, "RW")
        sx_SetOrder(sx_TagArea("TmpCdx3"))
        sx_Go(mPointer1)

        Do While sx_GetString("CLIENTE") = mCliCode
            ' Reaching the start while still on the current client closes the table and keeps that
            ' client.
            If sx_Bof() Then
                sx_Close()
                MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            sx_Skip(-1)
        Loop
        mCliCode = sx_GetString("CLIENTE")
        mCliName = sx_GetString("NOME")
        mPointer1 = sx_RecNo()
        sx_Close()

        UltraLabel1.Text = Trim(mCliCode) & " - " & mCliName

        xValDivida()


    End Sub

    ''' <summary>
    ''' Moves one row past mPointer1 and then past any further rows of the same client; the Or
    ''' sx_Eof() test lets the loop run at end of file so the message is shown.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(w_file, "RW")
        sx_SetOrder(sx_TagArea("TmpCdx3"))
        sx_Go(mPointer1)
        sx_Skip(1)
        Do While sx_GetString("CLIENTE") = mCliCode Or sx_Eof()
            If sx_Eof() Then
                sx_Close()
                MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
                Exit Sub
            End If
            sx_Skip(1)
        Loop
        mCliCode = sx_GetString("CLIENTE")
        mCliName = sx_GetString("NOME")
        mPointer1 = sx_RecNo()
        sx_Close()


        UltraLabel1.Text = Trim(mCliCode) & " - " & mCliName

        ' Recomputes both debt labels for the client just selected.
        xValDivida()

    End Sub
End Class
