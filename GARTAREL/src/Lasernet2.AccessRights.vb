' Saves an activity's component lines and totals, loads access rights into shared variables, picks
' a working group, remaps accented characters to single-byte codes, and prints a receipt through a
' temporary table. The functions pass data through module-level variables such as mGrupo, mOper,
' mModulo, mTempFolder, mPointerA1, w_file and the running totals instead of return values. Each
' function opens and closes its own work areas through the sx_ calls. xPrintRec relies on
' xCriaRecibo creating an empty receipt table before the extraction calls fill it.
Imports GARTAREL.LasernetX
Imports Apollo.ApolloAPI


Partial Module Lasernet2

    ''' <summary>
    ''' Replaces every PCFEDI line stored under mTransformId with the rows of the temporary table
    ''' T0000ACT. It then writes the group, the description and the summed totals into the PCFEDP
    ''' record at mPointerA1, so mPointerA1 must already point at that header record.
    ''' </summary>
    Function xSaveActivity(ByVal mTransformId, ByVal mGrupo, ByVal mDescr)
        Dim xRecordsWork, iArea, mProd, mNome, mQuant

        ' The table is opened exclusively so the deleted rows can be packed out below. It is
        ' reopened read-write afterwards for the appends.
        xRecordsWork = XUSE(fPCFEDI, "EXCLUSIVE")

        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_Seek(Trim(mTransformId))

        ' The seek lands on the first matching key, and the loop stops at the first different
        ' I_ESTRUCT or at end of file. Only the run of rows under that key in PCFEDI1 order is
        ' marked for deletion.
        Do While sx_GetString("I_ESTRUCT") = mTransformId And sx_Eof() = 0
            sx_Delete() ' Marca para apagar
            sx_Skip(1)
        Loop
        sx_Pack()
        sx_Close()

        ' The totals are module-level, so they are reset here before the loop adds one line at a
        ' time.
        mTotVenda = 0 : mTotCusto = 0

        w_file = mTempFolder & "T0000ACT"
        iArea = sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)

        xRecordsWork = XUSE(fPCFEDI, "RW")

        sx_Select(iArea)
        sx_GoTop()
        Do While sx_Eof() = 0
            mProd = sx_GetString("PRODUTO")
            mNome = sx_GetString("NOME")
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT") ' Venda
            mCusto = sx_GetDouble("CUSTO")

            sx_Select(xRecordsWork)
            sx_AppendBlank()
            ' Each appended record is locked while its fields are written and committed, then
            ' unlocked.
            sx_Rlock(sx_RecNo())
            sx_PutString("I_ESTRUCT", mTransformId)
            sx_PutString("I_NIVEL", "1")
            sx_PutString("I_PROD1", mProd)
            sx_PutDouble("I_QUANT", mQuant)
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_PutDateString("I_DATE1", Today.ToShortDateString)
            sx_PutString("I_TIME1", Now.ToLongTimeString)

            ' For example, UNIT 2.5 with QUANT 4 adds 10 to mTotVenda, and CUSTO 1.5 with the same
            ' quantity adds 6 to mTotCusto.
            mTotVenda = mTotVenda + (mUnit * mQuant)
            mTotCusto = mTotCusto + (mCusto * mQuant)
            sx_Commit()
            sx_Unlock(sx_RecNo())

            ' The source area must be selected again before skipping; otherwise the skip would
            ' move through PCFEDI instead of the temporary rows.
            sx_Select(iArea)
            sx_Skip(1)
        Loop
        sx_CloseAll()

        XUSE(fPCFEDP, "RW")
        sx_Go(mPointerA1)
        sx_Rlock(sx_RecNo())
        sx_PutString("E_GRUPO", mGrupo)
        ' The trimmed description is cut into 40-character slices. A 100-character text gives
        ' slices of 40, 40 and 20 characters, and anything past character 120 survives only in
        ' E_DESCR.
        sx_PutString("E_COMM1", Mid(Trim(mDescr), 1, 40))
        sx_PutString("E_COMM2", Mid(Trim(mDescr), 41, 40))
        sx_PutString("E_COMM3", Mid(Trim(mDescr), 81, 40))
        sx_PutString("E_DESCR", Trim(mDescr))
        sx_PutDouble("E_CUSTO", mTotCusto)
        sx_PutDouble("E_TABELA", mTotVenda)
        sx_PutDateString("E_DATE1", Today.ToShortDateString)
        sx_PutString("E_TIME1", Now.ToLongTimeString)
        sx_Commit()
        sx_Unlock(sx_RecNo())

        sx_Close()

    End Function

    ''' <summary>
    ''' Seeks the PCFOPE record for mOper and copies its rights fields into the shared mTab
    ''' variables and the two authorisation flags. There is no mTab9, and mTab4 and mTab5 both come
    ''' from O_AUTH05.
    ''' </summary>
    Function xDefineAcessos()

        XUSE(fPCFOPE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Seek(mOper)

        mTab1 = sx_GetString("O_AUTH01")
        mTab2 = sx_GetString("O_AUTH21")
        mTab3 = sx_GetString("O_AUTH20")
        mTab4 = sx_GetString("O_AUTH05")
        mTab5 = sx_GetString("O_AUTH05")      '"A Receber" (client accounts): the profile's one Contas a Receber right, as "Recebido"

        mTab6 = sx_GetString("O_AUTH02")
        mTab7 = sx_GetString("O_AUTH15")
        mTab8 = sx_GetString("O_AUTH07")
        mTab10 = sx_GetString("O_AUTH16")

        mAutorizaRentabilidades = sx_GetString("O_AUTH_REN")
        mAutorizaPrint = sx_GetString("O_AUTH_OPE")

        sx_Close()

    End Function

    ''' <summary>
    ''' Maps the module code in mModulo to a group name. For any other code, it falls back to the
    ''' first O_AUTH field, in a fixed order, whose value is not "AD". The fields are read from the
    ''' currently selected record, so a rights record must already be positioned. The fallback has
    ''' no branch for "A Receber" or "A Pagar".
    ''' </summary>
    Function xSelectTarget()

        If mModulo = "PCF180" Then

            mGrupo = "Faturação"

        ElseIf mModulo = "PCFL80" Then

            mGrupo = "Encomendas Cli"

        ElseIf mModulo = "PCFK80" Then

            mGrupo = "Orçamentos"

        ElseIf mModulo = "PCF580" Then

            mGrupo = "Recebido"

        ElseIf mModulo = "PCF590" Then

            mGrupo = "A Receber"

        ElseIf mModulo = "PCF280" Then

            mGrupo = "Compras"

        ElseIf mModulo = "PCFF80" Then

            mGrupo = "Encomendas Forn"

        ElseIf mModulo = "PCF780" Then

            mGrupo = "Pagamentos"

        ElseIf mModulo = "PCF770" Then

            mGrupo = "A Pagar"

        ElseIf mModulo = "PCFS80" Then

            mGrupo = "Bancos"

        Else

            ' For example, O_AUTH01 = "AD" and O_AUTH21 = "X" give "Encomendas Cli". If all eight
            ' fields are "AD", a message is shown and the program ends.
            If sx_GetString("O_AUTH01") <> "AD" Then
                mGrupo = "Faturação"
            ElseIf sx_GetString("O_AUTH21") <> "AD" Then
                mGrupo = "Encomendas Cli"
            ElseIf sx_GetString("O_AUTH20") <> "AD" Then
                mGrupo = "Orçamentos"
            ElseIf sx_GetString("O_AUTH05") <> "AD" Then
                mGrupo = "Recebido"
            ElseIf sx_GetString("O_AUTH02") <> "AD" Then
                mGrupo = "Compras"
            ElseIf sx_GetString("O_AUTH15") <> "AD" Then
                mGrupo = "Encomendas Forn"
            ElseIf sx_GetString("O_AUTH07") <> "AD" Then
                mGrupo = "Pagamentos"
            ElseIf sx_GetString("O_AUTH16") <> "AD" Then
                mGrupo = "Bancos"
            Else
                MsgBox("Não tem acesso a nenhum módulo deste programa!", vbCritical)
                End
            End If

        End If

    End Function

    ''' <summary>
    ''' Builds the result one character at a time, up to the length of msg without trailing spaces,
    ''' so those spaces are dropped. Listed characters become a fixed Chr code or a plain letter,
    ''' and all others pass through unchanged. "‡", "¢" and "Æ" map to the same codes as "ç", "ó"
    ''' and "ã".
    ''' </summary>
    Function xTranslate(ByVal msg)
        Dim xF As Integer, xC As String, xL As Integer
        Dim xMsg As String

        xMsg = ""
        xL = Len(RTrim(msg))
        For xF = 1 To xL
            xC = Mid(msg, xF, 1)
            Select Case xC
                Case "Õ" : xC = Chr(229)
                Case "Ã" : xC = "A"
                Case "Á" : xC = "A"
                Case "Ç" : xC = Chr(128)
                Case "é" : xC = Chr(130)
                Case "ê" : xC = Chr(136)
                Case "ç" : xC = Chr(135)
                Case "É" : xC = "E"
                Case "ó" : xC = Chr(162)
                Case "ª" : xC = Chr(166)
                Case "º" : xC = Chr(167)
                Case "ã" : xC = Chr(198)
                Case "Ê" : xC = Chr(210)
                Case "Ó" : xC = Chr(224)
                Case "õ" : xC = Chr(228)
                Case "²" : xC = "2"
                Case "³" : xC = "3"
                Case "á" : xC = "a"
                Case "í" : xC = "i"
                Case "‡" : xC = Chr(135)
                Case "¢" : xC = Chr(162)
                Case "Æ" : xC = Chr(198)
            End Select
            xMsg = xMsg & xC
        Next

        xTranslate = xMsg

    End Function

    ''' <summary>
    ''' Recreates the receipt table and runs one extraction per copy, passing the copy number. "Rec"
    ''' selects xExtraiRecibo1, and any other origin selects xExtraiRecibo2. It then picks CR_PCFRC1
    ''' when mFormato is "1", or CR_PCFRC2 otherwise, and sets the shared report variables. If
    ''' mCopias converts to zero or less, nothing is extracted.
    ''' </summary>
    Function xPrintRec(ByVal mNumberRecibo, ByVal mFormato, ByVal mCopias, ByVal xOrigem)
        Dim xCopias

        w_file = mTempFolder & "F0000REC"
        xCriaRecibo(w_file)

        For xCopias = 1 To CInt(mCopias)

            If xOrigem = "Rec" Then
                xExtraiRecibo1(w_file, mNumberRecibo, xCopias)
            Else
                xExtraiRecibo2(w_file, mNumberRecibo, xCopias, "")
            End If

        Next

        ' Every work area is closed before the report is opened on the file.
        sx_CloseAll()

        If mFormato = "1" Then
            mReport = mPath8 & "CR_PCFRC1.rpt"  '... Report file name
        Else
            mReport = mPath8 & "CR_PCFRC2.rpt"  '... Report file name
        End If
        mRepName = "Recibo"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", vbCritical)
        Else
            Dim x As New CRPrint
            Dim kk As New CRPrint
            ' The dialog is modal, so kk is disposed only after the user closes it.
            kk.ShowDialog()
            kk.Dispose()
            x.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Drops any previous receipt table and index, then defines the 28-field structure. File.Delete
    ''' does not fail when a file is absent.
    ''' </summary>
    Function xCriaRecibo(ByVal w_file)

        Dim mNFields As Integer, mStructure

        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        ' This count must equal the number of sx_CreateField calls below.
        mNFields = 28

        mStructure = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mNFields)

        sx_CreateField("R_CLIENT", "C", 8, 0)
        sx_CreateField("R_CLI_NM", "C", 50, 0)
        sx_CreateField("R_TYPE", "C", 1, 0)
        sx_CreateField("R_REC_NM", "C", 30, 0)
        sx_CreateField("R_DOCUM", "C", 14, 0)
        sx_CreateField("R_ENTRY_DT", "D", 8, 0)
        sx_CreateField("R_VALUE", "N", 18, 2)
        sx_CreateField("R_DESC", "N", 18, 2)
        sx_CreateField("R_IVA", "N", 18, 2)
        sx_CreateField("R_DESCR", "C", 40, 0)
        sx_CreateField("R_REF", "C", 254, 0)
        sx_CreateField("R_COMM_1", "C", 40, 0)
        sx_CreateField("R_COMM_2", "C", 40, 0)
        sx_CreateField("R_COMM_3", "C", 40, 0)
        sx_CreateField("R_RECNUM", "C", 8, 0)
        sx_CreateField("R_EXTENSO", "C", 180, 0)
        sx_CreateField("R_BANK", "C", 8, 0)
        sx_CreateField("R_SIN", "C", 14, 0)
        sx_CreateField("C_ADDR_1", "C", 40, 0)
        sx_CreateField("C_ADDR_2", "C", 40, 0)
        sx_CreateField("C_CITY", "C", 40, 0)
        sx_CreateField("C_POSTAL", "C", 12, 0)
        sx_CreateField("C_PTL_NM", "C", 30, 0)
        sx_CreateField("C_COUNTRY", "C", 30, 0)
        sx_CreateField("F_VIA", "C", 20, 0)
        sx_CreateField("R_CONTRIB", "C", 14, 0)
        sx_CreateField("R_MATRIC", "C", 70, 0)
        sx_CreateField("R_CAPITAL", "N", 18, 2)

        ' The structure is written, and the table is closed empty for the extraction routines to
        ' fill.
        sx_CreateExec()
        sx_Close()

    End Function

End Module
