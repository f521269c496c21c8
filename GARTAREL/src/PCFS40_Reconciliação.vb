' Builds a bank reconciliation screen. On load it recreates a temporary reconciliation table,
' copies bank movements from the T0000BAN work file into it, and lists them by date in a grid.
' Grid edits are written straight back to the temporary row whose record number sits in the grid's
' last column. The add panel appends new, already reconciled rows with RECNO 0. Saving with an
' unused statement number walks the temporary table: RECNO 0 rows are appended to both the cash
' book and the bank work file, while reconciled existing rows update the bank record and, through
' that record's own RECNO, the linked cash-book record.
Imports Apollo.ApolloAPI

Public Class PCFS40_Reconciliação
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Base name of the bank movements work file, without extension, set on load from the temp
    ''' folder; it is the source for extraction and the target for saving.
    ''' </summary>
    Dim w_file1 As String = ""
    ''' <summary>
    ''' Base name of the temporary reconciliation table; xCriaFich rebuilds its .DBF and .CDX, and
    ''' every other method reopens it by this name.
    ''' </summary>
    Dim w_file2 As String = ""
    ''' <summary>
    ''' Holds the entry-type captions for slots 0 to 9; the first character of each caption is the
    ''' type code stored in TIPO.
    ''' </summary>
    Dim aTipos(10) As String

    Private Sub PCFS40_Reconciliação_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----Grid Setup
        Grid2.Rows.Count = 1
        Grid2.Rows.MinSize = 21

        '----Tipo
        sTipo.AllHeaderCaptions = "Tipo de Entrada"
        sTipo.MaxVisible = 10
        ' Captions are padded to equal width; only the leading letter is interpreted later, where
        ' btnSave takes Mid(..., 1, 1).
        aTipos(0) = "D - Depósito em Cheque/Dinheiro     "
        aTipos(1) = "P - Depósito de Cheque pré datado   "
        aTipos(2) = "L - Depósito de Letra               "
        aTipos(3) = "C - Pagamento por meio de cheque    "
        aTipos(4) = "M - Pagamento por Multibanco        "
        aTipos(5) = "$ - Levantamento em dinheiro        "
        aTipos(6) = "T - Transferência Bancária - Débito "
        aTipos(7) = "Z - Transferência Bancária - Crédito"
        aTipos(8) = "S - Pagamento de Serviços           "
        aTipos(9) = "J - Juros Bancários                 "
        For vv As Integer = 0 To 9
            sTipo.AddRow()
            sTipo.ItemText(vv, 0) = aTipos(vv)
        Next vv
        sTipo.Text = aTipos(0)
        sDate.Text = CStr(Today)

        ' Invisibilizar o caledário -------------
        sCalendar.Visible = False
        ' The calculator, add panel and progress gauge start hidden; miAdd shows the panel, and
        ' the gauge is visible only during extraction.
        sCalculator.Visible = False
        NicePanel1.Visible = False
        Gauge2.Visible = False
        '--------------------------------------------------------------------------

        '============== Select Database ===============================
        w_file1 = Dranovik1.mTempFolder & "T0000BAN"
        w_file2 = Dranovik1.mTempFolder & "T0000REC"
        xCriaFich()
        Dim x_N_Name
        Dim x_Name
        Dim x_Bank

        ' Procura Codigo do Banco --------------------------------------------------
        x_Bank = DranovikX.XUSE(Dranovik1.fPCFBAN, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFBAN1"))
        Call sx_Seek(Dranovik1.mBank)
        If sx_Eof() <> 0 Then
            ' Nao existe
        Else
            x_Name = sx_GetString("B_NAME")
            x_N_Name = Trim(x_Name)
        End If
        Call sx_Close()

        sCode.Text = Dranovik1.mBank
        sName.Text = CStr(x_N_Name)
        ' The statement number starts blank, and miSave refuses to save until it is filled in.
        sNumber.Text = Space(8)
        sDate.Text = CStr(Today.ToShortDateString)
        xCriaFich()
        '----------------------------- Extrai Dados------------------------
        xExtraiDados()
        ' Update Screen with selected data
        Show_data()

    End Sub

    ''' <summary>
    ''' Rebuilds the temporary table from scratch: it deletes the old DBF and CDX, creates an
    ''' 11-field table and closes it, then reopens it exclusively to add the two index tags.
    ''' </summary>
    Function xCriaFich()

        '-----------Create file
        Dim w_bank
        Dim w_index

        IO.File.Delete(w_file2 & ".DBF")
        w_index = w_file2 & ".CDX"
        IO.File.Delete(CStr(w_index))

        Call sx_CreateNew(w_file2 & ".DBF", "Tmp", Dranovik1.SDEFOX, 11)
        Call sx_CreateField("BANCO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        Call sx_CreateField("RECIND", "C", 1, 0)
        Call sx_CreateField("TIPO", "C", 1, 0)
        Call sx_CreateField("DESCR", "C", 40, 0)
        Call sx_CreateField("PAYEE", "C", 8, 0)
        Call sx_CreateField("CHEQUE", "C", 20, 0)
        ' DEBITO and CREDITO are 12 wide with 2 decimals; the type code decides which one of them
        ' receives the row's amount.
        Call sx_CreateField("DEBITO", "N", 12, 2)
        Call sx_CreateField("CREDITO", "N", 12, 2)
        Call sx_CreateField("REF", "C", 40, 0)
        ' RECNO holds the record number of the source row in the bank work file, or 0 for rows
        ' added during this session.
        Call sx_CreateField("RECNO", "N", 12, 0)
        Call sx_CreateExec()
        Call sx_Close()
        Call sx_Use(w_file2, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' TmpCdx1 orders by date, with DTOS giving a sortable YYYYMMDD key, and is the order used
        ' for display and saving; TmpCdx2 orders by cheque, then date.
        Call sx_IndexTag(CStr(w_index), "TmpCdx1", "DTOS(DATA)", CShort(w_bank), 0, "")
        Call sx_IndexTag(CStr(w_index), "TmpCdx2", "CHEQUE+DTOS(DATA)", CShort(w_bank), 0, "")
        Call sx_Close()

    End Function


    ''' <summary>
    ''' Copies bank work-file rows into the temporary table in TmpCdx4 order, fills blank
    ''' descriptions from the type code, and splits VALOR into DEBITO or CREDITO. Both tables stay
    ''' open together, and the code switches areas with sx_Select before each read or write, so each
    ''' sx_ call acts on the area selected last.
    ''' </summary>
    Function xExtraiDados()
        Dim x_select1
        Dim x_select2
        Dim x_Count1
        Dim x_Date
        Dim x_Tipo
        Dim x_Desc
        Dim x_Cheque
        Dim x_Debit
        Dim x_Credit
        Dim x_Ref
        Dim x_RecNo

        x_select1 = sx_Use(w_file1, "Temp1", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx4"))
        x_select2 = sx_Use(w_file2, "Temp2", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Reading starts on the source area; the append block below selects the temporary area and
        ' must reselect x_select1 before sx_Skip.
        Call sx_Select(CShort(x_select1))

        Call sx_GoTop()
        x_Count1 = 0
        ' Show progress bar
        Gauge2.Visible = True
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        ' The gauge range runs up to the global record total; the pointer moves every tenth copied
        ' row to limit repaints.
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = Dranovik1.mTotRecs

        While sx_Eof() = 0  ' LOOP START
            x_Tipo = sx_GetString("TIPO")   ' Get Data from File
            ' Rows of type B are skipped and never reach the reconciliation list.
            If x_Tipo <> "B" Then
                Dranovik1.mBank = sx_GetString("BANCO")
                x_Date = xx_GetDateString("DATA")
                x_Desc = sx_GetString("DESCR")
                ' Only blank descriptions are replaced; an unlisted code X yields "X
                ' DESCONHECIDO".
                If Trim(x_Desc) = "" Then
                    If x_Tipo = "D" Then
                        x_Desc = "DEPOSITO - CHEQUE"
                    ElseIf x_Tipo = "P" Then
                        x_Desc = "DEPOSITO - CHEQUE PRE-DATADO"
                    ElseIf x_Tipo = "L" Then
                        x_Desc = "DEPOSITO - LETRA"
                    ElseIf x_Tipo = "Z" Then
                        x_Desc = "TRANSFERENCIA - CREDITO"
                    ElseIf x_Tipo = "C" Then
                        x_Desc = "PAGAMENTO - CHEQUE"
                    ElseIf x_Tipo = "M" Then
                        x_Desc = "PAGAMENTO - MULTIBANCO"
                    ElseIf x_Tipo = "$" Then
                        x_Desc = "LEVANTAMENTO - CASH"
                    ElseIf x_Tipo = "T" Then
                        x_Desc = "TRANSFERENCIA - DEBITO"
                    ElseIf x_Tipo = "S" Then
                        x_Desc = "PAGAMENTO - SERVICOS"
                    ElseIf x_Tipo = "J" Then
                        x_Desc = "PAGAMENTO - JUROS"
                    Else
                        x_Desc = x_Tipo & " DESCONHECIDO"
                    End If
                End If
                x_Cheque = sx_GetString("CHEQUE")
                x_Ref = sx_GetString("REF")
                ' Types D, P, Z, L and B put VALOR in DEBITO and all others put it in CREDITO; for
                ' example, a C row with VALOR 50.00 becomes DEBITO 0, CREDITO 50.00.
                If InStr("DPZLB", x_Tipo) > 0 Then
                    x_Debit = sx_GetDouble("VALOR")
                    x_Credit = 0
                Else
                    x_Debit = 0
                    x_Credit = sx_GetDouble("VALOR")
                End If
                ' The source record number is kept in RECNO so that xSaveRecon can return to this
                ' exact row.
                x_RecNo = sx_RecNo()
                x_Count1 = x_Count1 + 1

                ' Update Progress Graph
                If (x_Count1 Mod 10) = 0 Then
                    Gauge2.LinearGauges("Default").Pointers("Default").Value = x_Count1
                    Gauge2.Refresh()
                End If

                Call sx_Select(CShort(x_select2))
                Call sx_AppendBlank()
                Call sx_PutString("BANCO", Dranovik1.mBank)
                Call sx_PutDateString("DATA", CStr(x_Date))
                ' Every extracted row starts unreconciled.
                Call sx_PutString("RECIND", "0")
                Call sx_PutString("TIPO", x_Tipo)
                Call sx_PutString("DESCR", x_Desc)
                Call sx_PutString("CHEQUE", x_Cheque)
                Call sx_PutString("REF", x_Ref)
                Call sx_PutDouble("DEBITO", x_Debit)
                Call sx_PutDouble("CREDITO", x_Credit)
                Call sx_PutDouble("RECNO", x_RecNo)
                Call sx_Commit()
                Call sx_Select(CShort(x_select1))
            End If
            ' After advancing, the loop also ends at the first record whose RECIND is not "0", so
            ' only the leading run of unreconciled rows in TmpCdx4 order is copied.
            Call sx_Skip(1)

            If sx_GetString("RECIND") <> "0" Then
                Exit While
            End If

        End While

        Call sx_CloseAll()

        ' x_Count1 counts only copied rows; skipped type B rows are not included.
        If x_Count1 = 0 Then
            MsgBox("Não existem itens por reconciliar", MsgBoxStyle.Critical)
        Else
            MsgBox("Extraiu " & x_Count1 & " itens por reconciliar", MsgBoxStyle.Information)
        End If
        ' Hide progress bar
        Gauge2.Visible = False

    End Function

    ''' <summary>
    ''' Reloads the grid from the temporary table in date order, one tab-separated line per record.
    ''' </summary>
    Function Show_data()
        Dim x_select1
        Dim x_Recon
        Dim x_Count As Integer
        Dim w_line As String

        Grid2.Rows.Count = 1
        x_select1 = sx_Use(w_file2, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))

        Call sx_GoTop()
        While sx_Eof() = 0
            If sx_GetString("RECIND") = "0" Then
                x_Recon = False
            Else
                x_Recon = True
            End If
            ''
            w_line = Chr(9)
            ' The leading tab leaves column 0 empty, so fields start at column 1: date, reconciled
            ' flag, type, description, cheque, debit, credit, reference and record number.
            w_line = w_line & xx_GetDateString("DATA") & Chr(9)
            ' RECIND "0" shows as False and any other value as True; AfterEdit maps the checkbox
            ' back to "1" or "0".
            w_line = w_line & x_Recon & Chr(9)
            w_line = w_line & sx_GetString("TIPO") & Chr(9)
            w_line = w_line & sx_GetString("DESCR") & Chr(9)
            w_line = w_line & sx_GetString("CHEQUE") & Chr(9)
            w_line = w_line & Format(sx_GetDouble("DEBITO"), "##,###,###.##") & Chr(9)
            w_line = w_line & Format(sx_GetDouble("CREDITO"), "##,###,###.##") & Chr(9)

            w_line = w_line & sx_GetString("REF") & Chr(9)
            ' The last column carries the temporary record number; AfterEdit and xDecideWhatToDo
            ' read it through Cols.Count - 1 to find the row on file.
            w_line = w_line & sx_RecNo()

            Grid2.AddItem(w_line)
            Call sx_Skip(1)
            '
            x_Count = x_Count + 1
        End While

        Call sx_CloseAll()
        '----- Set Focus for Help Navigation via Keyboard
        Grid2.Focus()

    End Function

    ''' <summary>
    ''' Stores the picker value as cell UserData for the date column (1) and the amount columns (6
    ''' and 7).
    ''' </summary>
    Private Sub Grid2_LeaveEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid2.LeaveEdit

        ''Get the picked-up date out and store it as UserData on the current cell
        If e.Col = 1 Then
            Grid2.SetUserData(e.Row, 1, sCalendar.Value)
        ElseIf e.Col = 6 Then
            Grid2.SetUserData(e.Row, 6, sCalculator.Value)
        ElseIf e.Col = 7 Then
            Grid2.SetUserData(e.Row, 7, sCalculator.Value)
        End If

        Grid2.Refresh()

    End Sub

    ''' <summary>
    ''' Writes one edited cell back to the temporary record named in the row's last column; columns
    ''' 3 and 9 have no branch, so edits there are not written to file.
    ''' </summary>
    Private Sub Grid2_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid2.AfterEdit

        Dim x_select As Integer
        Dim x_Data

        '----------------------Update char in  Grid on File
        Dranovik1.mPointer1 = Grid2.GetData(e.Row, Grid2.Cols.Count - 1)
        x_select = sx_Use(w_file2, "Temp", x_select, Dranovik1.SDEFOX)
        Call sx_Go(CInt(Dranovik1.mPointer1))
        ' The record is locked before the field is written and committed.
        Call sx_Rlock(sx_RecNo())

        If e.Col = 1 Then
            x_Data = Grid2.GetData(e.Row, e.Col)
            Call sx_PutDateString("DATA", CStr(x_Data))
        ElseIf e.Col = 2 Then
            Dim x_data1 = Grid2.GetData(e.Row, e.Col)
            ' A checked box becomes RECIND "1", which makes xSaveRecon update this entry.
            If x_data1 = True Then
                Call sx_PutString("RECIND", "1")
            Else
                Call sx_PutString("RECIND", "0")
            End If
        ElseIf e.Col = 4 Then
            Dim x_Data4 = Grid2.GetData(e.Row, e.Col)
            Call sx_PutString("DESCR", x_Data4)
        ElseIf e.Col = 5 Then
            Dim x_Data5 = Grid2.GetData(e.Row, e.Col)
            Call sx_PutString("CHEQUE", x_Data5)
        ElseIf e.Col = 6 Then
            Dim x_Data5 = Grid2.GetData(e.Row, e.Col)
            Call sx_PutDouble("DEBITO", x_Data5)
        ElseIf e.Col = 7 Then
            Dim x_Data5 = Grid2.GetData(e.Row, e.Col)
            Call sx_PutDouble("CREDITO", x_Data5)
        ElseIf e.Col = 8 Then
            Dim x_Data6 = Grid2.GetData(e.Row, e.Col)
            Call sx_PutString("REF", x_Data6)
        End If

        Call sx_Commit()
        Call sx_Close()
        '--------------------------------End----------------------

    End Sub


    ''' <summary>
    ''' Posts the reconciliation by walking the temporary table in date order, with the bank work
    ''' file and the cash book open alongside it. Rows with RECNO 0 are new and are appended to both
    ''' files. Rows that have a source record and RECIND "1" update that source row and its linked
    ''' cash-book row, and all other rows are left as they are.
    ''' </summary>
    Function xSaveRecon()

        Dim x_select
        Dim x_Chain
        Dim x_Count As Integer
        Dim x_Upd As Integer
        Dim x_Recon As String
        Dim x_Tipo As String
        Dim x_Date
        Dim x_Desc As String
        Dim x_Payee As String
        Dim x_Cheque As String
        Dim x_Debit
        Dim x_Credit
        Dim x_Ref As String
        Dim x_RecNo
        Dim x_select1
        Dim x_Value
        Dim x_Recno1

        x_Count = 0
        x_Upd = 0
        '
        '=========== OPEN TEMPORARY FILE ======================
        x_select = sx_Use(w_file2, "Temp2", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        '
        '=========== SELECT DATABASE ===============================
        x_select1 = sx_Use(w_file1, "Temp1", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        '=========== OPEN CASH BOOK FILE ======================
        x_Chain = DranovikX.XUSE(Dranovik1.fPCFCBA, "RW")
        '=============== Select Temporary File ==============================
        Call sx_Select(CShort(x_select))
        Call sx_GoTop()
        Do While sx_Eof() = 0  ' LOOP START
            x_Recon = sx_GetString("RECIND")
            Dranovik1.mBank = sx_GetString("BANCO")
            x_Tipo = sx_GetString("TIPO")
            x_Date = xx_GetDateString("DATA")
            x_Desc = sx_GetString("DESCR")
            x_Payee = sx_GetString("PAYEE")
            x_Cheque = sx_GetString("CHEQUE")
            x_Debit = sx_GetDouble("DEBITO")
            x_Credit = sx_GetDouble("CREDITO")
            x_Ref = sx_GetString("REF")
            x_RecNo = sx_GetDouble("RECNO")
            '
            If InStr("DPZLB", x_Tipo) > 0 Then
                x_Value = x_Debit
            Else
                x_Value = x_Credit
            End If
            Call sx_Select(CShort(x_select1))

            If x_RecNo = 0 Then
                '=== Add Entry ==============================================================
                '==== Save Transaction to PCFCBA - File 4 =============================
                x_Count = x_Count + 1

                ' The cash-book row is written first so that its record number can be stored in
                ' the new bank row's RECNO, which links the two.
                Call sx_Select(CShort(x_Chain))
                Call sx_AppendBlank()
                Call sx_PutString("C_BANK", Dranovik1.mBank)
                Call sx_PutString("C_TYPE", x_Tipo)
                Call sx_PutDateString("C_ENTRY_DT", CStr(x_Date))
                Call sx_PutDateString("C_PAY_DT", CStr(x_Date))
                Call sx_PutString("C_PAYEE", x_Payee)
                Call sx_PutString("C_DESCR", x_Desc)
                Call sx_PutString("C_CHEQUE", x_Cheque)
                Call sx_PutDouble("C_AMOUNT", x_Value)
                Call sx_PutString("C_STATUS", x_Recon)
                Call sx_PutString("C_MODO", "EUR")
                ' Only reconciled rows receive the statement number and date from the header
                ' fields.
                If x_Recon = "1" Then
                    Call sx_PutString("C_EXTRATO", sNumber.Text)
                    Call sx_PutDateString("C_EXTR_DT", sDate.Text)
                End If
                Call sx_PutString("C_OPER", Dranovik1.mOper)
                x_Recno1 = sx_RecNo()
                Call sx_Commit()
                ''
                ''==== Add Transaction to PCFBAN -File2 =============================
                ''
                Call sx_Select(CShort(x_select1))
                Call sx_AppendBlank()
                Call sx_PutString("BANCO", Dranovik1.mBank)
                Call sx_PutString("TIPO", CStr(x_Tipo))
                Call sx_PutDateString("DATA", CStr(x_Date))
                Call sx_PutString("DESCR", CStr(x_Desc))
                Call sx_PutString("CLIFOR", x_Payee)
                Call sx_PutString("CHEQUE", x_Cheque)
                Call sx_PutString("REF", CStr(x_Ref))
                Call sx_PutString("RECIND", CStr(x_Recon))
                Call sx_PutDouble("VALOR", x_Value)
                If x_Recon = "1" Then
                    Call sx_PutString("EXTRATO", sNumber.Text)
                    Call sx_PutDateString("EXTR_DT", sDate.Text)
                End If
                Call sx_PutDouble("RECNO", x_Recno1)
                Call sx_Commit()
                ''
            ElseIf x_Recon = "1" Then
                ''
                'Modify Entry
                '
                x_Upd = x_Upd + 1
                Call sx_Select(CShort(x_select1))
                ' x_RecNo is the bank work-file record captured at extraction time.
                Call sx_Go(CInt(x_RecNo))
                'Update Files
                Call sx_PutString("RECIND", x_Recon)
                Call sx_PutDouble("VALOR", x_Value)
                Call sx_PutString("EXTRATO", sNumber.Text)
                Call sx_PutDateString("EXTR_DT", sDate.Text)
                ' The bank row's own RECNO points to its cash-book record, which is updated next
                ' with the same status and statement data.
                Dim x_ExRecNo = sx_GetDouble("RECNO")
                Call sx_Commit()
                ''
                Call sx_Select(CShort(x_Chain))
                Call sx_Go(CInt(x_ExRecNo))

                Call sx_PutString("C_STATUS", x_Recon)
                Call sx_PutString("C_EXTRATO", sNumber.Text)
                Call sx_PutDateString("C_EXTR_DT", sDate.Text)
                Call sx_Commit()
            End If
            ''
            Call sx_Select(CShort(x_select))
            ' The temporary area is reselected before skipping, because the branches above leave
            ' another area selected.
            Call sx_Skip(1)

        Loop

        Call sx_CloseAll()
        '-----------x_Display Total Output
        MsgBox("Reconciliou " & x_Upd + x_Count & " itens", MsgBoxStyle.Information)
        '----Done

    End Function

    ''' <summary>
    ''' Saving requires a statement number that does not already appear under cash-book tag PCFCBA6;
    ''' on success the posting runs and the form is disposed.
    ''' </summary>
    Private Sub miSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miSave.Click
        Dim x_Chain
        ' First lets check if we can Save the Data recived from the user
        If Trim(sNumber.Text) = "" Then
            MsgBox("Por favor, entre primeiro o número de Reconciliação", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '=========== OPEN CASH BOOK FILE ======================
        x_Chain = DranovikX.XUSE(Dranovik1.fPCFCBA, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFCBA6"))
        Call sx_Seek(sNumber.Text)
        ' A hit, meaning not at EOF, shows that the number is already taken.
        If sx_Eof() = 0 Then
            Call sx_Close()
            MsgBox("Esse número de Reconciliação já foi utilizado." & vbCrLf & "Por favor, use outro número.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Call sx_Close()
        Call xSaveRecon()
        Me.Dispose()

    End Sub

    Private Sub miCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miCancel.Click
        Me.Dispose()
    End Sub

    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrint.Click
        MsgBox("Imprime reconciliação - ainda não está implementado")
    End Sub


    Private Sub miAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAdd.Click

        ' This Section (Add) will work as follows:
        ' User call's a new form where the addition information is placed.
        ' Here we will trap some data mostly related with the information on the Bank statment
        ' This way we don't have to trap the Bank entries on the Reconciliation File
        ' But on the other way the user has no control over the information present on the bank statment
        ' When the user press save, the new data will be added to the PCFBAN-File
        ' The New Data will assume RECIND = 1 and as such will be updated on the Bank-File

        NicePanel1.Show()
        '--- Por omissão, apresentar dados do utilizador/sistema
        sDate1.Text = CStr(Today())
        ' Fields are pre-filled with spaces to their field widths of 8, 20 and 40.
        sPayee.Text = Space(8)
        sCheque1.Text = Space(20)
        sDescr.Text = Space(40)
        sValor.Text = CStr(0)
    End Sub

    ''' <summary>
    ''' Validates the add panel, then appends one row to the temporary table as already reconciled
    ''' with RECNO 0, which marks it as new for xSaveRecon and deletable in xDecideWhatToDo.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Check for invalid/missing data
        Dim w_msg As String
        Dim x_Chain
        Dim x_Type
        Dim x_select As Integer

        w_msg = ""
        ' Errors accumulate in w_msg so that every problem appears in a single message.
        If sValor.Text = 0 Then
            w_msg = "Valor não pode ser igual a zero" & vbCrLf
        End If

        If Trim(sCheque1.Text) = "" Then
            w_msg = w_msg & "Nº de Cheque tem de ser introduzido" & vbCrLf
        Else
            '============== OPEN CASH BOOK DATABASE ============================
            ' **** Verificar unicidade do cheque
            x_Chain = DranovikX.XUSE(Dranovik1.fPCFCBA, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFCBA1"))
            ' Cheque uniqueness is checked against the cash book through tag PCFCBA1.
            Call sx_Seek(sCheque1.Text)
            If sx_Eof() = 0 Then
                w_msg = w_msg & "Nº de Cheque já existe" & vbCrLf
            End If
            Call sx_Close()
        End If
        ' -------------Return error or save data----------------------------

        If w_msg <> "" Then
            MsgBox(w_msg, MsgBoxStyle.Critical)
        Else
            ' The type code is the first character of the chosen caption, and it decides whether
            ' the value goes to DEBITO or CREDITO.
            x_Type = Mid(sTipo.EditText, 1, 1)

            '-------------- Lets Save the data------------------------------------
            x_select = sx_Use(w_file2, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
            Call sx_AppendBlank()
            Call sx_PutString("BANCO", Dranovik1.mBank)
            Call sx_PutString("TIPO", sTipo.EditText)
            Call sx_PutDateString("DATA", sDate1.Text)
            Call sx_PutString("PAYEE", sPayee.Text)
            Call sx_PutString("CHEQUE", sCheque1.Text)
            Call sx_PutString("DESCR", sDescr.Text)
            If InStr("DPZLB", x_Type) > 0 Then
                Call sx_PutDouble("DEBITO", sValor.Text)
            Else
                Call sx_PutDouble("CREDITO", sValor.Text)
            End If
            Call sx_PutString("RECIND", "1")
            Call sx_PutDateString("EXTR_DT", Today().ToShortDateString)
            ' RECNO 0 is what xSaveRecon treats as a new entry.
            Call sx_PutDouble("RECNO", 0)
            Call sx_Commit()
            Call sx_Close()

            '------------Update Visualization ----------------
            Show_data()

            ' Hide Panel Info
            NicePanel1.Hide()

        End If

    End Sub


    ''' <summary>
    ''' Only arms delete mode and the grid selection styling; the removal itself happens on the next
    ''' double-click through xDecideWhatToDo.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDelete.Click
        '====== This removes the highligt on the selected line according to the most recent ================
        '=== pointer selected by the user ===

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mFunction = "Delete"
        Dranovik1.mGridActive = True   '----- Grid active

    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        NicePanel1.Hide()
    End Sub


    ''' <summary>
    ''' Draws the next payment number from the configuration record: the record is locked, R_PAGNUM
    ''' is incremented and written back, and the new value fills the cheque field. The first three
    ''' characters are kept and characters 4 to 8 are the counter; for example, ABC00041 gives
    ''' 100001 + 41 = 100042, Mid from position 2 gives 00042, and the result is ABC00042.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Dim x_Chain
        Dim x_Pag_num As String
        Dim x_Temp
        Dim x_New_Pag_Num
        '
        '===== Get next check number=======
        '
        x_Chain = DranovikX.XUSE(Dranovik1.fPCFCNF, "RW")
        Call sx_GoTop()
        Call sx_Rlock(sx_RecNo())
        x_Pag_num = sx_GetString("R_PAGNUM")
        x_Temp = CInt(Mid(x_Pag_num, 4, 5))
        x_New_Pag_Num = Mid(x_Pag_num, 1, 3) & Mid(CStr(100001 + x_Temp), 2, 5)
        Call sx_PutString("R_PAGNUM", x_New_Pag_Num)
        Call sx_Commit()
        Call sx_Close()
        sCheque1.Text = x_New_Pag_Num
        ' The button is disabled so that further clicks cannot draw more numbers.
        btnCalc.Enabled = False
    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        '---- Update/Delete Record
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Acts on the double-clicked row only when miDelete has armed the grid. It reads the row's
    ''' temporary record number, refuses rows that came from the bank file (RECNO not 0), and in
    ''' Delete mode removes the record.
    ''' </summary>
    Private Function xDecideWhatToDo()
        Dim x_select3
        Dim x_Flag As Boolean
        Dim x_RecNo

        If Dranovik1.mGridActive Then
            Dranovik1.mPointer1 = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Grid2.ShowCursor = False
            x_Flag = False
            '
            '=========== OPEN TEMPORARY FILE ======================
            x_select3 = sx_Use(w_file2, "Temp2", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
            ' An empty table is reported, and nothing else runs.
            If sx_Bof() And sx_Eof() Then
                Call sx_Close()
                MsgBox(Dranovik1.xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If
            Call sx_Go(CInt(Dranovik1.mPointer1))
            x_RecNo = sx_GetDouble("RECNO")
            Call sx_Close()
            '
            If x_RecNo <> 0 Then
                MsgBox("Só pode apagar entradas criadas durante esta Reconciliação", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' What are we doing?
            If Dranovik1.mFunction = "Delete" Then
                x_select3 = sx_Use(w_file2, "Temp2", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
                Call sx_Go(CInt(Dranovik1.mPointer1))
                Call sx_Delete()
                ' Pack renumbers the remaining records, so the grid is reloaded afterwards to
                ' refresh the record numbers in its last column.
                Call sx_Pack()
                Call sx_Close()
                x_Flag = True
            End If
            If x_Flag Then
                Show_data()
            End If
        End If
    End Function

End Class
