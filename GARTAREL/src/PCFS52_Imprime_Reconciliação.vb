''' <summary>
''' Prints every bank transaction that belongs to one reconciliation number for the current bank. On
''' load the form shows the bank's code and name. When the user asks to print, btnPrint_Click checks
''' that the number exists, sets the two temporary file paths and rebuilds the output file with
''' xCriaTempFile. xExtraiDados then copies each matching row from the selection file into that
''' output file, adding a type label and the name of the related party. Finally it sets the report
''' globals and opens CRPrint. Both temp paths must be set before xExtraiDados runs, because it
''' opens them exclusively.
''' </summary>
Public Class PCFS52_Imprime_Reconciliação
    Dim w_file1 As String = ""
    Dim w_file2 As String = ""
    ''' <summary>
    ''' Holds the bank name found on load, or "???" when the code is not found. Used later in the
    ''' report title.
    ''' </summary>
    Dim mBankName As String

    Private Sub PCFS52_Imprime_Reconciliação_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w_swap As Object

        DranovikX.xUse(Dranovik1.fPCFBAN, "SHARE")
        With New Apollo.ApolloAPI()
            .sx_SetOrder(.sx_TagArea("PCFBAN1"))
            .sx_Seek(Dranovik1.mBank)
            ' A nonzero end-of-file after the seek means there is no bank record with code mBank.
            If .sx_Eof() <> 0 Then
                mBankName = "???"
            Else
                w_swap = Trim(.sx_GetString("B_NAME"))
                mBankName = w_swap
            End If
            .sx_Close()
        End With
        sCode.Text = Dranovik1.mBank
        sName.Text = mBankName
        w_swap = "Este mapa imprime todas as transacções bancárias que pertencem a uma determinada Reconciliação." & vbCrLf & vbCrLf
        w_swap = w_swap & "O operador necessita intoduzir o Número de Reconciliação que pretende imprimir."
        Label2.Text = w_swap
        sNumber.Focus()

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Disposing the form closes it without creating or printing anything.
        Me.Dispose()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' A blank number is rejected before any table is opened.
        If Trim(sNumber.Text) = "" Then
            MsgBox("Por favor, entre o número da Reconciliação que pretende imprimir.", MsgBoxStyle.Exclamation)

        Else
            Dim w_swap As Object

            w_swap = DranovikX.xUse(Dranovik1.fPCFCBA, "SHARE")
            With New Apollo.ApolloAPI()
                ' Seeks the typed number, untrimmed, on tag PCFCBA6 only to prove that at least
                ' one transaction exists.
                .sx_SetOrder(.sx_TagArea("PCFCBA6"))
                .sx_Seek(sNumber.Text)
                ' The table is closed before the message and the early exit, so the temp file is
                ' left untouched when nothing matches.
                If .sx_Eof() = True Then
                    .sx_Close()
                    MsgBox("Não existem quaisquer transacções para esse número de Reconciliação." & vbCrLf & "Por favor, use outro número.", MsgBoxStyle.Exclamation)
                    Exit Sub

                End If
                .sx_Close()
            End With


            ' Both paths are base names without an extension. Only w_file2 is rebuilt here;
            ' w_file1 is opened as it is and must already carry tag TmpCdx5.
            w_file1 = Dranovik1.mTempFolder & "T0000BAN"
            w_file2 = Dranovik1.mTempFolder & "T0000S52"

            ' Must run before xExtraiDados, which appends to this file after opening it
            ' exclusively.
            xCriaTempFile(w_file2)

            xExtraiDados()


        End If
    End Sub

    ''' <summary>
    ''' Deletes any old .DBF and .CDX at w_file and creates an empty table. Its field names must
    ''' match the names that xExtraiDados writes; REF is never written there, so it stays blank.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file)

        'Apaga Ficheiro
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")

        With New Apollo.ApolloAPI()
            'Cria Ficheiro Temporario
            Dim w_fieldCount As Integer

            ' Must equal the number of sx_CreateField calls below, which is 16.
            w_fieldCount = 16

            .sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, w_fieldCount)
            .sx_CreateField("BANCO", "C", 8, 0)
            .sx_CreateField("BANK_NM", "C", 40, 0)
            .sx_CreateField("DATA", "D", 8, 0)
            .sx_CreateField("MES", "C", 7, 0)
            .sx_CreateField("RECIND", "C", 1, 0)
            .sx_CreateField("TIPO", "C", 1, 0)
            .sx_CreateField("TIPO_NM", "C", 30, 0)
            .sx_CreateField("DESCR", "C", 40, 0)
            .sx_CreateField("CHEQUE", "C", 20, 0)
            .sx_CreateField("DEBITO", "N", 12, 2)
            .sx_CreateField("CREDITO", "N", 12, 2)
            .sx_CreateField("REF", "C", 40, 0)
            .sx_CreateField("CLIFOR", "C", 8, 0)
            .sx_CreateField("NOME", "C", 40, 0)
            .sx_CreateField("EXTRATO", "C", 8, 0)
            .sx_CreateField("EXTR_DT", "D", 8, 0)

            ' Builds the file from the declared fields. Closing it afterwards lets xExtraiDados
            ' reopen it exclusively.
            .sx_CreateExec()
            .sx_Close()
        End With
    End Function

    ''' <summary>
    ''' Walks the selection file from the first record whose EXTRATO matches the typed number. For
    ''' each row it copies the data into the temp file, then shows a count and launches the report.
    ''' </summary>
    Function xExtraiDados()

        Dim w_swap As Object
        Dim w_company As String

        ' Unlike the load code, this name is not trimmed. It falls back to "?" and is written into
        ' BANK_NM on every row.
        w_swap = DranovikX.xUse(Dranovik1.fPCFBAN, "SHARE")
        With New Apollo.ApolloAPI()
            .sx_SetOrder(.sx_TagArea("PCFBAN1"))
            .sx_Seek(Dranovik1.mBank)
            If Not (.sx_Eof) Then
                w_company = .sx_GetString("B_NAME")
            Else
                w_company = "?"
            End If
            .sx_Close()
        End With

        ' Each progress unit stands for 50 copied rows, so a full bar is 12,500 rows.
        With UltraProgressBar1
            .Visible = True
            .Step = 10
            .Maximum = 0
            .Maximum = 250
        End With

        Dim Hndl1 As Object
        ' Opens the selection file ordered by TmpCdx5 so that the seek below can find the
        ' reconciliation number.
        Hndl1 = Apollo.ApolloAPI.sx_Use(w_file1, "Temp1", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("TmpCdx5"))

        'Abrir ficheiro Temporário
        Dim Hndl2 As Object
        Hndl2 = Apollo.ApolloAPI.sx_Use(w_file2, "Temp2", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)

        Dim w_HndlCli As Object
        Dim w_HndlFor As Object

        ' Each table is opened shared and then ordered on its first tag while it is still the
        ' current area.
        w_HndlCli = DranovikX.xUse(Dranovik1.fNORVALIA, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))
        w_HndlFor = DranovikX.xUse(Dranovik1.fPCFFOR, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFOR1"))

        ' Reselects the selection file, because the supplier table is the current area after the
        ' previous lines.
        Apollo.ApolloAPI.sx_Select(Hndl1)
        Apollo.ApolloAPI.sx_RecCount()
        Apollo.ApolloAPI.sx_Seek(Trim(sNumber.Text))
        Dim x As Integer = 0
        Dim w_total As Integer = 0


        Dim w_Banco As Object
        Dim w_TipoTrans As Object
        Dim w_Data As Object
        Dim w_Descr As Object
        Dim w_Cheque As Object
        Dim w_Valor As Double
        Dim w_Debito As Double
        Dim w_Credito As Double
        Dim w_CliFor As Object
        Dim w_Reconcil As Object
        Dim w_Extracto As Object
        Dim w_Dt_Extracto As Object
        Dim w_Nome As String

        Dim w_mes As String
        Dim w_DtTransacao As Date
        Dim w_count As Object
        Dim w_Qt As Integer
        Dim w_fase As Integer
        ' Stops at the first record whose EXTRATO differs, so only the contiguous run of matches
        ' after the seek is read.
        Do While Trim(Apollo.ApolloAPI.sx_GetString("EXTRATO")) = Trim(sNumber.Text) And _
                Apollo.ApolloAPI.sx_Eof() = 0


            w_TipoTrans = Apollo.ApolloAPI.sx_GetString("TIPO")
            ' Rows of type "B" are skipped, but the cursor still advances at the Skip below.
            If w_TipoTrans <> "B" Then

                w_CliFor = Apollo.ApolloAPI.sx_GetString("CLIFOR")
                w_Reconcil = Apollo.ApolloAPI.sx_GetString("RECIND")
                w_Extracto = Apollo.ApolloAPI.sx_GetString("EXTRATO")
                w_Dt_Extracto = Dranovik4.xx_GetDateString("EXTR_DT")

                ' Overwrites the shared current bank with each row's BANCO. After the loop it
                ' holds the last copied row's bank.
                Dranovik1.mBank = Apollo.ApolloAPI.sx_GetString("BANCO")
                w_Data = CDate(Dranovik4.xx_GetDateString("DATA"))
                w_Descr = Apollo.ApolloAPI.sx_GetString("DESCR")
                w_Cheque = Apollo.ApolloAPI.sx_GetString("CHEQUE")

                ' Types D, P, Z, L and B go to CREDITO; all other types go to DEBITO. For example,
                ' "L" gives credit = VALOR with debit = 0, and "C" gives the reverse.
                If InStr("DPZLB", w_TipoTrans) > 0 Then
                    w_Valor = Apollo.ApolloAPI.sx_GetDouble("VALOR")
                    w_Debito = 0
                Else
                    w_Valor = 0
                    w_Debito = Apollo.ApolloAPI.sx_GetDouble("VALOR")
                End If


                w_Qt = Apollo.ApolloAPI.sx_RecNo()

                ' D, P and Z rows take the name C_NAME from the table opened as w_HndlCli. Every
                ' other type takes F_NAME from the supplier table. The name is blank if the seek
                ' finds nothing.
                If InStr("DPZ", w_TipoTrans) > 0 Then
                    Apollo.ApolloAPI.sx_Select(w_HndlCli)
                    Apollo.ApolloAPI.sx_Seek(w_CliFor)

                    If Not Apollo.ApolloAPI.sx_Eof Then
                        w_Nome = Apollo.ApolloAPI.sx_GetString("C_NAME")
                    Else
                        w_Nome = ""
                    End If

                Else
                    Apollo.ApolloAPI.sx_Select(w_HndlFor)
                    Apollo.ApolloAPI.sx_Seek(w_CliFor)

                    If Not Apollo.ApolloAPI.sx_Eof Then
                        w_Nome = Apollo.ApolloAPI.sx_GetString("F_NAME")
                    Else
                        w_Nome = ""
                    End If

                End If

                ' Switches back to the selection file before the progress update, so the later
                ' Skip moves the right cursor.
                Apollo.ApolloAPI.sx_Select(Hndl1)

                x += 1
                w_total += 1


                ' Every 50 rows the bar moves one unit. When x\50 reaches 250 (x = 12,500), x
                ' resets to 50, the bar resets to 0 and the phase label counts up; the next update
                ' at x = 100 shows 2.
                If x Mod 50 = 0 Then
                    w_count = x \ 50
                    If w_count >= UltraProgressBar1.Maximum Then
                        x = 50
                        w_count = 0
                        w_fase += 1
                        lblFase.Text = "Fase " & w_fase
                        lblFase.Refresh()

                    End If
                    With UltraProgressBar1
                        .Value = w_count
                        .Refresh()
                    End With
                End If

                ' Appends a blank record to the temp file, which is filled field by field below.
                Apollo.ApolloAPI.sx_Select(Hndl2)

                'inserir transação
                Apollo.ApolloAPI.sx_AppendBlank()

                Apollo.ApolloAPI.sx_PutString("BANCO", Dranovik1.mBank)
                Apollo.ApolloAPI.sx_PutString("BANK_NM", w_company)

                Apollo.ApolloAPI.sx_PutDateString("DATA", w_Data)

                ' MES is written as year/month with two digits, so month 3 becomes "/03" and month
                ' 11 stays "/11".
                w_DtTransacao = CDate(w_Data)
                If w_DtTransacao.Month < 10 Then
                    w_mes = CStr(w_DtTransacao.Year) & "/0" & CStr(w_DtTransacao.Month)
                Else
                    w_mes = CStr(w_DtTransacao.Year) & "/" & CStr(w_DtTransacao.Month)
                End If
                Apollo.ApolloAPI.sx_PutString("MES", w_mes)
                Apollo.ApolloAPI.sx_PutString("RECIND", w_Reconcil)
                Apollo.ApolloAPI.sx_PutString("TIPO", w_TipoTrans)

                ' Codes are matched exactly. Any other code is stored as the code followed by "
                ' DESCONHECIDO".
                If w_TipoTrans = "D" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "DEPOSITO - CHEQUE")

                ElseIf w_TipoTrans = "P" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "DEPOSITO - CHEQUE PRE-DATADO")

                ElseIf w_TipoTrans = "L" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "DEPOSITO - LETRA")

                ElseIf w_TipoTrans = "Z" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "TRANSFERENCIA - CREDITO")

                ElseIf w_TipoTrans = "C" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - CHEQUE")

                ElseIf w_TipoTrans = "M" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - MULTIBANCO")

                ElseIf w_TipoTrans = "$" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "LEVANTAMENTO - CASH")

                ElseIf w_TipoTrans = "T" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "TRANSFERENCIA - DEBITO")

                ElseIf w_TipoTrans = "s" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - SERVICOS")

                ElseIf w_TipoTrans = "J" Then
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", "PAGAMENTO - JUROS")

                Else
                    Apollo.ApolloAPI.sx_PutString("TIPO_NM", CStr(w_TipoTrans) & " DESCONHECIDO")
                End If

                Apollo.ApolloAPI.sx_PutString("DESCR", w_Descr)
                Apollo.ApolloAPI.sx_PutString("CHEQUE", w_Cheque)

                ' For each row, exactly one of DEBITO and CREDITO holds VALOR and the other is
                ' zero, as chosen above.
                Apollo.ApolloAPI.sx_PutDouble("DEBITO", w_Debito)
                Apollo.ApolloAPI.sx_PutDouble("CREDITO", w_Valor)

                Apollo.ApolloAPI.sx_PutString("CLIFOR", w_CliFor)
                Apollo.ApolloAPI.sx_PutString("NOME", w_Nome)
                Apollo.ApolloAPI.sx_PutString("EXTRATO", w_Extracto)
                Apollo.ApolloAPI.sx_PutDateString("EXTR_DT", w_Dt_Extracto)

                ' Commits the new record before switching back to the selection file.
                Apollo.ApolloAPI.sx_Commit()

                'volta para ficheiro de seleçcão
                Apollo.ApolloAPI.sx_Select(Hndl1)

            End If

            Apollo.ApolloAPI.sx_Skip(1)

        Loop

        ' Closes every open area, including the temp file, before the report reads it.
        Apollo.ApolloAPI.sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' x may have been reset by phase changes but is never zero once a row is copied. w_total
        ' keeps the true count for the message.
        If x = 0 Then
            MsgBox("Não existem itens para imprimir.", MsgBoxStyle.Critical)
        Else

            MsgBox("Extraiu " & w_total & " itens", MsgBoxStyle.Information)

            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFS52.rpt"
            If Not System.IO.File.Exists(Dranovik1.mReport) Then
                MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Else

                Me.Cursor = Cursors.WaitCursor
                Dranovik1.mPrtFilter = ""

                ' The title uses the name read on load, not the per-row bank written into the
                ' file.
                Dranovik1.mRepName = "Reconciliação Bancária - " & Trim(mBankName)
                Dranovik1.mSubRep = ""
                Dranovik1.mPrtFilter = ""

                Dranovik1.mChangeSeq = True
                Dranovik1.mSelectedSort = ""

                Me.Cursor = Cursors.Default
                ' The form is hidden and CRPrint runs modally, reading the report globals set
                ' above.
                Me.Hide()

                Dim psc As New CRPrint()
                psc = New CRPrint()
                psc.ShowDialog()
                psc.Dispose()
            End If

        End If




    End Function

End Class
