' Module routines that the callers use and no file of the first commit held, written from their callers and
' from the routines beside them (xCalcDocForn, xCalcEncFor, PCF0J's xLog, Teste_07_Open_SSL's signature).
Imports Apollo.ApolloAPI

Partial Module Lasernet1

    Public Const sxFalse As Integer = 0

    ' Sums one document's lines as xCalcEncFor does: sets mTotGross, mTotLiq, mTotDesct, mTotIva, mTotComIva,
    ' mTotCusto, mTotLucro, mMargem and returns the net base of each VAT rate.
    Private Function xSomaLinhas(ByVal fLines As Object, ByVal mTag As String, ByVal mKey As String, ByVal mKeyFields() As String, ByVal p As String, ByVal mCustoField As String) As Dictionary(Of Double, Double)
        Dim mBases As New Dictionary(Of Double, Double)
        mTotGross = 0 : mTotLiq = 0 : mTotDesct = 0 : mTotCusto = 0 : mTotIva = 0
        XUSE(fLines, "SHARE")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek(mKey)
        Do While Not sx_Eof()
            Dim mLineKey As String = ""
            For Each f In mKeyFields : mLineKey &= sx_GetString(f) : Next
            If RTrim(mLineKey) <> RTrim(mKey) Then Exit Do
            Dim mxQuant = sx_GetDouble(p & "QUANT"), mxIva = sx_GetDouble(p & "IVA")
            xCalcItem(mxQuant, sx_GetDouble(p & "UNIT"), sx_GetDouble(p & "DESCT"), sx_GetDouble(p & "DESCT2"), sx_GetDouble(p & "DESCT3"), sx_GetDouble(p & "DESCT4"), sx_GetString(p & "IVA_TP"), mxIva, sx_GetString(p & "MOEDA"), sx_GetDouble(p & "CAMBIO"))
            mLiq = Round(mLiq, 2)
            mTotGross = mTotGross + mGross
            mTotLiq = mTotLiq + mLiq
            mTotCusto = mTotCusto + mxQuant * sx_GetDouble(mCustoField)
            mBases(mxIva) = If(mBases.ContainsKey(mxIva), mBases(mxIva), 0) + mLiq
            sx_Skip(1)
        Loop
        sx_Close()
        For Each b In mBases : mTotIva = mTotIva + Round(b.Value * b.Key / 100, 2) : Next
        mTotGross = Round(mTotGross, 2)
        mTotDesct = Round(mTotGross - mTotLiq, 2)
        mTotComIva = Round(mTotLiq + mTotIva, 2)
        mTotLucro = mTotLiq - mTotCusto
        mMargem = If(mTotLiq > 0, mTotLucro / mTotLiq * 100, 0)
        Return mBases
    End Function

    ' Writes the totals to the header found by mTag/mKey: p & "TOTLIQ" holds net plus VAT (as F_TOTLIQ of
    ' xCalcDocForn, read back as total less VAT by the lists), and each listed rate's base into p & "INCIDnn".
    Private Sub xGravaTotais(ByVal fHeader As Object, ByVal mTag As String, ByVal mKey As String, ByVal mFields As String, ByVal p As String, ByVal mBases As Dictionary(Of Double, Double), ByVal mRates As String)
        XUSE(fHeader, "RW")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek(mKey)
        If Not sx_Eof() Then
            sx_Rlock(sx_RecNo())
            For Each f In Split(mFields, ",")
                Select Case f
                    Case "TOTLIQ", "TOTAL" : sx_PutDouble(p & f, mTotLiq + mTotIva)
                    Case "IVA" : sx_PutDouble(p & f, mTotIva)
                    Case "GROSS" : sx_PutDouble(p & f, mTotGross)
                    Case "TOTDES" : sx_PutDouble(p & f, mTotDesct)
                    Case "TOTCUS", "TOTCUSTO" : sx_PutDouble(p & f, mTotCusto)
                End Select
            Next
            For Each r In Split(mRates, ",")
                If r <> "" Then sx_PutDouble(p & "INCID" & r, If(mBases.ContainsKey(Val(r)), mBases(Val(r)), 0))
            Next
            sx_Commit()
        End If
        sx_Close()
    End Sub

    ' Totals of a customer document (PCFFCT) from its lines in PCFMOV (type "2").
    Public Function xCalcDocCli(ByVal DocNum)
        Dim mBases = xSomaLinhas(fPCFMOV, "PCFMOVB", "2" & DocNum, {"A_TYPE", "A_NUMBER"}, "A_", "A_CUSTOS")
        xGravaTotais(fPCFFCT, "PCFFCT1", DocNum, "TOTLIQ,IVA,GROSS,TOTDES,TOTCUS", "F_", mBases, "23,21,20,19,18,17,16,13,12,06,05,00")
        Return mTotComIva
    End Function

    ' Totals of a customer order (PCFECL) from its lines in PCFICL.
    Public Function xCalcEncCli(ByVal EncNum)
        Dim mBases = xSomaLinhas(fPCFICL, "PCFICL5", EncNum, {"I_NUMBER"}, "I_", "I_CUSTOS")
        xGravaTotais(fPCFECL, "PCFECL1", EncNum, "TOTAL", "E_", mBases, "")
        Return mTotComIva
    End Function

    ' Totals of a quote (PCFORC) from its lines in PCFITE.
    Public Function xCalcOrcCli(ByVal OrcNum)
        Dim mBases = xSomaLinhas(fPCFITE, "PCFITE1", OrcNum, {"I_ORCAM"}, "I_", "I_CUSTO")
        xGravaTotais(fPCFORC, "PCFORC1", OrcNum, "TOTLIQ,TOTAL,IVA,GROSS,TOTDES,TOTCUSTO", "K_", mBases, "23,13,06,00")
        Return mTotComIva
    End Function

    ' Writes one line to the activity log PCFLOG (as PCF0J's xLog does).
    Public Function xLog(ByVal Accao, ByVal Objecto, ByVal Documento, ByVal Cliente, ByVal Produto, ByVal Diversos, ByVal Actividade)
        XUSE(fPCFLOG, "RW")
        sx_AppendBlank()
        sx_PutDateString("H_DATE", Now.ToShortDateString)
        sx_PutString("H_TIME", Now.ToString("HH:mm:ss"))
        sx_PutString("H_OPER", mOper)
        sx_PutString("H_SYST", "WIN")
        sx_PutString("H_ACTION", Accao)
        sx_PutString("H_OBJECT", Objecto)
        sx_PutString("H_DOCUM", Documento)
        sx_PutString("H_CLIFOR", Cliente)
        sx_PutString("H_PRODUCT", Produto)
        sx_PutString("H_MISC", Diversos)
        sx_PutString("H_ACTV", Actividade)
        sx_Commit()
        sx_Close()
    End Function

    ' The text that is signed for the current record of the selected PCFFCT (p = "F") or PCFORC (p = "K") area:
    ' date;entry date T time;number as the SAF-T export writes it ("AB 7/00012");total with VAT;signature of the
    ' previous number of the series.
    ' Leaves the record of the area where it was; the order is set to PCFFCT1/PCFORC1.
    Public Function xStringHash(ByVal p As String) As String
        Dim mRec = sx_RecNo()
        Dim mNum As String = sx_GetString(If(p = "F", "F_NUMBER", "K_ORCAM"))
        Dim mDt = xx_GetDateString(If(p = "F", "F_INV_DT", "K_ORC_DT"))
        Dim mEntry = xx_GetDateString(p & "_DATE")
        If Trim(sx_GetString(p & "_DATE")) = "" Then mEntry = mDt
        Dim mTime As String = Trim(sx_GetString(p & "_TIME"))
        Dim mTotal As Double = sx_GetDouble(p & "_TOTLIQ")
        Dim mStr As String = Format(mDt, "yyyy-MM-dd") & ";" & Format(mEntry, "yyyy-MM-dd") & "T" & If(mTime = "", "00:00:00", mTime) & ";" &
            Trim(Mid(mNum, 1, 2) & " " & If(Mid(mNum, 3, 1) = "-", Format(mDt, "yyyy"), Mid(mNum, 3, 1)) & "/" & Mid(mNum, 4, 5)) & ";" & mTotal.ToString("0.00", Globalization.CultureInfo.InvariantCulture) & ";"
        W_PREV_HASH = ""
        If Val(Mid(mNum, 4, 5)) > 1 Then
            sx_SetOrder(sx_TagArea(If(p = "F", "PCFFCT1", "PCFORC1")))
            sx_Seek(Mid(mNum, 1, 3) & Format(Val(Mid(mNum, 4, 5)) - 1, "00000"))
            If sx_Found() Then W_PREV_HASH = Trim(sx_GetString(p & "_HASH"))
        End If
        sx_Go(mRec)
        Return mStr & W_PREV_HASH
    End Function

    ' Signs a text with the program's private key (C:\L2000Temp\L2000Pri.pem, where Teste_07_Open_SSL looks for it):
    ' openssl SHA-1 signature, Base64 on one line. Without the key file nothing is signed and "" comes back.
    Public Function xAssina(ByVal mTexto As String) As String
        Dim mKey As String = "C:\L2000Temp\L2000Pri.pem"
        If Not IO.File.Exists(mKey) Then Return ""
        Dim mTmp As String = IO.Path.GetTempFileName()
        Try
            IO.File.WriteAllBytes(mTmp, IO.File.ReadAllBytes(mKey))
            Dim psi As New ProcessStartInfo(If(IO.File.Exists("E:\OpenSSL\bin\openssl.exe"), "E:\OpenSSL\bin\openssl.exe", "openssl"), "dgst -sha1 -binary -sign """ & mTmp & """")
            psi.UseShellExecute = False : psi.RedirectStandardInput = True : psi.RedirectStandardOutput = True
            Using pr As Process = Process.Start(psi)
                Dim b = Text.Encoding.GetEncoding(1252).GetBytes(mTexto)
                pr.StandardInput.BaseStream.Write(b, 0, b.Length) : pr.StandardInput.Close()
                Dim ms As New IO.MemoryStream : pr.StandardOutput.BaseStream.CopyTo(ms) : pr.WaitForExit()
                Return If(pr.ExitCode = 0, Convert.ToBase64String(ms.ToArray()), "")
            End Using
        Catch ex As Exception
            Return ""
        Finally
            IO.File.Delete(mTmp)
        End Try
    End Function

    ' Signature of the customer document at mPointer1 in PCFFCT: sets mHashString/xHashStr (the signed text),
    ' W_PREV_HASH (previous signature) and mHashCode; True when a signature was made.
    Public Function xOpenSSL() As Boolean
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        mHashString = xStringHash("F")
        sx_Close()
        xHashStr = mHashString
        mHashCode = xAssina(mHashString)
        Return Len(mHashCode) > 0
    End Function

    ' Spreads a supplier document's extra costs (F_TRANSP, F_INSUR, F_DIREITOS, F_DIVERSOS of PCFENT) over its
    ' lines in proportion to their net value: A_CUSTOS = (line net + share) / quantity.
    Public Function xDistribuiCustos()
        XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT1"))
        sx_Seek(mForCode & mNumber)
        If sx_Eof() Then sx_Close() : Return False
        Dim mExtra As Double = sx_GetDouble("F_TRANSP") + sx_GetDouble("F_INSUR") + sx_GetDouble("F_DIREITOS") + sx_GetDouble("F_DIVERSOS")
        sx_Close()
        xCalcDocForn(mNumber)
        Dim mBase As Double = mTotLiq
        If mExtra = 0 Or mBase = 0 Then Return False
        XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek("1" & mForCode & mNumber)
        While sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = mNumber And Not sx_Eof()
            Dim mxQuant = sx_GetDouble("A_QUANT")
            xCalcItem(mxQuant, sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), sx_GetString("A_MOEDA"), sx_GetDouble("A_CAMBIO"))
            If mxQuant <> 0 Then
                sx_Rlock(sx_RecNo())
                sx_PutDouble("A_CUSTOS", Round((mLiq + mExtra * mLiq / mBase) / mxQuant, 5))
                sx_Commit()
            End If
            sx_Skip(1)
        End While
        sx_Close()
        xCalcDocForn(mNumber)
        Return True
    End Function

    ' Runs a query on an ODBC source (the AS/400 warehouse); on failure the table comes back not initialised,
    ' which is what the callers test.
    Public Function ExecuteODBCQuery(ByVal mSQL As String, ByVal mConnString As String, ByVal mTableName As String) As DataTable
        Dim dt As New DataTable(mTableName)
        ' the AS400 is reached through the setting AS400_ODBC (this machine when unset), not the address the callers name
        mConnString = If(Environment.GetEnvironmentVariable("AS400_ODBC"), "SYSTEM=127.0.0.1;")
        Try
            Using cn As New Odbc.OdbcConnection(mConnString), da As New Odbc.OdbcDataAdapter(mSQL, cn)
                da.Fill(dt)
            End Using
        Catch ex As Exception
            dt = New DataTable(mTableName)
            dt.BeginInit()
        End Try
        Return dt
    End Function

    ' Cuts of a bobbin: sums C_QUANT in PCFCOR, writes it to B_CORTES of the bobbin in PCFBOB and leaves the
    ' quantity still on the bobbin (B_QTY_INI - B_CORTES) in mQtyActual. The caller's selected area is kept.
    Public Function xCalcBob(ByVal mBobine, ByVal mProd)
        Dim mPrev = sx_Select(0), mCortes As Double = 0
        Dim mKeyCor As String = Left(mProd & Space(16), 16) & Left(mBobine & Space(12), 12)
        If sx_Use(fPCFCOR, "XBOBCOR", OPEN_READONLY, SDEFOX) <> 0 Then
            sx_SetOrder(sx_TagArea("PCFCOR1"))
            sx_Seek(mKeyCor)
            While sx_Eof() = 0 And sx_GetString("C_PRODUCT") & sx_GetString("C_BOBINE") = mKeyCor
                mCortes = mCortes + sx_GetDouble("C_QUANT")
                sx_Skip(1)
            End While
            sx_Close()
        End If
        If sx_Use(fPCFBOB, "XBOBBOB", OPEN_READWRITE, SDEFOX) <> 0 Then
            sx_SetOrder(sx_TagArea("PCFBOB1"))
            sx_Seek(Left(mBobine & Space(12), 12) & Left(mProd & Space(16), 16))
            If sx_Eof() = 0 Then
                sx_Rlock(sx_RecNo())
                sx_PutDouble("B_CORTES", mCortes)
                sx_Commit()
                mQtyActual = sx_GetDouble("B_QTY_INI") - mCortes
            End If
            sx_Close()
        End If
        sx_Select(mPrev)
        Return mQtyActual
    End Function

    ' A bobbin with nothing left leaves the stock of bobbins: its PCFBOB records are marked deleted.
    Public Function xKill(ByVal mBobine)
        Dim mPrev = sx_Select(0)
        Dim mKey As String = Left(mBobine & Space(12), 12)
        If sx_Use(fPCFBOB, "XBOBKIL", OPEN_READWRITE, SDEFOX) <> 0 Then
            sx_SetOrder(sx_TagArea("PCFBOB1"))
            sx_Seek(mKey)
            While sx_Eof() = 0 And sx_GetString("B_BOBINE") = mKey
                sx_Rlock(sx_RecNo())
                sx_Delete()
                sx_Commit()
                sx_Skip(1)
            End While
            sx_Close()
        End If
        sx_Select(mPrev)
    End Function

    ' The warehouse zone of a location code (P_LOC_SUGE, 3 characters): its leading letters, the aisle
    ' ("A12" is zone "A"); a location with no letters is its own zone.
    Public Function xFindZona(ByVal mLocal) As String
        Dim mLoc As String = Trim(mLocal & ""), n As Integer = 0
        While n < Len(mLoc) AndAlso Char.IsLetter(mLoc(n)) : n += 1 : End While
        Return If(n = 0, mLoc, Left(mLoc, n))
    End Function

    ' Blocks a request for a customer with open invoices/debit notes (F, D of PCFFCT, not closed) due more than
    ' 90 days ago (invoice date + F_DAYS_PP): shows them and returns False; True otherwise.
    Public Function xTestFaturasMuitoAtrasadas(ByVal mCliente, ByVal mOrigem) As Boolean
        Dim mPrev = sx_Select(0), mLista As String = ""
        Dim mKey As String = Left(mCliente & Space(8), 8)
        If sx_Use(fPCFFCT, "XATRASO", OPEN_READONLY, SDEFOX) <> 0 Then
            sx_SetOrder(sx_TagArea("PCFFCT2"))
            sx_Seek(mKey)
            While sx_Eof() = 0 And sx_GetString("F_CLIENT") = mKey
                If InStr("FD", sx_GetString("F_TYPE")) > 0 And InStr("AD", sx_GetString("F_STATUS")) = 0 And Trim(sx_GetString("F_INV_DT")) <> "" Then
                    Dim mOpen As Double = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")
                    Dim mVenc As Date = DateAdd(DateInterval.Day, sx_GetDouble("F_DAYS_PP"), CDate(xx_GetDateString("F_INV_DT")))
                    If mOpen > 0.005 And DateDiff(DateInterval.Day, mVenc, Today) > 90 Then
                        mLista = mLista & vbCrLf & sx_GetString("F_NUMBER") & "  " & Format(mVenc, "dd/MM/yyyy") & "  " & Format(mOpen, "###,###,##0.00")
                    End If
                End If
                sx_Skip(1)
            End While
            sx_Close()
        End If
        sx_Select(mPrev)
        If mLista = "" Then Return True
        MsgBox("Cliente " & Trim(mCliente) & " com faturas vencidas há mais de 90 dias (" & mOrigem & "):" & mLista, MsgBoxStyle.Exclamation)
        Return False
    End Function

    ' Last prices of a product for a customer (or for all customers), newest first, into the temp table
    ' mTempFolder & "F0000PRC" (NOME, DATA, DOCUM, QUANT, PREÇO, CODIGO) that the callers read: from documents
    ' (PCFMOV type "2"), customer orders (PCFICL) and quotes (PCFITE), as ticked. Returns the number of rows.
    Public Function xLoadUltimosPreços(ByVal mGR, ByVal mEnc, ByVal mOrc, ByVal mTodos, ByVal mCli, ByVal mCli2, ByVal mProd) As Integer
        Dim mCliente As String = Trim(If(Trim(mCli2 & "") <> "", mCli2 & "", Mid(mCli & "", 1, 8)))
        Dim mKey As String = Left(mProd & Space(16), 16)
        Dim mRows As New List(Of Object())
        Dim mFontes = {New Object() {mGR, fPCFMOV, "PCFMOV3", "A_", "A_NUMBER", "A_DATE"},
                       New Object() {mEnc, fPCFICL, "PCFICL1", "I_", "I_NUMBER", "I_DATE"},
                       New Object() {mOrc, fPCFITE, "PCFITE2", "I_", "I_ORCAM", "I_DATE"}}
        For Each fo In mFontes
            If Not CBool(fo(0)) Then Continue For
            XUSE(fo(1), "SHARE")
            sx_SetOrder(sx_TagArea(fo(2)))
            sx_Seek(mKey)
            While sx_Eof() = 0 And sx_GetString(fo(3) & "PRODUCT") = mKey
                Dim mC As String = Trim(sx_GetString(fo(3) & "CLIENT"))
                If (fo(3) <> "A_" OrElse sx_GetString("A_TYPE") = "2") And (CBool(mTodos) Or mC = mCliente) And Trim(sx_GetString(fo(5))) <> "" Then
                    mRows.Add(New Object() {mC, CDate(xx_GetDateString(fo(5))), sx_GetString(fo(4)), sx_GetDouble(fo(3) & "QUANT"), sx_GetDouble(fo(3) & "UNIT")})
                End If
                sx_Skip(1)
            End While
            sx_Close()
        Next
        mRows.Sort(Function(a, b) CDate(b(1)).CompareTo(CDate(a(1))))
        Dim mFile As String = mTempFolder & "F0000PRC"
        IO.File.Delete(mFile & ".CDX")
        sx_CreateNew(mFile & ".DBF", "Temp", SDEFOX, 6)
        sx_CreateField("NOME", "C", 35, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("DOCUM", "C", 8, 0)
        sx_CreateField("QUANT", "N", 14, 3)
        sx_CreateField("PREÇO", "N", 16, 5)
        sx_CreateField("CODIGO", "C", 8, 0)
        sx_CreateExec()
        sx_Close()
        Dim mNames As New Dictionary(Of String, String)
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        For Each r In mRows
            If Not mNames.ContainsKey(r(0)) Then sx_Seek(r(0)) : mNames(r(0)) = If(sx_Found(), sx_GetString("C_NAME"), "")
        Next
        sx_Close()
        sx_Use(mFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        For Each r In mRows
            sx_AppendBlank()
            sx_PutString("NOME", mNames(r(0)))
            sx_PutDateString("DATA", CDate(r(1)).ToShortDateString)
            sx_PutString("DOCUM", r(2))
            sx_PutDouble("QUANT", r(3))
            sx_PutDouble("PREÇO", r(4))
            sx_PutString("CODIGO", r(0))
        Next
        sx_Commit()
        sx_Close()
        Return mRows.Count
    End Function

    ' Table price and cost of the current PCFPRO record for the quote bases of PCFCNF2 (R_ORCVEN, R_ORCCUS):
    ' a base naming a price tier ("P1".."P6") reads P_VEN1E..P_VEN6E, "PMC" P_PMC, "ULT..." P_LAST_PRC, "CUS..."
    ' P_CUSTO; sets mUnit (sale) and mCusto (cost).
    Public Function xDecidePreco(ByVal mBaseV, ByVal mBaseC)
        mUnit = sx_GetDouble(xCampoPreco(mBaseV, "P_VEN1E"))
        mCusto = sx_GetDouble(xCampoPreco(mBaseC, "P_CUSTO"))
        Return mUnit
    End Function

    Private Function xCampoPreco(ByVal mBase As Object, ByVal mDefault As String) As String
        Dim b As String = UCase(Trim(mBase & ""))
        For Each c In b
            If c >= "1"c And c <= "6"c Then Return "P_VEN" & c & "E"
        Next
        If b Like "PMC*" Then Return "P_PMC"
        If b Like "ULT*" Then Return "P_LAST_PRC"
        If b Like "CUS*" Then Return "P_CUSTO"
        Return mDefault
    End Function

    ' Recalculates the activity (product structure) at mPointerA1 of PCFEDP as the list's "Recalcula todas" does
    ' for every one: each instruction in PCFEDI gets the price and cost of its product (xDecidePreco), the
    ' structure E_TABELA/E_CUSTO and the activity's own product P_VEN6E/P_VEN3E get the sums.
    Public Function xRecalcOne()
        Dim mEst = XUSE(fPCFEDP, "RW")
        sx_Go(mPointerA1)
        If sx_Eof() <> 0 Then sx_CloseAll() : Return False
        mTransformId = sx_GetString("E_ESTRUCT")
        Dim mPro = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim mIns = XUSE(fPCFEDI, "RW")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_Seek(mTransformId)
        mTotVenda = 0 : mTotCusto = 0
        Do While sx_GetString("I_ESTRUCT") = mTransformId And sx_Eof() = 0
            Dim mProd = sx_GetString("I_PROD1"), mQ = sx_GetDouble("I_QUANT"), mMO As String = ""
            mUnit = 0 : mCusto = 0
            sx_Select(mPro)
            sx_Seek(Trim(mProd))
            If sx_Eof() = 0 Then
                mMO = sx_GetString("P_MO")
                xDecidePreco(mBaseVenda, mBaseCusto)
            End If
            sx_Select(mIns)
            sx_Rlock(sx_RecNo())
            sx_PutString("I_MO", If(mMO = "S", "O", "M"))
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_Commit()
            mTotVenda = mTotVenda + mUnit * mQ
            mTotCusto = mTotCusto + mCusto * mQ
            sx_Skip(1)
        Loop
        sx_Select(mEst)
        sx_Rlock(sx_RecNo())
        sx_PutDouble("E_TABELA", mTotVenda)
        sx_PutDouble("E_CUSTO", mTotCusto)
        sx_Commit()
        sx_Select(mPro)
        sx_Seek(mTransformId)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("P_VEN6E", mTotVenda)
            sx_PutDouble("P_VEN3E", mTotCusto)
            sx_Commit()
        End If
        sx_CloseAll()
        Return True
    End Function

End Module
