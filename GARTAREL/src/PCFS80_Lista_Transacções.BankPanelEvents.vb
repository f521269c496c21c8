' Handles the transaction-list form's bank labels, search panel, balance recalculation, grid date
' edits and menu commands. The bank and account labels pass their displayed text to xSelectBank.
' Most menu items set the shared mBank from mUseBank, open a modal form and then call Show_Data so
' the list is redrawn. Handlers that touch data open a table through the sx_ calls, position with
' a named index tag, read or write, and close it before returning. The search panel shares state
' through Label9: the find menu items set its text, and btnSearch2 reads it to choose a cheque or
' date lookup, leaving the found record number in mPointer for Show_Data.
Partial Public Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores label BkNm3 to black, not bold and not underlined when the mouse leaves it; xLeave4
    ''' to xLeave20 do the same for labels 4 to 20.
    ''' </summary>
    Private Sub xLeave3(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm3.MouseLeave
        BkNm3.Appearance.ForeColor = Color.Black
        BkNm3.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm3.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave4(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm4.MouseLeave
        BkNm4.Appearance.ForeColor = Color.Black
        BkNm4.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm4.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave5(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm5.MouseLeave
        BkNm5.Appearance.ForeColor = Color.Black
        BkNm5.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm5.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave6(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm6.MouseLeave
        BkNm6.Appearance.ForeColor = Color.Black
        BkNm6.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm6.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave7(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm7.MouseLeave
        BkNm7.Appearance.ForeColor = Color.Black
        BkNm7.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm7.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave8(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm8.MouseLeave
        BkNm8.Appearance.ForeColor = Color.Black
        BkNm8.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm8.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave9(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm9.MouseLeave
        BkNm9.Appearance.ForeColor = Color.Black
        BkNm9.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm9.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave10(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm10.MouseLeave
        BkNm10.Appearance.ForeColor = Color.Black
        BkNm10.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm10.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave11(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm11.MouseLeave
        BkNm11.Appearance.ForeColor = Color.Black
        BkNm11.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm11.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave12(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm12.MouseLeave
        BkNm12.Appearance.ForeColor = Color.Black
        BkNm12.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm12.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave13(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm13.MouseLeave
        BkNm13.Appearance.ForeColor = Color.Black
        BkNm13.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm13.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave14(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm14.MouseLeave
        BkNm14.Appearance.ForeColor = Color.Black
        BkNm14.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm14.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave15(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm15.MouseLeave
        BkNm15.Appearance.ForeColor = Color.Black
        BkNm15.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm15.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave16(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm16.MouseLeave
        BkNm16.Appearance.ForeColor = Color.Black
        BkNm16.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm16.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave17(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm17.MouseLeave
        BkNm17.Appearance.ForeColor = Color.Black
        BkNm17.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm17.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave18(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm18.MouseLeave
        BkNm18.Appearance.ForeColor = Color.Black
        BkNm18.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm18.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave19(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm19.MouseLeave
        BkNm19.Appearance.ForeColor = Color.Black
        BkNm19.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm19.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub
    Private Sub xLeave20(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm20.MouseLeave
        BkNm20.Appearance.ForeColor = Color.Black
        BkNm20.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
        BkNm20.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
    End Sub

    ''' <summary>
    ''' Each bank label passes its own displayed text to xSelectBank, so the label text alone is the
    ''' value that picks the bank; the handlers for BkNm2 to BkNm20 follow the same pattern.
    ''' </summary>
    Private Sub BkNm1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm1.Click
        xSelectBank(BkNm1.Text)
    End Sub
    Private Sub BkNm2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm2.Click
        xSelectBank(BkNm2.Text)
    End Sub
    Private Sub BkNm3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm3.Click
        xSelectBank(BkNm3.Text)
    End Sub
    Private Sub BkNm4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm4.Click
        xSelectBank(BkNm4.Text)
    End Sub
    Private Sub BkNm5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm5.Click
        xSelectBank(BkNm5.Text)
    End Sub
    Private Sub BkNm6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm6.Click
        xSelectBank(BkNm6.Text)
    End Sub
    Private Sub BkNm7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm7.Click
        xSelectBank(BkNm7.Text)
    End Sub
    Private Sub BkNm8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm8.Click
        xSelectBank(BkNm8.Text)
    End Sub
    Private Sub BkNm9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm9.Click
        xSelectBank(BkNm9.Text)
    End Sub
    Private Sub BkNm10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm10.Click
        xSelectBank(BkNm10.Text)
    End Sub
    Private Sub BkNm11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm11.Click
        xSelectBank(BkNm11.Text)
    End Sub
    Private Sub BkNm12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm12.Click
        xSelectBank(BkNm12.Text)
    End Sub
    Private Sub BkNm13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm13.Click
        xSelectBank(BkNm13.Text)
    End Sub
    Private Sub BkNm14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm14.Click
        xSelectBank(BkNm14.Text)
    End Sub
    Private Sub BkNm15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm15.Click
        xSelectBank(BkNm15.Text)
    End Sub
    Private Sub BkNm16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm16.Click
        xSelectBank(BkNm16.Text)
    End Sub
    Private Sub BkNm17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm17.Click
        xSelectBank(BkNm17.Text)
    End Sub
    Private Sub BkNm18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm18.Click
        xSelectBank(BkNm18.Text)
    End Sub
    Private Sub BkNm19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm19.Click
        xSelectBank(BkNm19.Text)
    End Sub
    Private Sub BkNm20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BkNm20.Click
        xSelectBank(BkNm20.Text)
    End Sub

    ''' <summary>
    ''' The CCNm labels go through the same xSelectBank call as the bank labels, again keyed only by
    ''' their displayed text.
    ''' </summary>
    Private Sub CCNm1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm1.Click
        xSelectBank(CCNm1.Text)
    End Sub
    Private Sub CCNm2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm2.Click
        xSelectBank(CCNm2.Text)
    End Sub
    Private Sub CCNm3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm3.Click
        xSelectBank(CCNm3.Text)
    End Sub
    Private Sub CCNm4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm4.Click
        xSelectBank(CCNm4.Text)
    End Sub
    Private Sub CCNm5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm5.Click
        xSelectBank(CCNm5.Text)
    End Sub
    Private Sub CCNm6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm6.Click
        xSelectBank(CCNm6.Text)
    End Sub
    Private Sub CCNm7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm7.Click
        xSelectBank(CCNm7.Text)
    End Sub
    Private Sub CCNm8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm8.Click
        xSelectBank(CCNm8.Text)
    End Sub
    Private Sub CCNm9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNm9.Click
        xSelectBank(CCNm9.Text)
    End Sub

    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd1.Click
        ' Blanks the shared bank code to eight spaces before the bank card form opens, so PCFS10
        ' starts with no current bank; Show_Data runs only after the modal dialog closes.
        mBank = Space(8)
        Dim f As New PCFS10_Ficha_Banco
        f.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Finds one record in the temporary list file, by cheque number when Label9 reads "Cheque" and
    ''' by date otherwise; on success it stores that record number in mPointer and redraws the list.
    ''' </summary>
    Private Sub btnSearch2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch2.Click
        Dim xReturn As Object
        Dim xDt1 As Object
        ' The file is opened exclusive; both the not-found path and the success path close it
        ' again before leaving.
        xReturn = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        If Label9.Text = "Cheque" Then
            ' Cheque lookup uses tag TmpCdx2 with the typed number trimmed, so spaces around the
            ' text in the box don't affect the match.
            sx_SetOrder(sx_TagArea("TmpCdx2"))
            sx_Seek(Trim(sChequeFind.Text))
        Else
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            ' Date lookup uses tag TmpCdx1, and DTOS turns the typed date into the key form used
            ' for the seek. Soft seek is switched on only around this one seek and off right
            ' after; as the message below states, the search accepts the first document dated on
            ' or after the typed date.
            xDt1 = DTOS(Trim(sDateFind.Text))
            sx_SetSoftSeek(-1)
            sx_Seek(xDt1)
            sx_SetSoftSeek(False)
        End If
        ' End of file is the only not-found test, and the message shown depends on the same Label9
        ' check as the lookup.
        If sx_Eof() Then
            sx_Close()
            If Label9.Text = "Cheque" Then
                MsgBox("Este número de cheque não existe (neste Banco)", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Não existem documentos com data maior ou igual a: " & sDateFind.Text, MsgBoxStyle.Exclamation)
            End If
            Exit Sub
        End If
        ' The record number is read while the file is still open, before sx_Close; Show_Data
        ' receives it through mPointer.
        mPointer = sx_RecNo()
        sx_Close()
        NicePanel2.Hide()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Hides the panel without searching, so mPointer keeps its previous value.
    ''' </summary>
    Private Sub btnCancel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel2.Click
        NicePanel2.Hide()
    End Sub
    ''' <summary>
    ''' Rebuilds each bank's current balance B_BAL_ACT from its initial balance B_BAL_INIT plus the
    ''' entries dated on or after its balance date, then reloads the bank list. Example: an initial
    ''' 1000, a D entry of 200 and a C entry of 50 give 1000 + 200 - 50 = 1150.
    ''' </summary>
    Private Sub btnRecalcUltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalcUltraButton1.Click
        Dim xBField As Object
        Dim xTField As Object
        Dim mValue As Object
        ' The bank file is opened read-write because B_BAL_ACT is written back; the entries file
        ' is only shared because it is only read. Each sx_SetOrder call follows its own open, so
        ' each tag applies to the file that was just opened.
        xBField = XUSE(fPCFBAN, "RW")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        xTField = XUSE(fPCFCBA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCBA1"))
        ' The two files are switched with sx_Select, so every read, seek and skip below acts on
        ' whichever file was selected last; the order of these selects matters.
        sx_Select(xBField)
        sx_GoTop()
        ' Begin and end of file both true right after going to the top means there are no bank
        ' records; all files are closed before leaving.
        If sx_Bof() = -1 And sx_Eof() = -1 Then
            MsgBox("Não existem Bancos para recalcular saldos", MsgBoxStyle.Exclamation)
            sx_CloseAll()
            Exit Sub
        End If
        Do While sx_Eof() = 0
            ' The loop overwrites the shared mBank, mBalDt and mBalance for each bank, so when it
            ' ends they hold the last bank's values; Grid1_LeaveEdit later restores a date from
            ' mBalDt.
            mBank = sx_GetString("B_CODE")
            ' A balance date whose first character is a space is taken as empty, and 1 January
            ' 2003 is used as the start date instead.
            If Mid(xx_GetDateString("B_BAL_DT"), 1, 1) = Space(1) Then
                mBalDt = #1/1/2003#
            Else
                mBalDt = xx_GetDateString("B_BAL_DT")
            End If
            mBalance = sx_GetDouble("B_BAL_INIT")
            sx_Select(xTField)
            ' The inner loop depends on PCFCBA1 keeping each bank's entries together after the
            ' seek. It stops at the first entry with a different C_BANK or at end of file; the
            ' codes are compared trimmed, as C_BANK is wider than B_CODE.
            sx_Seek(mBank)
            Do While Trim(mBank) = Trim(sx_GetString("C_BANK")) And sx_Eof() = 0
                ' Only entries dated on or after mBalDt change the balance; an entry dated exactly
                ' on the balance date is included.
                If CDate(xx_GetDateString("C_ENTRY_DT")) >= mBalDt Then
                    mValue = sx_GetDouble("C_AMOUNT")
                    ' Types D, P, L and Z (deposits, a letra deposit among them) add to the balance
                    ' and types C, M, $, T, S and J (payments, cash withdrawals) subtract from it.
                    ' Any other type leaves the balance unchanged.
                    If InStr("DPLZ", sx_GetString("C_TYPE")) > 0 Then
                        mBalance = mBalance + mValue
                    ElseIf InStr("CM$TSJ", sx_GetString("C_TYPE")) > 0 Then
                        mBalance = mBalance - mValue
                    End If
                End If
                ' The skip runs whatever the date or type, so each entry of the bank is visited
                ' exactly once.
                sx_Skip(1)
            Loop
            sx_Select(xBField)
            ' The bank record is locked before the new balance is written and committed; the skip
            ' that follows moves to the next bank.
            sx_Rlock(sx_RecNo())
            sx_PutDouble("B_BAL_ACT", mBalance)
            sx_Commit()
            sx_Skip(1)
        Loop
        ' All files are closed, then the grid is hidden and the bank list reloaded through
        ' xLoadBancos, leaving Panel2 shown in place of the grid.
        sx_CloseAll()
        Grid1.Hide()
        xLoadBancos()
        Panel2.Show()
        MsgBox("Recalculo de Bancos completo", MsgBoxStyle.Information)
    End Sub

    Private Sub miSumario_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSumario.Click
        ' Hands the current bank to the summary form through mBank; unlike the transfer and
        ' reconcile items, the list is not redrawn after the form closes.
        mBank = mUseBank
        Dim f As New PCFS30_Sumario
        f.ShowDialog()
    End Sub

    Private Sub miTransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miTransfer.Click
        ' Same hand-off of the current bank as the summary item, but Show_Data redraws the list
        ' once the transfer dialog closes.
        mBank = mUseBank
        Dim f As New PCFS20_Transferencia
        f.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Counts the entries in the temporary list whose RECIND is "0" and opens the reconciliation
    ''' form only when there is at least one.
    ''' </summary>
    Private Sub miReconcile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miReconcile.Click
        Dim xReturn As Object
        Dim xOpenMode As Object
        mBank = mUseBank
        ' mTotRecs is shared, so it is reset here before counting.
        mTotRecs = 0
        xReturn = sx_Use(w_file, "Temp", xOpenMode, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx4"))
        sx_GoTop()
        ' With tag TmpCdx4 the seek for "0" positions on the first such entry. The loop counts
        ' forward until RECIND changes or the file ends, so it relies on that tag keeping the "0"
        ' rows together. Example: three "0" rows followed by a "1" row give mTotRecs = 3.
        sx_Seek("0")
        Do While sx_GetString("RECIND") = "0" And sx_Eof() = 0
            mTotRecs = mTotRecs + 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' With nothing to reconcile, the handler shows a message and leaves; the temporary file is
        ' already closed at this point.
        If mTotRecs = 0 Then
            MsgBox("Não existem entradas para reconciliar", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim f As New PCFS40_Reconciliação
        f.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' Saves a date picked in sCalendar for the edited row: into the grid, into the temporary list
    ''' file and, when an entry with the same cheque value exists, into the entries file.
    ''' </summary>
    Private Sub Grid1_LeaveEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.LeaveEdit
        Dim xReturn As Object
        Dim xOpenMode As Object
        Dim xDt1 As Object
        Dim xTField As Object
        ' The last grid column holds the row's record number in the temporary file. Record 1 is
        ' the initial balance row, whose date is put back from mBalDt and not saved.
        mPointer1 = Grid1.GetData(e.Row, Grid1.Cols.Count - 1)
        If mPointer1 = 1 Then
            MsgBox("Data do Saldo Inicial não pode ser alterada por este processo", MsgBoxStyle.Critical)
            Grid1.SetUserData(e.Row, 2, mBalDt.ToShortDateString)
            Exit Sub
        End If
        ' Column 2 of the grid shows the date; the grid is refreshed before any file work starts.
        Grid1.SetUserData(e.Row, 2, sCalendar.Text)
        Grid1.Refresh()
        xReturn = sx_Use(w_file, "Temp", xOpenMode, SDEFOX)
        ' The record is reached directly by its number, so no index tag is set on this file.
        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo())
        sx_PutDateString("DATA", sCalendar.Text)
        ' The CHEQUE value is read before the file is closed because it is the key used to find
        ' the matching entry in the entries file.
        xDt1 = sx_GetString("CHEQUE")
        sx_Commit()
        sx_Close()
        xTField = XUSE(fPCFCBA, "RW")
        ' The entries file is searched with tag PCFCBA4 for the cheque value, and C_ENTRY_DT is
        ' updated only when a record is found. When nothing is found, only the temporary file
        ' changes, and the entries file is closed either way.
        sx_SetOrder(sx_TagArea("PCFCBA4"))
        sx_Seek(xDt1)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            sx_PutDateString("C_ENTRY_DT", sCalendar.Text)
            sx_Commit()
        End If
        sx_Close()
    End Sub

    Private Sub miRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miRefresh.Click
        ' Redraws the list without opening any other form.
        Show_Data()
    End Sub

    Private Sub miFindCheque_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindCheque.Click
        NicePanel2.Show()
        NicePanel2.BringToFront()
        ' Sets Label9 to "Cheque", which btnSearch2 reads to choose the cheque lookup; only the
        ' cheque box is shown and given focus.
        Label9.Text = "Cheque"
        sChequeFind.Show()
        sDateFind.Hide()
        sChequeFind.SetFocus()
    End Sub

    Private Sub miFindDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miFindDate.Click
        ' Prefills the box with today's date. Any Label9 text other than "Cheque", here "Data",
        ' makes btnSearch2 do a date lookup.
        sDateFind.Text = Today
        NicePanel2.Show()
        NicePanel2.BringToFront()
        Label9.Text = "Data"
        sChequeFind.Hide()
        sDateFind.Show()
        sDateFind.SetFocus()
    End Sub

    ''' <summary>
    ''' This item and the statement, global reconciliation and reconciliation print items below each
    ''' open their form modally, without setting mBank or calling Show_Data.
    ''' </summary>
    Private Sub miPrintTrans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintTrans.Click
        Dim f As New PCFS50_Imprime_Transacções
        f.ShowDialog()
    End Sub

    Private Sub miDeleteRecon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDeleteRecon.Click
        ' Puts the grid into a row-selection look, with the highlight always on, a solid focus
        ' rectangle and a green focus colour. It also sets mFunction to "Anula" and mGridActive to
        ' True. This handler cancels nothing itself; the cancel depends on wherever those two
        ' fields are read once a row is chosen.
        MsgBox("Por favor, seleccione uma entrada que pertença à Reconciliação que pretende anular", MsgBoxStyle.Information)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Anula"
        mGridActive = True
    End Sub

    Private Sub miPrintExtrato_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintExtrato.Click
        Dim f As New PCFS51_Imprime_Extrato
        f.ShowDialog()
    End Sub

    Private Sub miReconGlobal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miReconGlobal.Click
        Dim f As New PCFS41_Reconciliação_Global
        f.ShowDialog()
    End Sub

    Private Sub miPrintRecon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrintRecon.Click
        Dim f As New PCFS52_Imprime_Reconciliação
        f.ShowDialog()
    End Sub

End Class
