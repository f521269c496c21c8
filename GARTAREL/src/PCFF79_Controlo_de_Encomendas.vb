' Builds a list of supplier order lines placed for a specific client where the supplier has
' delivered at least the ordered quantity, but no matching stock exit to that client can be found.
' Pressing Print first creates an empty FoxPro temp table through the Apollo calls. xExtraiDados
' then walks the order lines in PCFEIT9 order from the start date and searches PCFMOV for a
' covering movement for each candidate. Lines with no such movement are appended to the temp
' table. If any rows were written, CR_PCFF79.rpt is shown through the CRPrint form after shared
' settings such as mReport and mRepName are set. The client combo switches between a narrow code
' list and a wide name list, and xPosCli turns a chosen name back into a code before the print
' filter uses it.
Imports Apollo.ApolloAPI

Public Class PCFF79_Controlo_de_Encomendas

    ''' <summary>
    ''' Widths and position for the client combo's two modes: mWid1 (88) shows codes and mWid2 (300)
    ''' shows names. The combo's current width is itself the mode flag tested by the click and print
    ''' handlers.
    ''' </summary>
    Dim mWid1 As Integer = 88
    Dim mWid2 As Integer = 300
    Dim mTop1 As Integer = 104
    Dim mLef As Integer = 464
    ''' <summary>
    ''' CliControl moves to mRig (464 + 212 = 676) while the combo is wide and back to mLef (464)
    ''' when it narrows.
    ''' </summary>
    Dim mRig As Integer = mLef + 212
    ''' <summary>
    ''' Count of order lines written to the temp table by the last extraction; btnPrint opens the
    ''' report only when it is above zero.
    ''' </summary>
    Dim mSelected As Double
    ''' <summary>
    ''' Temp table path without extension; xCriaTempFile adds .DBF and .CDX to it.
    ''' </summary>
    Dim w_file As String


    ''' <summary>
    ''' Starts in code mode with the range running from 1 January of the current year to yesterday,
    ''' so a run on any day in June covers January up to the previous day.
    ''' </summary>
    Private Sub PCFF79_Controlo_de_Encomendas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.sCliCode.Width = mWid1
        Me.sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        Me.sDateTo.Value = DateAdd(DateInterval.Day, -1, CDate(Today))

        ' The progress label stays hidden until xExtraiDados starts walking records.
        lExtract.Visible = False

        ' The label explains in Portuguese the selection rule that xExtraiDados applies.
        Dim mDescrip = "Este mapa analisa as encomendas a Fornecedores que foram pedidas para Clientes especifícos." + vbCrLf + vbCrLf
        mDescrip = mDescrip & "O sistema verifica se a encomenda já foi entregue pelo Fornecedor." & vbCrLf & vbCrLf
        mDescrip = mDescrip & "No caso de já ter sido entregue, o sistema verifica se foi feita a saída desse produto para o Cliente que o havia encomendado." & vbCrLf & vbCrLf
        mDescrip = mDescrip & "A quantidade entregue ao cliente deve ser igual ou superior à quantidade encomendada e a data da entrega posterior à data em que o produto foi recepcionado." & vbCrLf & vbCrLf
        mDescrip = mDescrip & "Se NÃO forem identificadas saídas de stock que satisfaçam estas condições a encomenda é incluída neste mapa."

        Label2.Text = mDescrip

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Dispose()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' mPrtFilter, mRepName, mReport, mSubRep and mChangeSeq are shared settings not declared
        ' in this form; they are all set here before CRPrint is opened.
        mPrtFilter = ""
        mRepName = "Controlo de Encomendas a Fornecedores " & sDateFrom.Text & " e " & sDateTo.Text

        ' The path is fixed (mTempFolder + "T0000F79"), so each print run deletes and recreates
        ' the same table, replacing the previous run's rows.
        w_file = mTempFolder + "T" + "0000" + "F79"
        ' Order matters: the table must exist before xExtraiDados opens it exclusively and writes
        ' through its TmpCdx1 tag.
        xCriaTempFile(w_file)
        xExtraiDados()

        If mSelected > 0 Then

            mReport = mPath8 + "CR_PCFF79.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True

            Me.Cursor = Cursors.Default

            ' The report file is checked before the form is hidden, so a missing file leaves the
            ' form on screen with an error.
            If Not System.IO.File.Exists(mReport) Then
                MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Else

                ' The form is hidden while the modal dialog runs and is not shown again here.
                Me.Hide()

                Dim mRen As New CRPrint
                Dim mForm As New CRPrint
                mForm.ShowDialog()
                mForm.Dispose()
                mRen.Dispose()

            End If

        Else
            MsgBox("Nada foi selecionado.", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Drops any earlier .DBF and .CDX, creates the table, then reopens it exclusively to build the
    ''' CLIENT+PRODUCT index tag that the extraction writes through.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        Dim EmptyShared As Object
        Dim w_ixFile As String

        System.IO.File.Delete(w_file & ".DBF")
        w_ixFile = w_file & ".CDX"
        System.IO.File.Delete(w_ixFile)
        ' The 44 passed here equals the number of sx_CreateField calls below, so the field list
        ' and this count must change together.
        EmptyShared = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, 44)

        sx_CreateField("SUPPLIER", "C", 8, 0)         'TEM QUE SER PRIMEIROS CAMPOS
        sx_CreateField("NUMBER", "C", 8, 0)
        sx_CreateField("LINHA", "C", 3, 0)
        sx_CreateField("PRODUCT", "C", 16, 0)
        sx_CreateField("DESC_1", "C", 35, 0)
        sx_CreateField("DESC_2", "C", 35, 0)
        sx_CreateField("DESC_3", "C", 35, 0)
        sx_CreateField("DESC_4", "C", 35, 0)
        sx_CreateField("BARRAS", "C", 20, 0)
        sx_CreateField("DATE", "D", 8, 0)
        sx_CreateField("CABO", "C", 1, 0)
        sx_CreateField("UN", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("EMBALA", "C", 4, 0)
        sx_CreateField("QUANT", "N", 14, 2)
        sx_CreateField("UNIT", "N", 15, 5)
        sx_CreateField("CAMBIO", "N", 15, 6)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("TAXA", "C", 1, 0)
        sx_CreateField("ROUND", "N", 1, 0)
        sx_CreateField("DESCT", "N", 8, 2)
        sx_CreateField("DESCT2", "N", 8, 2)
        sx_CreateField("DESCT3", "N", 8, 2)
        sx_CreateField("DESCT4", "N", 8, 2)
        sx_CreateField("IVA", "N", 2, 0)
        sx_CreateField("IVA_TP", "C", 1, 0)
        sx_CreateField("ENTREGUE", "N", 12, 2)
        sx_CreateField("DOC", "C", 8, 0)
        sx_CreateField("DOC_DT", "D", 8, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("CLIENT", "C", 8, 0)
        sx_CreateField("CLI_DT", "D", 8, 0)
        sx_CreateField("CONTROL", "N", 12, 2)
        sx_CreateField("REMARKS", "C", 48, 0)
        sx_CreateField("STATUS", "C", 1, 0)
        sx_CreateField("PRAZO", "N", 4, 0)
        sx_CreateField("TYPE", "C", 1, 0)
        sx_CreateField("QUALID", "C", 1, 0)
        sx_CreateField("CLASS", "C", 1, 0)
        sx_CreateField("CENTRO", "C", 4, 0)
        sx_CreateField("NO_PRAZO", "N", 12, 0)
        sx_CreateField("OBRA", "C", 8, 0)
        sx_CreateField("LOC", "C", 1, 0)
        sx_CreateField("VALOR", "N", 12, 2)

        ' sx_CreateExec writes the file from the field list; the table is then closed and reopened
        ' exclusively, because the tag is built on an opened table.
        EmptyShared = sx_CreateExec()
        EmptyShared = sx_Close()

        EmptyShared = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The key is 24 characters (CLIENT 8 + PRODUCT 16), so rows are ordered by client code and
        ' then by product.
        EmptyShared = sx_IndexTag(w_ixFile, "TmpCdx1", "CLIENT+PRODUCT", 0, 0, "")
        EmptyShared = sx_Close()

    End Function

    ''' <summary>
    ''' Opens the order lines, products, movements and the temp table. It walks order lines from the
    ''' start date until I_DATE passes sDateTo, appends each qualifying line that has no match, and
    ''' counts those lines in mSelected.
    ''' </summary>
    Function xExtraiDados()
        '-------------------------------------------------------------------------------
        ' Se Tudo
        '-------------------------------------------------------------------------------

        Dim EmptyShared As Object
        Dim mDatex1, mDatex2,
            mOrigin, mNoDate As Object
        Dim mCont As Object

        Dim mStart As Object
        Dim mTot As Integer
        Dim mOk, mMov, mTemp As Object
        Dim mFound, mOk1 As Object

        '***BARRAS***
        Dim mV_SUPPLIER,
            mV_NUMBER, mV_LIN_TP, mV_PRODUCT,
            mV_DESC_1, mV_DESC_2, mV_DESC_3, mV_DESC_4,
            mV_BARRAS, mV_CABO, mV_UN, mV_KM, mV_EMBALA,
            mV_IVA_TP,
            mV_DOC, mV_STATUS, mV_TYPE, mV_QUALID, mV_CLASS,
            mV_CENTRO, mV_OBRA,
            mV_LOC, mV_REMARKS, mV_MOEDA, mV_TAXA, mV_CLIENT,
            mV_CLIENT_NAME As Object

        Dim mV_QUANT, mV_UNIT, mV_CAMBIO, mV_DESCT,
            mV_DESCT2, mV_DESCT3, mV_DESCT4,
            mV_IVA, mV_ORIGIN_Q, mV_INTRASTAT,
            mV_CONTROL, mV_ENTREGUE,
            mV_PRAZO, mV_NO_PRAZO, mV_ROUND As Object

        Dim mV_DATE, mV_LAST_DATE, mV_EMISSAO, mV_DT_PRV As Date
        Dim mV_DOC_DATE, mV_PREVISTA, mV_CLI_DT As Object
        Dim xOriginDate, xStartDate, xEndDate As String

        Dim mValid As Boolean

        xStartDate = Format(sDateFrom.Value, "yyyyMMdd")
        xEndDate = Format(sDateTo.Value, "yyyyMMdd")
        '*******************************************************************************

        '-- Atencao-------------------------------------------------------

        mOk = xUse(fPCFEIT, "SHARE")

        ' PCFEIT9 is sought with a yyyyMMdd date and walked until I_DATE passes the end date, so
        ' its key starts with the line date.
        sx_SetOrder(sx_TagArea("PCFEIT9"))

        xOriginDate = Format(sDateFrom.Value, "yyyyMMdd")

        Dim xRecCount
        ' The count covers the whole table, not only the chosen range, so it sizes the progress
        ' bar only roughly.
        xRecCount = sx_RecCount()

        ' With soft seek on, the seek lands on the first key at or after the start date; EOF
        ' therefore means there is no order line on or after that date.
        sx_SetSoftSeek(-1)
        sx_Seek(xOriginDate)

        If sx_Eof() = True Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem Encomendas para essa data")
            EmptyShared = sx_Close()
            Exit Function

        End If

        '*******************************************************************************
        mNoDate = xx_GetDateString("I_DATE")
        '*******************************************************************************

        sx_SetSoftSeek(0)

        lExtract.Visible = True
        lExtract.Refresh()

        mCont = 0

        ' The temp table is opened exclusively with TmpCdx1 active, so each append is placed in
        ' the CLIENT+PRODUCT order.
        mTemp = Apollo.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx1"))

        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        mMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))


        ' Returns to the order-line area read by the main loop; the movement search and the temp
        ' append each reselect it when they finish.
        sx_Select(mOk)

        mStart = 0

        mSelected = 0

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar advances in steps of 50 records: with 12,000 records Maximum is 240, and Value
        ' rises by one every 50 records read.
        UltraProgressBar1.Maximum = xRecCount / 50

        Do While sx_Eof() = 0

            mStart += 1
            If mStart Mod 50 = 0 Then
                UltraProgressBar1.Value = mStart / 50
                UltraProgressBar1.Refresh()
            End If

            mOrigin = sx_GetString("I_CLIENT")
            mProduct = sx_GetString("I_PRODUCT")
            mV_ENTREGUE = sx_GetDouble("I_ENTREGUE")

            ' A line is a candidate only if product and client are filled, the client is not
            ' STOCK, something was delivered, at least the ordered quantity was delivered, and
            ' I_FECHO starts with a blank. For example, ordered 10 and delivered 10 qualifies, but
            ' delivered 8 does not.
            If Trim(mProduct) <> "" And mV_ENTREGUE > 0 And Trim(mOrigin) <> "" And Trim(mOrigin) <> "STOCK" And sx_GetDouble("I_ENTREGUE") >= sx_GetDouble("I_QUANT") And Mid(sx_GetString("I_FECHO"), 1, 1) = Space(1) Then

                mV_DATE = xx_GetDateString("I_DATE")
                mQuant = sx_GetDouble("I_QUANT")

                ' A blank date field begins with a space, so it is replaced by xNodate instead of
                ' being converted.
                If Mid(sx_GetString("I_DOC_DT"), 1, 1) = Space(1) Then
                    mV_DOC_DATE = xNodate
                Else
                    mV_DOC_DATE = CDate(xx_GetDateString("I_DOC_DT"))
                End If

                '-- verifica se já foi vendido -------------------------------------------------

                sx_Select(mMov)
                mFound = False

                ' The key is "2", the untrimmed client and product codes, and the doc date as Dtos
                ' text. The soft seek therefore lands on this client's first type-2 movement of
                ' the product on or after the line's doc date.
                mDatex1 = "2" & mOrigin & mProduct & Dtos(mV_DOC_DATE)

                sx_SetSoftSeek(-1)
                sx_Seek(mDatex1)

                ' Scanning stops at the first movement of another type, client or product. A
                ' movement counts when its A_DOC_TP occurs in "FG" and its quantity covers the
                ' order: for 10 ordered, a movement of 6 is passed over and a later one of 12 sets
                ' mFound.
                Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = mOrigin And sx_GetString("A_PRODUCT") = mProduct And sx_Eof() = 0

                    If InStr("FG", sx_GetString("A_DOC_TP")) > 0 Then
                        If sx_GetDouble("A_QUANT") >= mQuant Then
                            mFound = True
                            Exit Do
                        End If
                    End If

                    sx_Skip(1)

                Loop

                ' Soft seek is turned off and the order-line area reselected, so the outer loop
                ' resumes from its own record.
                sx_SetSoftSeek(0)
                sx_Select(mOk)

                If mFound = False Then

                    ' Only lines with no covering movement are read in full.
                    mV_SUPPLIER = sx_GetString("I_SUPPLIER")
                    mNumber = sx_GetString("I_NUMBER")
                    mV_LIN_TP = sx_GetString("I_LINHA")
                    mV_DESC_1 = sx_GetString("I_DESC_1")
                    mV_DESC_2 = sx_GetString("I_DESC_2")
                    mV_DESC_3 = sx_GetString("I_DESC_3")
                    mV_DESC_4 = sx_GetString("I_DESC_4")
                    mV_BARRAS = sx_GetString("I_BARRAS")

                    If Mid(sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                        mV_DATE = xNodate
                    Else
                        mV_DATE = xx_GetDateString("I_DATE")
                    End If

                    mV_CABO = sx_GetString("I_CABO")
                    mV_UN = sx_GetString("I_UN")
                    mV_KM = sx_GetString("I_KM")
                    mV_EMBALA = sx_GetString("I_EMBALA")
                    mUnit = sx_GetDouble("I_UNIT")
                    mCambio = sx_GetDouble("I_CAMBIO")
                    mMoeda = sx_GetString("I_MOEDA")
                    mV_TAXA = sx_GetString("I_TAXA")

                    mRound = sx_GetDouble("I_ROUND")
                    mV_DESCT = sx_GetDouble("I_DESCT")
                    mDesct2 = sx_GetDouble("I_DESCT2")
                    mDesct3 = sx_GetDouble("I_DESCT3")
                    mDesct4 = sx_GetDouble("I_DESCT4")
                    mV_IVA = sx_GetDouble("I_IVA")
                    mV_IVA_TP = sx_GetString("I_IVA_TP")
                    mV_DOC = sx_GetString("I_DOC")

                    If Mid(sx_GetString("I_PREVISTA"), 1, 1) = Space(1) Then
                        mV_PREVISTA = xNodate
                    Else
                        mV_PREVISTA = CDate(xx_GetDateString("I_PREVISTA"))
                    End If

                    mV_CONTROL = sx_GetDouble("I_CONTROL")
                    mV_REMARKS = sx_GetString("I_REMARKS")
                    mStatus = sx_GetString("I_STATUS")
                    mV_PRAZO = sx_GetDouble("I_PRAZO")
                    mType = sx_GetString("I_TYPE")
                    mV_QUALID = sx_GetString("I_QUALID")
                    mV_CLASS = sx_GetString("I_CLASS")
                    mV_CENTRO = sx_GetString("I_CENTRO")
                    mV_NO_PRAZO = sx_GetDouble("I_NO_PRAZO")
                    mV_OBRA = sx_GetString("I_OBRA")
                    mV_LOC = sx_GetString("I_LOC")

                    ' xCalcItem receives the first discount as mDesct1, so I_DESCT is copied into
                    ' it before the call.
                    mDesct1 = mV_DESCT
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mV_IVA_TP, mTaxaIva, mMoeda, mCambio)
                    mOk1 = True

                Else

                    mOk1 = False

                End If

                If mOk1 = True Then

                    ' The client filter runs after the movement search; an empty combo lets every
                    ' client through. The typed code is padded to 8 characters to match the
                    ' untrimmed field, so "C12" is compared as "C12" followed by five spaces.
                    If Trim(sCliCode.Text) <> "" AndAlso mOrigin <> Mid(sCliCode.Text + Space(8), 1, 8) Then
                        mOk1 = False
                    End If

                End If

                If mOk1 = True Then

                    mSelected += 1

                    sx_Select(mTemp)

                    ' AppendBlank creates the row the puts fill in; Commit below writes it before
                    ' the order-line area is reselected.
                    sx_AppendBlank()

                    sx_PutString("SUPPLIER", mV_SUPPLIER)
                    sx_PutString("NUMBER", mNumber)
                    sx_PutString("LINHA", mV_LIN_TP)
                    sx_PutString("PRODUCT", mProduct)
                    sx_PutString("DESC_1", mV_DESC_1)
                    sx_PutString("DESC_2", mV_DESC_2)
                    sx_PutString("DESC_3", mV_DESC_3)
                    sx_PutString("DESC_4", mV_DESC_4)
                    sx_PutString("BARRAS", mV_BARRAS)
                    sx_PutDateString("DATE", mV_DATE)
                    sx_PutString("CABO", mV_CABO)
                    sx_PutString("UN", mV_UN)
                    sx_PutString("KM", mV_KM)
                    sx_PutString("EMBALA", mV_EMBALA)
                    sx_PutDouble("QUANT", mQuant)
                    sx_PutDouble("UNIT", mUnit)
                    sx_PutDouble("CAMBIO", mCambio)
                    sx_PutString("MOEDA", mMoeda)
                    sx_PutString("TAXA", mV_TAXA)
                    sx_PutDouble("ROUND", mRound)

                    sx_PutDouble("DESCT", mV_DESCT)
                    sx_PutDouble("DESCT2", mDesct2)
                    sx_PutDouble("DESCT3", mDesct3)
                    sx_PutDouble("DESCT4", mDesct4)
                    sx_PutDouble("IVA", mV_IVA)
                    sx_PutString("IVA_TP", mV_IVA_TP)
                    sx_PutDouble("ENTREGUE", mV_ENTREGUE)
                    sx_PutString("DOC", mV_DOC)
                    sx_PutDateString("DOC_DT", mV_DOC_DATE)
                    sx_PutDateString("PREVISTA", mV_PREVISTA)
                    sx_PutString("CLIENT", mOrigin)
                    sx_PutDateString("CLI_DT", mV_CLI_DT)
                    sx_PutDouble("CONTROL", mV_CONTROL)
                    sx_PutString("REMARKS", mV_REMARKS)
                    sx_PutString("STATUS", mStatus)
                    sx_PutDouble("PRAZO", mV_PRAZO)
                    sx_PutString("TYPE", mType)
                    sx_PutString("QUALID", mV_QUALID)
                    sx_PutString("CLASS", mV_CLASS)
                    sx_PutString("CENTRO", mV_CENTRO)
                    sx_PutDouble("NO_PRAZO", mV_NO_PRAZO)
                    sx_PutString("OBRA", mV_OBRA)
                    sx_PutString("LOC", mV_LOC)

                    sx_PutDouble("VALOR", mLiq)

                    mCont += 1

                    sx_Commit()

                    sx_Select(mOk)

                End If

            End If

            '* Rotina para dar Skip
            sx_Skip(1)


            ' After each skip the next line's date is checked. Once it is past sDateTo, GoBottom
            ' followed by Skip(1) pushes the area to EOF and ends the loop, which depends on
            ' PCFEIT9 being in date order. For example, with an end date of the 31st, the first
            ' line dated the 1st of the next month stops the walk.
            If sx_Eof() = 0 Then

                If Mid(sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                    mV_DATE = xNodate
                Else
                    mV_DATE = xx_GetDateString("I_DATE")
                End If

                If mV_DATE > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If

            End If

        Loop

        ' CloseAll closes every area opened here, including the exclusive temp table.
        EmptyShared = sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        MsgBox("Registos seleccionados " & mSelected)
    End Function


    ''' <summary>
    ''' Toggles the combo between code mode and name mode. Widening moves the button to mRig;
    ''' narrowing first resolves the typed name to a code through xPosCli.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        '***007 Begin
        If Me.sCliCode.Width = mWid1 Then
            Me.sCliCode.Width = mWid2
            Me.CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            ' Focus moves to Print, whose Enter and GotFocus handlers now see the narrow width and
            ' do nothing further.
            Me.btnPrint.Focus()
        End If

        Me.sCliCode.Items.Clear()

        XUSE(fNORVALIA, "SHARE")

        ' The width tested here has already been toggled above, so the list is filled for the new
        ' mode: codes by NORVALIA1 or names by NORVALIA2.
        If Me.sCliCode.Width = mWid1 Then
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

    ''' <summary>
    ''' Finds the first client in NORVALIA2 (name order) matching the typed text, writes its code
    ''' into the combo, and returns the combo and button to code mode.
    ''' </summary>
    Function xPosCli()

        Dim mDummy, mOk As Object

        mOk = XUSE(fNORVALIA, "SHARE")

        sx_SetOrder(sx_TagArea("NORVALIA2"))
        sx_GoTop()

        ' Only the first 12 characters of the typed name form the key sought in NORVALIA2.
        sx_Seek(Mid(sCliCode.Text, 1, 12))

        If sx_Eof() Then
            ' When no name matches, the combo receives this eight-character placeholder, which the
            ' print filter then compares as a client code.
            mCliCode = "????????"
        Else
            mCliCode = sx_GetString("C_CLIENT")
        End If

        sx_Close()

        Me.CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        Me.sCliCode.Width = mWid1
        sCliCode.Text = mCliCode
        Me.sCliCode.Refresh()

    End Function

    ''' <summary>
    ''' Enter and GotFocus both call xPosCli while the combo is wide, so the print filter compares a
    ''' code rather than a name. The first call narrows the combo, so the second finds mWid1 and
    ''' does nothing.
    ''' </summary>
    Private Sub btnPrint_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Enter

        If Me.sCliCode.Width = mWid2 Then
            xPosCli()
        End If

    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus

        If Me.sCliCode.Width = mWid2 Then
            xPosCli()
        End If

    End Sub

End Class
