' Edits the non-financial fields of one customer document and lets the user step to the
' neighbouring documents. The record is found by its record number in mPointer1. Load fills the
' status, vendor, class and department lists and builds the payments table. It then calls
' xLoadDocumentData, which reads the document, its notes and its payment rows, and sets the shared
' fields mNumber, mCliCode, mStatus and mType. Save writes the edits back to the document and its
' type "2" movement records, then logs the change. Each table is opened with XUSE, the sx_ calls
' act on it, and sx_Close releases it before the next table is opened.
Imports Apollo.ApolloAPI

Public Class PCF183_Modify_NonEssential

    ''' <summary>
    ''' Holds the payment rows shown in Grid1. It is cleared and refilled on every document load.
    ''' </summary>
    Dim xTable2 As DataTable = New DataTable("Pagamentos")
    ''' <summary>
    ''' Status as read from the document, compared on save to choose the log text.
    ''' </summary>
    Dim mStatusOriginal As String

    Private Sub PCF183_Modify_NonEssential_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xColumn As Object

        ' Data is the primary key, so each date string can appear at most once in the table.
        xColumn = xTable2.Columns.Add("Data")
        Dim strPK(0) As DataColumn
        strPK(0) = xColumn
        xTable2.PrimaryKey = strPK
        xTable2.Columns.Add("Recibo")
        xTable2.Columns.Add("Valor")
        xTable2.Columns.Add("Recno")

        ' Only B and C are offered as status choices.
        sStatus.AllHeaderCaptions = "Situação"
        sStatus.MaxVisible = 2
        sStatus.AddRow()
        sStatus.set_ItemText(0, 0, "B")
        sStatus.AddRow()
        sStatus.set_ItemText(1, 0, "C")


        ' Fills the vendor list from top to bottom. xIRow is the index of the row just appended,
        ' and MaxVisible equals the record count so the whole list shows.
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        Dim xCount As Object = sx_RecCount()
        sVend.MaxVisible = xCount
        sx_GoTop()
        Dim xIRow As Object = 0

        Do Until sx_Eof
            sVend.AddRow()
            sVend.set_ItemText(xIRow, 0, sx_GetString("A_CODE"))
            sVend.set_ItemText(xIRow, 1, sx_GetString("A_NAME"))
            xIRow += 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' The filter is applied before the count and the reading loop.
        XUSE(fPCFXPP, "SHARE")
        sx_SetFilter("C_GRUPO = 'C'")
        sx_GoTop()

        sClass.AllHeaderCaptions = "Cod;Classe"
        xCount = sx_RecCount()
        sClass.MaxVisible = xCount
        sx_GoTop()
        xIRow = 0

        Do Until sx_Eof
            sClass.AddRow()
            sClass.set_ItemText(xIRow, 0, sx_GetString("C_CLASSE"))
            sClass.set_ItemText(xIRow, 1, sx_GetString("C_DESCR"))
            xIRow += 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFDPT, "SHARE")
        sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Departamento"
        xCount = sx_RecCount()
        sDept.MaxVisible = xCount
        sx_GoTop()
        xIRow = 0
        Do Until sx_Eof
            sDept.AddRow()
            sDept.set_ItemText(xIRow, 0, sx_GetString("A_CODE"))
            sDept.set_ItemText(xIRow, 1, sx_GetString("A_NAME"))
            xIRow += 1
            sx_Skip(1)
        Loop
        sx_Close()

        Dim xMsg
        xMsg = "Esta opção permite alterar dados não financeiros de documentos de cliente." & vbCrLf & vbCrLf
        xMsg = xMsg & "Alguns dados podem ser alterados apenas se o documento ainda não foi impresso." & vbCrLf & vbCrLf
        Label2.Text = xMsg

        ' Runs after xTable2 has its columns, because xLoadDocumentData adds rows by column name.
        xLoadDocumentData()


        'Resize Form if Small Screen
        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub


    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        'Close Form
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Called at load and after each navigation. It reads the document, fills every field, refills
    ''' the payment grid and decides whether the status can be edited.
    ''' </summary>
    Function xLoadDocumentData()
        Dim xMsg
        If Trim(xMsg) <> "" Then
            MsgBox(xMsg, MsgBoxStyle.Information)
        End If
        XUSE(fPCFFCT, "SHARE")
        ' Positions by physical record number, so the result is the same whatever index order is
        ' active.
        sx_Go(mPointer1)
        mCliCode = sx_GetString("F_CLIENT")
        mCliName = sx_GetString("F_NAME")
        mNumber = sx_GetString("F_NUMBER")
        mStatus = sx_GetString("F_STATUS")
        sStatus.EditText = mStatus
        mStatusOriginal = mStatus
        mType = sx_GetString("F_TYPE")
        sVend.EditText = sx_GetString("F_VEND")
        sClass.EditText = sx_GetString("F_CLASS")
        sGroup.Text = sx_GetString("F_GROUP")
        sDept.EditText = sx_GetString("F_DEPT")
        sRegion.Text = sx_GetString("F_REGION")
        sRef.Text = sx_GetString("F_REF")
        sLocal.EditText = sx_GetString("F_LOCAL")
        sObs1.Text = sx_GetString("F_COMM_1")
        sObs2.Text = sx_GetString("F_COMM_2")
        sObs3.Text = sx_GetString("F_COMM_3")

        sTransp.Text = sx_GetString("F_TRANSP")
        sLocCarg.Text = sx_GetString("F_CARG")
        sCargDt.Text = xx_GetDateString("F_CARG_DT")
        sCargHr.Text = sx_GetString("F_CARG_HR")

        sLocDecarg.Text = sx_GetString("F_DCARG")
        sDcargDt.Text = xx_GetDateString("F_DCARG_DT")
        sDCargHr.Text = sx_GetString("F_DCARG_HR")

        ' S selects option 0 and any other stored value selects option 1. Save writes option 1
        ' back as N.
        If sx_GetString("F_STOCK_TP") = "S" Then
            sStocks.CheckedIndex = 0
        Else
            sStocks.CheckedIndex = 1
        End If
        Dim xStockTP As String = sx_GetString("F_STOCK_TP")

        ' An empty received date is shown as xNodate instead of being converted.
        sRecvdDt.Text = IIf(Trim(sx_GetString("F_RECVD_DT")) = "", xNodate, xx_GetDateString("F_RECVD_DT"))
        ' Uses the current culture's separators, so 1234.5 shows as 1,234.50 under an English
        ' culture.
        sRecvd.Text = Format(sx_GetDouble("F_RECVD"), "###,###,##0.00")
        sRecNum.Text = sx_GetString("F_RECNUM")
        sx_Close()

        ' Notes are keyed by the document kind F and the number, and the text comes back in
        ' mNotesText.
        xGetNotes("F", mNumber)
        sNotes.Text = mNotesText

        ' Clearing first stops rows from the previous document piling up after navigation.
        xTable2.Clear()

        XUSE(fPCFRPG, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFRPG4"))
        Call sx_SetDeleted(True)
        Call sx_Seek(mNumber)
        ' The seek on index PCFRPG4 lands on the first payment for mNumber. Rows are read until
        ' R_DOCUM changes or the file ends.
        Do Until sx_GetString("R_DOCUM") <> mNumber Or sx_Eof
            Dim xRow As DataRow = xTable2.NewRow()
            xRow("Data") = xx_GetDateString("R_DATE")
            xRow("Recibo") = sx_GetString("R_RECNUM")
            xRow("Valor") = Format(sx_GetDouble("R_AMOUNT"), "###,###,##0.00")
            ' The record number is kept with each row but not formatted.
            xRow("Recno") = sx_RecNo()
            xTable2.Rows.Add(xRow)
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.DataSource = xTable2

        ' Enable / Disable Status Combo Pending / Prepared
        xDefineDocName(mType)

        With Me
            ' Status is editable only for types F, G, T, D or C with status B or C. InStr returns
            ' 1 for an empty mType, so an empty type passes the type test.
            If InStr("FGTDC", mType) > 0 And InStr("BC", mStatus) > 0 Then
                sStatus.Enabled = True
            Else
                sStatus.Enabled = False
            End If
        End With


    End Function

    ''' <summary>
    ''' After confirmation, the document record is written under a lock, then each matching movement
    ''' record, then one log entry.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xStockTP
        Dim xAnswer
        xAnswer = MsgBox("Tem a certeza que quer guardar as alterações?", vbYesNo)
        If xAnswer = vbYes Then
            mMsg = ""
            If Len(Trim(sNotes.Text)) > 120 Then

                MsgBox("Comprimento máximo das Notas que podem ser regsitadas é 120 caracteres", MsgBoxStyle.Information)
            End If

            XUSE(fPCFFCT, "RW")
            sx_Go(mPointer1)
            ' The record is locked before the writes, committed, and only then unlocked.
            sx_Rlock(sx_RecNo())
            sx_PutString("F_VEND", sVend.EditText)
            sx_PutString("F_CLASS", sClass.EditText)
            sx_PutString("F_GROUP", sGroup.Text)
            sx_PutString("F_DEPT", sDept.EditText)
            sx_PutString("F_REGION", sRegion.Text)
            sx_PutString("F_REF", sRef.Text)
            sx_PutString("F_LOCAL", sLocal.EditText)
            sx_PutString("F_COMM_1", sObs1.Text)
            sx_PutString("F_COMM_2", sObs2.Text)
            sx_PutString("F_COMM_3", sObs3.Text)
            'LOGISTICA
            sx_PutString("F_TRANSP", sTransp.Text)
            sx_PutString("F_CARG", sLocCarg.Text)
            sx_PutDateString("F_CARG_DT", sCargDt.Text)
            sx_PutString("F_CARG_HR", sCargHr.Text)

            sx_PutString("F_DCARG", sLocDecarg.Text)
            sx_PutDateString("F_DCARG_DT", sDcargDt.Text)
            sx_PutString("F_DCARG_HR", sDCargHr.Text)
            If sStocks.CheckedIndex = 0 Then
                xStockTP = "S"
            Else
                xStockTP = "N"
            End If

            ' The same status is written to the document, to every movement and to the log.
            Dim xStatus = sStatus.EditText

            'Update Docum
            sx_PutString("F_STOCK_TP", xStockTP)
            sx_PutString("F_STATUS", xStatus)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

            ' Notes are rewritten only when the trimmed text differs from mOrigNotes.
            If mOrigNotes <> Trim(sNotes.Text) Then
                xSaveNotes("F", mNumber, Trim(sNotes.Text))
            End If


            'MOVIMENTOS

            XUSE(fPCFMOV, "RW")
            ' Index PCFMOV2 is keyed by type plus number, so seeking "2" + mNumber lands on that
            ' document's movements. The loop runs while both still match.
            sx_SetOrder(sx_TagArea("PCFMOV2"))
            sx_Seek("2" + mNumber)
            Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And Not sx_Eof


                'Update MovStocks
                sx_Rlock(sx_RecNo())
                ' Each movement copies the stock type, status, vendor, group, class, department
                ' and region just saved to the document.
                sx_PutString("A_STOCK_TP", xStockTP)
                sx_PutString("A_STATUS", xStatus)
                sx_PutString("A_VEND", sVend.EditText)
                sx_PutString("A_GROUP", sGroup.Text)
                sx_PutString("A_CLASS", sClass.EditText)
                sx_PutString("A_DEPT", sDept.EditText)
                sx_PutString("A_REGION", sRegion.Text)
                sx_Commit()
                sx_Unlock(sx_RecNo())
                sx_Skip(1)
            Loop
            sx_CloseAll()

            If mStatusOriginal <> xStatus Then

                ' A status change is logged as, for example, "SIT: B -> C". Any other save logs
                ' "OUTROS ".
                xLog("ACTUALIZA", "DADOS SECUNDARIOS", mNumber, mCliCode, "", "", "SIT: " & mStatusOriginal & " -> " & xStatus)
            Else
                xLog("ACTUALIZA", "DADOS SECUNDARIOS", mNumber, mCliCode, "", "", "OUTROS ")
            End If
            ' A second save without reloading is then compared against the status just written.
            mStatusOriginal = xStatus


        End If
    End Sub


    ''' <summary>
    ''' Lists the client's delivery locations from PCFALT1, reading from the first match on mCliCode
    ''' until A_CLIENT changes. Visible rows are capped at 20, so 35 addresses show 20 at a time and
    ''' none shows 0.
    ''' </summary>
    Function xLoadEndereços()

        sLocal.Clear()
        sLocal.AllHeaderCaptions = "Cod;Local"
        ' The table is opened shared so other workstations can keep using it.
        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode)
        Dim xIRow As Object = 0
        Do Until sx_GetString("A_CLIENT") <> mCliCode Or sx_Eof
            sLocal.AddRow()
            sLocal.set_ItemText(xIRow, 0, sx_GetString("A_LOCAL"))
            sLocal.set_ItemText(xIRow, 1, sx_GetString("A_ADDR_1"))
            xIRow += 1
            sx_Skip(1)
        Loop
        sx_Close()
        sLocal.MaxVisible = IIf(xIRow > 20, 20, xIRow)

    End Function

    ''' <summary>
    ''' Applies the index chosen by mSeq: 1 gives PCFFCT3, 2 gives PCFFCT1 and 3 gives PCFFCT2. Any
    ''' other value keeps the current order. It then moves one record forward from the current one
    ''' in that order.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select

        sx_Go(mPointer1)
        sx_Skip(1)
        ' At end of file, mPointer1 is left unchanged, so the shown document stays current.
        If sx_Eof Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()
        xLoadDocumentData()
    End Sub

    ''' <summary>
    ''' Mirror of btnNext_Click: it moves one record back and stops with a message at beginning of
    ''' file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select

        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof Then
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()
        xLoadDocumentData()
    End Sub

    Private Sub UltraTabControl1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTab1.SelectedTabChanged
    End Sub

    Private Sub UltraTabPageControl2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles UltraTabPageControl2.Paint

    End Sub
End Class
