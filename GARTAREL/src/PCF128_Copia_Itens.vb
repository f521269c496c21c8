''' <summary>
''' Copies the item lines of another document, picked by number in sFromNum, into the current
''' document mNumber, with the source kind chosen by mFunction. The load handler sets the caption.
''' btnOK_Click checks the number and asks for confirmation, then calls xCopyFct for Fact and GR,
''' xCopyEnc for Enc or xCopyOrc for Orç. Each copy routine reads header values from the record at
''' mPointer1 and client attributes from NORVALIA, then appends one PCFMOV row per source line,
''' numbering each new line by rescanning the target document. The routines share module-level state
''' such as mNumber, mType, mInvDt and mDown, and report the appended count through mCounter, which
''' btnOK_Click shows before closing the form.
''' </summary>
Public Class PCF128_Copia_Itens
    ''' <summary>
    ''' Display name of the source kind. Load sets it for Label1; btnOK_Click sets it again (GR
    ''' becomes "Guia de Remessa") before it goes into the confirmation and result messages.
    ''' </summary>
    Dim xDoc As String
    ''' <summary>
    ''' Rows appended by the last copy routine. Each routine sets it to zero before its loop, and
    ''' btnOK_Click reads it for the result message.
    ''' </summary>
    Dim mCounter As Integer

    Private Sub PCF128_Copia_Itens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Maps mFunction to the caption; any other value leaves xDoc unset, so Label1 gets no
        ' text.
        If mFunction = "Fact" Then
            xDoc = "Fatura"
        ElseIf mFunction = "GR" Then
            xDoc = "Guia"
        ElseIf mFunction = "Enc" Then
            xDoc = "Encomenda"
        ElseIf mFunction = "Orç" Then
            xDoc = "Orçamento"
        End If

        Label1.Text = xDoc

        Label2.Text = "Esta opção copia os itens de outro documento (Fatura, Proforma, Guia de Remessa, Fatura Recibo, Orçamento, etc.) para dentro deste documento."
    End Sub

    ''' <summary>
    ''' Validates in a fixed order: blank number, then self-copy (Fact and GR), then existence, then
    ''' unknown kind. Each failure shows a message and returns before anything is written.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Trim is applied only for this blank test. Later comparisons and seeks use sFromNum.Text
        ' exactly as typed.
        If Trim(sFromNum.Text) = "" Then
            MsgBox("Por favor, entre o número de documento", MsgBoxStyle.Exclamation)
            Return
        End If

        If mFunction = "Fact" Then
            ' The copy appends rows numbered mNumber into the same table it scans for sFromNum. If
            ' the two numbers were equal, the new rows would fall inside the range being read.
            If sFromNum.Text = mNumber Then
                MsgBox("Não pode copiar Documento para si mesmo", MsgBoxStyle.Exclamation)
                Return
            Else
                ' This is an existence check only: the header table is opened shared, sought on
                ' PCFFCT1 and closed before anything else is opened, and the copy routine reopens
                ' what it needs.
                XUSE(fPCFFCT, "SHARE")
                sx_SetOrder(sx_TagArea("PCFFCT1"))
                sx_Seek(sFromNum.Text)
                If sx_Eof Then
                    MsgBox("Fatura não existe", MsgBoxStyle.Exclamation)
                    sx_Close()
                    Return
                End If
                sx_Close()
                xDoc = "Fatura"
            End If

        ElseIf mFunction = "GR" Then
            ' Uses the same self-copy guard and header lookup as the Fact branch, since both kinds
            ' are found in the same header table.
            If sFromNum.Text = mNumber Then
                MsgBox("Não pode copiar Documento para si mesmo", MsgBoxStyle.Exclamation)
                Return
            End If
            XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof Then
                MsgBox("Guia de Remessa não existe", MsgBoxStyle.Exclamation)
                sx_Close()
                Return
            End If
            sx_Close()
            xDoc = "Guia de Remessa"

        ElseIf mFunction = "Enc" Then
            ' Enc and Orç have no self-copy test, because their source lines come from PCFICL and
            ' PCFITE rather than from PCFMOV, where the new lines go.
            XUSE(fPCFECL, "SHARE")
            sx_SetOrder(sx_TagArea("PCFECL1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof Then
                MsgBox("Encomenda não existe", MsgBoxStyle.Exclamation)
                sx_Close()
                Return
            End If
            sx_Close()
            xDoc = "Encomenda"

        ElseIf mFunction = "Orç" Then
            ' Existence is checked in PCFORC, while xCopyOrc later reads the lines from PCFITE,
            ' matched on I_ORCAM.
            XUSE(fPCFORC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFORC1"))
            sx_Seek(sFromNum.Text)
            If sx_Eof Then
                MsgBox("Orçamento não existe", MsgBoxStyle.Exclamation)
                sx_Close()
                Return
            End If
            sx_Close()
            xDoc = "Orçamento"

        Else ' MFUNCTION
            ' Reached when mFunction is none of the four kinds; nothing is copied.
            MsgBox("Por favor, indique o tipo de Documento", MsgBoxStyle.Exclamation)
            Return

        End If  'MFUNCTION

        ' Only an explicit No cancels, and any other answer runs the copy. On No the form stays
        ' open so the number can be changed.
        If Not MsgBox("Copia " + xDoc + " " + sFromNum.Text + " para a " & mDocName & mNumber & "?", vbYesNo) = vbNo Then

            ' Fact and GR both use xCopyFct, which selects source lines by A_TYPE "2" and A_NUMBER
            ' without testing the document kind.
            If mFunction = "Fact" Then
                xCopyFct()

            ElseIf mFunction = "GR" Then
                xCopyFct()

            ElseIf mFunction = "Enc" Then
                xCopyEnc()

            ElseIf mFunction = "Orç" Then
                xCopyOrc()
            End If 'MFUNCTION
            ' mCounter includes only appended rows, so skipped eco-product lines are not counted.
            ' Dispose then closes the form.
            MsgBox(mCounter & " items de " & xDoc & " " & sFromNum.Text & " foram copiados para o Documento " & mNumber, MsgBoxStyle.OkOnly)
            Dispose()
        End If      'VALIDATE CONFIRMATION


    End Sub

    ''' <summary>
    ''' Copies the PCFMOV lines of document sFromNum into document mNumber within the same table. It
    ''' reads target header data first and client data second, then appends one row per source line.
    ''' </summary>
    Function xCopyFct()
        Dim xInvDt, mDays, mPrevDt, mTaxa, mDept, mRegion, mCliNivel, mCliType, mCliSin As Object
        Dim xClientDoc, xNumber, xLinha, xDocTp, xDate, xDesc1, xDesc2, xDesc3, xDesc4, xSerial, xCondit, xUN, xKm, xOriginal, xTpDesc, xDesct, xIva, xIvaTp, xRate, xLoc, xPrazo, xObsExt, xLTime, xObs, xPrevista, xRubric, xEmbala, xFLAG, xOrigin, xExport, xEcoValor, xGrupoP, mPointer, mLine As Object

        ' Reads the target header at mPointer1 and overwrites module-level values such as mType,
        ' mNumber, mCliCode, mStatus, mMoeda, mCambio, mRound and mDown. Later lines and
        ' btnOK_Click's message use these values.
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        mType = sx_GetString("F_TYPE")
        mNumber = sx_GetString("F_NUMBER")
        mCliCode = sx_GetString("F_CLIENT")
        xInvDt = xx_GetDateString("F_INV_DT")
        mDays = sx_GetInteger("F_DAYS_PP")
        ' A blank F_PREV_DT yields xNodate instead of a parsed date.
        mPrevDt = IIf(Trim(sx_GetString("F_PREV_DT")) = "", xNodate, xx_GetDateString("F_PREV_DT"))
        mVend = sx_GetString("F_VEND")
        mStatus = sx_GetString("F_STATUS")
        mMoeda = sx_GetString("F_MOEDA")
        mCambio = sx_GetDouble("F_CAMBIO")
        mTaxa = sx_GetString("F_TAXA")
        mRound = sx_GetInteger("F_ROUND")
        mDept = sx_GetString("F_DEPT")
        mStockTp = sx_GetString("F_STOCK_TP")
        mRegion = sx_GetString("F_REGION")
        mDown = sx_GetDouble("F_DOWN")
        sx_Close()

        ' Client attributes come from NORVALIA, keyed by mCliCode. On a miss only class, type and
        ' C_SIN are blanked; the plafond globals keep whatever values they held before.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mCliNivel = sx_GetString("C_NIVEL")
            mCliType = sx_GetString("C_TYPE")
            mCliSin = sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = ""
            mCliType = ""
            mCliSin = ""
        End If
        sx_Close()

        ' This one work area both supplies the source lines and receives the appended rows. It is
        ' therefore opened read-write, and the scan position must be saved and restored around
        ' each append.
        XUSE(fPCFMOV, "RW")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        ' "2" followed by the number positions the cursor at the first matching type-2 line in the
        ' PCFMOVB order.
        sx_Seek("2" & sFromNum.Text)

        mCounter = 0
        ' Stops at the first row whose type or number differs, or at end of file. This only works
        ' because the cursor is returned to mPointer after each append, since the line-number scan
        ' moves it away.
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = sFromNum.Text And sx_Eof() = 0
            mProduct = sx_GetString("A_PRODUCT")
            ' Lines whose product equals mEcoProd are skipped and not counted. A blank product
            ' never matches, so blank-product lines are still copied.
            If Trim(mProduct) <> "" And mProduct = mEcoProd Then

            Else

                ' xClientDoc, xNumber, xLinha, xDocTp and xDate keep the source line's identity
                ' for the back-links written after the copy.
                xClientDoc = sx_GetString("A_CLIENT")
                xNumber = sx_GetString("A_NUMBER")
                xLinha = sx_GetString("A_LINHA")
                xDocTp = sx_GetString("A_DOC_TP")
                xDate = xx_GetDateString("A_DATE")
                xDesc1 = sx_GetString("A_DESC_1")
                xDesc2 = sx_GetString("A_DESC_2")
                xDesc3 = sx_GetString("A_DESC_3")
                xDesc4 = sx_GetString("A_DESC_4")
                xSerial = sx_GetString("A_SERIAL")
                ' mStatus, mQuant, mUnit, mCambio, mMoeda, mRound, mVend, mCusto and the discount
                ' globals are overwritten for each row, replacing the header values read above.
                mStatus = sx_GetString("A_STATUS")
                xCondit = sx_GetString("A_CONDIT")
                xDate = xx_GetDateString("A_DATE")
                mQuant = sx_GetDouble("A_QUANT")
                xUN = sx_GetString("A_UN")
                xKm = sx_GetString("A_KM")
                mUnit = sx_GetDouble("A_UNIT")
                xOriginal = sx_GetDouble("A_ORIGINAL")
                mCambio = sx_GetDouble("A_CAMBIO")
                mMoeda = sx_GetString("A_MOEDA")
                mTaxa = sx_GetString("A_TAXA")
                mRound = sx_GetDouble("A_ROUND")
                xTpDesc = sx_GetString("A_TP_DESC")
                xDesct = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")
                xIva = sx_GetDouble("A_IVA")
                xIvaTp = sx_GetString("A_IVA_TP")
                mVend = sx_GetString("A_VEND")
                xRate = sx_GetDouble("A_RATE")
                xLoc = sx_GetString("A_LOC")
                mCusto = sx_GetDouble("A_CUSTOS")
                xPrazo = sx_GetString("A_PRAZO")
                xObsExt = sx_GetString("A_OBS_EXT")
                xLTime = sx_GetDouble("A_PRAZOENT")
                xObs = sx_GetString("A_OBS")
                xPrevista = xx_GetDateString("A_PREVISTA")
                xRubric = sx_GetString("A_RUBRIC")
                xEmbala = sx_GetString("A_EMBALA")
                xFLAG = sx_GetString("A_FLAG")
                xOrigin = sx_GetString("A_ORIGIN")
                xExport = sx_GetString("A_EXPORT")
                xEcoValor = sx_GetDouble("A_ECOVALOR")
                xGrupoP = sx_GetString("A_GRUPO_P")


                ' Saves the source row so the scan can resume after the target has been rescanned
                ' and a row appended.
                mPointer = sx_RecNo
                mLine = ""

                ' Rescans the whole target document for each copied line, so rows appended earlier
                ' in this loop are counted. Blank and "999" lines are ignored, and the last other
                ' value in index order is kept.
                sx_Seek("2" & mNumber)
                Do While sx_GetString("A_NUMBER") = mNumber And Not sx_Eof
                    If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then mLine = sx_GetString("A_LINHA")
                    sx_Skip(1)
                Loop
                ' The next line is the last line plus 2, as three digits. For a last line of
                ' "005": Val gives 5, plus 1002 is 1007, Str gives " 1007" with its sign space,
                ' and Mid from position 3 takes "007". An empty target starts at "002", so copies
                ' into an empty document get 002, 004, 006, and so on. A last line of "998" gives
                ' " 2000", so "000".
                If Trim(mLine) = "" Then
                    mLine = "002"
                Else
                    mLine = Str(Val(mLine) + 1002)
                    mLine = Mid(mLine, 3, 3)
                End If

                ' Appends a blank row and locks it. Type, stock type, date, client, line and
                ' number come from the target side; descriptions, quantities, prices and discounts
                ' come from the source row.
                sx_AppendBlank()
                sx_Rlock(sx_RecNo)
                sx_PutString("A_TYPE", "2")
                sx_PutString("A_DOC_TP", mType)
                sx_PutString("A_STOCK_TP", mStockTp)
                sx_PutDateString("A_DATE", mInvDt)
                sx_PutString("A_CLIENT", mCliCode)
                sx_PutString("A_LINHA", mLine)
                sx_PutString("A_NUMBER", mNumber)
                sx_PutString("A_PRODUCT", mProduct)
                sx_PutString("A_DESC_1", xDesc1)
                sx_PutString("A_DESC_2", xDesc2)
                sx_PutString("A_DESC_3", xDesc3)
                sx_PutString("A_DESC_4", xDesc4)
                sx_PutString("A_SERIAL", xSerial)
                sx_PutString("A_STATUS", mStatus)
                sx_PutString("A_CONDIT", xCondit)
                sx_PutDouble("A_QUANT", mQuant)
                sx_PutString("A_UN", xUN)
                sx_PutString("A_KM", xKm)
                sx_PutDouble("A_UNIT", mUnit)
                sx_PutDouble("A_ORIGINAL", xOriginal)
                sx_PutDouble("A_CAMBIO", mCambio)
                sx_PutString("A_MOEDA", mMoeda)
                sx_PutString("A_TAXA", mTaxa)
                sx_PutDouble("A_ROUND", mRound)
                sx_PutString("A_TP_DESC", xTpDesc)
                sx_PutDouble("A_DESCT", xDesct)
                sx_PutDouble("A_DESCT2", mDesct2)
                sx_PutDouble("A_DESCT3", mDesct3)
                sx_PutDouble("A_DESCT4", mDesct4)
                ' A source A_IVA of 21 is written as 23 when mInvDt falls on or after
                ' mIva7Changed; other values pass through unchanged.
                If DateValue(mInvDt) >= mIva7Changed And xIva = 21 Then xIva = 23
                sx_PutDouble("A_IVA", xIva)
                sx_PutString("A_IVA_TP", xIvaTp)
                sx_PutString("A_VEND", mVend)
                sx_PutDouble("A_RATE", xRate)
                sx_PutString("A_LOC", xLoc)
                sx_PutDouble("A_CUSTOS", mCusto)
                sx_PutString("A_PRAZO", xPrazo)
                sx_PutString("A_OBS_EXT", xObsExt)
                sx_PutDouble("A_PRAZOENT", xLTime)
                sx_PutString("A_OBS", xObs)
                sx_PutString("A_EMBALA", xEmbala)
                sx_PutDouble("A_ECOVALOR", xEcoValor)

                ' Replaces the A_RATE written above, so every appended row ends with 0 in that
                ' field.
                sx_PutDouble("A_RATE", 0)

                ' UPDATE CONCLUIDOR
                sx_PutDouble("A_DOWN", mDown)

                ' Back-link on the new row: when mType occurs in "F$", the source A_DOC_TP occurs
                ' in "FG$" and both rows have the same client, the source number and line go into
                ' A_GUIANUM and A_GUIALIN.
                If InStr("F$", mType) > 0 And Not InStr("FG$", xDocTp) = 0 And mCliCode = xClientDoc Then
                    sx_PutString("A_GUIANUM", xNumber)
                    sx_PutString("A_GUIALIN", xLinha)
                End If
                ' When copying into a C document from a line whose type occurs in "F$", the source
                ' number and date go into A_INV_CR and A_CR_DT. This case and the one above
                ' exclude each other, since "C" does not occur in "F$".
                If mType = "C" And InStr("F$", xDocTp) > 0 Then
                    sx_PutString("A_INV_CR", xNumber)
                    sx_PutString("A_CR_DT", xDate)
                End If

                sx_PutString("A_REGION", mRegion)
                sx_PutString("A_DEPT", mDept)
                sx_PutString("A_CLASS", mCliClass)
                sx_PutString("A_CONTRIB", mCliSin)
                sx_PutString("A_TYPECLI", mCliType)


                ' Audit fields: operator, terminal, current date and time, and the fixed program
                ' tag W/128.
                sx_PutString("A_UOPER", mOper)
                sx_PutString("A_UTERM", mTermId)
                sx_PutDateString("A_UDATE", Now.ToShortDateString)
                sx_PutString("A_UTIME", Now.ToLongTimeString)
                sx_PutString("A_UPROG", "W/128")

                sx_PutString("A_GRUPO_P", xGrupoP)


                ' Commits before moving away, because sx_Go below leaves the appended row.
                sx_Commit()

                mCounter = mCounter + 1

                ' Returns to the source row. For an F target copied from a G line of the same
                ' client, that source row gets A_FACTNUM and A_FACTLIN pointing at the new line,
                ' the reverse of the A_GUIANUM link.
                sx_Go(mPointer)
                If mType = "F" And xDocTp = "G" And mCliCode = xClientDoc Then
                    sx_Rlock(sx_RecNo)
                    sx_PutString("A_FACTNUM", mNumber)
                    sx_PutString("A_FACTLIN", mLine)
                End If

            End If

            ' Advances from the restored source position, so both skipped and copied rows move the
            ' scan forward by one.
            sx_Skip(1)


        Loop

        ' Closes the movement work area; the header and client areas were already closed right
        ' after reading.
        sx_Close()
    End Function

    ''' <summary>
    ''' Copies the lines of document sFromNum from PCFICL into PCFMOV as lines of mNumber. Two work
    ''' areas stay open at once and are switched with sx_Select.
    ''' </summary>
    Function xCopyEnc()
        Dim mCliNivel, mCliType, mCliSin, mTaxa, mRegion, mDept As Object
        Dim xNumber, xLinha, xDesc1, xDesc2, xDesc3, xDesc4, xSerial, xCondit, xDate, xUN, xKm, xOriginal, xTpDesc, xDesct, xIva, xIvaTp, xRate, xLoc, xPrazo, xObsExt, xLTime, xObs, xPrevista, xRubric, xEmbala, xFLAG, xOrigin, xExport, xGrupoP, mPointer, mLine As Object

        ' Only department and region come from the header here. mType, mStockTp, mInvDt, mDown and
        ' mNumber keep the values the module already holds.
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        mDept = sx_GetString("F_DEPT")
        mRegion = sx_GetString("F_REGION")
        sx_Close()

        ' Same client lookup as in xCopyFct; on a miss, class, type and C_SIN are blanked.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mCliNivel = sx_GetString("C_NIVEL")
            mCliType = sx_GetString("C_TYPE")
            mCliSin = sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = ""
            mCliType = ""
            mCliSin = ""
        End If
        sx_Close()

        ' The value XUSE returns is kept and later passed to sx_Select to switch areas. The last
        ' area opened (PCFMOV) stays current until the sx_Select below.
        Dim fToPCFICX = XUSE(fPCFICL, "SHARE")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFICL1"))

        Dim fToPCFMOV = XUSE(fPCFMOV, "RW")
        sx_SetDeleted(True)
        ' PCFMOV1 is sought with the bare number, unlike the "2"-prefixed seek on PCFMOVB in the
        ' other two routines.
        sx_SetOrder(sx_TagArea("PCFMOV1"))


        mCounter = 0
        sx_Select(fToPCFICX)

        ' Every line with I_NUMBER equal to sFromNum is copied; unlike the other routines, this
        ' one has no mEcoProd skip.
        sx_Seek(sFromNum.Text)
        While sx_GetString("I_NUMBER") = sFromNum.Text And sx_Eof() = 0
            xNumber = sx_GetString("I_NUMBER")
            xLinha = sx_GetString("I_LINHA")
            mProduct = sx_GetString("I_PRODUCT")
            xDesc1 = sx_GetString("I_DESC_1")
            xDesc2 = sx_GetString("I_DESC_2")
            xDesc3 = sx_GetString("I_DESC_3")
            xDesc4 = sx_GetString("I_DESC_4")
            xSerial = sx_GetString("I_SERIAL")
            mStatus = sx_GetString("I_STATUS")
            xCondit = sx_GetString("I_CONDIT")
            xDate = xx_GetDateString("I_DATE")
            mQuant = sx_GetDouble("I_QUANT")
            xUN = sx_GetString("I_UN")
            xKm = sx_GetString("I_KM")
            mUnit = sx_GetDouble("I_UNIT")
            xOriginal = sx_GetDouble("I_ORIGINAL")
            mCambio = sx_GetDouble("I_CAMBIO")
            mMoeda = sx_GetString("I_MOEDA")
            mTaxa = sx_GetString("I_TAXA")
            mRound = sx_GetDouble("I_ROUND")
            xTpDesc = sx_GetString("I_TP_DESC")
            ' mDocTp is read into the module-level variable, but the new row's A_DOC_TP comes from
            ' mType.
            mDocTp = sx_GetString("I_DOC_TP")
            xDesct = sx_GetDouble("I_DESCT")
            mDesct2 = sx_GetDouble("I_DESCT2")
            mDesct3 = sx_GetDouble("I_DESCT3")
            mDesct4 = sx_GetDouble("I_DESCT4")
            xIva = sx_GetDouble("I_IVA")
            xIvaTp = sx_GetString("I_IVA_TP")
            mVend = sx_GetString("I_VEND")
            xRate = sx_GetDouble("I_RATE")
            xLoc = sx_GetString("I_LOC")
            mCusto = sx_GetDouble("I_CUSTO")
            xPrazo = sx_GetString("I_PRAZO")
            xObsExt = sx_GetString("I_OBS_EXT")
            xLTime = sx_GetDouble("I_PRAZOENT")
            xObs = sx_GetString("I_OBS")
            xPrevista = xx_GetDateString("I_PREVISTA")
            xRubric = sx_GetString("I_RUBRIC")
            xEmbala = sx_GetString("I_EMBALA")
            xFLAG = sx_GetString("I_FLAG")
            xOrigin = sx_GetString("I_ORIGIN")
            xExport = sx_GetString("I_EXPORT")

            ' Saved so the loop can return to this source line after the work done in PCFMOV.
            mPointer = sx_RecNo

            sx_Select(fToPCFMOV)

            ' Same next-line rule as in xCopyFct: the last non-blank, non-"999" A_LINHA plus 2, or
            ' "002" for an empty document.
            mLine = Space(3)
            sx_Seek(mNumber)
            Do While sx_GetString("A_NUMBER") = mNumber And Not sx_Eof
                If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then mLine = sx_GetString("A_LINHA")
                sx_Skip(1)
            Loop
            If Trim(mLine) = "" Then
                mLine = "002"
            Else
                mLine = Str(Val(mLine) + 1002)
                mLine = Mid(mLine, 3, 3)
            End If
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("A_TYPE", "2")
            sx_PutString("A_DOC_TP", mType)
            sx_PutString("A_STOCK_TP", mStockTp)
            sx_PutDateString("A_DATE", mInvDt)
            sx_PutString("A_CLIENT", mCliCode)
            sx_PutString("A_LINHA", mLine)
            sx_PutString("A_NUMBER", mNumber)
            sx_PutString("A_PRODUCT", mProduct)
            sx_PutString("A_DESC_1", xDesc1)
            sx_PutString("A_DESC_2", xDesc2)
            sx_PutString("A_DESC_3", xDesc3)
            sx_PutString("A_DESC_4", xDesc4)
            sx_PutString("A_SERIAL", xSerial)
            sx_PutString("A_STATUS", mStatus)
            sx_PutString("A_CONDIT", xCondit)
            sx_PutDouble("A_QUANT", mQuant)
            sx_PutString("A_UN", xUN)
            sx_PutString("A_KM", xKm)
            sx_PutDouble("A_UNIT", mUnit)
            sx_PutDouble("A_ORIGINAL", xOriginal)
            sx_PutDouble("A_CAMBIO", mCambio)
            sx_PutString("A_MOEDA", mMoeda)
            sx_PutString("A_TAXA", mTaxa)
            sx_PutDouble("A_ROUND", mRound)
            sx_PutString("A_TP_DESC", xTpDesc)
            sx_PutDouble("A_DESCT", xDesct)
            sx_PutDouble("A_DESCT2", mDesct2)
            sx_PutDouble("A_DESCT3", mDesct3)
            sx_PutDouble("A_DESCT4", mDesct4)
            If DateValue(mInvDt) >= mIva7Changed And xIva = 21 Then xIva = 23
            sx_PutDouble("A_IVA", xIva)
            sx_PutString("A_IVA_TP", xIvaTp)
            sx_PutString("A_VEND", mVend)
            sx_PutDouble("A_RATE", xRate)
            sx_PutString("A_LOC", xLoc)
            sx_PutDouble("A_CUSTOS", mCusto)
            sx_PutString("A_PRAZO", xPrazo)
            sx_PutString("A_OBS_EXT", xObsExt)
            sx_PutDouble("A_PRAZOENT", xLTime)
            sx_PutString("A_OBS", xObs)
            sx_PutString("A_EMBALA", xEmbala)

            ' Links the new row back to its source line through A_ENCNUM and A_ENCLIN.
            sx_PutString("A_ENCNUM", xNumber)
            sx_PutString("A_ENCLIN", xLinha)

            sx_PutString("A_REGION", mRegion)
            sx_PutString("A_DEPT", mDept)
            sx_PutString("A_CLASS", mCliClass)
            sx_PutString("A_CONTRIB", mCliSin)
            sx_PutString("A_TYPECLI", mCliType)

            ' As in xCopyFct, A_RATE ends as 0 whatever value was copied.
            sx_PutDouble("A_RATE", 0)

            ' UPDATE CONCLUIDOR
            sx_PutDouble("A_DOWN", mDown)
            sx_PutString("A_GRUPO_P", xGrupoP)


            sx_Commit()


            mCounter = mCounter + 1
            ' Switches back to the source area, restores the saved row and steps to the next line.
            sx_Select(fToPCFICX)
            sx_Go(mPointer)
            sx_Skip(1)
        End While

        ' Closes every open work area, not only the two opened here.
        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Copies the PCFITE lines whose I_ORCAM equals sFromNum into PCFMOV as lines of mNumber, using
    ''' the same two-area pattern as xCopyEnc.
    ''' </summary>
    Function xCopyOrc()
        Dim mCliNivel, mCliType, mCliSin, mTaxa, mRegion, mDept As Object
        Dim xNumber, xLinha, xDesc1, xDesc2, xDesc3, xDesc4, xSerial, xCondit, xDate, xUN, xKm, xOriginal, xTpDesc, xDesct, xIva, xIvaTp, xRate, xLoc, xPrazo, xObsExt, xLTime, xObs, xPrevista, xRubric, xEmbala, xFLAG, xOrigin, xExport, xGrupoP, mPointer, mLine As Object

        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        mDept = sx_GetString("F_DEPT")
        mRegion = sx_GetString("F_REGION")
        sx_Close()

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mCliClass = sx_GetString("C_CLASS")
            mCliNivel = sx_GetString("C_NIVEL")
            mCliType = sx_GetString("C_TYPE")
            mCliSin = sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mCliClass = ""
            mCliType = ""
            mCliSin = ""
        End If
        sx_Close()

        ' PCFITE holds the source lines. PCFMOV is opened read-write with the PCFMOVB order, so
        ' the target seek below uses "2" followed by mNumber.
        Dim fToPCFITE = XUSE(fPCFITE, "SHARE")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFITE1"))

        Dim fToPCFMOV = XUSE(fPCFMOV, "RW")
        sx_SetDeleted(True)
        sx_SetOrder(sx_TagArea("PCFMOVB"))


        mCounter = 0
        sx_Select(fToPCFITE)

        sx_Seek(sFromNum.Text)
        ' Rows are matched on I_ORCAM, not I_NUMBER, and mEcoProd lines are skipped as in
        ' xCopyFct.
        While sx_GetString("I_ORCAM") = sFromNum.Text And sx_Eof() = 0
            mProduct = sx_GetString("I_PRODUCT")
            If Trim(mProduct) <> "" And mProduct = mEcoProd Then

            Else


                xNumber = sx_GetString("I_ORCAM")
                xLinha = sx_GetString("I_LINHA")
                xDesc1 = sx_GetString("I_DESC_1")
                xDesc2 = sx_GetString("I_DESC_2")
                xDesc3 = sx_GetString("I_DESC_3")
                xDesc4 = sx_GetString("I_DESC_4")
                xSerial = sx_GetString("I_SERIAL")
                mStatus = sx_GetString("I_STATUS")
                xCondit = sx_GetString("I_CONDIT")
                xDate = xx_GetDateString("I_DATE")
                mQuant = sx_GetDouble("I_QUANT")
                xUN = sx_GetString("I_UN")
                xKm = sx_GetString("I_KM")
                mUnit = sx_GetDouble("I_UNIT")
                xOriginal = sx_GetDouble("I_ORIGINAL")
                mCambio = sx_GetDouble("I_CAMBIO")
                mMoeda = sx_GetString("I_MOEDA")
                mTaxa = sx_GetString("I_TAXA")
                mRound = sx_GetDouble("I_ROUND")
                xTpDesc = sx_GetString("I_TP_DESC")
                mDocTp = sx_GetString("I_DOC_TP")
                xDesct = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                xIva = sx_GetDouble("I_IVA")
                xIvaTp = sx_GetString("I_IVA_TP")
                mVend = sx_GetString("I_VEND")
                xRate = sx_GetDouble("I_RATE")
                xLoc = sx_GetString("I_LOC")
                mCusto = sx_GetDouble("I_CUSTO")
                xPrazo = sx_GetString("I_PRAZO")
                xObsExt = sx_GetString("I_OBS_EXT")
                xLTime = sx_GetDouble("I_PRAZOENT")
                xObs = sx_GetString("I_OBS")
                xPrevista = xx_GetDateString("I_PREVISTA")
                xRubric = sx_GetString("I_RUBRIC")
                xEmbala = sx_GetString("I_EMBALA")
                xFLAG = sx_GetString("I_FLAG")
                xOrigin = sx_GetString("I_ORIGIN")
                xExport = sx_GetString("I_EXPORT")

                ' Saved so the loop can return to this PCFITE row after appending in PCFMOV.
                mPointer = sx_RecNo

                sx_Select(fToPCFMOV)

                mLine = Space(3)
                ' Same rescan and next-line rule as in the other routines, run inside PCFMOV.
                sx_Seek("2" & mNumber)
                Do While sx_GetString("A_NUMBER") = mNumber And Not sx_Eof
                    If Trim(sx_GetString("A_LINHA")) <> "" And sx_GetString("A_LINHA") <> "999" Then mLine = sx_GetString("A_LINHA")
                    sx_Skip(1)
                Loop
                If Trim(mLine) = "" Then
                    mLine = "002"
                Else
                    mLine = Str(Val(mLine) + 1002)
                    mLine = Mid(mLine, 3, 3)
                End If
                sx_AppendBlank()
                sx_Rlock(sx_RecNo)
                sx_PutString("A_TYPE", "2")
                sx_PutString("A_DOC_TP", mType)
                sx_PutString("A_STOCK_TP", mStockTp)
                sx_PutDateString("A_DATE", mInvDt)
                sx_PutString("A_CLIENT", mCliCode)
                sx_PutString("A_LINHA", mLine)
                sx_PutString("A_NUMBER", mNumber)
                sx_PutString("A_PRODUCT", mProduct)
                sx_PutString("A_DESC_1", xDesc1)
                sx_PutString("A_DESC_2", xDesc2)
                sx_PutString("A_DESC_3", xDesc3)
                sx_PutString("A_DESC_4", xDesc4)
                sx_PutString("A_SERIAL", xSerial)
                sx_PutString("A_STATUS", mStatus)
                sx_PutString("A_CONDIT", xCondit)
                sx_PutDouble("A_QUANT", mQuant)
                sx_PutString("A_UN", xUN)
                sx_PutString("A_KM", xKm)
                sx_PutDouble("A_UNIT", mUnit)
                sx_PutDouble("A_ORIGINAL", xOriginal)
                sx_PutDouble("A_CAMBIO", mCambio)
                sx_PutString("A_MOEDA", mMoeda)
                sx_PutString("A_TAXA", mTaxa)
                sx_PutDouble("A_ROUND", mRound)
                sx_PutString("A_TP_DESC", xTpDesc)
                sx_PutDouble("A_DESCT", xDesct)
                sx_PutDouble("A_DESCT2", mDesct2)
                sx_PutDouble("A_DESCT3", mDesct3)
                sx_PutDouble("A_DESCT4", mDesct4)
                If DateValue(mInvDt) >= mIva7Changed And xIva = 21 Then xIva = 23
                sx_PutDouble("A_IVA", xIva)
                sx_PutString("A_IVA_TP", xIvaTp)
                sx_PutString("A_VEND", mVend)
                sx_PutDouble("A_RATE", xRate)
                sx_PutString("A_LOC", xLoc)
                sx_PutDouble("A_CUSTOS", mCusto)
                sx_PutString("A_PRAZO", xPrazo)
                sx_PutString("A_OBS_EXT", xObsExt)
                sx_PutDouble("A_PRAZOENT", xLTime)
                sx_PutString("A_OBS", xObs)
                sx_PutString("A_EMBALA", xEmbala)

                ' Links the new row back to its source line through A_ORCNUM and A_ORCLIN.
                sx_PutString("A_ORCNUM", xNumber)
                sx_PutString("A_ORCLIN", xLinha)

                sx_PutString("A_REGION", mRegion)
                sx_PutString("A_DEPT", mDept)
                sx_PutString("A_CLASS", mCliClass)
                sx_PutString("A_CONTRIB", mCliSin)
                sx_PutString("A_TYPECLI", mCliType)

                sx_PutDouble("A_RATE", 0)

                ' UPDATE CONCLUIDOR
                sx_PutDouble("A_DOWN", mDown)
                sx_PutString("A_GRUPO_P", xGrupoP)


                sx_Commit()


                mCounter = mCounter + 1
                ' The PCFITE area is reselected only in the copy branch. On a skipped row PCFITE
                ' is still current, so the shared sx_Skip below works for both branches.
                sx_Select(fToPCFITE)
                sx_Go(mPointer)

            End If
            sx_Skip(1)
        End While

        ' Closes all work areas.
        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Closes the form without copying anything.
    ''' </summary>
    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub
End Class
