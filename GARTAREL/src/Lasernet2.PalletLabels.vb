' Builds the temporary FoxPro-format tables that document printing and pallet labels read.
' xExtraiLabelsData reads a document header from PCFFCT and walks its type-2 lines in PCFMOV. It
' looks each product up in PCFPRO and appends one label row per qualifying line to a
' caller-supplied table. xPrintDoc recalculates the document and compares a computed hash with the
' stored one, then fills the header and item tables and picks a report file by format code. It
' shows the print dialog and then increments the header's print counter. Each Get or Put acts on
' the Apollo work area last opened or selected, so the order of sx_Select calls matters.
Imports System.IO

Partial Module Lasernet2
    ''' <summary>
    ''' Returns True only when at least one row was appended, so callers can tell an empty label set
    ''' from a filled one. mCliCode, mCliName, mProdName and mQuant are module-level and are
    ''' overwritten by this call.
    ''' </summary>
    Function xExtraiLabelsData(ByVal w_file1 As Object, ByVal mNumber As Object) As Object
        ' Extrai os dados para as Etiquetas dos Palets para o ficheiro Lasernet
        Dim w_locn, w_laddr1, w_laddr2, w_lcity, w_lpostal, w_lptl_nm, w_lcountry
        Dim y1, w_opcfmov, w_opcfpro, w_opcflas
        Dim w_flaga, w_group, w_product, w_encnum, w_cenc, w_bob_env
        Dim w_p_name2, w_p_name3, w_p_name4, w_p_name5, w_p_spec, w_p_comp, w_p_addr, w_p_year
        ' The header lookup uses index tag PCFFCT1 keyed by document number. sx_Found returns -1
        ' when the seek hits, and only then are header fields read.
        LasernetX.XUSE(fPCFFCT, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT1"))
        Apollo.ApolloAPI.sx_Seek(mNumber)
        If Apollo.ApolloAPI.sx_Found = -1 Then
            mCliCode = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
            mCliName = Apollo.ApolloAPI.sx_GetString("F_NAME")
            ' F_LOCAL "00" makes the label use the client's own address fields with an empty
            ' location name. Any other code takes the separate location fields (F_LOC_NM,
            ' F_LADDR_1 and so on) from the same header.
            If Apollo.ApolloAPI.sx_GetString("F_LOCAL") = "00" Then
                w_locn = ""
                w_laddr1 = Apollo.ApolloAPI.sx_GetString("F_ADDR_1")
                w_laddr2 = Apollo.ApolloAPI.sx_GetString("F_ADDR_2")
                w_lcity = Apollo.ApolloAPI.sx_GetString("F_CITY")
                w_lpostal = Apollo.ApolloAPI.sx_GetString("F_POSTAL")
                w_lptl_nm = Apollo.ApolloAPI.sx_GetString("F_PTL_NM")
                w_lcountry = Apollo.ApolloAPI.sx_GetString("F_COUNTRY")
            Else
                w_locn = Apollo.ApolloAPI.sx_GetString("F_LOC_NM")
                w_laddr1 = Apollo.ApolloAPI.sx_GetString("F_LADDR_1")
                w_laddr2 = Apollo.ApolloAPI.sx_GetString("F_LADDR_2")
                w_lcity = Apollo.ApolloAPI.sx_GetString("F_LCITY")
                w_lpostal = Apollo.ApolloAPI.sx_GetString("F_LPOSTAL")
                w_lptl_nm = Apollo.ApolloAPI.sx_GetString("F_LPTL_NM")
                w_lcountry = Apollo.ApolloAPI.sx_GetString("F_LCOUNTRY")
            End If
        End If
        ' The header table is closed before the loop, leaving only the movement, product and label
        ' areas open.
        Apollo.ApolloAPI.sx_Close()
        y1 = 0
        w_opcfmov = LasernetX.XUSE(fPCFMOV, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFMOVB"))
        w_opcfpro = LasernetX.XUSE(fPCFPRO, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFPRO1"))
        ' The label file is opened exclusively under alias Temp and must already contain the
        ' CLI_CODE to DOP_YEAR fields written below. The returned handle is kept so this area can
        ' be reselected before each append.
        w_opcflas = Apollo.ApolloAPI.sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Apollo.ApolloAPI.sx_Select((w_opcfmov))
        ' PCFMOVB is seeked with "2" followed by the document number, which lands on the first
        ' type-2 line of this document. The loop then runs while type and number still match and
        ' the table is not at end of file.
        Apollo.ApolloAPI.sx_Seek("2" + mNumber)
        Do While Apollo.ApolloAPI.sx_GetString("A_TYPE") = "2" And _
            Apollo.ApolloAPI.sx_GetString("A_NUMBER") = mNumber And _
            Not Apollo.ApolloAPI.sx_Eof()
            w_flaga = True
            ' Only lines whose A_DESC_2 starts with "BOB/0" or "BOB/1" get a label. For example,
            ' "BOB/12" has "BOB/1" as its first five characters and is kept, while "BOB/2" is
            ' skipped but still passed over by the Skip at the end of the loop.
            w_group = Mid(Apollo.ApolloAPI.sx_GetString("A_DESC_2"), 1, 5)
            If w_group <> "BOB/0" And w_group <> "BOB/1" Then
                w_flaga = False
            End If
            If w_flaga = True Then
                w_product = Apollo.ApolloAPI.sx_GetString("A_PRODUCT")
                mProdName = Apollo.ApolloAPI.sx_GetString("A_DESC_1")
                w_encnum = Apollo.ApolloAPI.sx_GetString("A_ENCNUM")
                w_cenc = Apollo.ApolloAPI.sx_GetString("A_CLIENC")
                mQuant = Apollo.ApolloAPI.sx_GetDouble("A_QUANT")
                w_cenc = Apollo.ApolloAPI.sx_GetString("A_CLIENC")
                w_bob_env = Trim(Apollo.ApolloAPI.sx_GetString("A_BOB_ENV"))
                ' The movement values are copied into locals before switching to the product area,
                ' because Get calls made after this point read from the product table.
                Apollo.ApolloAPI.sx_Select(w_opcfpro)
                ' If the product is missing, PROD_DOP gets "000000000". The other product fields
                ' are left empty.
                Apollo.ApolloAPI.sx_Seek(w_product)
                If Apollo.ApolloAPI.sx_Found = -1 Then
                    w_p_name2 = Apollo.ApolloAPI.sx_GetString("P_NAME2")
                    w_p_name3 = Apollo.ApolloAPI.sx_GetString("P_NAME3")
                    w_p_name4 = Apollo.ApolloAPI.sx_GetString("P_NAME4")
                    w_p_name5 = Apollo.ApolloAPI.sx_GetString("P_NAME5")
                    w_p_spec = Apollo.ApolloAPI.sx_GetString("P_SPEC")
                    w_p_comp = Apollo.ApolloAPI.sx_GetString("P_COMP")
                    ' The DOP address is a fixed four-line text joined with CR/LF and is set only
                    ' when the product exists.
                    w_p_addr = "EXEMPLO CABOS S.L." & vbCrLf & "Avenida Exemplo, nº 1" & vbCrLf & "00000 CIDADE" & vbCrLf & "ESPAÑA"
                    w_p_year = Apollo.ApolloAPI.sx_GetString("P_DOP_YEAR")
                Else
                    w_p_name2 = "000000000"
                    w_p_name3 = ""
                    w_p_name4 = ""
                    w_p_name5 = ""
                    w_p_spec = ""
                    w_p_comp = ""
                    w_p_addr = ""
                    w_p_year = ""
                End If
                ' Selecting the label area makes AppendBlank and the Put calls write to the new
                ' row rather than to products or movements.
                Apollo.ApolloAPI.sx_Select(w_opcflas)
                Apollo.ApolloAPI.sx_AppendBlank()
                Apollo.ApolloAPI.sx_PutString("CLI_CODE", mCliCode)
                Apollo.ApolloAPI.sx_PutString("CLI_NAME", mCliName)
                Apollo.ApolloAPI.sx_PutString("LOCAL", w_locn)
                Apollo.ApolloAPI.sx_PutString("ADDR_1", w_laddr1)
                Apollo.ApolloAPI.sx_PutString("ADDR_2", w_laddr2)
                Apollo.ApolloAPI.sx_PutString("CITY", w_lcity)
                Apollo.ApolloAPI.sx_PutString("POSTAL", w_lpostal)
                Apollo.ApolloAPI.sx_PutString("PTL_NM", w_lptl_nm)
                Apollo.ApolloAPI.sx_PutString("COUNTRY", w_lcountry)
                Apollo.ApolloAPI.sx_PutString("GR_NUM", mNumber)
                Apollo.ApolloAPI.sx_PutString("ENCNUM", w_encnum)
                ' A blank client order reference leaves CLI_ENC empty instead of printing the
                ' prefix with nothing after it.
                If Len(Trim(w_cenc)) = 0 Then
                    Apollo.ApolloAPI.sx_PutString("CLI_ENC", "")
                Else
                    Apollo.ApolloAPI.sx_PutString("CLI_ENC", "Encª de Cliente " & Trim(w_cenc))
                End If
                Apollo.ApolloAPI.sx_PutString("PROD_CODE", w_product)
                Apollo.ApolloAPI.sx_PutString("PROD_NAME", mProdName)
                Apollo.ApolloAPI.sx_PutDouble("PROD_QUANT", mQuant)
                ' BOBINE always gets the fixed prefix, even when A_BOB_ENV is blank.
                Apollo.ApolloAPI.sx_PutString("BOBINE", "BOBINE DE MADEIRA " & Trim(w_bob_env))
                Apollo.ApolloAPI.sx_PutString("PROD_DOP", w_p_name2)
                Apollo.ApolloAPI.sx_PutString("PROD_CLASS", w_p_name3)
                Apollo.ApolloAPI.sx_PutString("PROD_OBS", w_p_name4)
                Apollo.ApolloAPI.sx_PutString("DOP_NAME", w_p_name5)
                Apollo.ApolloAPI.sx_PutString("PROD_TEXT", w_p_spec)
                Apollo.ApolloAPI.sx_PutString("PROD_PERI", "Substancias perigosas: NPD")
                Apollo.ApolloAPI.sx_PutString("ORGANISMO", w_p_comp)
                Apollo.ApolloAPI.sx_PutString("DOP_ADDR", w_p_addr)
                Apollo.ApolloAPI.sx_PutString("DOP_YEAR", w_p_year)
                ' The row is committed and then counted in y1, and the return value depends on y1
                ' alone.
                Apollo.ApolloAPI.sx_Commit()
                y1 = y1 + 1
            End If
            ' The movements must be reselected before Skip; otherwise the skip would move the
            ' label table and the loop condition would read fields from the wrong area.
            Apollo.ApolloAPI.sx_Select(w_opcfmov)
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        ' CloseAll releases every area opened here, including the exclusively opened label file.
        Apollo.ApolloAPI.sx_CloseAll()
        If y1 > 0 Then
            xExtraiLabelsData = True
        Else
            xExtraiLabelsData = False
        End If
    End Function
    ''' <summary>
    ''' Format "9" takes the xCalcDocForn, xExtraiInvHeader2 and item type "1" path, and any other
    ''' code takes the xCalcDocCli, xExtraiInvHeader and item type "2" path. mNumber is the
    ''' module-level document number, not a parameter.
    ''' </summary>
    Function xPrintDoc(ByVal mFormato As Object, ByVal mCopias As Object, ByVal mPrintGr As Object, ByVal mSemValores As Object) As Object
        Dim w_fat_sign
        Dim i1, w_print
        If mFormato = "9" Then
            xCalcDocForn(mNumber)
        Else
            xCalcDocCli(mNumber)
            ' The year check compares text, so "2011" passes while "2010" does not, and older
            ' documents skip the hash comparison.
            If Mid(DTOS(mInvDt), 1, 4) > "2010" Then
                Dim w_opcfpro, w_fat_key
                w_opcfpro = LasernetX.XUSE(fPCFFCT, "SHARE")
                Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT1"))
                Apollo.ApolloAPI.sx_Seek(mNumber)
                If Apollo.ApolloAPI.sx_Found = -1 Then
                    w_fat_sign = Trim(Apollo.ApolloAPI.sx_GetString("F_HASH"))
                    w_fat_key = Trim(Apollo.ApolloAPI.sx_GetString("F_BITS"))
                    ' The header's record number is kept in the module-level mPointer1.
                    mPointer1 = Apollo.ApolloAPI.sx_RecNo()
                End If
                Apollo.ApolloAPI.sx_Close()
                ' Clearing mHashCode and mHashString before xOpenSSL stops a value left by an
                ' earlier document from matching this document's stored F_HASH.
                mHashCode = ""
                mHashString = ""
                xOpenSSL()
                If mUserCountry <> "ANG" Then ' TEMP ANGOLA
                    ' Both sides are trimmed so trailing padding cannot cause a mismatch. A
                    ' mismatch produces messages only when mEnvironment is "Desenvolvimento", and
                    ' printing continues either way.
                    If Trim(mHashCode) = Trim(w_fat_sign) Then
                        MsgBox("Para Teste - Hash OK")
                    Else
                        If mEnvironment = "Desenvolvimento" Then
                            MsgBox("Erro de assinaturas para o documento " & mNumber)
                            MsgBox("String: " & mHashString & "<--" & vbCrLf & _
                                   "Calculado:" & mHashCode & "<--" & vbCrLf & _
                                   "Registado:" & w_fat_sign & "<--")
                        End If
                    End If
                End If
            End If
        End If
        w_file1 = mTempFolder + "F0000FCT"
        xCriaInvHeader(w_file1)
        ' One header row set is extracted per copy, with the copy number i1 passed through, while
        ' the items below are extracted only once. A copy count of 0 leaves the header table
        ' empty.
        For i1 = 1 To CInt(mCopias)
            If mFormato = "9" Then
                xExtraiInvHeader2(w_file1, mNumber, mNumber, "Single", i1, mPrintGr, mSemValores)
            Else
                xExtraiInvHeader(w_file1, mNumber, mNumber, "Single", i1, mPrintGr, mSemValores)
            End If
        Next i1
        ' All areas are closed so the header table is released before the items table is created.
        Apollo.ApolloAPI.sx_CloseAll()
        w_file2 = mTempFolder + "F0000MOV"
        xCriaInvItems(w_file2)
        If mFormato = "9" Then
            xExtraiInvItems(w_file2, mNumber, mNumber, mSemValores, "1")
        Else
            xExtraiInvItems(w_file2, mNumber, mNumber, mSemValores, "2")
        End If
        ' Report by format: "1" gives CR_PCF170 (CR_PCF170X when the user country is "ANG"), "2"
        ' gives CR_PCF177 or CR_PCF178, "3" gives CR_PCF172, "4" gives CR_PCF173 and "9" gives
        ' CR_PCF272. Any other code leaves mReport with its previous value.
        If mFormato = "1" Then
            If mUserCountry = "ANG" Then
                mReport = mPath8 + "CR_PCF170X.rpt"
            Else
                mReport = mPath8 + "CR_PCF170.rpt"
            End If
        ElseIf mFormato = "2" Then
            ' InStr returns a position above 0 when mDocTp occurs in "FCDP$", so types F, C, D, P
            ' or $ use CR_PCF177. An empty mDocTp also returns 1 and takes that report.
            If InStr("FCDP$", mDocTp) > 0 Then
                mReport = mPath8 + "CR_PCF177.rpt"
            Else
                mReport = mPath8 + "CR_PCF178.rpt" 'Avencas
            End If
        ElseIf mFormato = "3" Then
            mReport = mPath8 + "CR_PCF172.rpt"
        ElseIf mFormato = "4" Then
            mReport = mPath8 + "CR_PCF173.rpt"
        ElseIf mFormato = "9" Then
            mReport = mPath8 + "CR_PCF272.rpt"
        End If
        ' These module-level settings are reset before the dialog opens, so no filter, sort or
        ' sequence change from a previous report carries over.
        mSubRep = "SubReport1"
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Documentos"
        ' A missing report file stops here, so neither the dialog nor the print counter update
        ' runs.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If
        Dim mCRPrint As CRPrint
        mCRPrint = New CRPrint
        mCRPrint.ShowDialog()
        mCRPrint.Dispose()
        ' This is a text comparison: formats "1" to "4" sort below "9" and update the counter,
        ' while format "9" does not.
        If mFormato < "9" Then
            LasernetX.XUSE(fPCFFCT, "RW")
            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCT1"))
            Apollo.ApolloAPI.sx_Seek(mNumber)
            If Apollo.ApolloAPI.sx_Found = -1 Then
                ' The record is locked before the counter is read and incremented, so F_PRINT 2
                ' becomes 3. F_LAST_PRT gets today's date as a short date string.
                Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo())
                w_print = Apollo.ApolloAPI.sx_GetDouble("F_PRINT")
                Apollo.ApolloAPI.sx_PutDouble("F_PRINT", (w_print + 1))
                Apollo.ApolloAPI.sx_PutDateString("F_LAST_PRT", Today.ToShortDateString)
                Apollo.ApolloAPI.sx_Commit()
            End If
            Apollo.ApolloAPI.sx_Close()
        End If
    End Function
    ''' <summary>
    ''' Deletes any previous copy of the header table and its CDX index, then defines the fixed
    ''' field layout that the header extract routines fill through w_file1. The table is closed
    ''' again before returning.
    ''' </summary>
    Function xCriaInvHeader(ByRef w_file1 As Object) As Object
        ' File.Delete does not fail when the file is absent, so the first run in an empty temp
        ' folder works.
        File.Delete(w_file1 & ".DBF")
        File.Delete(w_file1 & ".CDX")
        Dim w_opcflas As Object
        Dim w_reclen As Integer
        w_reclen = 81
        ' sx_CreateNew only starts the definition: the fields are added one by one, and nothing is
        ' written until sx_CreateExec.
        w_opcflas = Apollo.ApolloAPI.sx_CreateNew(w_file1 & ".DBF", "Tmp", SDEFOX, w_reclen)
        Apollo.ApolloAPI.sx_CreateField("F_DOC_NM", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("F_CLIENT", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_NUMBER", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_STATUS", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("F_HASHSTR", "C", 60, 0)
        Apollo.ApolloAPI.sx_CreateField("F_TYPE", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("F_INV_DT", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_NAME", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_CONDIT", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("F_COND_NM", "C", 20, 0)
        ' Numeric fields give total width and then decimals, so F_DESCT_PP holds values up to
        ' 99.99 and F_DAYS_PP whole numbers up to 999.
        Apollo.ApolloAPI.sx_CreateField("F_DESCT_PP", "N", 5, 2)
        Apollo.ApolloAPI.sx_CreateField("F_DAYS_PP", "N", 3, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LIM_PP", "N", 3, 0)
        Apollo.ApolloAPI.sx_CreateField("F_PREV_DT", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_METHOD", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("F_MET_NM", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_ECOVALOR", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("F_TOTITEM", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("F_TOTLIQ", "N", 18, 2)
        ' F_IVA keeps five decimals and F_CAMBIO six, more than the two used for the money totals.
        Apollo.ApolloAPI.sx_CreateField("F_IVA", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("F_CAMBIO", "N", 15, 6)
        Apollo.ApolloAPI.sx_CreateField("F_MOEDA", "C", 3, 0)
        Apollo.ApolloAPI.sx_CreateField("F_COMM_1", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_COMM_2", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_COMM_3", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_OBRA", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_VEND", "C", 4, 0)
        Apollo.ApolloAPI.sx_CreateField("F_REF", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DEPT", "C", 2, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DOWN_TP", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DOWN", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("F_DOWN_X", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("F_INSUR", "N", 10, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DIV", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("F_DIV_X", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DIV_I", "N", 3, 0)
        Apollo.ApolloAPI.sx_CreateField("F_TRANSP", "C", 16, 0)
        Apollo.ApolloAPI.sx_CreateField("F_CARG", "C", 26, 0)
        Apollo.ApolloAPI.sx_CreateField("F_CARG_DT", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_CARG_HR", "C", 5, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DCARG", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DCARG_DT", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("F_DCARG_HR", "C", 5, 0)
        Apollo.ApolloAPI.sx_CreateField("F_SIN", "C", 14, 0)
        Apollo.ApolloAPI.sx_CreateField("F_GROSS", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("F_WEIGHT", "N", 18, 5)
        Apollo.ApolloAPI.sx_CreateField("F_TOTDES", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("F_INCID00", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID05", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID06", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID12", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID13", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID16", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID17", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID18", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID19", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID20", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID21", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_INCID23", "N", 18, 3)
        Apollo.ApolloAPI.sx_CreateField("F_LOCAL", "C", 2, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LADDR_1", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LADDR_2", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LCITY", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LPOSTAL", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LPTL_NM", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("F_LCOUNTRY", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("C_ADDR_1", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("C_ADDR_2", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("C_CITY", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("C_POSTAL", "C", 12, 0)
        Apollo.ApolloAPI.sx_CreateField("C_PTL_NM", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("C_COUNTRY", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("F_VIA", "C", 20, 0)
        Apollo.ApolloAPI.sx_CreateField("R_CONTRIB", "C", 14, 0)
        Apollo.ApolloAPI.sx_CreateField("R_MATRIC", "C", 70, 0)
        Apollo.ApolloAPI.sx_CreateField("R_CAPITAL", "N", 18, 2)
        Apollo.ApolloAPI.sx_CreateField("R_NIB", "C", 30, 0)
        Apollo.ApolloAPI.sx_CreateField("F_ANOTA", "C", 45, 0)
        Apollo.ApolloAPI.sx_CreateField("F_AT_CODE", "C", 10, 0)
        Apollo.ApolloAPI.sx_CreateField("F_CONDICOES", "C", 6, 0)
        Apollo.ApolloAPI.sx_CreateField("F_ATCUD", "C", 30, 0)
        ' sx_CreateExec builds the file with every field defined above, and the following Close
        ' leaves no area open for the callers.
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()
    End Function
End Module
