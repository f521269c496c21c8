' Runs the action chosen for the document row selected in the list grid. It reads the row's record
' pointer from the grid's last column and loads that document header into shared fields. It then
' branches on mFunction to print, modify, reopen, close, delete, void, recalculate or check a
' document, or to open related client or document forms. The forms and helpers it calls get their
' input from those shared fields (mNumber, mCliCode, mPointer1 and others), not from parameters,
' so the header must be loaded before any branch runs. File access follows an open, position,
' read, close pattern through XUSE and the sx_ calls. Branches that may change what the grid shows
' set mConfirm, which refreshes the grid at the end.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Apollo.ApolloAPI

Partial Public Class PCF180_Lista
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The function returns Nothing on every path. Its result lies in side effects on shared fields
    ''' and in the refresh at the end. Nothing happens unless the grid is active and a non-fixed row
    ''' is selected.
    ''' </summary>
    Private Function xDecideWhatToDo()
        '******************************************************
        Dim mConfirm, x, y, i
        If mGridActive Then

            'data from the grid
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last grid column holds the record number of the document in the header file. It
            ' is later passed to sx_Go, so it must convert with CInt.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' The focus rectangle and highlight are turned off, so the selected row is marked only
            ' by the focus back colour while the dialogs opened below are shown.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None : Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never : Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            ' mConfirm starts False. Only branches that may change the listed data set it to True,
            ' and that triggers Show_Data at the end.
            mConfirm = False

            ' The header file is opened shared. If it has no records, both Bof and Eof are true,
            ' so the file is closed before returning.
            Dim oPCFFCT = XUSE(fPCFFCT, "SHARE")
            If sx_Bof() And sx_Eof() Then
                sx_Close() : MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation) : Return Nothing
            End If

            ' The code moves to the grid's record and copies its header fields into shared fields,
            ' which the branches and forms below read. The file is closed right away, so any
            ' branch that needs it again reopens it.
            sx_Go(CInt(mPointer1))
            mCliCode = sx_GetString("F_CLIENT")
            mNumber = Trim(sx_GetString("F_NUMBER"))
            mType = sx_GetString("F_TYPE")
            ' mDocTp keeps a copy of the type under a second name, which the void branch reads.
            mDocTp = mType
            mStatus = sx_GetString("F_STATUS")
            mInvDt = xx_GetDateString("F_INV_DT")
            mTotLiq = sx_GetDouble("F_TOTLIQ")
            sx_Close()

            If mFunction = "Print Fact" Then

                ' A number beginning with ZZ marks a temporary document still in preparation. Such
                ' documents are refused here and treated specially in several branches below.
                If Mid(mNumber, 1, 2) = "ZZ" Then
                    MsgBox("Documentos temporários não podem ser impressos" + vbCrLf + "(isto é, documentos ZZ ainda em fase de preparação)", MsgBoxStyle.Exclamation)
                Else
                    ' For printable documents the document name is set from the type and the print
                    ' panel is shown. The extra checkbox appears only for type F.
                    xDefineDocName(mType)
                    NicePanel5.Visible = True
                    If mType = "F" Then cbPrintGR.Visible = True
                End If

            ElseIf mFunction = "Print Barras G" Then

                ' The report path, filter, subreport and name are stored in shared fields before
                ' the CRPrint form is shown.
                mReport = mPath8 + "CR_PCFL73G.rpt"
                ' The filter places mNumber between single quotes. For example, number AB12 gives
                ' {pcfmov.A_NUMBER}='AB12'.
                mPrtFilter = "{pcfmov.A_NUMBER}='" + mNumber + "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "Etiquetas"
                Cursor = Cursors.WaitCursor : Dim p As New CRPrint : p.ShowDialog() : Cursor = Cursors.Default
                p.Dispose()

            ElseIf mFunction = "Print Etiquetas Conteudo" Then

                ' This option works only when the trimmed mContrib equals one fixed value. Any
                ' other value shows a message and stops.
                If Trim(mContrib) <> "502884347" Then
                    MsgBox("Opção customizada." + vbCrLf + "Disponível apenas para alguns clientes", 48)
                    Exit Function
                End If

                If Mid(mNumber, 1, 2) = "ZZ" Then
                    MsgBox("Documentos temporários não podem ser impressos" + vbCrLf + "(isto é documentos ainda em fase de preparação)", MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                ' A work file is created in the temp folder and then filled for this document. If
                ' extraction returns False, the report is never run.
                Dim mFileN As String = mTempFolder + "F0000LBX"
                xCriaLabelsFile(mFileN)

                If xExtraiLabelsData(mFileN, mNumber) = False Then
                    MsgBox("Nada para imprimir numa etiqueta DoP.", MsgBoxStyle.Critical) : Exit Function
                End If

                mReport = mPath8 + "CR_PCFLBX.rpt"
                mPrtFilter = ""

                mSubRep = ""
                mChangeSeq = False
                mRepName = ""
                Cursor = Cursors.WaitCursor : Dim m As New CRPrint : m.ShowDialog() : Cursor = Cursors.Default
                m.Dispose()


            ElseIf mFunction = "Print Barras P" Then

                'Imprimir codigos de barras numas etiquetas PB50 (Portátil)
                'Impressora: Zebra PB50
                '> A impressora tem que ter o dispositivo ligado via USB
                '> A impressora tem que estar "INSTALLED"
                Dim mPBOn = False
                Dim mPrinter As Object = ""
                ' Installed printers are scanned for a name containing PB50, ignoring case. The
                ' first match is used and the user is told its index. If none matches, mPBOn stays
                ' False and the function stops before any report is loaded.
                For i = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
                    mPrinter = Printing.PrinterSettings.InstalledPrinters(i)

                    If InStr(UCase(mPrinter), "PB50", CompareMethod.Text) > 0 Then
                        MsgBox("Vai imprimir para a impressora " + Str(i) + " = " & mPrinter)
                        mPBOn = True
                        Exit For
                    End If
                Next
                Dim mRecSelFormula = "{pcfmov.A_NUMBER}='" + mNumber + "'"

                If mPBOn = False Then
                    MsgBox("Impressora térmica PB50 para impressão de etiquetas não existe")
                    Exit Function
                End If
                ' The report is loaded here directly, not through CRPrint, so it can be sent
                ' straight to the printer found above.
                Dim mRpt_PB50 As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                mRpt_PB50.Load(mPath8 + "CR_PCFL73.rpt")
                mRpt_PB50.PrintOptions.PrinterName = mPrinter

                Dim mPrivate_Table = 99 'num impossivel 
                Dim mPrivate_Path = 0
                Dim mTbPriv
                ' Each report table is pointed at a file. The table named Tabela1 goes to Logo.mdb
                ' in mPath1. Tables whose names start with T go to a .dbf of the same name in the
                ' temp folder. All others go to a .dbf in mPath1; for example, a table PCFMOV
                ' becomes mPath1 & "PCFMOV.dbf".
                For iTb As Integer = 0 To mRpt_PB50.Database.Tables.Count - 1
                    mTbPriv = mRpt_PB50.Database.Tables(iTb).Name
                    If mTbPriv = "Tabela1" Then
                        mRpt_PB50.Database.Tables(iTb).Location = mPath1 + "Logo.mdb"
                    ElseIf Mid(mTbPriv, 1, 1) = "T" Then
                        mRpt_PB50.Database.Tables(iTb).Location = mTempFolder & mTbPriv & ".dbf"
                        mPrivate_Table = iTb
                    Else
                        mRpt_PB50.Database.Tables(iTb).Location = mPath1 & mTbPriv & ".dbf"
                        mPrivate_Path = iTb
                    End If
                Next
                If mPrivate_Table = 99 Then
                    mPrivate_Table = mPrivate_Path
                End If
                mRpt_PB50.RecordSelectionFormula = mRecSelFormula
                ' The report prints one copy, collated, from page 1 to page 999.
                mRpt_PB50.PrintToPrinter(1, True, 1, 999)

            ElseIf mFunction = "Modify" Then

                ' Only open documents (status A) can be modified. mConfirm is set because the form
                ' may change the row.
                If mStatus = "A" Then

                    Dim p As New PCF183_Modify_NonEssential
                    p.ShowDialog()
                    mConfirm = True

                Else

                    MsgBox("Documento fechado; não pode modificar", MsgBoxStyle.Critical)

                End If

            ElseIf mFunction = "Reopen" Then

                ' The first four characters of DTOS are compared as strings, which orders years
                ' correctly because they all have four digits. For documents after the cut-off
                ' year, only ZZ temporary documents get past this block.
                If Mid(DTOS(mInvDt), 1, 4) > "2010" Then
                    If Mid(mNumber, 1, 2) <> "ZZ" Then
                        MsgBox("A Reabertura de Documentos não é permitida", MsgBoxStyle.Critical, mSystemName)
                        Exit Function
                    Else
                        x = Mid(DTOS(mInvDt), 1, 4)
                        If Mid(mNumber, 1, 2) <> "ZZ" And Mid(DTOS(mInvDt), 1, 4) > "2010" Then
                            mMsg = "Operação não permitida em documentos a partir de 1 Jan 2011"
                            MsgBox(mMsg, MsgBoxStyle.Critical) : Exit Function
                        End If
                    End If
                End If


                ' Reopening also needs the following: the document is not already open; a
                ' restricted operator (opOperLim S) is not working on type G, T or $; and, for
                ' users who are not masters, a type G document is not in status C and the date
                ' falls after mMthClo.
                If mStatus = "A" Then
                    MsgBox("O documento já se encontra na situação Aberto", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                ' InStr returns the position of mType within GT$, for example 2 for T, and 0 when
                ' the type is absent. An empty mType returns 1 and so also counts as a match.
                If opOperLim = "S" And InStr("GT$", mType) > 0 Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                If opMaster <> "S" Then
                    If mType = "G" And mStatus = "C" Then
                        MsgBox("Guias de Remessa na situação C não podem ser re-abertas", MsgBoxStyle.Exclamation, mSystemName)
                        Exit Function
                    End If
                    '+++ Master permite abrir documento em mês fechado +++   
                    If mInvDt <= mMthClo Then
                        MsgBox("Mês encontra-se fechado. Nao pode re-abrir documento.", MsgBoxStyle.Exclamation, mSystemName)
                        Exit Function
                    End If
                End If


                'Update Document
                xReabre(mNumber)
                ' mConfirm is set so the grid shows the reopened status.
                mConfirm = True 'Recorda Grid pressicao normal

            ElseIf mFunction = "Account" Then

                ' Client code 99999999 has no current account, so it is refused before the account
                ' form opens.
                If mCliCode = "99999999" Then
                    MsgBox("Cliente de Faturas/Recibo não tem Conta Corrente", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                ' Restricted operators and users whose mTab5 is AD are refused.
                If opOperLim = "S" Or mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                ' The client file is searched on index NORVALIA1 by client code. The record number
                ' found is left in mPointerP2 before the account form opens.
                Dim oNORVALIA = XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                Dim c As New NORVALIA_Conta_Corrente : c.ShowDialog()

            ElseIf mFunction = "Generic" Then

                If mCliCode = "99999999" Then
                    MsgBox("Cliente de Faturas/Recibo não tem Informação Genérica", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                If opOperLim = "S" Or mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                ' This is the same lookup as in the account branch, setting mPointerP2 before the
                ' generic-info form opens.
                Dim oNORVALIA = XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                Dim c As New NORVALIA_Generic_Info : c.ShowDialog()

            ElseIf mFunction = "Close" Then

                ' Closing accepts only documents that are both open (A) and temporary (ZZ). If
                ' either test fails, the document is reported as already closed.
                If mStatus <> "A" Or Mid(mNumber, 1, 2) <> "ZZ" Then
                    MsgBox("O documento já está fechado", MsgBoxStyle.Exclamation, mSystemName) : Exit Function
                End If

                If opOperLim = "S" And InStr("GT$", mType) > 0 Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                If opMaster <> "S" Then
                    '+++ Master permite fechar documento em mês fechado +++   
                    If mInvDt <= mMthClo Then
                        MsgBox("Mês encontra-se fechado. Não pode fechar documento.", MsgBoxStyle.Exclamation, mSystemName) : Exit Function
                    End If
                End If


                ' After xFecha succeeds, a ZZ document dated after the cut-off year receives a
                ' permanent number from xPermNumber.
                If xFecha(mNumber) = True Then
                    If Mid(DTOS(mInvDt), 1, 4) > "2010" Then
                        If Mid(mNumber, 1, 2) = "ZZ" Then
                            xPermNumber()
                        Else
                            MsgBox("Só pode fechar documentos TEMPORÁRIOS", MsgBoxStyle.Critical) : Exit Function
                        End If
                    End If
                End If

                ' The grid is refreshed whatever xFecha returned.
                mConfirm = True

            ElseIf mFunction = "Delete" Then

                ' Deletion is limited to temporary documents that have no item lines.
                If Mid(mNumber, 1, 2) <> "ZZ" Then
                    MsgBox("Só pode eliminar documentos TEMPORÁRIOS") : Exit Function
                End If

                Dim oPCFMOV = XUSE(fPCFMOV, "SHARE")
                sx_SetOrder(sx_TagArea("PCFMOV1"))
                ' The item file is searched on PCFMOV1 with the key "2" + client + number. For
                ' example, client C001 and number ZZ0005 give "2C001ZZ0005". Eof after the seek
                ' means no item exists.
                sx_Seek("2" + mCliCode + mNumber)
                If sx_Eof() <> 0 Then y = True Else y = False 'TRUE = no movs
                sx_Close()

                If y = True Then
                    oPCFFCT = XUSE(fPCFFCT, "RW")
                    ' The header is reopened read-write so the record at mPointer1 can be locked
                    ' and deleted.
                    sx_Go(CInt(mPointer1)) : sx_Rlock(sx_RecNo) : sx_Delete() : sx_Close()
                    mConfirm = True
                Else
                    MsgBox("Elimine primeiro todos os items do documento", MsgBoxStyle.Critical)
                End If


            ElseIf mFunction = "Anula" Then

                ' Voiding needs all of the following: a closed, non-temporary document from the
                ' cut-off year on; not a paid invoice (type F, status C); and not older than 30
                ' days.
                If mStatus = "A" Or Mid(mNumber, 1, 2) = "ZZ" Then
                    MsgBox("Não pode anular um documento TEMPORARIO", MsgBoxStyle.Critical) : Exit Function
                End If

                If Mid(DTOS(mInvDt), 1, 4) < "2011" Then
                    MsgBox("Opção só é possível a partir de 1 de Jan de 2011", MsgBoxStyle.Critical) : Exit Function
                End If

                If mDocTp = "F" And mStatus = "C" Then
                    MsgBox("Fatura paga. Não pode anular. Faça antes uma Nota de Crédito", MsgBoxStyle.Critical) : Exit Function
                End If

                ' The dates are compared as DTOS strings. The document is refused when its string
                ' sorts before the one for today minus 30 days.
                If DTOS(mInvDt) < DTOS(DateAdd(DateInterval.Day, -30, Today)) Then
                    MsgBox("Não pode anular documentos com mais de 30 dias", MsgBoxStyle.Critical) : Exit Function
                End If

                ' mAutorizado is reset to False before the password form opens, so the void goes
                ' on only if that form sets it to True.
                mVal1 = 0 : mVal2 = 0 : mMsg = "ANULAÇÃO DE DOCUMENTO"
                mAutorizado = False
                Dim a1 As New PCFSYS_Pede_Password : a1.ShowDialog()

                If mAutorizado = False Then Exit Function

                ' For type G documents, the item lines are walked on index PCFMOVB from the key
                ' "2" + number, counting lines whose A_FACTNUM is not blank. A count above zero
                ' blocks the void.
                If mType = "G" Then
                    y = 0
                    Dim oPCFMOV = XUSE(fPCFMOV, "SHARE")
                    sx_SetOrder(sx_TagArea("PCFMOVB"))
                    sx_Seek("2" + mNumber)
                    ' The loop stops when the type or number no longer matches, or at end of file.
                    While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                        If Len(Trim(sx_GetString("A_FACTNUM"))) > 0 Then
                            y = y + 1
                        End If
                        sx_Skip(1)
                    End While
                    sx_Close()
                End If

                If y > 0 Then
                    MsgBox("A Guia de Remessa seleccionada já deu origem a Fatura - não pode ser Anulada", MsgBoxStyle.Critical, mSystemName)
                    Exit Function
                End If

                Dim a2 As New PCF113_Anula_Documento : a2.ShowDialog()

                mConfirm = True

            ElseIf mFunction = "Scanner" Then

                ' mCallFrom is set to X before the document list form opens. The grid is not
                ' refreshed afterwards.
                mCallFrom = "X"
                Dim a As New PCFSYS_List_Documents : a.ShowDialog() : mConfirm = False 'Recorda Grid pressicao normal

            ElseIf mFunction = "View Header" Then

                Dim w As New PCF112 : w.ShowDialog() : mConfirm = True 'Recorda Grid pressicao normal

            ElseIf mFunction = "View Items" Then

                Dim w As New PCF120 : w.ShowDialog() : mConfirm = True 'Recorda Grid pressicao normal

            ElseIf mFunction = "Recalc" Then

                ' The document totals are recalculated first. For closed documents after the
                ' cut-off year, xOpenSSL then recomputes mHashCode and mHashString, and a warning
                ' appears only when they differ from the stored F_HASH.
                xCalcDocCli(mNumber)
                If mStatus <> "A" And Mid(DTOS(mInvDt), 1, 4) > "2010" Then
                    mHashCode = "" : mHashString = ""
                    If xOpenSSL() = True Then
                        oPCFFCT = XUSE(fPCFFCT, "SHARE") : sx_Go(CInt(mPointer1))
                        x = Mid(Trim(sx_GetString("F_HASH_STR")), 1, 50) : y = Trim(sx_GetString("F_HASH"))
                        sx_Close()
                        If y <> mHashCode Then MsgBox("Assinatura inválida!" + vbCrLf + "String Original:" & x & vbCrLf & vbCrLf & "String Actual:" & mHashString & vbCrLf & vbCrLf & "Corrente:" & y & vbCrLf & vbCrLf & "Calculado:" & mHashCode & vbCrLf & vbCrLf & "Comprimento: " & Str(Len(Trim(mHashCode))))
                    End If
                End If

                mConfirm = True
                ' mTotLiq is the value read before xCalcDocCli ran, and it is added to mTotIva as
                ' it stands afterwards. For example, a sum of 1234.5 is shown as 1,234.50, with
                ' the separators depending on culture.
                MsgBox("Recalculou " + mNumber + vbCrLf + Trim(Format(mTotLiq + mTotIva, "##,###,##0.00")), MsgBoxStyle.Information)

            ElseIf mFunction = "Notes" Then

                Dim e As New PCFL27_Notas : e.ShowDialog() : mConfirm = False 'Recorda Grid pressicao normal

            ElseIf mFunction = "Hash" Then

                ' Signatures are checked only for closed documents from the cut-off year on.
                If mStatus = "A" Or Mid(DTOS(mInvDt), 1, 4) < "2011" Then
                    MsgBox("Documentos Abertos ou anteriores a 2011 não têm assinatura digital", MsgBoxStyle.Critical) : Exit Function
                End If

                mHashCode = "" : mHashString = ""
                ' When xOpenSSL succeeds, the stored F_HASH is compared with the computed
                ' mHashCode. Both strings are shown cut to 50 characters so they can be compared
                ' by eye.
                If xOpenSSL() = True Then

                    oPCFFCT = XUSE(fPCFFCT, "SHARE") : sx_Go(CInt(mPointer1))

                    y = Trim(sx_GetString("F_HASH"))
                    x = Mid(Trim(sx_GetString("F_HASH_STR")), 1, 50)

                    sx_Close()

                    If y = mHashCode Then
                        MsgBox("Assinatura OK!" + vbCrLf + vbCrLf + "String:" + Mid(mHashString, 1, 50) + vbCrLf + vbCrLf + "Corrente:" & y & vbCrLf & vbCrLf & "Calculado:" & mHashCode & vbCrLf & vbCrLf & "Comprimento: " & Str(Len(Trim(mHashCode))))
                    Else
                        MsgBox("Assinatura inválida!" + vbCrLf + vbCrLf + "String Original:" & x & vbCrLf & vbCrLf & "String Actual:" & Mid(mHashString, 1, 50) & vbCrLf & vbCrLf & "Corrente:" & y & vbCrLf & vbCrLf & "Calculado:" & mHashCode & vbCrLf & vbCrLf & "Comprimento: " & Str(Len(Trim(mHashCode))))

                    End If
                Else
                    MsgBox("Problema no cálculo da assinatura digital", MsgBoxStyle.Critical)
                End If

            Else
                ' Any mFunction value not handled above is reported by name.
                MsgBox(mFunction + xLang(" não definida", " not defined", "no esta definida", "???"))
            End If
        End If

        ' The grid is refreshed only when a branch set mConfirm. Early exits skip the refresh.
        If mConfirm = True Then Show_Data()

    End Function

End Class
