' Turns returned reels, each identified by its MATRIC, into customer credit notes, storing them in
' dBase-style tables through the sx_ work-area API. Reel readings are copied from the PDTVn3
' exchange files into PSIDEV (xImportPDTV), then merged without duplicates into PCFDEV
' (miImporta). PCFDEV is shown in Grid1, where the user links each reel to an invoice by
' double-clicking a movement row in Grid2. btnGera groups the marked PCFDEV rows by client and IVA
' rate and writes one FCT header per group, plus MOV lines, stock changes and HBO movements per
' reel. Most steps share the module-level handles and values (Dev, Fct, Mov, mLinha, xNewNumber,
' mDate), so the helpers must run in the order btnGera calls them.
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.IO

''' <summary>
''' Form for the PCFDEV return file. Each sx_ call acts on the currently selected work area, so
''' methods re-select Dev, Fct, Mov, Hbo, Pro or Cli before each read or write.
''' </summary>
Public Class PCF131_NotasCredito
    Dim mRecNo As Double
    ''' <summary>
    ''' True while xLoad_Data fills Grid1, so that Grid1_CellChanged does not write the rows being
    ''' loaded back to PCFDEV.
    ''' </summary>
    Dim mLoadingGrid As Boolean
    Dim mMatric As String
    ''' <summary>
    ''' Dev, Fct, Mov, Cur, Cli, Pro and Hbo hold the work-area handles returned by XUSE or sx_Use,
    ''' and sx_Select uses them to switch areas.
    ''' </summary>
    Dim Dev As String
    Dim Fct As String
    Dim Mov As String
    Dim Cur As String
    Dim Cli As String
    Dim Pro As String
    Dim Hbo As String
    ''' <summary>
    ''' Three-character line number for MOV lines within one credit note; btnGera resets it to "000"
    ''' for each new note and xAddItem writes it to A_LINHA.
    ''' </summary>
    Dim mLinha As String
    ''' <summary>
    ''' Base path, without extension, of the temporary DBF/CDX pair that xCriaTempFile builds and
    ''' xExtraiDados fills for the report.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' "S" sends only marked rows to the report and "T" sends all rows; xExtraiDados tests this
    ''' value.
    ''' </summary>
    Dim mSelectionType As String
    ''' <summary>
    ''' Number of the credit note being built. xCriaHeader sets it, and xAddItem and the final xLog
    ''' reuse it for every line of the group.
    ''' </summary>
    Dim xNewNumber As String
    ''' <summary>
    ''' Document date as a short date string. xCriaHeader sets it to today, and xAddItem writes it
    ''' on MOV and HBO records. xExtraiDados overwrites it with each row's DOC_DT.
    ''' </summary>
    Dim mDate As String
    ''' <summary>
    ''' Client value read from C_SIN by xCriaHeader. It is copied to F_SIN on the header and to
    ''' A_CONTRIB on each item line.
    ''' </summary>
    Dim mSin As String
    Private Sub PCF131_NotasCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Grid1.Rows.Count = 1
        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = False
        ' Fills Grid1 from PCFDEV in MATRIC order.
        xLoad_Data()

        Me.Cursor = Cursors.Default
        Grid1.AllowDrop = True
        If mSmallScreen Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        ' Closes the form by disposing it. Work areas are opened and closed inside each handler,
        ' so none stay open at this point.
        Me.Dispose()
    End Sub

    Private Sub btnGera_Click(sender As Object, e As EventArgs) Handles btnGera.Click, miGera.Click
        If MsgBox("Gera Notas de Crédito para os registos marcados - Tem a certeza?", MsgBoxStyle.YesNo) = vbYes Then
            ' Opens PCFDEV exclusively, packs it and rebuilds both tags. PCFDEV2 orders the file
            ' by CLIENT+STR(IVA)+MATRIC, which the grouping loop below relies on to find all rows
            ' of one client and rate next to each other.
            XUSE(fPCFDEV, "EXCLUSIVE")
            sx_Pack()
            sx_IndexTag("PCFDEV", "PCFDEV1", "MATRIC")
            sx_IndexTag("PCFDEV", "PCFDEV2", "CLIENT+STR(IVA)+MATRIC")
            sx_Close()
            '
            ' Valida preenchimento
            '
            Dim ok = True
            '
            Dev = XUSE(fPCFDEV, "SHARE")
            ' First pass: every marked row must have a client, which is set by double-clicking in
            ' Grid2. A single blank client stops the whole run before anything is written.
            sx_SetOrder(sx_TagArea("PCFDEV2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                If sx_GetString("SEL") = "1" AndAlso Len(Trim(sx_GetString("CLIENT"))) = 0 Then ok = False
                sx_Skip(1)
            Loop
            sx_CloseAll()
            If ok = False Then
                mMsg = "Seleccionou entradas que não foram preenchidas" & vbCrLf & _
                       "Não pode gerar Notas de Crédito"
                MsgBox(mMsg, MsgBoxStyle.Critical)
                xLog("GERA DBOB", "GERA NOTA DE CRÉDITO DEV BOB S/PREECH", "", "", "", "", "")
                Exit Sub
            End If
            '
            ' Valida Preço, Custo e IVA
            '
            ok = True
            '
            Dev = XUSE(fPCFDEV, "SHARE")
            ' Second pass: marked rows need non-zero IVA, UNIT and CUSTO, because these values
            ' become the credit line's rate, price and cost.
            sx_SetOrder(sx_TagArea("PCFDEV2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                If sx_GetString("SEL") = "1" Then
                    mUnit = sx_GetDouble("UNIT")
                    mCusto = sx_GetDouble("CUSTO")
                    Dim xIVA = sx_GetDouble("IVA")
                    If xIVA = 0 Or mUnit = 0 Or mCusto = 0 Then ok = False
                End If
                sx_Skip(1)
            Loop
            sx_CloseAll()
            If ok = False Then
                mMsg = "Seleccionou entradas sem IVA, sem Preço ou sem Custo" & vbCrLf & _
                       "Não pode gerar Notas de Crédito"
                MsgBox(mMsg, MsgBoxStyle.Critical)
                xLog("GERA DBOB", "GERA NOTA DE CRÉDITO DEV BOB S/IVA", "", "", "", "", "")
                Exit Sub
            End If
            '
            Dim X = 0
            ' Opens every table that the header and line helpers write through the module handles.
            ' Fct, Hbo and Mov are reopened for each group further down.
            Dev = XUSE(fPCFDEV, "RW")
            sx_SetOrder(sx_TagArea("PCFDEV2"))
            Cur = XUSE(fPCFCUR, "RW")
            sx_SetOrder(sx_TagArea("PCFCUR2"))
            Cli = XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            Pro = XUSE(fPCFPRO, "RW")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Select(Dev)
            sx_GoTop()
            ' Outer loop over PCFDEV2 order. On a marked row it builds one credit note for the run
            ' of rows that share its CLIENT and IVA. The inner loop then leaves the cursor on the
            ' first row past that run, so only unmarked rows are skipped here.
            Do While sx_Eof() = 0
                If sx_GetString("SEL") = "1" Then
                    mCliCode = sx_GetString("CLIENT")
                    ' Rate kept as trimmed text and compared against each row's rate in the same
                    ' form, so a change of IVA ends the group. For example, 23 then 6 for the same
                    ' client gives two notes.
                    Dim xIva = LTrim(sx_GetDouble("IVA"))
                    Fct = XUSE(fPCFFCT, "RW")
                    Hbo = XUSE(fPCFHBO, "RW")
                    sx_SetOrder(sx_TagArea("PCFHBO1"))
                    Mov = XUSE(fPCFMOV, "RW")
                    sx_SetOrder(sx_TagArea("PCFMOVC"))
                    ' Writes the FCT header and sets xNewNumber and mFctRec. It leaves other work
                    ' areas selected, so Dev is re-selected right after.
                    xCriaHeader()
                    sx_Select(Dev)
                    '
                    mLinha = "000"
                    ' Gathers the marked rows of the current client and rate into the same note.
                    ' Unmarked rows inside the run are passed over without a line.
                    Do While mCliCode = sx_GetString("CLIENT") And xIva = LTrim(sx_GetDouble("IVA")) And sx_Eof() = 0
                        If sx_GetString("SEL") = "1" Then
                            ' Str puts a leading space on positive numbers, so Mid from position 3
                            ' takes the last three digits. "000" becomes " 1002", which gives
                            ' "002", and the next row gives "004". xAddItem uses the odd number in
                            ' between for its text line.
                            mLinha = Str(Val(mLinha) + 1002)
                            mLinha = Mid(mLinha, 3, 3)

                            xAddItem()
                            sx_Select(Dev)
                        End If
                        sx_Skip(1)
                    Loop
                    Dim xClass
                    ' Maps the group's rate to the header class: 20 gives L, 21 gives F, 23 and 17
                    ' give A, 19 gives G. Any other rate gets a blank class and a warning, but the
                    ' header is still updated.
                    If xIva = 20 Then
                        xClass = "L"
                    ElseIf xIva = 21 Then
                        xClass = "F"
                    ElseIf xIva = 23 Then
                        xClass = "A"
                    ElseIf xIva = 19 Then
                        xClass = "G"
                    ElseIf xIva = 17 Then
                        xClass = "A"
                    Else
                        xClass = Space(1)
                        MsgBox(xIva & " inválido. Não consegue determinar a Classe", MsgBoxStyle.Exclamation)
                    End If
                    ' Writes the class and totals to the header, then closes Fct, Mov and Hbo. The
                    ' next group reopens them.
                    xActualizaFCT(xClass)
                    sx_Select(Fct)
                    sx_Close()
                    sx_Select(Mov)
                    sx_Close()
                    sx_Select(Hbo)
                    sx_Close()
                    ' Runs for the new note's number once its tables are closed. The counter X
                    ' only counts notes that reached this point.
                    xCalcDocCli(xNewNumber)
                    xLog("GERA DBOB", "GERA NOTA DE CRÉDITO DEV BOB OK", mCliCode, xNewNumber, "", "", "")
                    sx_Select(Dev)
                    X += 1
                Else
                    sx_Skip(1)
                End If

            Loop

            sx_CloseAll()
            MsgBox("Criou " & X & " de Notas de Crédito de Devolução de Bobines")
            xLog("GERA DBOB", "PROCESSOU NOTA DE CRÉDITO DEV BOBINE", "", "", "", X, "")
        End If
    End Sub

    ''' <summary>
    ''' Writes one FCT header for the current client and stores its record number in mFctRec for
    ''' xActualizaFCT. It must run before xAddItem, because it sets xNewNumber, mDate, mVend and
    ''' mSin.
    ''' </summary>
    Function xCriaHeader()

        sx_Select(Fct)
        ' Reads the counter from R_TEMPNUM in the first PCFCNF2 record and writes back the next
        ' value while holding a record lock. A blank counter starts from "ZZ000000".
        XUSE(fPCFCNF2, "RW")
        sx_GoTop()
        Dim mTempNum As String = sx_GetString("R_TEMPNUM")
        sx_Rlock(sx_RecNo)
        If Len(Trim(mTempNum)) = 0 Then
            mTempNum = "ZZ000000"
            sx_PutString("R_TEMPNUM", mTempNum)
        End If
        ' Keeps the first three characters and adds one to the five digits at positions 4 to 8.
        ' "ZZ000000" gives Mid(CStr(100001),2,5) = "00001", so the result is "ZZ000001". From
        ' "ZZ099999" the sum 200000 gives "00000".
        Dim xValor = CInt(Mid(mTempNum, 4, 5))
        Dim mNewDoc = Mid(mTempNum, 1, 3) + Mid(CStr(100001 + xValor), 2, 5)
        sx_PutString("R_TEMPNUM", mNewDoc)
        sx_Close()
        xNewNumber = mNewDoc
        '
        sx_Select(Cli)
        ' If the client is not found, the name, sales rep, tax number and address fields are left
        ' empty.
        sx_Seek(mCliCode)
        Dim mAddr_1, mAddr_2, mCity, mPostal, mPtNM, mCountry
        If sx_Eof() = 0 Then
            ' The client code is re-read from C_CLIENT, so mCliCode takes the form stored in the
            ' client file for the rest of the group.
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            mVend = sx_GetString("C_VEND")
            mSin = sx_GetString("C_SIN")
            '
            mAddr_1 = sx_GetString("C_ADDR_1")
            mAddr_2 = sx_GetString("C_ADDR_2")
            mCity = sx_GetString("C_CITY")
            mPostal = sx_GetString("C_POSTAL")
            mPtNM = sx_GetString("C_PTL_NM")
            mCountry = sx_GetString("C_COUNTRY")
        Else
            mCliName = ""
            mVend = ""
            mSin = ""
        End If
        '
        mDate = Today.ToShortDateString
        sx_Select(Fct)
        ' Appends the new header, type "C", in EUR at rate 1 with status "A". F_TOTLIQ starts at 0
        ' and F_CLASS blank, and xActualizaFCT fills both once all lines are written.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("F_TYPE", "C")
        sx_PutString("F_CLIENT", mCliCode)
        sx_PutString("F_NUMBER", xNewNumber)
        sx_PutString("F_NAME", mCliName)
        sx_PutString("F_ADDR_1", mAddr_1)
        sx_PutString("F_ADDR_2", mAddr_2)
        sx_PutString("F_CITY", mCity)
        sx_PutString("F_POSTAL", mPostal)
        sx_PutString("F_PTL_NM", mPtNM)
        sx_PutString("F_COUNTRY", mCountry)
        sx_PutString("F_SIN", mSin)
        sx_PutDateString("F_INV_DT", mDate)
        sx_PutString("F_REF", "")
        sx_PutDouble("F_DAYS_PP", 0)
        sx_PutString("F_METHOD", "")
        sx_PutString("F_COMM_1", "")
        sx_PutString("F_COMM_2", "")
        sx_PutString("F_COMM_3", "")
        sx_PutString("F_MOEDA", "EUR")
        sx_PutDouble("F_CAMBIO", 1)
        sx_PutString("F_VEND", mVend)
        sx_PutString("F_TAXA", "C")
        sx_PutDouble("F_ROUND", 2)
        sx_PutString("F_STATUS", "A")
        sx_PutString("F_STOCK_TP", "S")
        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
        sx_PutDateString("F_PREV_DT", mDate)
        sx_PutDouble("F_TOTLIQ", 0)
        sx_PutString("F_OPER", mOper)
        sx_PutDateString("F_DATE", Today.ToShortDateString)
        sx_PutString("F_TIME", Now.ToLongTimeString)
        sx_PutString("F_REGION", "")
        sx_PutString("F_NIVEL", "")
        sx_PutDouble("F_DESCT_PP", 0)
        sx_PutString("F_CONDIT", "")
        sx_PutString("F_COND_NM", "")
        sx_PutString("F_ENTREGA", "")
        sx_PutDouble("F_RATE", 0)
        sx_PutString("F_DEPT", "")
        sx_PutString("F_DOWN_TP", "")
        sx_PutDouble("F_DOWN", 0)
        sx_PutString("F_DOWN_X", "")
        sx_PutDouble("F_INSUR", 0)
        sx_PutDouble("F_PROFORMA", 0)
        sx_PutDateString("F_ENTRY_DT", mDate)
        sx_PutString("F_TRANSP", "")
        sx_PutString("F_CARG", "")
        sx_PutDateString("F_CARG_DT", "")
        sx_PutString("F_CARG_HR", "")
        sx_PutString("F_DCARG", "")
        sx_PutDateString("F_DCARG_DT", "")
        sx_PutString("F_DCARG_HR", "")
        sx_PutDouble("F_PRINT", 0)
        sx_PutString("F_CLASS", "")
        sx_PutString("F_GROUP", "")
        sx_PutString("F_TERMID", "LW")
        sx_PutString("F_AGRUPA", "")
        sx_PutString("F_PED_MTV", "")
        sx_PutString("F_PED_OPER", "")
        sx_PutDateString("F_PED_DT", "")
        sx_PutDateString("F_RES_DT", "")
        sx_PutString("F_LOCAL", "")
        sx_PutString("F_LADDR_1", "")
        sx_PutString("F_LADDR_2", "")
        sx_PutString("F_LCITY", "")
        sx_PutString("F_LPOSTAL", "")
        sx_PutString("F_LPTL_NM", "")
        sx_PutString("F_LCOUNTRY", "")
        sx_Commit()
        ' Record number of this header, which xActualizaFCT uses to return to it with sx_Go.
        mFctRec = sx_RecNo

    End Function

    ''' <summary>
    ''' Processes the current PCFDEV row in three steps. It writes two MOV lines under xNewNumber,
    ''' returns one unit to stock, marks the original invoice line as credited, and appends an HBO
    ''' movement of type "C". It expects Dev to be positioned on the row and Mov, Pro and Hbo to be
    ''' open.
    ''' </summary>
    Function xAddItem()

        sx_Select(Dev)
        mMatric = sx_GetString("MATRIC")
        mNumber = sx_GetString("NUMBER")
        mCliCode = sx_GetString("CLIENT")
        Dim mDOC_DT = xx_GetDateString("DOC_DT")
        Dim mCLI_NM = sx_GetString("CLI_NM")
        Dim mPROD_NM = sx_GetString("PROD_NM")
        mProduct = sx_GetString("PRODUCT")
        Dim mNOTA_DEV = sx_GetString("NOTA_DEV")
        Dim mIVA = sx_GetDouble("IVA")
        mUnit = sx_GetDouble("UNIT")
        mCusto = sx_GetDouble("CUSTO")
        ' Each reel is credited as a quantity of one. This value drives both the line quantity and
        ' the stock change below.
        mQuant = 1
        sx_Select(Mov)
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        ' Item line, A_TYPE "2" and A_DOC_TP "C": it carries the product, price, cost and rate
        ' from PCFDEV. A_INV_CR and A_CR_DT point to the invoice being credited, and the reel
        ' number goes to A_BOBINE and A_BOB1.
        sx_PutString("A_TYPE", "2")
        sx_PutString("A_DOC_TP", "C")
        sx_PutString("A_NUMBER", xNewNumber)
        sx_PutString("A_CLIENT", mCliCode)
        sx_PutString("A_PRODUCT", mProduct)
        sx_PutString("A_DESC_1", mPROD_NM)
        sx_PutString("A_DESC_2", "Fatura " & Trim(mNumber) & " de " & mDOC_DT)
        sx_PutString("A_DESC_3", mMatric)
        sx_PutString("A_DESC_4", "")
        sx_PutDouble("A_QUANT", mQuant)
        sx_PutString("A_UN", "")
        sx_PutString("A_KM", Space(1))
        sx_PutDouble("A_UNIT", mUnit)
        sx_PutDouble("A_DESCT", 0)
        sx_PutDouble("A_DESCT2", 0)
        sx_PutDouble("A_DESCT3", 0)
        sx_PutDouble("A_DESCT4", 0)
        sx_PutDouble("A_IVA", mIVA)
        sx_PutString("A_IVA_TP", "+")
        sx_PutDateString("A_DATE", mDate)
        sx_PutDouble("A_CUSTOS", mCusto)
        sx_PutDouble("A_PMC", mCusto)
        sx_PutString("A_CLIENC", mNOTA_DEV)
        sx_PutString("A_VEND", mVend)
        sx_PutString("A_MOEDA", "EUR")
        sx_PutDouble("A_CAMBIO", 1)
        sx_PutString("A_TAXA", "C")
        sx_PutInteger("A_ROUND", mRound)
        sx_PutString("A_ENCNUM", "")
        sx_PutString("A_STATUS", "A")
        sx_PutString("A_LOC", "A")
        sx_PutString("A_LINHA", mLinha)
        sx_PutString("A_STOCK_TP", "S")
        sx_PutString("A_REGION", "")
        sx_PutString("A_DEPT", "00")
        sx_PutString("A_CLASS", "")
        sx_PutString("A_CONTRIB", mSin)
        sx_PutString("A_TYPECLI", "")
        sx_PutString("A_CABO", "")
        sx_PutString("A_INV_CR", mNumber)
        sx_PutDateString("A_CR_DT", mDOC_DT)
        sx_PutDateString("A_DEV_DT", mDate)
        sx_PutDouble("A_ECOVALOR", 0)
        sx_PutString("A_BOBINE", mMatric)
        sx_PutString("A_BOB1", mMatric)
        sx_PutDouble("A_DOWN", 0)
        sx_PutDouble("A_RATE", 0)
        sx_PutString("A_UOPER", mOper)
        sx_PutString("A_UTERM", mTermId)
        sx_PutDateString("A_UDATE", Now.ToShortDateString)
        sx_PutString("A_UTIME", Now.ToLongTimeString)
        sx_PutString("A_UPROG", "W/131")
        Dim A_GRUPO_P
        sx_PutString("A_GRUPO_P", A_GRUPO_P)
        sx_Commit()

        xLog("GERA DBOB", "ADICIONOU LINHA CRÉDITO DEV BOBINE", mCliCode, xNewNumber, mProduct, mMatric, "")

        sx_Select(Mov)
        ' Saves the item's line number. The text line uses the next number, and mLinha is then
        ' restored so btnGera's +1002 step stays on even numbers. For example, item "002" gives
        ' text line "003", and the next item is "004".
        Dim xlinha = mLinha

        mLinha = Str(Val(mLinha) + 1001)
        mLinha = Mid(mLinha, 3, 3)
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        ' Text-only line with stock type "N" and all amounts at zero. It describes the source
        ' invoice under the item line.
        sx_PutString("A_TYPE", "2")
        sx_PutString("A_DOC_TP", "C")
        sx_PutString("A_NUMBER", xNewNumber)
        sx_PutString("A_CLIENT", mCliCode)
        sx_PutString("A_PRODUCT", "")
        sx_PutString("A_DESC_1", "Fatura " & Trim(mNumber) & " de " & mDOC_DT)
        sx_PutString("A_DESC_2", "")
        sx_PutString("A_DESC_3", "")
        sx_PutString("A_DESC_4", "")
        sx_PutDouble("A_QUANT", 0)
        sx_PutString("A_UN", "")
        sx_PutString("A_KM", "")
        sx_PutDouble("A_UNIT", 0)
        sx_PutDouble("A_DESCT", 0)
        sx_PutDouble("A_DESCT2", 0)
        sx_PutDouble("A_DESCT3", 0)
        sx_PutDouble("A_DESCT4", 0)
        sx_PutDouble("A_IVA", 0)
        sx_PutString("A_IVA_TP", "")
        sx_PutDateString("A_DATE", mDate)
        sx_PutDouble("A_CUSTOS", 0)
        sx_PutDouble("A_PMC", 0)
        sx_PutString("A_CLIENC", "")
        sx_PutString("A_VEND", "")
        sx_PutString("A_MOEDA", "EUR")
        sx_PutDouble("A_CAMBIO", 1)
        sx_PutString("A_TAXA", "C")
        sx_PutInteger("A_ROUND", 2)
        sx_PutString("A_ENCNUM", "")
        sx_PutString("A_STATUS", "A")
        sx_PutString("A_LOC", "")
        sx_PutString("A_LINHA", mLinha)
        sx_PutString("A_STOCK_TP", "N")
        sx_PutString("A_REGION", "")
        sx_PutString("A_DEPT", "")
        sx_PutString("A_CLASS", "")
        sx_PutString("A_CONTRIB", "")
        sx_PutString("A_TYPECLI", "")
        sx_PutString("A_CABO", "")
        sx_PutString("A_INV_CR", "")
        sx_PutDateString("A_DEV_DT", "")
        sx_PutDouble("A_ECOVALOR", 0)
        sx_PutString("A_BOBINE", mMatric)
        sx_PutDouble("A_DOWN", 0)
        sx_PutDouble("A_RATE", 0)
        sx_PutString("A_UOPER", mOper)
        sx_PutString("A_UTERM", mTermId)
        sx_PutDateString("A_UDATE", Now.ToShortDateString)
        sx_PutString("A_UTIME", Now.ToLongTimeString)
        sx_PutString("A_UPROG", "W/131")
        sx_Commit()

        mLinha = xlinha

        ' Returns the unit to stock on the product record: P_STK_QUA goes up by 1, P_STK_OUT goes
        ' down by 1, and P_STK_ACT goes up by 1 × P_EPMC. If the product is not found, stock is
        ' left as it is.
        sx_Select(Pro)
        sx_Seek(mProduct)
        Dim STK_QUA, STK_OUT, STK_ACT
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo)
            Dim xEPMC = sx_GetDouble("P_EPMC")
            STK_QUA = sx_GetDouble("P_STK_QUA")
            STK_OUT = sx_GetDouble("P_STK_OUT")
            STK_ACT = sx_GetDouble("P_STK_ACT")
            sx_PutDouble("P_STK_QUA", STK_QUA + mQuant)
            sx_PutDouble("P_STK_OUT", STK_OUT - mQuant)
            sx_PutDouble("P_STK_ACT", STK_ACT + (mQuant * xEPMC))
            sx_Commit()
        End If

        sx_Select(Mov)
        ' Looks up the original invoice line on the PCFMOVC key: reel number padded to 7, "2",
        ' client, invoice number, "99". If found, it stores the credit reference and today's date
        ' on that line.
        sx_Seek(Mid(mMatric & Space(7), 1, 7) _
                & "2" & mCliCode & mNumber & "99")
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo)
            sx_PutString("A_INV_CR", mNumber)
            sx_PutDateString("A_CR_DT", mDate)
            sx_PutDateString("A_DEV_DT", mDate)
            sx_Commit()
        End If

        sx_Select(Hbo)
        ' Records the return in the reel history with type "C". The product code is "99", then the
        ' first two characters of the reel number, then "00000", which is the same pattern
        ' xImportPDTV assigns, for example "06..." giving "990600000".
        sx_GoBottom()
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("B_TYPE", "C")
        sx_PutString("B_MATRIC", mMatric)
        sx_PutString("B_NUMBER", xNewNumber)
        sx_PutString("B_CLIENT", mCliCode)
        sx_PutString("B_CHAPA", "E99999")
        sx_PutString("B_PRODUCT", "99" & Mid(mMatric, 1, 2) & "00000")
        sx_PutString("B_ORIGEM", "PCF131_W")
        sx_PutString("B_OPER_OR", mOper)
        sx_PutDateString("B_DATE", mDate)
        sx_PutDateString("B_DATE_OR", mDate)
        sx_Commit()

    End Function


    ''' <summary>
    ''' Goes back to the header saved in mFctRec, sets its class and copies the module totals
    ''' mTotLiq and mTotIva as they stand when called. btnGera calls it once per note, after all of
    ''' that note's lines.
    ''' </summary>
    Function xActualizaFCT(xClass)

        sx_Select(Fct)
        sx_Go(mFctRec)
        sx_PutString("F_CLASS", xClass)
        sx_PutDouble("F_TOTLIQ", mTotLiq)
        sx_PutDouble("F_IVA", mTotIva)
        sx_Commit()

    End Function


    ''' <summary>
    ''' Rebuilds Grid1 from PCFDEV in PCFDEV1 (MATRIC) order. Column 0 is empty because each row
    ''' string starts with a tab. Columns 1 to 11 hold SEL, MATRIC, NUMBER, CLIENT, DOC_DT, CLI_NM,
    ''' PROD_NM, NOTA_DEV, IVA, UNIT and CUSTO, and the other handlers read them by these indexes.
    ''' </summary>
    Function xLoad_Data()

        mLoadingGrid = True

        Grid1.SelectionMode = SelectionModeEnum.Row
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.HighLight = HighLightEnum.Never
        Grid1.FocusRect = FocusRectEnum.None
        Grid1.ShowCursor = True
        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Rows.Count = 1
        '
        Dev = XUSE(fPCFDEV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDEV1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim mStr As String = vbTab
            mStr = mStr + sx_GetString("SEL") & vbTab
            mStr = mStr + sx_GetString("MATRIC") & vbTab
            mStr = mStr + sx_GetString("NUMBER") & vbTab
            mStr = mStr + sx_GetString("CLIENT") & vbTab
            mStr = mStr + sx_GetString("DOC_DT") & vbTab
            mStr = mStr + sx_GetString("CLI_NM") & vbTab
            mStr = mStr + sx_GetString("PROD_NM") & vbTab
            mStr = mStr + sx_GetString("NOTA_DEV") & vbTab
            mStr = mStr + CStr(sx_GetDouble("IVA")) & vbTab
            ' UNIT and CUSTO are shown with thousands separators. Grid1_CellChanged writes the
            ' cell text back with sx_PutDouble.
            mStr = mStr + Format(sx_GetDouble("UNIT"), "#,##0.00") & vbTab
            mStr = mStr + Format(sx_GetDouble("CUSTO"), "#,##0.00") & vbTab
            Grid1.AddItem(mStr)
            sx_Skip(1)
        Loop
        sx_Close()

        mLoadingGrid = False
        Grid1.Refresh()
        Me.Focus()
        Grid1.Focus()

    End Function
    ''' <summary>
    ''' Writes the edited Grid1 row back to PCFDEV, finding the record by the MATRIC in column 2. A
    ''' checked column 1 is stored as SEL "1", otherwise "0". If no record has that MATRIC, nothing
    ''' is written.
    ''' </summary>
    Private Sub Grid1_CellChanged(sender As Object, e As RowColEventArgs) Handles Grid1.CellChanged
        If mLoadingGrid Then Exit Sub
        '
        Dim mSDEV = Grid1.GetData(Grid1.Row, 1)
        Dim mSMatric = Grid1.GetData(Grid1.Row, 2)
        Dim mSNumb = Grid1.GetData(Grid1.Row, 3)
        Dim mSClient = Grid1.GetData(Grid1.Row, 4)
        Dim mSDat = Grid1.GetData(Grid1.Row, 5)
        Dim mSCliNm = Grid1.GetData(Grid1.Row, 6)
        Dim mSProdNm = Grid1.GetData(Grid1.Row, 7)
        Dim mSNota = Grid1.GetData(Grid1.Row, 8)
        Dim mSIva = Grid1.GetData(Grid1.Row, 9)
        Dim mSUnit = Grid1.GetData(Grid1.Row, 10)
        Dim mSCusto = Grid1.GetData(Grid1.Row, 11)


        '
        Dev = XUSE(fPCFDEV, "RW")
        sx_SetOrder(sx_TagArea("PCFDEV1"))
        sx_Seek(mSMatric)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo)
            If mSDEV = True Then
                sx_PutString("SEL", "1")
            Else
                sx_PutString("SEL", "0")
            End If
            sx_PutString("MATRIC", mSMatric)
            sx_PutString("NUMBER", mSNumb)
            sx_PutString("CLIENT", mSClient)
            sx_PutDateString("DOC_DT", mSDat)
            sx_PutString("CLI_NM", mSCliNm)
            sx_PutString("PROD_NM", mSProdNm)
            sx_PutString("NOTA_DEV", mSNota)
            sx_PutString("IVA", mSIva)
            sx_PutDouble("UNIT", mSUnit)
            sx_PutDouble("CUSTO", mSCusto)
            sx_Commit()
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Moving to a data row (row 0 is the header) with a non-blank MATRIC loads that reel's history
    ''' into Grid2.
    ''' </summary>
    Private Sub Grid1_RowColChange(sender As Object, e As EventArgs) Handles Grid1.RowColChange
        If Grid1.Row > 0 Then
            mMatric = Grid1.GetData(Grid1.Row, 2)
            If Len(Trim(mMatric)) > 0 Then xShowHbo()
        End If
    End Sub
    ''' <summary>
    ''' Fills Grid2 with the reel's HBO movements in PCFHBO2 order (B_MATRIC first), so the seek
    ''' lands on its first movement and the loop stops when the trimmed B_MATRIC changes. Each row
    ''' shows the type, client and name, document number, date and the days from that date to today.
    ''' </summary>
    Function xShowHbo()
        '
        ' carrega line de Bobinas
        '
        Grid2.SelectionMode = SelectionModeEnum.Row
        Grid2.FocusRect = FocusRectEnum.None
        Grid2.HighLight = HighLightEnum.Never
        Grid2.FocusRect = FocusRectEnum.None
        Grid2.ShowCursor = True
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid2.Rows.Count = 1
        Hbo = XUSE(fPCFHBO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFHBO2"))
        Cli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        '
        sx_Select(Hbo)
        sx_Seek(mMatric)
        Do While Trim(sx_GetString("B_MATRIC")) = Trim(mMatric) And sx_Eof() = 0
            '
            mCliCode = sx_GetString("B_CLIENT")
            ' A blank B_DATE uses mNodate instead, so the days column is measured from that value.
            Dim mOrDate As Date = IIf(Mid(sx_GetString("B_DATE"), 1, 2) = Space(2), mNodate, xx_GetDateString("B_DATE"))

            sx_Select(Cli)
            sx_Seek(mCliCode)
            If sx_Eof() = 0 Then
                mCliName = sx_GetString("C_NAME")
            Else
                mCliName = ""
            End If
            sx_Select(Hbo)
            Dim mStr As String = vbTab
            mStr = mStr & sx_GetString("B_MATRIC") & vbTab
            mStr = mStr & sx_GetString("B_TYPE") & vbTab
            mStr = mStr & mCliCode & vbTab
            mStr = mStr & mCliName & vbTab
            mStr = mStr & sx_GetString("B_NUMBER") & vbTab
            mStr = mStr & mOrDate & vbTab
            Dim xDays
            ' Day difference from the movement date to today. For example, a movement dated ten
            ' days ago shows 10.
            xDays = DateDiff(DateInterval.Day, mOrDate, Today, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            mStr = mStr & xDays & vbTab
            Grid2.AddItem(mStr)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Grid2.Focus()


    End Function

    ''' <summary>
    ''' Empties PCFDEV completely, not just the marked rows, then reloads the now empty grid.
    ''' </summary>
    Private Sub miZap_Click(sender As Object, e As EventArgs) Handles miZap.Click

        If MsgBox("Limpa Ficheiro - Tem a certeza?", MsgBoxStyle.YesNo) = vbYes Then
            Dev = XUSE(fPCFDEV, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFDEV1"))
            sx_Zap()
            sx_Close()
            xLoad_Data()
        End If

    End Sub

    ''' <summary>
    ''' Builds a fresh temporary FoxPro table for the report. It deletes any earlier .DBF and .CDX,
    ''' creates the ten fields, and adds a CLIENTE index tag before closing.
    ''' </summary>
    Function xCriaTempFile()

        Dim xxFile As String = w_file & ".DBF"
        File.Delete(xxFile)
        Dim xxIdx = w_file & ".CDX"
        File.Delete(xxIdx)
        '
        ' create file
        '
        Dim xRetc As Object
        Dim mFields As Integer = 10
        xRetc = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mFields)
        '
        ' create fields
        '
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("MATRIC", "C", 20, 0)
        sx_CreateField("Fatura", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("TIPO", "C", 12, 0)
        sx_CreateField("NOTADEV", "C", 12, 0)
        sx_CreateField("IVA", "N", 2, 0)
        sx_CreateField("UNIT", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        '
        ' create database and close it
        '
        sx_CreateExec()
        sx_Close()

        '
        ' open file
        '
        Dim xx = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        '
        ' create index
        '
        xRetc = sx_IndexTag(xxIdx, "TmpCdx1", "CLIENTE")
        '
        ' close database
        '
        sx_Close()

    End Function

    ''' <summary>
    ''' Copies PCFDEV rows in PCFDEV2 (client, rate, reel) order into the temporary table. Depending
    ''' on mSelectionType, only marked rows or every row is copied. xCriaTempFile must already have
    ''' created the table at w_file.
    ''' </summary>
    Function xExtraiDados()

        '
        ' carrega grid com o conteudo do ficheiro de devoluções
        ' só em relação as linhas marcadas, por cliente
        '
        Dev = XUSE(fPCFDEV, "RW")
        sx_SetOrder(sx_TagArea("PCFDEV2"))
        '
        Dim xx = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        '
        sx_Select(Dev)
        sx_GoTop()

        Do While sx_Eof() = 0
            Dim mSel = sx_GetString("SEL")
            If (mSelectionType = "S" And mSel = "1") Or mSelectionType = "T" Then
                mMatric = sx_GetString("MATRIC")
                mNumber = sx_GetString("NUMBER")
                mCliCode = sx_GetString("CLIENT")
                mDate = xx_GetDateString("DOC_DT")
                Dim mCLI_NM = sx_GetString("CLI_NM")
                Dim mPROD_NM = sx_GetString("PROD_NM")
                Dim mNOTA_DEV = sx_GetString("NOTA_DEV")
                Dim mIVA = sx_GetDouble("IVA")
                mUnit = sx_GetDouble("UNIT")
                mCusto = sx_GetDouble("CUSTO")
                '
                ' update 
                '
                sx_Select(xx)
                sx_AppendBlank()
                sx_PutString("CLIENTE", mCliCode)
                sx_PutString("NOME", mCLI_NM)
                sx_PutString("MATRIC", mMatric)
                sx_PutString("Fatura", mNumber)
                sx_PutDateString("DATA", mDate)
                sx_PutString("TIPO", mPROD_NM)
                sx_PutString("NOTADEV", mNOTA_DEV)
                sx_PutDouble("IVA", mIVA)
                sx_PutDouble("UNIT", mUnit)
                sx_PutDouble("CUSTO", mCusto)
                sx_Commit()
                sx_Select(Dev)
            End If
            sx_Skip(1)
        Loop

        sx_CloseAll()

    End Function

    ''' <summary>
    ''' Flags each marked PCFDEV row as deleted, then packs the file to remove them and refreshes
    ''' Grid1.
    ''' </summary>
    Private Sub miDelete_Click(sender As Object, e As EventArgs) Handles miDelete.Click
        If MsgBox("Limpa Registos marcados - Tem a certeza?", MsgBoxStyle.YesNo) = vbYes Then
            Dev = XUSE(fPCFDEV, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFDEV1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                If sx_GetString("SEL") = "1" Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            sx_Pack()
            sx_Close()
            xLoad_Data()
        End If
    End Sub
    ''' <summary>
    ''' Merges the readings gathered in PSIDEV into PCFDEV. A reel is appended unmarked and without
    ''' client only if its MATRIC is not already in PCFDEV. PSIDEV is then emptied, so the same
    ''' readings are not imported twice.
    ''' </summary>
    Private Sub miImporta_Click(sender As Object, e As EventArgs) Handles miImporta.Click
        If MsgBox("Carrega dados do Psion?", MsgBoxStyle.YesNo) = vbYes Then
            Dim xOld = 0
            Dim xNew = 0
            Dim xx = XUSE(fPSIDEV, "SHARE")
            Dev = XUSE(fPCFDEV, "EXCLUSIVE")
            sx_Reindex()
            sx_SetOrder(sx_TagArea("PCFDEV1"))
            sx_Select(xx)
            sx_GoTop()
            Do While sx_Eof() = 0
                mMatric = sx_GetString("MATRIC")
                mDate = xx_GetDateString("DATE")
                Dim mprod = sx_GetString("PROD_NM")
                mProduct = sx_GetString("PRODUCT")
                '
                ' verifica se já existe
                '
                sx_Select(Dev)
                sx_GoTop()
                sx_Seek(mMatric)
                ' xOld counts appended reels and xNew counts reels already present. The final
                ' message reports them in that order.
                If sx_Found() = 0 Then
                    sx_AppendBlank()
                    sx_PutString("SEL", "0")
                    sx_PutString("MATRIC", mMatric)
                    sx_PutDateString("DATA", mDate)
                    sx_PutString("PROD_NM", mprod)
                    sx_PutString("PRODUCT", mProduct)
                    sx_Commit()
                    xOld += 1
                Else
                    xNew += 1
                End If
                sx_Select(xx)
                sx_Skip(1)
            Loop
            sx_CloseAll()
            '
            ' dados recuperados
            '
            xx = XUSE(fPSIDEV, "EXCLUSIVE")
            sx_Zap()
            sx_Close()
            xLoad_Data()
            Dim mMsg1
            If xOld > 0 Then mMsg1 = "Carregou " & xOld & " novos registos" Else mMsg1 = "Carregou zero novos registos"
            Dim mMsg2
            If xNew > 0 Then
                mMsg2 = "Ignorou " & xNew & " registos por já existirem no ficheiro"
            Else
                mMsg2 = "Ignorou zero registos por já existirem no ficheiro"
            End If

            MsgBox(mMsg1 & vbCrLf & mMsg2, MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Links the current Grid1 reel to the invoice chosen in Grid2. Only rows of type "F" are
    ''' accepted. The price is read from the invoice line, the discounts are applied, and the
    ''' results are copied into Grid1, which fires Grid1_CellChanged to save them to PCFDEV.
    ''' </summary>
    Private Sub Grid2_DoubleClick(sender As Object, e As EventArgs) Handles Grid2.DoubleClick

        Dim mSMatric = Grid2.GetData(Grid2.Row, 1)
        Dim mSType = Grid2.GetData(Grid2.Row, 2)
        Dim mSClient = Grid2.GetData(Grid2.Row, 3)
        Dim mSCliNm = Grid2.GetData(Grid2.Row, 4)
        Dim mSNumb = Grid2.GetData(Grid2.Row, 5)
        Dim mSDat = Grid2.GetData(Grid2.Row, 6)
        If mSType <> "F" Then
            MsgBox("Só pode seleccionar Faturas", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '
        Mov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVC"))

        ' PCFMOVC key built with fixed widths: reel padded to 7, "2", client padded to 8, invoice
        ' number padded to 8, "99".
        Dim xAccessKey = Mid(mSMatric & Space(7), 1, 7) & "2" & Mid(mSClient & Space(8), 1, 8) & Mid(mSNumb & Space(8), 1, 8) & "99"
        sx_Seek(xAccessKey)
        Dim mIva
        If sx_Eof() = 0 Then
            mIva = sx_GetString("A_IVA")
            mUnit = sx_GetDouble("A_UNIT")
            mCusto = sx_GetDouble("A_CUSTOS")
            ' Down-payment type "2" takes A_DOWN percent off the price. Then a 20% discount
            ' applies by default, or the client's "BOB" discount from PCFDES when mContrib holds
            ' the value tested here. For example, price 100 with A_DOWN 10 becomes 90, then 90 ×
            ' 80 / 100 = 72.
            If sx_GetString("A_DOWN_TP") = "2" Then
                Dim mDOWN = mUnit * sx_GetDouble("A_DOWN") / 100
                mUnit = mUnit - mDOWN
            End If
            Dim mDesct = 20
            If Trim(mContrib) = "502884347" Then
                XUSE(fPCFDES, "SHARE")
                sx_SetOrder(sx_TagArea("PCFDES1"))
                sx_Seek("C" & Mid(mSClient & Space(8), 1, 8) & "BOB")
                If sx_Found() = True Then mDesct = sx_GetDouble("D_DESCT")
                sx_Close()
            End If
            mUnit = (mUnit * (100 - mDesct)) / 100
        Else
            ' If no invoice line is found, the rate, price and cost are set to zero. The row is
            ' still marked and filled, so the second check in btnGera will then block generation.
            MsgBox("Não encontrou item na Fatura?! " & mSNumb & vbCrLf & xAccessKey, MsgBoxStyle.Critical)
            mIva = 0
            mUnit = 0
            mCusto = 0
        End If
        sx_CloseAll()
        Grid1.SetData(Grid1.Row, 1, True)
        Grid1.SetData(Grid1.Row, 3, mSNumb)
        Grid1.SetData(Grid1.Row, 4, mSClient)
        Grid1.SetData(Grid1.Row, 5, mSDat)
        Grid1.SetData(Grid1.Row, 6, mSCliNm)
        Grid1.SetData(Grid1.Row, 9, mIva)
        Grid1.SetData(Grid1.Row, 10, Format(mUnit, "###0.00"))
        Grid1.SetData(Grid1.Row, 11, Format(mCusto, "###0.00"))
        Grid1.Refresh()

    End Sub

    ''' <summary>
    ''' Prints only the marked rows.
    ''' </summary>
    Private Sub miSelectedOnly_Click(sender As Object, e As EventArgs) Handles miSelectedOnly.Click
        mSelectionType = "S"
        xImprime()
    End Sub

    ''' <summary>
    ''' Prints every row of PCFDEV.
    ''' </summary>
    Private Sub miTodos_Click(sender As Object, e As EventArgs) Handles miTodos.Click
        mSelectionType = "T"
        xImprime()
    End Sub

    ''' <summary>
    ''' Sets the shared report settings (report file, title, sort on CLIENTE), rebuilds and fills
    ''' the temporary table, and opens the print dialog. It stops with a message if the report file
    ''' is missing.
    ''' </summary>
    Function xImprime()

        mPrtFilter = ""
        mRepName = "Notas de Crédito Automáticas"
        w_file = mTempFolder & "T0000131"
        xCriaTempFile()
        xExtraiDados()
        '
        mReport = mPath8 & "CR_PCF131.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "CLIENTE"
        Me.Cursor = Cursors.Default


        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If
        '
        Dim xCRPrint = New CRPrint
        xCRPrint = New CRPrint
        xCRPrint.ShowDialog()
        xCRPrint.Dispose()

    End Function

    ''' <summary>
    ''' Clears the invoice link of the current reel in PCFDEV and Grid1 and unmarks it. MATRIC,
    ''' product and product name are kept, so the reel can be linked to another invoice.
    ''' </summary>
    Private Sub miBlankEntry_Click(sender As Object, e As EventArgs) Handles miBlankEntry.Click
        Dim mSMatric = Grid1.GetData(Grid1.Row, 2)
        Dev = XUSE(fPCFDEV, "RW")
        sx_SetOrder(sx_TagArea("PCFDEV1"))
        sx_Seek(mSMatric)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo)
            sx_PutString("SEL", "0")
            sx_PutString("NUMBER", Space(8))
            sx_PutString("CLIENT", Space(8))
            sx_PutDateString("DOC_DT", "")
            sx_PutString("CLI_NM", "")
            sx_PutString("NOTA_DEV", "")
            sx_PutString("IVA", 0)
            sx_PutDouble("UNIT", 0)
            sx_PutDouble("CUSTO", 0)
            sx_Commit()
        End If
        sx_Close()
        Grid1.SetData(Grid1.Row, 1, False)
        Grid1.SetData(Grid1.Row, 3, "")
        Grid1.SetData(Grid1.Row, 4, "")
        Grid1.SetData(Grid1.Row, 5, "")
        Grid1.SetData(Grid1.Row, 6, "")
        Grid1.SetData(Grid1.Row, 9, 0.0)
        Grid1.SetData(Grid1.Row, 10, 0.0)
        Grid1.SetData(Grid1.Row, 11, 0.0)
        Grid1.Refresh()
    End Sub

    ''' <summary>
    ''' Packs PCFDEV and PCFHBO and rebuilds all their index tags. The tag expressions must match
    ''' the key layouts that the seeks in this form build.
    ''' </summary>
    Private Sub miIndex_Click(sender As Object, e As EventArgs) Handles miIndex.Click
        XUSE(fPCFDEV, "EXCLUSIVE")
        sx_Pack()
        sx_IndexTag("PCFDEV", "PCFDEV1", "MATRIC")
        sx_IndexTag("PCFDEV", "PCFDEV2", "CLIENT+STR(IVA)+MATRIC")
        sx_Close()
        XUSE(fPCFHBO, "EXCLUSIVE")
        sx_Pack()
        sx_IndexTag("PCFHBO", "PCFHBO1", "B_NUMBER+B_CHAPA")
        sx_IndexTag("PCFHBO", "PCFHBO2", "B_MATRIC+B_CHAPA+DTOS(B_DATE)+B_TYPE")
        sx_IndexTag("PCFHBO", "PCFHBO3", "B_CHAPA+B_MATRIC+DTOS(B_DATE)+B_TYPE")
        sx_IndexTag("PCFHBO", "PCFHBO4", "B_NUMBER+B_MATRIC")
        sx_Close()
        MsgBox("Ficheiros PCFDEV e PCFHBO reindexados com sucesso", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Each WAn menu item checks for PDTVn3.DBF in the folder formed by the first 12 characters of
    ''' mPath1 before importing it.
    ''' </summary>
    Private Sub WA1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WA1ToolStripMenuItem.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV13.DBF") Then
            xImportPDTV(1)
        Else
            MsgBox("Ficheiro PDTV13.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub WA2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WA2ToolStripMenuItem.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV23.DBF") Then
            xImportPDTV(2)
        Else
            MsgBox("Ficheiro PDTV23.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub WA3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WA3ToolStripMenuItem.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV33.DBF") Then
            xImportPDTV(3)
        Else
            MsgBox("Ficheiro PDTV33.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub WA4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WA4ToolStripMenuItem.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV43.DBF") Then
            xImportPDTV(4)
        Else
            MsgBox("Ficheiro PDTV43.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub WA5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WA5ToolStripMenuItem.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV53.DBF") Then
            xImportPDTV(5)
        Else
            MsgBox("Ficheiro PDTV53.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub WA6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WA6ToolStripMenuItem.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV63.DBF") Then
            xImportPDTV(6)
        Else
            MsgBox("Ficheiro PDTV63.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If

    End Sub
    Private Sub WA9ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles WA9ToolStripMenuItem1.Click
        mExchangeFolder = Mid(mPath1, 1, 12)
        If File.Exists(mExchangeFolder & "PDTV93.DBF") Then
            xImportPDTV(9)
        Else
            MsgBox("Ficheiro PDTV93.DBF não existe em " & mExchangeFolder, MsgBoxStyle.Critical)
        End If

    End Sub
    ''' <summary>
    ''' Appends every record of the exchange file chosen by nFile (1 to 6 or 9) to PSIDEV. It dates
    ''' each record today and derives the product from the reel number, so miImporta can then merge
    ''' the records into PCFDEV.
    ''' </summary>
    Function xImportPDTV(ByVal nFile)

        Dim mDate As String = Today.ToString("dd/MM/yyyy")

        Dim xFile
        Dim WA
        If nFile = 1 Then
            xFile = mExchangeFolder & "PDTV13.DBF"
        ElseIf nFile = 2 Then
            xFile = mExchangeFolder & "PDTV23.DBF"
        ElseIf nFile = 3 Then
            xFile = mExchangeFolder & "PDTV33.DBF"
        ElseIf nFile = 4 Then
            xFile = mExchangeFolder & "PDTV43.DBF"
        ElseIf nFile = 5 Then
            xFile = mExchangeFolder & "PDTV53.DBF"
        ElseIf nFile = 6 Then
            xFile = mExchangeFolder & "PDTV63.DBF"
        ElseIf nFile = 9 Then
            xFile = mExchangeFolder & "PDTV93.DBF"
        End If
        Dim X = 0
        Dim xx = sx_Use(xFile, "PDTR", OPEN_READWRITE, SDEFOX)
        ' Points fPSIDEV at PSIDEV under mPath1. miImporta later reads the file through this
        ' module-level name.
        fPSIDEV = mPath1 & "PSIDEV"
        Dev = XUSE(fPSIDEV, "RW")
        '
        sx_Select(xx)
        sx_GoTop()
        Do While sx_Eof() = 0

            mMatric = sx_GetString("B_MATRIC")
            Dim mDate11 = xx_GetDateString("B_DATE")
            Dim mTime = sx_GetString("B_TIME")
            Dim mProd_Nm
            ' The first two characters of the reel number select the product. For example, "06"
            ' gives "990600000" / "BOBINE 06". Prefixes outside the list get "99??00000" / "BOBINE
            ' ??".
            If Mid(mMatric, 1, 2) = "06" Then
                mProduct = "990600000"
                mProd_Nm = "BOBINE 06"
            ElseIf Mid(mMatric, 1, 2) = "08" Then
                mProduct = "990800000"
                mProd_Nm = "BOBINE 08"
            ElseIf Mid(mMatric, 1, 2) = "10" Then
                mProduct = "991000000"
                mProd_Nm = "BOBINE 10"
            ElseIf Mid(mMatric, 1, 2) = "12" Then
                mProduct = "991200000"
                mProd_Nm = "BOBINE 12"
            ElseIf Mid(mMatric, 1, 2) = "13" Then
                mProduct = "991300000"
                mProd_Nm = "BOBINE 13"
            ElseIf Mid(mMatric, 1, 2) = "14" Then
                mProduct = "991400000"
                mProd_Nm = "BOBINE 14"
            ElseIf Mid(mMatric, 1, 2) = "16" Then
                mProduct = "991600000"
                mProd_Nm = "BOBINE 16"
            ElseIf Mid(mMatric, 1, 2) = "18" Then
                mProduct = "991800000"
                mProd_Nm = "BOBINE 18"
            ElseIf Mid(mMatric, 1, 2) = "20" Then
                mProduct = "992000000"
                mProd_Nm = "BOBINE 20"
            Else
                mProduct = "99??00000"
                mProd_Nm = "BOBINE ??"
            End If
            '

            sx_Select(Dev)
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("PRODUCT", mProduct)
            sx_PutString("PROD_NM", mProd_Nm)
            sx_PutString("MATRIC", mMatric)
            ' Stores today's date (the local mDate) rather than the record's B_DATE.
            sx_PutDateString("DATE", mDate)
            sx_PutString("HORA", Now.ToLongTimeString)
            sx_PutString("WA", WA)
            sx_Commit()
            '
            X += 1
            sx_Select(xx)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        '
        If X = 0 Then
            MsgBox("Ficheiro vazio", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Recuperou " & X & " registos" & vbCrLf & _
                   "Use agora a opção Importa Leituras do Psion", MsgBoxStyle.Information)
        End If
    End Function


End Class
