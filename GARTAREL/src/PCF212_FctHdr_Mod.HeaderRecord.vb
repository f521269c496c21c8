' Shows one supplier document for editing: its header, its line items and its supplier's details,
' with save and record-to-record navigation. xLoadDocumentData reads the header at record
' Dranovik1.mPointer1, fills the controls and totals, then builds the line grid. xLoadSupplierData
' then looks the supplier up by the mForCode that the first loader set, so it must run second.
' btnSave writes the header back under a record lock, copies the date, currency and stock flag
' onto every line, and moves the account entry when the account option changed since load. btnPrev
' and btnNext move mPointer1 and repeat both loads.
Imports Apollo.ApolloAPI

Partial Public Class PCF212_FctHdr_Mod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the header table, reads the record at mPointer1 into Dranovik1 fields and controls,
    ''' and closes it. It then loads the document's lines into xTable. Last, it compares the invoice
    ''' date with the closing date from the settings table to decide whether saving stays possible.
    ''' </summary>
    Function xLoadDocumentData()
        ' Every sx_ call that follows works on this open table until sx_Close further down, so the
        ' order of reads does not matter until that close.
        DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")
        Apollo.ApolloAPI.sx_Go(Dranovik1.mPointer1)
        Dranovik1.mForCode = sx_GetString("F_CLIENT")
        Dranovik1.mForName = sx_GetString("F_NAME")
        Dranovik1.mNumber = sx_GetString("F_NUMBER")
        Dranovik1.mVend = sx_GetString("F_VEND")
        sVend.EditText = Dranovik1.mVend
        Dranovik1.mMoeda = sx_GetString("F_MOEDA")
        Dranovik1.mCambio = sx_GetDouble("F_CAMBIO")
        Dranovik1.mDocTp = sx_GetString("F_TYPE")

        '-------------------------------------------------------
        Dim mDown = sx_GetDouble("F_DOWN")
        Dim mInvDt As DateTime = Dranovik4.xx_GetDateString("F_INV_DT")
        sForCode.Text = Dranovik1.mForCode
        sForName.Text = Dranovik1.mForName
        sNumber.Text = Dranovik1.mNumber
        sDate.Text = mInvDt
        sGuia.Text = sx_GetString("F_GUIA")
        sStockDt.Text = Dranovik4.xx_GetDateString("F_STOCK_DT")
        sPrazo.Text = mDown
        ' The due date is the invoice date plus the term in days; an invoice of 10 January with a
        ' term of 30 falls due on 9 February.
        sVencDt.Text = DateAdd(DateInterval.Day, mDown, mInvDt)
        sPrevista.Text = Dranovik4.xx_GetDateString("F_SCHED_DT")
        sMoeda.EditText = Dranovik1.mMoeda
        sArred.Text = Format(sx_GetDouble("F_ROUND"))
        sCambio.Text = Dranovik1.mCambio
        sTransp.Text = sx_GetDouble("F_TRANSP")
        sTranspDescr.Text = sx_GetString("F_TRA_REM")
        Dranovik1.mConta = sx_GetString("F_CONTA")
        ' Keeps the account code as loaded so btnSave can tell whether the user changed it and
        ' remove the entry filed under the old code.
        mContaOriginal = Dranovik1.mConta
        ' Only "F" and "D" map to the two options; any other code leaves the selection as it was
        ' and triggers the error message below.
        If Dranovik1.mConta = "F" Then sConta.CheckedIndex = 0
        If Dranovik1.mConta = "D" Then sConta.CheckedIndex = 1
        If sConta.CheckedIndex <> 0 And sConta.CheckedIndex <> 1 Then MsgBox("Erro na Conta de Lançamento")
        ' Any stock type other than "S" selects the second option.
        If sx_GetString("F_STOCK_TP") = "S" Then sStocks.CheckedIndex = 0 Else sStocks.CheckedIndex = 1
        sInterno.Text = sx_GetString("F_DOCNUM")
        sClass.EditText = sx_GetString("F_CLASS")
        sCentro.EditText = sx_GetString("F_CENTRO")
        ' The four comment fields are joined back into one text; btnSave splits it again into
        ' 35-character pieces.
        Dim mObs1 = sx_GetString("F_COMM_1") + sx_GetString("F_COMM_2") + sx_GetString("F_COMM_3") + sx_GetString("F_COMM_4")
        sObs1.Text = mObs1
        sMotivo.Text = sx_GetString("F_PED_MTV")
        sPedidoPor.Text = sx_GetString("F_PED_OPER")
        sDataPedido.Text = Dranovik4.xx_GetDateString("F_PED_DT")
        sDataResolvido.Text = Dranovik4.xx_GetDateString("F_RES_DT")
        '-------------------------------------------------------------------------
        Dranovik1.mTotLiq = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
        Dim mIva = sx_GetDouble("F_IVA")
        Dim mTotal = Dranovik1.mTotLiq + mIva
        ' Converts at the stored rate, rounded to cents: a total of 123.00 at a rate of 1.10 shows
        ' 111.82.
        Dim mEuros = Dranovik1.Round(mTotal / Dranovik1.mCambio, 2)
        GroupBox6.Text = "Valor em " + Dranovik1.mMoeda
        sTotLiq.Text = Format(Dranovik1.mTotLiq, "#,###,##0.00")
        sIva.Text = Format(mIva, "#,###,##0.00")
        sTotal.Text = Format(mTotal, "#,###,##0.00")
        sEuros.Text = Format(mEuros, "#,###,##0.00")
        ' The header table is closed here because the notes and line lookups below each open their
        ' own table.
        sx_Close()

        If Dranovik1.mDocTp = "F" Then
        ElseIf Dranovik1.mDocTp = "Z" Then
        ElseIf Dranovik1.mDocTp = "C" And Dranovik1.mStockTp = "S" Then
        ElseIf Dranovik1.mDocTp = "C" And Dranovik1.mStockTp = "N" Then
        ElseIf Dranovik1.mDocTp = "D" Then
        ElseIf Dranovik1.mDocTp = "G" Then
        ElseIf Dranovik1.mDocTp = "X" Then
        End If
        DranovikX.xGetNotes("F", Dranovik1.mNumber)

        Dranovik1.xCalcDocForn(Dranovik1.mNumber)
        xTable.Clear()
        DranovikX.XUSE(Dranovik1.fPCFMOV, "SHARE")
        ' In the PCFMOV1 order, lines with type "1" for the same supplier and number sit together,
        ' so the seek lands on the first line and the loop stops at the first key that differs or
        ' at end of file.
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_SetDeleted(-1)
        sx_Seek("1" + Dranovik1.mForCode + Dranovik1.mNumber)
        While sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = Dranovik1.mForCode And sx_GetString("A_NUMBER") = Dranovik1.mNumber And sx_Eof = 0
            Dim rowFct As DataRow = xTable.NewRow
            Dranovik1.mQuant = sx_GetDouble("A_QUANT")
            Dranovik1.mUnit = sx_GetDouble("A_UNIT")
            Dim mTotLin = Dranovik1.mQuant * Dranovik1.mUnit
            rowFct("Linha") = sx_GetString("A_LINHA")
            rowFct("Produto") = sx_GetString("A_PRODUCT")
            rowFct("Nome") = sx_GetString("A_DESC_1")
            rowFct("Quant") = Format(sx_GetDouble("A_QUANT"), "###,###,###")
            ' The unit price is worked back from the line total, with a guard for zero quantity: 4
            ' units at 2.50 give a total of 10.00 and a unit price of 2.50.
            If sx_GetDouble("A_QUANT") <> 0 Then
                rowFct("Unit") = Format(mTotLin / sx_GetDouble("A_QUANT"), "###,##0.00")
            Else
                rowFct("Unit") = Format(0, "###,##0.00")
            End If
            rowFct("Valor") = Format(mTotLin, "###,###,##0.00")
            xTable.Rows.Add(rowFct)
            sx_Skip(1)
        End While
        sx_Close()
        ' The grid is bound only after every row has been added.
        Grid1.DataSource = xTable
        DranovikX.XUSE(Dranovik1.fPCFCNF, "SHARE")
        sx_GoTop()
        ' The closing date is read from the first record of the settings table.
        Dim mClo As Date = Dranovik4.xx_GetDateString("R_FOR_CLO")
        sx_Close()
        ' A document dated before the closing date can be viewed but not saved.
        If mInvDt < mClo Then
            btnSave.Enabled = False
        End If
    End Function

    ''' <summary>
    ''' Seeks the supplier by code and, only when it is found, copies name, address and contacts
    ''' into the controls and keeps the record number in mPointerP2. It then loads the supplier's
    ''' notes and shows any warning text.
    ''' </summary>
    Function xLoadSupplierData()
        'load Supplier Data 
        DranovikX.XUSE(Dranovik1.fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(Dranovik1.mForCode)
        ' Stays Nothing when the supplier is not found; Trim of Nothing gives an empty string, so
        ' no warning appears.
        Dim mWarn
        ' The found test compares with -1, the integer form of True.
        If sx_Found() = -1 Then
            Dranovik1.mForCode = sx_GetString("F_SUPPLIER")
            Dranovik1.mForName = sx_GetString("F_NAME")
            sForName.Text = Dranovik1.mForName
            sName.Text = Dranovik1.mForName
            sContact.Text = sx_GetString("F_CONTACT")
            sSin.Text = sx_GetString("F_SIN")
            sAddr1.Text = sx_GetString("F_ADDR_1")
            sAddr2.Text = sx_GetString("F_ADDR_2")
            sCity.Text = sx_GetString("F_CITY")
            sPostal.Text = sx_GetString("F_POSTAL")
            sPtlNm.Text = sx_GetString("F_PTL_NM")
            sCountry.Text = sx_GetString("F_COUNTRY")
            sPhone.Text = sx_GetString("F_PHONE1")
            sFax.Text = sx_GetString("F_PHONE2")
            ' The e-mail address is read from the third phone field and shown in lower case.
            sEmail.Text = sx_GetString("F_PHONE3").ToLower()
            sMovel.Text = sx_GetString("F_PHONE4")
            mWarn = sx_GetString("F_WARN")
            Dranovik1.mPointerP2 = sx_RecNo()
        End If
        sx_Close()
        DranovikX.xGetNotes("F", Dranovik1.mForCode)
        sObs.Text = Dranovik1.mNotesText
        If Trim(mWarn) <> "" Then MsgBox(mWarn, MsgBoxStyle.Information, Dranovik1.mSystemName)
    End Function

    ''' <summary>
    ''' Validates the input, asks for confirmation, then rewrites the header, updates the lines and
    ''' recalculates. For types F, C and D it also re-posts the document, first removing the entries
    ''' filed under the old account when the account changed.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dranovik1.mMsg = ""
        ' The text is compared with the number 1, so a non-EUR currency left at a rate of 1 counts
        ' as a missing rate; only this check stops the save.
        If sMoeda.EditText <> "EUR" And sCambio.Text = 1 Then Dranovik1.mMsg = Dranovik1.mMsg & "Moeda não é EUR: entre o câmbio" & vbCrLf
        ' This message only informs; the four 35-character slots below hold 140 characters, so any
        ' text past that is not written.
        If Len(Trim(sObs1.Text)) > 140 Then MsgBox("Comprimento máximo das Observações que podem ser registadas é 140 caracteres. Tem " & Len(Trim(sObs1.Text)) & " caracteres", MsgBoxStyle.Information)
        If Trim(Dranovik1.mMsg) <> "" Then
            MsgBox(Dranovik1.mMsg, MsgBoxStyle.Critical)
            Exit Sub
        Else
            If MsgBox("Tem a certeza que quer guardar as alterações?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                '---------------------Update Header------------------------------
                DranovikX.XUSE(Dranovik1.fPCFENT, "RW")
                sx_Go(Dranovik1.mPointer1)
                ' The header record is locked before the writes and released only after the commit
                ' below.
                sx_Rlock(sx_RecNo)
                sx_PutString("F_CLIENT", Dranovik1.mForCode)
                sx_PutString("F_NUMBER", sNumber.Text)
                sx_PutString("F_TYPE", Dranovik1.mDocTp)
                Dranovik1.mInvDt = sDate.Text
                sx_PutDateString("F_INV_DT", sDate.Text)
                If Dranovik1.mDocTp = "G" Then sx_PutString("F_GUIA", sNumber.Text)
                If sStocks.CheckedIndex = 0 Then sx_PutDateString("F_STOCK_DT", sStockDt.Text)
                sx_PutString("F_STATUS", "C")
                sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
                sx_PutString("F_NAME", Dranovik1.mForName)
                ' The scheduled date is rebuilt from the invoice date plus the term, the same sum
                ' used for the due date at load.
                sx_PutDateString("F_SCHED_DT", DateAdd(DateInterval.Day, CDbl(sPrazo.Text), CDate(sDate.Text)))
                sx_PutDouble("F_CAMBIO", sCambio.Text)
                sx_PutDouble("F_CAMBIOX", Dranovik1.mEscEcu)
                sx_PutString("F_MOEDA", sMoeda.EditText)
                sx_PutString("F_TAXA", "C")
                sx_PutString("F_ROUND", sArred.Text)
                mDocRound = sArred.Text
                ' The slots hold characters 1–35, 36–70, 71–105 and 106–140 of the comments.
                sx_PutString("F_COMM_1", Mid(sObs1.Text, 1, 35))
                sx_PutString("F_COMM_2", Mid(sObs1.Text, 36, 35))
                sx_PutString("F_COMM_3", Mid(sObs1.Text, 71, 35))
                sx_PutString("F_COMM_4", Mid(sObs1.Text, 106, 35))
                sx_PutDouble("F_DOWN", sPrazo.Text)
                sx_PutDouble("F_TRANSP", sTransp.Text)
                sx_PutString("F_TRA_REM", sTranspDescr.Text)

                If sStocks.CheckedIndex = 0 Then sx_PutString("F_STOCK_TP", "S") Else sx_PutString("F_STOCK_TP", "N")
                If sConta.CheckedIndex = 0 Then
                    sx_PutString("F_CONTA", "F")
                    Dranovik1.mConta = "F"
                Else
                    sx_PutString("F_CONTA", "D")
                    Dranovik1.mConta = "D"
                End If
                sx_PutString("F_DOCNUM", sInterno.Text)
                sx_PutString("F_CLASS", sClass.EditText)
                sx_PutString("F_CENTRO", sCentro.EditText)
                sx_PutString("F_PED_MTV", sMotivo.Text)
                sx_PutString("F_PED_OPER", sPedidoPor.Text)
                sx_PutDateString("F_PED_DT", sDataPedido.Text)
                sx_PutDateString("F_RES_DT", sDataResolvido.Text)
                sx_Commit()
                sx_Unlock(sx_RecNo)
                sx_Close()
                '------------------------------------------------update Detail-----------------------------
                DranovikX.XUSE(Dranovik1.fPCFMOV, "RW")
                sx_SetOrder(sx_TagArea("PCFMOV1"))
                sx_Seek("1" & Dranovik1.mForCode & Dranovik1.mNumber)
                ' Same key range as at load: the type plus client is compared with "1" plus the
                ' supplier code, and the number must match, so only this document's lines are
                ' changed.
                While "1" & Dranovik1.mForCode = sx_GetString("A_TYPE") & sx_GetString("A_CLIENT") And sx_GetString("A_NUMBER") = Dranovik1.mNumber And sx_Eof = 0
                    sx_Rlock(sx_RecNo)
                    If sStocks.CheckedIndex = 0 Then
                        sx_PutString("A_STOCK_TP", "S")
                    Else
                        sx_PutString("A_STOCK_TP", "N")
                    End If
                    sx_PutDateString("A_DATE", sDate.Text)
                    sx_PutDateString("A_DATE_DOC", sDate.Text)
                    sx_PutDouble("A_CAMBIO", sCambio.Text)
                    sx_PutString("A_MOEDA", sMoeda.EditText)
                    sx_Commit()
                    sx_Skip(1)
                End While
                sx_Close()
                '-----------------------------------------------------recalculate stocks
                Dranovik1.xCalcDocForn(Dranovik1.mNumber)
                Dranovik3.xDistribuiCustos()
                MsgBox("Recalcular stocks aqui")
                Me.Refresh()

                ' Applies to types F, C and D; InStr also returns 1 for an empty type, so an empty
                ' code passes as well.
                If InStr("FCD", Dranovik1.mDocTp) > 0 Then
                    '--------------------------------------------------------Change debited account
                    If Dranovik1.mConta <> mContaOriginal Then
                        DranovikX.XUSE(Dranovik1.fPCFPAY, "RW")
                        sx_SetOrder(sx_TagArea("PCFPAY3"))
                        ' The PCFPAY3 key starts with the account code, so this seek finds the
                        ' entry filed under the account as loaded, not the new one.
                        sx_Seek(mContaOriginal + Dranovik1.mForCode + Dranovik1.mNumber)
                        If sx_Eof = 0 Then
                            sx_Rlock(sx_RecNo)
                            sx_Delete()
                        End If
                        sx_Close()
                        ' Changing from F to D removes the matching record from the PCFPFO table;
                        ' changing from D to F removes it from the PCFPOT table. Both are keyed by
                        ' supplier, type and number.
                        If mContaOriginal = "F" And Dranovik1.mConta = "D" Then 'se documento e lançar em dossier
                            DranovikX.XUSE(Dranovik1.fPCFPFO, "RW")
                            sx_SetOrder(sx_TagArea("PCFPFO2"))
                            sx_Seek(Dranovik1.mForCode + Dranovik1.mDocTp + Dranovik1.mNumber)
                            If sx_Eof = 0 Then
                                sx_Rlock(sx_RecNo)
                                sx_Delete()
                            End If
                            sx_Commit()
                            sx_Close()
                        ElseIf mContaOriginal = "D" And Dranovik1.mConta = "F" Then 'se documento e lançar manualmente
                            DranovikX.XUSE(Dranovik1.fPCFPOT, "RW")
                            sx_SetOrder(sx_TagArea("PCFPOT2"))
                            sx_Seek(Dranovik1.mForCode + Dranovik1.mDocTp + Dranovik1.mNumber)
                            If sx_Eof = 0 Then
                                sx_Rlock(sx_RecNo)
                                sx_Delete()
                            End If
                            sx_Commit()
                            sx_Close()
                        End If
                    End If

                    ' Runs on every save of an F, C or D document, after any old-account entries
                    ' have been removed.
                    Dranovik1.xLançaFaturaFornecedor(Dranovik1.mForCode, Dranovik1.mNumber)
                    '-----------------------------------------------------------------------------

                End If
                ' The new code becomes the baseline, so saving again without a change does not
                ' delete the entries a second time.
                mContaOriginal = Dranovik1.mConta
            End If '1a Msgbox
        End If
        ' Runs after a save, a declined confirmation and after the input checks pass; the early
        ' exit on a failed check skips it.
        xProtect()
    End Sub 'save file

    ''' <summary>
    ''' Opens the header table in the index chosen by mSeq (1, 2 and 3 map to PCFENT3, PCFENT1 and
    ''' PCFENT2; any other value keeps the current order), then steps back one record from
    ''' mPointer1. At the beginning of the file it keeps the current document; otherwise it reloads
    ''' everything for the new record.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")
        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select
        sx_Go(Dranovik1.mPointer1)
        sx_Skip(-1)
        If sx_Bof Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The new position must be stored before the loaders run, because xLoadDocumentData goes
        ' to mPointer1.
        Dranovik1.mPointer1 = sx_RecNo
        sx_Close()
        xLoadDocumentData()
        xLoadSupplierData()
        Dranovik2.xDefineDocName(Dranovik1.mDocTp)
        NicePanel2.HeaderText = Dranovik1.mDocName
        xProtect()
    End Sub

    ''' <summary>
    ''' Mirrors btnPrev and moves one record forward in the same mSeq-chosen order, stopping with a
    ''' message at end of file.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        DranovikX.XUSE(Dranovik1.fPCFENT, "SHARE")
        Select Case Dranovik1.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENT2"))
        End Select
        sx_Go(Dranovik1.mPointer1)
        sx_Skip(1)
        If sx_Eof Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dranovik1.mPointer1 = sx_RecNo
        sx_Close()
        xLoadDocumentData()
        xLoadSupplierData()
        Dranovik2.xDefineDocName(Dranovik1.mDocTp)
        NicePanel2.HeaderText = Dranovik1.mDocName
        xProtect()
    End Sub

    ''' <summary>
    ''' Hides this form and then shows the item list as a modal dialog, so this handler waits until
    ''' that list is closed.
    ''' </summary>
    Private Sub btnItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItems.Click
        Me.Hide()
        Dim m = New PCF220_ListItens
        m.ShowDialog()
    End Sub
End Class
