' Builds a bank account statement for the bank held in mBank and hands it to a report. On load the
' form looks up the bank name and defaults the start date to the first day of the previous month.
' Print rebuilds an empty output table. xExtraiDados then walks the movement table in index order,
' keeping a running balance: movements before the start date only feed that balance, while later
' ones are copied out after a single opening-balance row. Apollo calls act on the currently
' selected work area, so each block selects its area before reading or writing.
Imports Apollo.ApolloAPI

Public Class PCFS51_Imprime_Extrato
    Private w_file1 As String = ""
    Private w_file2 As String = ""
    Private mBankName As String

    Private Sub PCFS51_Imprime_Extrato_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFBAN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        ' The seek uses the PCFBAN1 order set above; a nonzero sx_Eof means no match, so the name
        ' falls back to "???".
        sx_Seek(mBank)
        Dim w_aux As Object
        If sx_Eof() <> 0 Then
            mBankName = "???"
        Else
            w_aux = Trim(sx_GetString("B_NAME"))
            mBankName = w_aux
        End If
        sx_Close()
        sCode.Text = mBank
        sName.Text = mBankName

        Dim w_txt = "Este mapa imprime um Extracto de Conta para o Banco correntemente seleccionado." & vbCrLf & vbCrLf
        w_txt += "O operador indicar a data a partir da qual pretende imprimir o Extracto." & vbCrLf & vbCrLf
        Label2.Text = w_txt

        ' DateSerial rolls month 0 back, so in January this yields the first day of December of
        ' the previous year.
        sStart.Value = DateSerial(Today.Year, Today.Month - 1, 1)
        sStart.Focus()
    End Sub
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without extracting anything.
        Me.Dispose()
    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor
        ' w_file1 is opened here but never created, so it must already exist in mTempFolder with
        ' its TmpCdx1 index; only w_file2 is rebuilt on every print.
        w_file1 = mTempFolder & "T0000BAN"
        w_file2 = mTempFolder & "T0000S51"

        xCriaTempFile(w_file2)
        xExtraiDados()
    End Sub

    ''' <summary>
    ''' Removes any previous output table and index, then creates the statement table. The field
    ''' definitions must sit between sx_CreateNew and sx_CreateExec.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file) '' cria os ficheiros temporarios destino
        Dim x_rt
        ' IO.File.Delete raises no error when the file is absent, so the first run needs no
        ' existence check.
        IO.File.Delete(w_file & ".DBF")
        IO.File.Delete(w_file & ".CDX")
        'Copia a estrutura do ficheiro original para fich temporario com estrutura custum
        x_rt = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 16)
        'Cria a estrutura de campos do ficheiro temporario
        sx_CreateField("BANCO", "C", 8, 0)
        sx_CreateField("BANK_NM", "C", 40, 0)
        sx_CreateField("START", "D", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("RECIND", "C", 1, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("TIPO_NM", "C", 30, 0)
        sx_CreateField("DESCR", "C", 40, 0)
        sx_CreateField("CHEQUE", "C", 20, 0)
        ' Numeric fields are 12 wide with 2 decimals; DEBITO, CREDITO and SALDO all use this
        ' shape.
        sx_CreateField("DEBITO", "N", 12, 2)
        sx_CreateField("CREDITO", "N", 12, 2)
        sx_CreateField("SALDO", "N", 12, 2)
        sx_CreateField("CLIFOR", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("EXTRACTO", "C", 8, 0)
        sx_CreateField("EXTR_DT", "D", 8, 0)
        ' Closing after creation releases the table, so xExtraiDados can reopen it with
        ' OPEN_EXCLUSIVE.
        sx_CreateExec()
        sx_Close()
    End Function
    ''' <summary>
    ''' Reads every movement, writes statement rows into the output table, then sets the shared
    ''' report variables and opens CRPrint. The running balance w_tot_wk is correct only because
    ''' records are read in TmpCdx1 order.
    ''' </summary>
    Function xExtraiDados()
        Dim mBank_nm
        Dim w_Do, w_ClientName, w_SupplierName, w_DateString, w_each_account
        Dim w_BankDate, w_Type, w_CliFor, w_Nome
        Dim w_recind, w_descr, w_cheque, w_extr, w_extr_dt, w_debito, w_credito
        Dim w_white = False
        Dim w_bank_wk As Double = 0, w_tot_wk As Double = 0, w_reg_wk As Double = 0
        Dim w_tmp, w_phase

        '' Enhance The Processing Bar
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10 ''necessario para poder dar o valor a maximum
        UltraProgressBar1.Maximum = 0 ''necessario para fazer o refresh da barra.
        ' The bar advances one unit per 50 records, so it fills at 12,500 records and then
        ' restarts for the next phase.
        UltraProgressBar1.Maximum = 250

        ' abre ficheiros necessarios
        XUSE(fPCFBAN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        sx_Seek(mBank)
        If sx_Eof() = 0 Then
            ' Kept untrimmed and written into every row's BANK_NM; the report title later uses the
            ' trimmed mBankName from Load.
            mBank_nm = sx_GetString("B_NAME")
        Else
            mBank_nm = "?"
        End If
        sx_Close()

        w_Do = sx_Use(w_file1, "Temp1", OPEN_EXCLUSIVE, SDEFOX) ''Abre apollo
        sx_SetOrder(sx_TagArea("TmpCdx1")) ''Activa edx
        w_each_account = sx_Use(w_file2, "Temp2", OPEN_EXCLUSIVE, SDEFOX) ''Abre bases temporarias 

        ' XUSE returns the work-area handle that sx_Select uses later to switch to the client
        ' table.
        w_ClientName = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        w_SupplierName = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(w_Do)
        ''Converte data inicio selecionada para string
        w_DateString = Format(sStart.Value, "yyyyMMdd")
        Dim w_tot = sx_RecCount()
        sx_GoTop()
        While sx_Eof() = 0
            w_Type = sx_GetString("TIPO")
            w_BankDate = CDate(xx_GetDateString("DATA"))
            w_CliFor = sx_GetString("CLIFOR")

            w_reg_wk += 1
            ' At record 50 the bar shows 1. At record 12,500 the value would reach 250, the
            ' Maximum, so the counter resets to 50, the bar to 0, and the phase becomes 1; the
            ' next step, at counter 100, shows 2.
            If w_reg_wk Mod 50 = 0 Then '' passo da barra de processamento
                w_tmp = CInt(w_reg_wk / 50)
                If w_tmp >= UltraProgressBar1.Maximum Then
                    w_reg_wk = 50
                    w_tmp = 0
                    w_phase = w_phase + 1
                    lblFase.Text = "Fase " & w_phase
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = w_tmp
                UltraProgressBar1.Refresh()
            End If

            If DTOS(w_BankDate) >= w_DateString Then ''Dentro dos limites
                w_bank_wk += 1

                '' Assume apenas uma conta a abrir posição neste package
                If w_white = False Then ''cria 1a linha s/movimento
                    'abre temporario
                    sx_Select(w_each_account)
                    sx_AppendBlank()
                    sx_PutString("BANCO", mBank)
                    sx_PutString("BANK_NM", mBank_nm)
                    sx_PutDateString("START", sStart.Value)
                    sx_PutDateString("DATA", sStart.Value)
                    sx_PutString("RECIND", "1")
                    sx_PutString("TIPO", "B")
                    sx_PutString("TIPO_NM", "SALDO INICIAL")
                    If w_tot_wk < 0 Then
                        sx_PutDouble("DEBITO", w_tot_wk)
                    Else
                        sx_PutDouble("CREDITO", w_tot_wk)
                    End If
                    sx_PutDouble("SALDO", w_tot_wk)
                    sx_PutString("EXTRACTO", w_extr)
                    sx_PutString("CLIFOR", w_CliFor)
                    sx_PutDateString("EXTR_DT", w_extr_dt)
                    sx_Commit()
                    w_white = True
                    sx_Select(w_Do)
                End If

                '' Saldo geral
                If InStr("DPZLB", w_Type) > 0 Then ''A Deve
                    w_tot_wk += sx_GetDouble("VALOR")
                Else
                    w_tot_wk -= sx_GetDouble("VALOR")
                End If

                '' a) Obtém informacao do Cliente ou Fornecedor
                If InStr("DPZ", w_Type) > 0 Then '' Tipo Cliente
                    sx_Select(w_ClientName)
                    sx_Seek(w_CliFor)
                    If sx_Eof() = 0 Then
                        w_Nome = sx_GetString("C_NAME")
                    Else
                        w_Nome = ""
                    End If
                Else ''  Tipo Fornecedor
                    sx_Select(w_SupplierName)
                    sx_Seek(w_CliFor)
                    If sx_Eof() = 0 Then
                        w_Nome = sx_GetString("F_NAME")
                    Else
                        w_Nome = ""
                    End If
                End If

                '' b) Obtém informação do movimento da mesma base de dados
                sx_Select(w_Do)
                ''Verifica se linha nao eh a primeira que eh saldo inicial. 
                If w_Type <> "B" Then
                    w_recind = sx_GetString("RECIND")
                    w_extr = sx_GetString("EXTRATO")
                    w_extr_dt = xx_GetDateString("EXTR_DT")
                    ' Overwrites the shared mBank with this row's BANCO, so the value used by
                    ' later rows and by later screens follows the data.
                    mBank = sx_GetString("BANCO")
                    w_descr = sx_GetString("DESCR")
                    w_cheque = sx_GetString("CHEQUE")
                    If InStr("DPZLB", w_Type) > 0 Then ''A Deve
                        w_debito = sx_GetDouble("VALOR")
                        w_credito = 0
                    Else
                        w_debito = 0
                        w_credito = sx_GetDouble("VALOR")
                    End If
                    Dim w_reg = sx_RecNo()

                    sx_Select(w_each_account)
                    sx_AppendBlank()
                    sx_PutString("BANCO", mBank)
                    sx_PutString("BANK_NM", mBank_nm)
                    sx_PutDateString("START", sStart.Value)
                    sx_PutDateString("DATA", w_BankDate)
                    sx_PutString("RECIND", w_recind)
                    sx_PutString("TIPO", w_Type)
                    ' The comparison is case-sensitive, so lowercase "s" is services. Any unlisted
                    ' code is written as the code followed by " DESCONHECIDO".
                    If w_Type = "D" Then
                        sx_PutString("TIPO_NM", "DEP - CHEQUE") '' deposito
                    ElseIf w_Type = "P" Then
                        sx_PutString("TIPO_NM", "DEP - PRE-DATADO") '' deposito
                    ElseIf w_Type = "L" Then
                        sx_PutString("TIPO_NM", "DEP - LETRA") '' deposito
                    ElseIf w_Type = "Z" Then
                        sx_PutString("TIPO_NM", "TRANSF - CREDITO") '' deposito
                    ElseIf w_Type = "C" Then
                        sx_PutString("TIPO_NM", "PAG - CHEQUE") '' debito
                    ElseIf w_Type = "M" Then
                        sx_PutString("TIPO_NM", "PAG - MULTIBANCO") '' debito
                    ElseIf w_Type = "$" Then
                        sx_PutString("TIPO_NM", "LEVANT - CASH") '' debito
                    ElseIf w_Type = "T" Then
                        sx_PutString("TIPO_NM", "TRANSF - DEBITO") '' debito
                    ElseIf w_Type = "s" Then
                        sx_PutString("TIPO_NM", "PAG - SERVICOS") '' debito 13/07/2016
                    ElseIf w_Type = "J" Then
                        sx_PutString("TIPO_NM", "PAG - JUROS") '' debito 26/03/2019
                    Else
                        sx_PutString("TIPO_NM", w_Type & " DESCONHECIDO")
                    End If
                    sx_PutString("DESCR", w_descr)
                    sx_PutString("CHEQUE", w_cheque)
                    sx_PutDouble("DEBITO", w_credito)
                    sx_PutDouble("CREDITO", w_debito)
                    sx_PutDouble("SALDO", w_tot_wk)
                    sx_PutString("EXTRACTO", w_extr)
                    sx_PutString("CLIFOR", w_CliFor)
                    sx_PutString("NOME", w_Nome)
                    sx_PutDateString("EXTR_DT", w_extr_dt)
                    sx_Commit()
                    sx_Select(w_Do)
                End If
            Else
                ' Movements before the start date produce no row; they only build up the balance
                ' that the opening row will show.
                If InStr("DPZLB", w_Type) > 0 Then ''A Deve
                    w_tot_wk += sx_GetDouble("VALOR")
                Else
                    w_tot_wk -= sx_GetDouble("VALOR")
                End If
            End If

            ' Every branch reselects w_Do before this point, so the skip always advances the
            ' movement table.
            sx_Skip(1)
        End While

        ' Closing every area releases the exclusive lock on the output table, so the report can
        ' read it.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        [Cursor] = Cursors.Default

        ' With no in-range movements the form stays open, and the output table is left empty.
        If w_bank_wk = 0 Then
            MsgBox("Não existem itens para imprimir.", MsgBoxStyle.Critical)
            Exit Function
        End If

        MsgBox("Extraiu " & w_bank_wk & " itens", MsgBoxStyle.Information)

        ' The report file is looked up in mPath8. It is checked before the shared variables are
        ' set, so a missing file leaves them unchanged.
        mReport = mPath8 & "CR_PCFS51.rpt" ''DranovikReport name
        If IO.File.Exists(mReport) = False Then ''Check for mReport existence
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Function
        End If

        ' These module-level variables are the only channel through which CRPrint learns the title
        ' and options.
        mRepName = "Extracto de Conta - " & Trim(mBankName) ''Used by DranovikPreview and DranovikCrystal
        mSubRep = ""            ''Used by DranovikCrystal to set subrpt names
        mPrtFilter = ""         ''Used by DranovikCrystal for record filtering for subrpts.
        mChangeSeq = False      ''If false Export prints serial number
        mSelectedSort = ""      ''Used by Sort Dialog to reorder mReports
        [Cursor] = Cursors.Default

        Dim w_print As CRPrint = New CRPrint()
        w_print = New CRPrint()
        ' ShowDialog blocks until the print form closes, and only then are both forms disposed.
        w_print.ShowDialog() ''Reports are always modal, deal with result in CRPrint form.
        w_print.Dispose()
        Dispose() ''Close winform

    End Function
End Class
