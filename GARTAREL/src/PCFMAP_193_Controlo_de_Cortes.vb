' Checks delivery-note lines in the PCFMOV movement table, from a chosen start date, against the
' cut records in PCFCOR, lists the mismatches in a report and can then correct them.
' btnPrint_Click drives the flow: xCriaTempFile rebuilds the FoxPro work table, xExtraiDados fills
' it with the lines that match the radio-button mode, the CRPrint dialog shows the report, and
' xCorrect1 or xCorrect2 writes the changes. rb1 mode targets lines with no cut number; rb2 mode
' targets lines whose cut number has no PCFCOR record. The methods share the form fields w_file,
' mSelected and lCancel plus module-level globals such as mNumber, mQuant, mCor and mBob. Every
' Apollo call acts on the last selected work area, so the order of sx_Select calls matters
' throughout.
Imports System.IO
Imports Apollo.ApolloAPI


Public Class PCFMAP_193_Controlo_de_Cortes


    ''' <summary>
    ''' Fills the explanatory label, defaults the start date to 1 January of the current year and
    ''' starts in rb1 mode.
    ''' </summary>
    Private Sub PCFMAP_193_Controlo_de_Cortes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim stx As Object = "Esta opção verifica a sincronização entre o ficheiro de Guias de Remessa que actualizam o ficheiro de Bobines e os respectivos cortes no PCFCOR." & vbCrLf & vbCrLf

        stx = stx & "O sistema detecta 1) items de Guias sem número de corte (e sem o repectivo corte no PCFCOR), 2) Guias com numero de corte mas sem o respectivo corte no PCFCOR." & vbCrLf & vbCrLf
        stx = stx & "No fim da impressão o sistema permite corrigir as situações anómolas que forem detectadas" & vbCrLf & vbCrLf

        Label2.Text = CStr(stx)
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        rb1.Checked = True
        rb2.Checked = False

    End Sub
    ''' <summary>
    ''' Path of the work table without extension; btnPrint_Click sets it and xExtraiDados reopens
    ''' the same table through it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Number of movement lines xExtraiDados accepted; zero or less makes btnPrint_Click stop
    ''' before the report.
    ''' </summary>
    Dim mSelected As Double

    ''' <summary>
    ''' Set only by Cancel; the extraction loop polls it after each DoEvents, and btnPrint_Click
    ''' checks it once extraction returns.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is set before Dispose so that a running extraction loop, which yields through
        ' DoEvents, sees it on its next pass and closes all work areas.
        lCancel = True
        Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Disabled so the print cannot start twice; it is re-enabled only on the early-return
        ' paths, because a completed run ends with the form hidden.
        btnPrint.Enabled = False

        mPrtFilter = ""                            ' Variável que pode ser colocada pelo progarmador para filtrar dados na extracção SQL

        mRepName = "Controlo de Cortes a partir de " & sDateFrom.Text
        ' Ficheiro Temporário

        w_file = mTempFolder & "T0000193"
        ' The work table must exist before extraction, which opens it by this path and orders it
        ' by the TmpCdx1 tag.
        Call xCriaTempFile(w_file)

        mSelected = 0
        xExtraiDados()
        ' A cancelled extraction has already closed every work area and shown its message, so
        ' nothing further runs here.
        If lCancel Then Return
        If mSelected <= 0 Then
            btnPrint.Enabled = True
            Return
        End If


        ' Cabeçalho

        ' Apresentação

        mReport = mPath8 & "CR_CALVALIX193.rpt"
        mSubRep = ""                          ' Ficheiro do Sub-Reports
        mPrtFilter = ""                              ' Expressao para filtrar dados num report

        mChangeSeq = True                       ' Define se o utilizador pode alterar a ordem do report

        mSelectedSort = ""           ' Defeito de apresentação

        Cursor = Cursors.Default

        ' A missing report file aborts before the form is hidden, so the extracted work table
        ' stays in place and the button becomes usable again.
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            btnPrint.Enabled = True
            Return
        End If
        Me.Hide()

        Dim REP As New CRPrint
        REP = New CRPrint
        REP.ShowDialog()
        REP.Dispose()


        ' The correction follows the radio button: rb1 mode copies cut numbers from existing cuts
        ' (xCorrect1), rb2 mode creates the missing PCFCOR records (xCorrect2). Both scan PCFMOV
        ' again from the same start date instead of reading the work table.
        If MsgBox("Quer corrigir as situações listadas?", MsgBoxStyle.YesNo, "L2000") = MsgBoxResult.Yes Then
            If rb1.Checked Then
                Call xCorrect1()
            Else
                Call xCorrect2()
            End If
        End If
        Return
    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and CDX with this base name, defines the 15 fields of the work
    ''' table, then reopens it exclusively to build its index and closes it, so the caller can open
    ''' it afresh.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)

        ' Apaga FOX
        Dim wDBF As String = w_file & ".DBF"
        Dim wCDX As String = w_file & ".CDX"

        File.Delete(wDBF)
        File.Delete(wCDX)

        ' Define ficheiro Temporario de Trabalho
        Dim w_err As Object

        Apollo.ApolloAPI.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 15)
        Apollo.ApolloAPI.sx_CreateField("NUMERO", "C", 8, 0)        ' Numero encomenda
        Apollo.ApolloAPI.sx_CreateField("LINHA", "C", 3, 0)
        Apollo.ApolloAPI.sx_CreateField("CLIENTE", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("PRODUTO", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("DESC1", "C", 35, 0)
        Apollo.ApolloAPI.sx_CreateField("DESC2", "C", 35, 0)
        Apollo.ApolloAPI.sx_CreateField("DESC3", "C", 35, 0)
        Apollo.ApolloAPI.sx_CreateField("DESC4", "C", 35, 0)
        Apollo.ApolloAPI.sx_CreateField("QUANT", "N", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("CORNUM", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("BOBINE", "C", 20, 0)
        Apollo.ApolloAPI.sx_CreateField("PCFMOV", "C", 10, 0)
        Apollo.ApolloAPI.sx_CreateField("PCFCOR", "C", 10, 0)
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()

        ' Temporario Níveis de Serviço por Linha 
        w_err = Apollo.ApolloAPI.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS turns the date into sortable yyyyMMdd text, so rows are ordered by product first
        ' and then by date, whatever order they were appended in.
        w_err = Apollo.ApolloAPI.sx_IndexTag(wCDX, "TmpCdx1", "PRODUTO+DTOS(DATA)", 0, 0, "")
        Apollo.ApolloAPI.sx_Close()

    End Function

    ''' <summary>
    ''' Scans PCFMOV in PCFMOV5 order from the start date to the end of the index and appends each
    ''' qualifying delivery-note line to the work table, counting it in mSelected.
    ''' </summary>
    Public Function xExtraiDados()

        Dim wDate As String

        wDate = Format(sDateFrom.Value, "yyyyMMdd")

        ' Filtra Lote

        Dim lMov, w_err, ultRec, mcount, lCli, p_cur, rReccount
        Dim wcodigo, wCorOK, wNome

        lMov = XUSE(fPCFMOV, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim wDat$ = Format(sDateFrom.Value, "yyyyMMdd")

        rReccount = sx_RecCount()
        ' Soft seek puts the cursor on the first key at or after the yyyyMMdd date, so a start
        ' date with no movements still lands on the next later one; EOF means no key is that late.
        w_err = sx_SetSoftSeek(True)
        w_err = sx_Seek(wDat)
        If sx_Eof() = True Then
            w_err = sx_SetSoftSeek(False)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Exit Function
        End If
        ' Soft seek is switched off before the lookups below, which test sx_Found or sx_Eof for an
        ' exact match.
        w_err = sx_SetSoftSeek(False)

        lExtract.Visible = True
        lExtract.Refresh()
        mcount = 0

        lCli = XUSE(fNORVALIA, "SHARE")
        w_err = sx_SetOrder(sx_TagArea("NORVALIA1"))

        mBob = XUSE(fPCFBOB, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFBOB1"))

        mCor = XUSE(fPCFCOR, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFCOR4"))

        ' The work table built by xCriaTempFile is opened under alias Temp; its handle ultRec is
        ' where matching rows are appended.
        ultRec = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        w_err = sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Each open above left a different area current, so the movement table is selected again
        ' before the scan starts.
        w_err = sx_Select(lMov)


        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar advances once every 50 records, so its maximum is the whole record count divided
        ' by 50, although the scan may start part-way through the index.
        UltraProgressBar1.Maximum = rReccount / 50

        Do While sx_Eof() = False

            ' DoEvents lets a Cancel click be processed while the loop runs; the flag is then
            ' honoured before the next record.
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                Exit Function
            End If

            p_cur = p_cur + 1
            If p_cur Mod 50 = 0 Then
                UltraProgressBar1.Value = p_cur / 50
                UltraProgressBar1.Refresh()
            End If

            mType = sx_GetString("A_TYPE")
            mStatus = sx_GetString("A_STATUS")
            ' Only type 2 records whose status is B, C or X are examined further.
            If mType = "2" And InStr("BCX", mStatus) > 0 Then

                ' ver GRs do Lote
                mStockTp = sx_GetString("A_STOCK_TP")
                mDocTp = sx_GetString("A_DOC_TP")
                Dim wCABO As String = sx_GetString("A_CABO")

                Dim wprodct As String = sx_GetString("A_PRODUCT")
                Dim wDesc1 As String = sx_GetString("A_DESC_1")
                Dim wDesc2 As String = sx_GetString("A_DESC_2")
                Dim wDesc3 As String = sx_GetString("A_DESC_3")
                Dim wDesc4 As String = sx_GetString("A_DESC_4")
                Dim wClient As String = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")                      ' Numero da encomenda
                Dim wLinha As String = sx_GetString("A_LINHA")
                Dim wCorNum As String = sx_GetString("A_CORNUM")

                mVend = sx_GetString("A_VEND")
                ' The bobine number is taken from characters 5 to 24 of the second description
                ' line.
                Dim wDes20 As String = Mid(wDesc2, 5, 20)

                mMovRec = sx_RecNo()

                Dim wDate1 As Date

                ' Se não houver data verifica abaixo
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    wDate1 = xNodate
                Else
                    wDate1 = xx_GetDateString("A_DATE")
                End If

                mQuant = sx_GetDouble("A_QUANT")
                ' Quantity is negated for document type C.
                If mDocTp = "C" Then mQuant = mQuant * -1

                Dim wOK As Object = True
                ' A line qualifies only as a type 2 document of type G with a non-blank product,
                ' CABO flag S and stock type S.
                If mDocTp <> "G" Or mType <> "2" Or Trim(wprodct) = "" Then wOK = False
                If (wCABO <> "S") Or (mStockTp <> "S") Then wOK = False

                If wOK = True Then

                    ' A blank cut number becomes 00000000, the value used for "none" both here and
                    ' in the lookup result.
                    If Trim(wCorNum) = "" Then
                        wcodigo = "00000000"
                    Else
                        wcodigo = wCorNum
                    End If

                    If wcodigo = "00000000" Then

                        ' Without a cut number, the cut is sought by order number, product and
                        ' line through PCFCOR3; with one, it is sought directly by cut number
                        ' through PCFCOR4.
                        w_err = sx_Select(mCor)
                        w_err = sx_SetOrder(sx_TagArea("PCFCOR3"))
                        w_err = sx_Seek(mNumber & wprodct & wLinha)
                        If sx_Found() = True Then
                            wCorOK = sx_GetString("C_CORNUM")
                        Else
                            wCorOK = "00000000"
                        End If

                    Else
                        w_err = sx_Select(mCor)
                        w_err = sx_SetOrder(sx_TagArea("PCFCOR4"))
                        w_err = sx_Seek(wCorNum)
                        If sx_Found() = True Then
                            wCorOK = sx_GetString("C_CORNUM")
                        Else
                            wCorOK = "00000000"
                        End If

                    End If


                    ' rb1 SEM Corte Tambem 
                    ' rb2 Com Corte e NSem Link ao Corte

                    If rb1.Checked Then
                        If wcodigo = "00000000" Then
                            wOK = True
                        Else
                            wOK = False
                        End If

                    ElseIf wcodigo <> "00000000" And wCorOK = "00000000" Then
                        wOK = True

                    Else
                        wOK = False
                    End If
                End If

                If wOK = True Then

                    mSelected = mSelected + 1

                    ' Selecciona para o ficheiro temporário

                    w_err = sx_Select(lCli)

                    ' Cliente

                    wNome = ""
                    ' The client is sought in NORVALIA1 order; on a hit, its name is appended
                    ' after the code as "code - name".
                    w_err = sx_Seek(wClient)
                    If sx_Eof() = False Then
                        wNome = Trim(sx_GetString("C_NAME"))  ' Verifica nome
                        wClient = wClient & " - " & wNome
                    End If

                    w_err = sx_Select(ultRec)
                    ' A blank row is appended in the work table and then filled field by field.
                    w_err = sx_AppendBlank()


                    w_err = sx_PutString("NUMERO", mNumber)                      ' Numero da encomenda
                    w_err = sx_PutString("LINHA", wLinha)               ' Numero da Linha da encomenda
                    w_err = sx_PutString("CLIENTE", wClient)
                    w_err = sx_PutString("NOME", wNome)

                    ' GET DATE VALUES  TO FILE

                    w_err = sx_PutDateString("DATA", wDate1)

                    Dim w_prd As String
                    If wDate1.Month < 10 Then
                        w_prd = wDate1.Year & "/0" & wDate1.Month
                    Else
                        w_prd = wDate1.Year & "/" & wDate1.Month
                    End If

                    w_err = sx_PutString("PRODUTO", wprodct)

                    w_err = sx_PutString("DESC1", wDesc1)
                    w_err = sx_PutString("DESC2", wDesc2)
                    w_err = sx_PutString("DESC3", wDesc3)
                    w_err = sx_PutString("DESC4", wDesc4)

                    w_err = sx_PutString("CORNUM", wCorNum)

                    w_err = sx_PutString("BOBINE", wDes20)                   ' Numero da Bobine
                    w_err = sx_PutDouble("QUANT", mQuant)
                    ' The PCFMOV and PCFCOR columns show the cut number found on each side, or a
                    ' text marker where it is missing.
                    If wcodigo = "00000000" Then
                        w_err = sx_PutString("PCFMOV", "Sem Numero")
                    Else
                        w_err = sx_PutString("PCFMOV", wcodigo)
                    End If
                    If wCorOK = "00000000" Then
                        w_err = sx_PutString("PCFCOR", "Nao Existe")
                    Else
                        w_err = sx_PutString("PCFCOR", wCorOK)
                    End If

                    mcount = mcount + 1

                End If

            End If

            ' The movement area must be selected again before skipping, because the lookups above
            ' left PCFCOR, NORVALIA or the work table current.
            w_err = sx_Select(lMov)
            w_err = sx_Skip(1)


        Loop

        ' All areas, including the work table, are closed here on a normal exit; the cancel path
        ' closes them itself.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        MsgBox("Seleccionou " & mSelected & " registos", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

    End Function

    ''' <summary>
    ''' For each qualifying line with a blank A_CORNUM, finds the cut by order number, product and
    ''' line through PCFCOR3 and, when one exists, writes that cut's number into the movement line.
    ''' </summary>
    Public Function xCorrect1()
        Dim wDate As String

        wDate = Format(sDateFrom.Value, "yyyyMMdd")

        ' Filtra Lote

        Dim lMov, w_err, rReccount

        lMov = XUSE(fPCFMOV, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim wDat$ = Format(sDateFrom.Value, "yyyyMMdd")

        rReccount = sx_RecCount()
        w_err = sx_SetSoftSeek(True)
        w_err = sx_Seek(wDat)
        If sx_Eof() = True Then
            w_err = sx_SetSoftSeek(False)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Exit Function
        End If
        w_err = sx_SetSoftSeek(False)

        ' mCount counts lines given a cut number from an existing cut; sCount counts lines with no
        ' matching cut and is not reported.
        Dim sCount, mCount
        mCount = 0
        sCount = 0

        mBob = XUSE(fPCFBOB, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFBOB1"))

        mCor = XUSE(fPCFCOR, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFCOR4"))

        w_err = sx_Select(lMov)
        Do While sx_Eof() = False

            mType = sx_GetString("A_TYPE")
            mStatus = sx_GetString("A_STATUS")

            mStockTp = sx_GetString("A_STOCK_TP")
            mDocTp = sx_GetString("A_DOC_TP")

            Dim wCABO As String = sx_GetString("A_CABO")

            '  Guia de Remessa  &&&& TEM QUE SER SERVIÇO

            If mType = "2" And mDocTp = "G" And wCABO = "S" And mStockTp = "S" And InStr("BCX", mStatus) > 0 AndAlso Trim(sx_GetString("A_CORNUM")) = "" Then

                Dim wprodct As String = sx_GetString("A_PRODUCT")
                Dim wDesc1 As String = sx_GetString("A_DESC_1")
                Dim wDesc2 As String = sx_GetString("A_DESC_2")
                Dim wDesc3 As String = sx_GetString("A_DESC_3")
                Dim wDesc4 As String = sx_GetString("A_DESC_4")
                Dim wClient As String = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")                      ' Numero da encomenda
                Dim wLinha As String = sx_GetString("A_LINHA")

                mVend = sx_GetString("A_VEND")

                Dim wDes20 As String = Mid(wDesc2, 5, 20)

                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    ' Se não houver data
                    Dim wDate1 As Date = xNodate
                Else
                    Dim wDate1 As Date = xx_GetDateString("A_DATE")
                End If

                mQuant = sx_GetDouble("A_QUANT")
                If mDocTp = "C" Then mQuant = mQuant * -1

                mMovRec = sx_RecNo()

                w_err = sx_Select(mCor)
                w_err = sx_SetOrder(sx_TagArea("PCFCOR3"))
                w_err = sx_Seek(mNumber & wprodct & wLinha)
                Dim wCorOK
                If sx_Found() = True Then
                    wCorOK = sx_GetString("C_CORNUM")
                    mCount = mCount + 1
                Else
                    wCorOK = "00000000"
                    sCount = sCount + 1
                End If


                If wCorOK <> "00000000" Then
                    w_err = sx_Select(lMov)
                    ' The record number saved before the lookup returns the movement table to the
                    ' line being corrected before A_CORNUM is written.
                    w_err = sx_Go(mMovRec)
                    w_err = sx_PutString("A_CORNUM", wCorOK)
                    w_err = sx_Commit()
                End If

            End If

            ' Selecting the movement area again before the skip is needed because the lookup left
            ' PCFCOR current.
            w_err = sx_Select(lMov)
            w_err = sx_Skip(1)

        Loop

        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        ' Reports only mCount, the lines that received a cut number.
        MsgBox("Corrigiu " & mCount & " registos", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

    End Function

    ''' <summary>
    ''' Creates a PCFCOR cut record for each selected line, then updates the matching bobine. In rb1
    ''' mode it also takes a new cut number from the PCFCNF counter and writes it into the movement
    ''' line; in rb2 mode it reuses the line's existing cut number.
    ''' </summary>
    Public Function xCorrect2()
        Dim wDate As String

        wDate = Format(sDateFrom.Value, "yyyyMMdd")

        ' Filtra Lote

        Dim w_err, lCli, rReccount, wcodigo

        mMov = XUSE(fPCFMOV, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim wDat$ = Format(sDateFrom.Value, "yyyyMMdd")

        rReccount = sx_RecCount()
        w_err = sx_SetSoftSeek(True)
        w_err = sx_Seek(wDat)
        If sx_Eof() = True Then
            w_err = sx_SetSoftSeek(False)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Exit Function
        End If
        w_err = sx_SetSoftSeek(False)

        Dim sCount
        sCount = 0

        lCli = XUSE(fNORVALIA, "SHARE")
        w_err = sx_SetOrder(sx_TagArea("NORVALIA1"))

        mBob = XUSE(fPCFBOB, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFBOB1"))

        mCor = XUSE(fPCFCOR, "RW")
        w_err = sx_SetOrder(sx_TagArea("PCFCOR4"))

        w_err = sx_Select(mMov)
        Do While sx_Eof() = False

            mType = sx_GetString("A_TYPE")
            mStatus = sx_GetString("A_STATUS")
            mStockTp = sx_GetString("A_STOCK_TP")
            mDocTp = sx_GetString("A_DOC_TP")

            Dim wCABO As String = sx_GetString("A_CABO")

            '  Guia de Remessa  &&&& TEM QUE SER SERVIÇO

            If mType = "2" And mDocTp = "G" And wCABO = "S" And mStockTp = "S" And InStr("BCX", mStatus) > 0 Then

                Dim wprodct As String = sx_GetString("A_PRODUCT")
                Dim wDesc1 As String = sx_GetString("A_DESC_1")
                Dim wDesc2 As String = sx_GetString("A_DESC_2")
                Dim wDesc3 As String = sx_GetString("A_DESC_3")
                Dim wDesc4 As String = sx_GetString("A_DESC_4")
                Dim wClient As String = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")                      ' Numero da encomenda
                Dim wLinha As String = sx_GetString("A_LINHA")
                Dim wCorNum As String = sx_GetString("A_CORNUM")

                mVend = sx_GetString("A_VEND")

                Dim wBobine = Mid(wDesc2, 5, 20)               ' Pega Bobine dá descrições

                Dim wDate1 As Date
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    ' Se não houver data
                    wDate1 = xNodate
                Else
                    wDate1 = xx_GetDateString("A_DATE")
                End If

                mQuant = sx_GetDouble("A_QUANT")
                If mDocTp = "C" Then mQuant = mQuant * -1

                mMovRec = sx_RecNo()

                If Trim(wCorNum) = "" Then
                    wcodigo = "00000000"
                Else
                    wcodigo = wCorNum
                End If

                Dim wCorOK
                If wcodigo = "00000000" Then

                    w_err = sx_Select(mCor)
                    w_err = sx_SetOrder(sx_TagArea("PCFCOR3"))
                    w_err = sx_Seek(mNumber & wprodct & wLinha)
                    If sx_Eof() = True Then
                        wCorOK = "00000000"
                    Else
                        wCorOK = sx_GetString("C_CORNUM")
                    End If

                Else
                    w_err = sx_Select(mCor)
                    w_err = sx_SetOrder(sx_TagArea("PCFCOR4"))
                    w_err = sx_Seek(wCorNum)
                    If sx_Eof() = True Then
                        wCorOK = "00000000"
                    Else
                        wCorOK = sx_GetString("C_CORNUM")
                    End If
                End If
                ' rb1 SEM Corte Tambem 
                ' rb2 Com Corte e NSem Linkl ao Corte

                Dim wOK = True
                ' rb1 needs both a blank cut number and no cut found by order, product and line;
                ' rb2 needs a cut number that PCFCOR4 does not find. The empty Then branches leave
                ' wOK True.
                If rb1.Checked Then
                    If wcodigo = "00000000" And wCorOK = "00000000" Then
                    Else
                        wOK = False
                    End If
                Else
                    If wcodigo <> "00000000" And wCorOK = "00000000" Then

                    Else
                        wOK = False

                    End If
                End If


                If wOK = True Then
                    sCount = sCount + 1

                    w_err = sx_Select(lCli)

                    ' Cliente

                    w_err = sx_Seek(wClient)
                    If sx_Eof() = False Then
                        Dim wNome As String = Trim(sx_GetString("C_NAME"))  ' Verifica nome
                        wClient = wClient & " - " & wNome
                    End If

                    ' Se RB1 Corrige o Corte no Encomendas

                    Dim wCorCalvalix As String
                    If rb1.Checked Then
                        ' The first PCFCNF record holds the last cut number used; it is read,
                        ' incremented, written back under a record lock and closed before the new
                        ' number is used.
                        w_err = XUSE(fPCFCNF, "RW")
                        w_err = sx_GoTop()
                        wCorCalvalix = sx_GetString("R_CORNUM")

                        Dim wCorNum9 As Double = Mid(wCorCalvalix, 1, 8)
                        ' Adding 100000001 increments and zero-pads in one step: 00000123 gives
                        ' 100000124, and characters 2 to 9 give 00000124. The first 8 characters
                        ' must be numeric for the conversion to Double.
                        wCorCalvalix = Mid(100000001 + wCorNum9, 2, 8)

                        w_err = sx_Rlock(sx_RecNo())
                        w_err = sx_PutString("R_CORNUM", wCorCalvalix)
                        w_err = sx_Commit()
                        w_err = sx_Close()

                        ' The movement cursor has not moved since the line was read, so selecting
                        ' the area is enough to stamp the new cut number on the current line.
                        w_err = sx_Select(mMov)
                        w_err = sx_PutString("A_CORNUM", wCorCalvalix)
                        w_err = sx_Commit()
                    Else
                        w_err = sx_Select(mMov)
                        wCorCalvalix = sx_GetString("A_CORNUM")
                    End If

                    ' CORTE

                    w_err = sx_Select(mCor)
                    ' A new cut record is appended and locked, and then filled from the movement
                    ' line with cut type "-".
                    w_err = sx_AppendBlank()
                    w_err = sx_Rlock(sx_RecNo)
                    w_err = sx_PutString("C_PRODUCT", wprodct)
                    w_err = sx_PutString("C_BOBINE", wBobine)
                    w_err = sx_PutString("C_TYPE", "-")
                    w_err = sx_PutDateString("C_DATE", wDate1)
                    w_err = sx_PutString("C_TIME", Now.ToLongTimeString)
                    w_err = sx_PutString("C_VEND", mVend)
                    ' Only the first 8 characters of wClient are stored, which drops the " - name"
                    ' suffix added above.
                    w_err = sx_PutString("C_CLIENT", Mid(wClient, 1, 8))
                    w_err = sx_PutString("C_ENCNUM", mNumber)
                    w_err = sx_PutString("C_LINHA", wLinha)
                    w_err = sx_PutDouble("C_QUANT", mQuant)
                    w_err = sx_PutString("C_CORNUM", wCorCalvalix)

                    ' C_UDATE, C_UTIME, C_UOPER and C_UTERM record when and by which operator the
                    ' cut was written, with terminal code 94.
                    w_err = sx_PutDateString("C_UDATE", Today.ToShortDateString)
                    w_err = sx_PutString("C_UTIME", Now.ToLongTimeString)
                    w_err = sx_PutString("C_UOPER", mOper)
                    w_err = sx_PutString("C_UTERM", "94")

                    w_err = sx_Commit()

                    ' ACTUALIZA BOBINES

                    w_err = sx_Select(mBob)
                    Dim wOK2 = False
                    ' The bobine is sought by bobine plus product in PCFBOB1 order; if absent, a
                    ' variant with *001 appended is tried, so "AB12" becomes "AB12*001" padded to
                    ' 20 characters.
                    w_err = sx_Seek(wBobine & wprodct)
                    If sx_Eof() = True Then
                        wBobine = Mid(Trim(wBobine) & "*001" & Space(20), 1, 20)
                        w_err = sx_Seek(wBobine & wprodct)
                        If sx_Eof() = True Then
                            MsgBox("Não encontra Bobine " & Trim(wBobine) & " produto " & Trim(wprodct) & ". Não actualizou ficha.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)

                        Else
                            wOK2 = True
                        End If

                    Else
                        wOK2 = True

                    End If
                    If wOK2 = True Then
                        ' mQtyActual is reset before xCalcBob, so the test below reads only a
                        ' value left by this call and nothing from an earlier bobine.
                        mQtyActual = 0
                        Call xCalcBob(wBobine, wprodct)
                        ' xKill runs only when the quantity is zero or negative and the bobine
                        ' name holds no asterisk, so *001 variants are never passed to it.
                        If mQtyActual <= 0 And InStr(wBobine, "*") = 0 Then
                            Call xKill(wBobine)
                        End If
                    End If
                End If
            End If

            ' The movement area is selected again before the skip, because the cut and bobine
            ' updates left other areas current.
            w_err = sx_Select(mMov)
            w_err = sx_Skip(1)

        Loop

        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        ' Reports sCount, the number of lines for which a cut record was created.
        MsgBox("Corrigiu " & sCount & " registos", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

    End Function

End Class
