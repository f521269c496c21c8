' Handles the entry panel and menu actions of the transactions list for the bank in mUseBank,
' working on a temporary table opened from w_file and on the payments table behind fPCFCBA. Adding
' or modifying an entry goes through btnSave_Click, which writes the temporary row and a matching
' payment record and links them through the RECNO field. xActualizaSaldos then recomputes the
' running balance of every temporary row and writes the final total to the bank record, and
' Show_Data redraws. State passes between methods through Dranovik1 fields (mSubFunction, mBank,
' mPointer1) and form fields (mCBAPointer, mOldCHEQUE). xLoadEntry must therefore run before a
' modify save.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports Apollo.ApolloAPI

Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports System.Math
Partial Public Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current bank into O_BANK of the record keyed by Dranovik1.mOper, opening the
    ''' table exclusively so the reindex can run before the seek. If no record matches, nothing is
    ''' written.
    ''' </summary>
    Public Function xUpdateOPP()


        Call DranovikX.XUSE(Dranovik1.fPCFOPP, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFOPP"))
        sx_Reindex()

        sx_Seek(Dranovik1.mOper)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            sx_PutString("O_BANK", mUseBank)
            sx_Commit()
        End If

        sx_Close()

    End Function

    ''' <summary>
    ''' After the modal bank dialog closes, balances are recomputed and the list is redrawn, so any
    ''' change made in the dialog shows at once.
    ''' </summary>
    Private Sub miFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFicha.Click

        Dranovik1.mBank = mUseBank

        Dim f As New PCFS10_Ficha_Banco
        f.ShowDialog()
        Call xActualizaSaldos()
        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Puts the panel into add mode ("A"), which btnSave_Click uses to append new rows rather than
    ''' overwrite the row at mPointer1.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        Dranovik1.mSubFunction = "A"
        Dranovik1.mBank = mUseBank

        sDate.Text = Today()

        NicePanel1.Show()
        NicePanel1.BringToFront()
        sDate.SetFocus()

    End Sub

    ''' <summary>
    ''' Walks the temporary rows in TmpCdx1 order and stores a running balance in SALDO. Types D, P,
    ''' Z, L and B add VALOR and every other type subtracts it. For example, D 100 then C 30 gives
    ''' SALDO 100 and then 70.
    ''' </summary>
    Public Function xActualizaSaldos()

        'Actualiza saldo em cada movimento no ficheiro Temporário
        Dranovik1.mBalance = 0

        Dim w As Object = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_GoTop()
        Do While Not sx_Eof()
            Dranovik1.mType = sx_GetString("TIPO")
            Dim mValor As Object = sx_GetDouble("VALOR")

            ' InStr also finds multi-letter substrings such as "PZ", and an empty type returns 1,
            ' so a blank TIPO counts as an addition.
            If InStr("DPZLB", Dranovik1.mType) > 0 Then
                Dranovik1.mBalance = Dranovik1.mBalance + mValor
            Else
                Dranovik1.mBalance = Dranovik1.mBalance - mValor
            End If

            sx_PutDouble("SALDO", Dranovik1.mBalance)
            sx_Commit()
            sx_Skip(1)
        Loop
        Call sx_CloseAll()


        'Actualiza Banco
        Dranovik1.mPointer = 0
        ' The final running balance becomes the bank's B_BAL_ACT. If the bank key is not found,
        ' the balance is only kept in Dranovik1.mBalance.
        Call DranovikX.XUSE(Dranovik1.fPCFBAN, "RW")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        sx_Seek(mUseBank)
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("B_BAL_ACT", Dranovik1.mBalance)
            sx_Commit()
        End If

        Call sx_Close()

    End Function

    ''' <summary>
    ''' Like the following handlers, this only arms the grid: it shows a green focus cell and
    ''' records the chosen action in mFunction with mGridActive set.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        'Apaga
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Delete"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        'Modifica

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Modify"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArquivo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Docs"
        Dranovik1.mGridActive = True
    End Sub

    Private Sub miNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Notes"
        Dranovik1.mGridActive = True
    End Sub


    ''' <summary>
    ''' Collects every validation message first and shows them together, so no table is written
    ''' unless all checks pass.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim mMsg As Object = ""

        ' sValor.Text is compared with a number, so the text is converted at run time before the
        ' zero test.
        If sValor.Text = 0 Then mMsg = "Valor não pode ser igual a zero" & vbCrLf

        If Trim(sCheque1.Text) = "" Then mMsg = mMsg & "Nº de Cheque tem de ser introduzido" & vbCrLf

        ' In add mode, any cheque number that already has a key in the payments index is rejected.
        If Dranovik1.mSubFunction = "A" And Trim(sCheque1.Text) <> "" Then

            Call DranovikX.XUSE(Dranovik1.fPCFCBA, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCBA1"))

            sx_Seek(sCheque1.Text)

            If sx_Eof() = 0 Then
                mMsg = mMsg & "Nº de Cheque já existe" & vbCrLf
            End If
            sx_Close()

        End If


        ' In modify mode the duplicate check runs only when the trimmed new cheque is non-empty
        ' and differs from mOldCHEQUE. An unchanged number would otherwise find its own record and
        ' be rejected.
        If Dranovik1.mSubFunction = "M" Then
            Dim mTestCheck1
            If Trim(sCheque1.Text) = "" Then
                If Trim(mOldCHEQUE) = "" Then
                    mTestCheck1 = False
                Else
                    mTestCheck1 = False
                End If

            Else
                If Trim(mOldCHEQUE) = "" Then
                    mTestCheck1 = True
                Else
                    If Trim(sCheque1.Text) = Trim(mOldCHEQUE) Then
                        mTestCheck1 = False
                    Else
                        mTestCheck1 = True
                    End If
                End If
            End If

            If mTestCheck1 = True Then

                Call DranovikX.XUSE(Dranovik1.fPCFCBA, "SHARE")
                sx_SetOrder(sx_TagArea("PCFCBA1"))
                sx_Seek(sCheque1.Text)

                If sx_Eof() = 0 Then
                    mMsg = mMsg & "Novo nº de Cheque já existe" & vbCrLf
                End If
                sx_Close()

            End If


        End If

        If mMsg <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If


        'Save temp file (Grid)
        Dim w As Object = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        ' Add mode appends a new temporary row. Modify mode overwrites the row at mPointer1, which
        ' xLoadEntry read.
        If Dranovik1.mSubFunction = "A" Then
            sx_AppendBlank()
        Else
            sx_Go(Dranovik1.mPointer1)
        End If

        sx_PutString("BANCO", Dranovik1.mBank)
        sx_PutDateString("DATA", sDate.Text)
        sx_PutString("CLIFOR", sPayee.Text)
        sx_PutString("CHEQUE", sCheque1.Text)
        sx_PutString("DESCR", sDescr.Text)
        sx_PutDouble("VALOR", CDbl(sValor.Text))
        sx_PutString("RECIND", "0")
        sx_PutDateString("EXTR_DT", Today.ToShortDateString)
        sx_Commit()

        'Save Payments
        Call DranovikX.XUSE(Dranovik1.fPCFCBA, "RW")

        ' The payment record is positioned the same way: it is appended in add mode, or
        ' mCBAPointer is reused in modify mode.
        If Dranovik1.mSubFunction = "A" Then
            sx_AppendBlank()
        Else
            sx_Go(mCBAPointer)
        End If

        sx_PutString("C_BANK", Dranovik1.mBank)
        sx_PutDateString("C_ENTRY_DT", sDate.Text)
        sx_PutDateString("C_PAY_DT", sDate.Text)
        sx_PutString("C_PAYEE", sPayee.Text)
        sx_PutString("C_DESCR", sDescr.Text)
        sx_PutString("C_CHEQUE", sCheque1.Text)
        sx_PutDouble("C_AMOUNT", CDbl(sValor.Text))
        sx_PutString("C_STATUS", "0")
        sx_PutString("C_MODO", "EUR")
        sx_PutDateString("C_EXTR_DT", Today.ToShortDateString)
        sx_PutString("C_OPER", Dranovik1.mOper)
        sx_Commit()
        ' The record number is read after the commit so a new row's number is known. The temporary
        ' table is still open in area w, so selecting it again lets the same temporary row receive
        ' that number in RECNO.
        mCBAPointer = sx_RecNo()
        Call sx_Close()
        sx_Select(w)
        sx_PutDouble("RECNO", mCBAPointer)
        sx_Commit()
        Call sx_Close()


        ' After an add, the panel stays open with blank fields of fixed widths for the next entry,
        ' and automatic numbering is enabled again. After a modify, the panel closes and balances
        ' and the list are refreshed.
        If Dranovik1.mSubFunction = "A" Then
            MsgBox("Entrada adicionada ao ficheiro", MsgBoxStyle.Information)
            sPayee.Text = Space(8)
            sCheque1.Text = Space(20)
            sDescr.Text = Space(40)
            sValor.Text = 0
            sPayee.SetFocus()
            btnCalc.Enabled = True
        Else
            NicePanel1.Hide()
            Call xActualizaSaldos()
            Call Show_Data()

        End If
    End Sub

    ''' <summary>
    ''' Closes the panel without saving, but still recomputes balances and redraws, which picks up
    ''' any adds already saved in this session.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        NicePanel1.Hide()
        Call xActualizaSaldos()
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Fills the panel from the temporary row at mPointer1. It keeps the trimmed cheque in
    ''' mOldCHEQUE, which btnSave_Click compares against to decide whether to check for duplicates.
    ''' </summary>
    Public Function xLoadEntry()
        'Load från temp

        Dim w As Object = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_Go(Dranovik1.mPointer1)
        sDate.Text = Dranovik4.xx_GetDateString("DATA")
        sPayee.Text = sx_GetString("CLIFOR")
        sCheque1.Text = sx_GetString("CHEQUE")
        sDescr.Text = sx_GetString("DESCR")
        sValor.Text = CStr(sx_GetDouble("VALOR"))
        sx_Close()

        mOldCHEQUE = Trim(sCheque1.Text)

    End Function

    ''' <summary>
    ''' Takes the next cheque number from R_PAGNUM in the first configuration record, locked while
    ''' it is read and rewritten. Characters 1–3 are a prefix and characters 4–8 are a counter.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        'Número de Cheque automático

        DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo())
        Dim mStr As Object = sx_GetString("R_PAGNUM")
        Dim mNum As Object = CInt(Mid(CStr(mStr), 4, 5))
        ' Adding 100001 and dropping the leading digit gives the counter plus one, padded to five
        ' digits. For example, ABC00042 gives 100043, so the result is ABC00043. A counter of
        ' 99999 gives 200000, so the result is 00000.
        Dim mString As Object = Mid(CStr(mStr), 1, 3) + Mid(CStr(100001 + mNum), 2, 5)
        sx_PutString("R_PAGNUM", mString)
        sx_Commit()
        sx_Close()

        sCheque1.Text = mString
        ' Disabled so that only one number is consumed per entry. A save in add mode enables it
        ' again.
        btnCalc.Enabled = False
    End Sub

    ''' <summary>
    ''' Attaches the Portuguese help texts to the three panel buttons.
    ''' </summary>
    Public Function xSetTooltips()

        Dim mCalc1
        Dim mReturn1
        Dim mSave1

        mCalc1 = "Calcula um número de Cheque automático."
        mReturn1 = "Fecha esta janela sem guardar os dados."
        mSave1 = "Guarda os dados no ecrã."


        ToolTip1.SetToolTip(btnCalc, mCalc1)
        ToolTip1.SetToolTip(btnSave, mSave1)
        ToolTip1.SetToolTip(btnReturn, mReturn1)

    End Function

    ''' <summary>
    ''' Swaps the grid view for Panel2.
    ''' </summary>
    Private Sub miClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClose.Click

        Grid1.Hide()
        Panel2.Show()

    End Sub

    ''' <summary>
    ''' Hides all 20 bank name and balance labels and all 9 CC name and balance labels, so only
    ''' labels made visible again afterwards will show.
    ''' </summary>
    Public Function xSetVisibility()

        BkNm1.Visible = False
        BkNm2.Visible = False
        BkNm3.Visible = False
        BkNm4.Visible = False
        BkNm5.Visible = False
        BkNm6.Visible = False
        BkNm7.Visible = False
        BkNm8.Visible = False
        BkNm9.Visible = False
        BkNm10.Visible = False
        BkNm11.Visible = False
        BkNm12.Visible = False
        BkNm13.Visible = False
        BkNm14.Visible = False
        BkNm15.Visible = False
        BkNm16.Visible = False
        BkNm17.Visible = False
        BkNm18.Visible = False
        BkNm19.Visible = False
        BkNm20.Visible = False

        BKBal1.Visible = False
        BKBal2.Visible = False
        BkBal3.Visible = False
        BkBal4.Visible = False
        BkBal5.Visible = False
        BkBal6.Visible = False
        BkBal7.Visible = False
        BKBal8.Visible = False
        BKBal9.Visible = False
        BkBal10.Visible = False
        BkBal11.Visible = False
        BkBal12.Visible = False
        BkBal13.Visible = False
        BkBal14.Visible = False
        BkBal15.Visible = False
        BkBal16.Visible = False
        BkBal17.Visible = False
        BkBal18.Visible = False
        BkBal19.Visible = False
        BkBal20.Visible = False

        CCNm1.Visible = False
        CCNm2.Visible = False
        CCNm3.Visible = False
        CCNm4.Visible = False
        CCNm5.Visible = False
        CCNm6.Visible = False
        CCNm7.Visible = False
        CCNm8.Visible = False
        CCNm9.Visible = False

        CCBal1.Visible = False
        CCBal2.Visible = False
        CCBal3.Visible = False
        CCBal4.Visible = False
        CCBal5.Visible = False
        CCBal6.Visible = False
        CCBal7.Visible = False
        CCBal8.Visible = False
        CCBal9.Visible = False

    End Function

End Class
