' Builds a report of supplier documents over a date range. On load the supplier combo is filled
' from PCFFOR and defaults are set. Printing then rebuilds a temporary DBF with a CDX index, fills
' it with matching rows from PCFENT, and opens CRPrint for CR_PCF250.rpt. The combo width doubles
' as its mode: narrow lists codes, wide lists names, and xPosForn turns a chosen name back into a
' code. btnPrint_Click sets the w_file field before xCriaTempFile and xExtraiDados use it, and
' lCancel links the cancel button, the extraction loop and the print step.
Imports System.IO
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI

Public Class PCFMAP_250_Documentos_Fornecedor

    'Medidas para o tamanhho do controlo
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 266
    Dim mTop1 As Integer = 24
    Dim mLef As Integer = 240
    Dim mRig As Integer = 408

    ''' <summary>
    ''' The temporary file's path without an extension, set in btnPrint_Click. xExtraiDados opens it
    ''' through this field, so it must be set first.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set by the cancel button and by the no-transactions path. btnPrint_Click reads it after
    ''' extraction to decide whether to show the report.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_250_Documentos_Fornecedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Preenche Clientes
        sFornCode.Items.Clear()
        ' The supplier table is opened shared and read in PCFFOR1 order, so the combo lists
        ' F_SUPPLIER codes in that tag's order.
        XUSE(fPCFFOR, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFOR1"))
        Call sx_GoTop()
        Do Until sx_Eof()
            sFornCode.Items.Add(sx_GetString("F_SUPPLIER"))
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        sFornCode.Width = mWid1

        'Preenchimento de valores previsionais
        sInv.Checked = True
        sGR.Checked = True
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = False
        ' The range defaults to the first of January of the current year through today.
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        sDateTo.Value = Today

        'Esconde progress bar
        lExtract.Visible = False
        UltraProgressBar1.Visible = False

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Disabled during extraction. It is re-enabled only on the paths that return to this form:
        ' no transactions found, or a missing report file.
        btnPrint.Enabled = False

        sFornCode.Width = mWid1

        'Ficheiro Host
        w_file = mTempFolder & "T0000250"

        'Cria um ficheiro temporário com os dados da listagem
        Call xCriaTempFile(w_file)

        'Extrai dados ja
        lCancel = False
        ' lCancel is reset first so that a value left from an earlier run cannot skip the report.
        Call xExtraiDados()

        ' An extraction that stops on "no transactions" sets lCancel, so the report is not opened.
        If lCancel = False Then

            ' The report path, title and options are left in shared variables before the print
            ' form is shown.
            mReport = mPath8 & "CR_PCF250.rpt"
            mRepName = "Documentos de Fornecedores entre " & sDateFrom.Text & " e " & sDateTo.Text
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSelectedSort = ""

            ' Corre o Report
            Cursor = Cursors.Default
            ' Checked before hiding the form, so a missing report leaves the user on this screen
            ' with Print usable again.
            If My.Computer.FileSystem.FileExists(mReport) = False Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                btnPrint.Enabled = True
                Exit Sub
            End If
            Me.Hide()
            Dim f As New CRPrint
            Dim fprt As New CRPrint
            fprt.ShowDialog()
            fprt.Dispose()
            f.Dispose()

        End If

    End Sub

    'Cancel
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The extraction loop calls DoEvents and then tests lCancel, so a click during extraction
        ' stops it on the next record.
        lCancel = True
        Me.Dispose()
    End Sub

    'Mostra campo de segunda descriçaõ para o Forn
    Public Function xPosForn()

        ' Returns the combo to code mode. The typed text is padded or cut to 35 characters, sought
        ' in PCFFOR2 order, and replaced by F_SUPPLIER of the record found. For example, a name
        ' typed as "ABC" is sought as "ABC" followed by 32 spaces.
        FornControl.Location = New Drawing.Point(mLef, mTop1)
        sFornCode.Width = mWid1

        'Preenche 2ª descrição a partir do código
        Dim w_code As String = sFornCode.Text
        XUSE(fPCFFOR, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFOR2"))
        Call sx_Seek(VB.Mid(w_code & Space(35), 1, 35))
        Dim w_showname As Object = sx_GetString("F_SUPPLIER")
        Call sx_Close()
        sFornCode.Text = w_showname
        sFornCode.Refresh()

    End Function

    'Cria um ficheiro de trabalho para o Reporting Services
    Public Function xCriaTempFile(ByRef w_file As String)

        'Apaga o ficheiro de trabalho caso já exista
        File.Delete(w_file & ".DBF")
        ' Both the DBF and its CDX are deleted so that sx_CreateNew starts clean and no index from
        ' an earlier run remains.
        Dim w_cdx_file As String = w_file & ".CDX"
        File.Delete(w_cdx_file)

        'Cria uma temporária com os dados da listagem
        Dim w_area As Object = Nothing
        ' Matches the 17 sx_CreateField calls below.
        Dim w_NumFields As Integer = 17
        Dim w_Ret As Object = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_NumFields)

        'Campos da Temporária
        Call sx_CreateField("TIPO", "C", 1, 0)
        Call sx_CreateField("FORN", "C", 8, 0)
        Call sx_CreateField("NOME", "C", 40, 0)
        Call sx_CreateField("NUMERO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        Call sx_CreateField("SCHED_DT", "D", 8, 0)
        Call sx_CreateField("MES", "C", 7, 0)
        Call sx_CreateField("MOEDA", "C", 3, 0)
        Call sx_CreateField("CAMBIO", "N", 10, 5)
        Call sx_CreateField("STOCK_TP", "C", 1, 0)
        Call sx_CreateField("VALOR", "N", 12, 2)
        Call sx_CreateField("PESO", "N", 12, 2)
        Call sx_CreateField("IVA", "N", 12, 2)
        Call sx_CreateField("CUSTO", "N", 12, 2)
        Call sx_CreateField("CLASSE", "C", 1, 0)
        Call sx_CreateField("CONTA", "C", 5, 0)
        Call sx_CreateField("LOGO", "C", 30, 0)

        'Cria o ficheiro
        Call sx_CreateExec()
        Call sx_Close()

        'Abre o ficheiro para criação de indices
        w_area = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        'Indice secundario DFH
        w_Ret = sx_IndexTag(w_cdx_file, "TmpCdx1", "FORN+DTOS(DATA)")
        Call sx_Close()

    End Function

    'Extrai os dados todos para um ficheiro temporario
    Public Function xExtraiDados()

        'Datas Preliminares
        Dim w_dateFrom As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_dateTo As String = Format(sDateTo.Value, "yyyyMMdd")

        'Cria text com tipos de Documentos
        Dim w_types As Object = ""
        ' Each ticked box adds one letter, and InStr later tests F_TYPE against this string. The
        ' defaults give "FGCD$", and with no box ticked the string is empty, so no typed document
        ' passes.
        If sInv.Checked = True Then
            w_types = "F"
        End If
        If sGR.Checked = True Then
            w_types = w_types & "G"
        End If
        If sNC.Checked = True Then
            w_types = w_types & "C"
        End If
        If sND.Checked = True Then
            w_types = w_types & "D"
        End If
        If sVD.Checked = True Then
            w_types = w_types & "$"
        End If
        If sGT.Checked = True Then
            w_types = w_types & "T"
        End If

        Dim w_PCFENT As Object

        w_PCFENT = XUSE(fPCFENT, "SHARE")
        ' PCFENT3 is searched with a yyyyMMdd string, and the loop relies on its records coming in
        ' invoice-date order.
        Call sx_SetOrder(sx_TagArea("PCFENT3"))

        'Selecciona a partir do primeiro Schedule
        Dim w_seek As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' The full record count of the table, used only to scale the progress bar.
        Dim w_reccount As Object = sx_RecCount()
        ' With soft seek on, a seek that misses lands on the next higher key. Eof is therefore
        ' reached only when no key is at or after the From date. Soft seek is switched off again
        ' so later seeks are exact.
        Call sx_SetSoftSeek(-1)
        Call sx_Seek(w_seek)
        Call sx_SetSoftSeek(0)
        ' This API returns -1 for true and 0 for false, as the other Eof tests here show.
        If sx_Eof() = -1 Then
            MsgBox("Não existem transacções para essa data")
            Call sx_Close()
            lCancel = True
            btnPrint.Enabled = True
            Exit Function
        End If
        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        'Selecção de Clientes
        Dim w_FOR As Object
        w_FOR = XUSE(fPCFFOR, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFOR1"))

        'Usa o ficheiro temporário
        Dim tra As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' The entries area must be the selected one when the loop starts reading fields and
        ' skipping.
        Call sx_Select(w_PCFENT)

        'Inicializa progressbar
        Dim w_dots As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar moves one step every 50 records. For example, 10,000 records give a maximum of
        ' 200, and after 500 records the value is 10.
        UltraProgressBar1.Maximum = w_reccount / 50

        'Percorre e selects os registos todos de todos os clientes
        Do Until sx_Eof()

            'Verifica ciclo
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            'Mostra progresso
            w_dots += 1
            If w_dots Mod 50 = 0 Then
                UltraProgressBar1.Value = w_dots / 50
                UltraProgressBar1.Refresh()
            End If

            'Cliente/Numero/Tipo
            Dim w_forn = sx_GetString("F_CLIENT")
            mNumber = sx_GetString("F_NUMBER")
            mDocTp = sx_GetString("F_TYPE")

            'Data Schedule
            Dim w_schedtd_dt As Date
            ' A date field whose first character is blank is treated as empty and replaced by
            ' xNodate.
            If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                w_schedtd_dt = xNodate
            Else
                w_schedtd_dt = xx_GetDateString("F_INV_DT")
            End If

            'Data Entrada Stock
            Dim w_GR As Object = sx_GetString("F_GUIA")
            Dim w_stock_dt As Object
            If Mid(sx_GetString("F_STOCK_DT"), 1, 1) = Space(1) Then
                w_stock_dt = xNodate
            Else
                w_stock_dt = CDate(xx_GetDateString("F_STOCK_DT"))
            End If

            'Nome
            Dim w_name = sx_GetString("F_NAME")

            'Data Pagamento
            Dim w_PayDate As Object
            If Mid(sx_GetString("F_SCHED_DT"), 1, 1) = Space(1) Then
                w_PayDate = xNodate
            Else
                w_PayDate = CDate(xx_GetDateString("F_SCHED_DT"))
            End If

            'Valor e Iva
            Dim w_Liq As Object = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")
            Dim w_IVA As Object = sx_GetDouble("F_IVA")
            Dim w_quant As Object

            'Moeda
            Dim W_Moeda As Object = sx_GetString("F_MOEDA")
            mCambio = sx_GetDouble("F_CAMBIO")
            If W_Moeda <> "EUR" Then
                w_Liq = Round(w_Liq / mCambio, 2)
                w_IVA = Round(w_IVA / mCambio, 2)
            End If

            'Guia?
            Dim w_GuiaTp As Object = sx_GetString("F_STOCK_TP")

            'Custo Associado
            Dim w_custo As Object = sx_GetDouble("F_TRANSP") + sx_GetDouble("F_DIREITOS") + sx_GetDouble("F_DIVERSOS")

            'Class e conta
            Dim w_class As Object = sx_GetString("F_CLASS")

            mConta = sx_GetString("F_CONTA")

            'Cria Histórico
            If mDocTp = "C" Then
                w_Liq = w_Liq * -1
                w_IVA = w_IVA * -1
                w_quant = w_quant * -1
            End If

            'Tipos de documentos a exportar
            Dim SelectINV As Object = True

            'Clientes
            If sFornCode.Text <> "" Then
                If w_forn <> Mid(sFornCode.Text & Space(8), 1, 8) Then
                    SelectINV = False
                End If
            End If

            'Tipo Documentos
            If InStr(w_types, mDocTp) <= 0 Then
                SelectINV = False
            End If
            ' Only the upper bound is tested here, because the soft seek already started the scan
            ' at the From date.
            If w_schedtd_dt > CDate(sDateTo.Value) Then
                SelectINV = False
            End If

            'Procura Forn
            Call sx_Select(w_FOR)
            Call sx_Seek(w_forn)
            If sx_Eof() = 0 Then
                Dim w_activity = Trim(sx_GetString("F_TYPE"))
            Else
            End If

            'Se estiver a seleccionar, insere em temp
            If SelectINV = True Then

                'Insere entrada na nova temporáriaCpar
                Call sx_Select(tra)
                ' A blank record is appended, and the following puts fill that new record in the
                ' temporary file.
                Call sx_AppendBlank()
                Call sx_PutString("TIPO", mDocTp)
                Call sx_PutString("FORN", w_forn)
                Call sx_PutString("NOME", w_name)
                Call sx_PutString("NUMERO", mNumber)
                Call sx_PutDateString("DATA", w_schedtd_dt)

                'Gera mes e ano de pagamento
                Dim w_month As Object
                ' The month is zero-padded so MES sorts as text, giving yyyy/03 for March.
                If w_schedtd_dt.Month < 10 Then
                    w_month = w_schedtd_dt.Year & "/" & "0" & w_schedtd_dt.Month
                Else
                    w_month = w_schedtd_dt.Year & "/" & w_schedtd_dt.Month
                End If

                Call sx_PutDateString("SCHED_DT", w_PayDate)
                Call sx_PutString("MES", w_month)
                Call sx_PutString("MOEDA", W_Moeda)
                Call sx_PutDouble("CAMBIO", mCambio)
                Call sx_PutString("STOCK_TP", w_GuiaTp)
                Call sx_PutDouble("VALOR", w_Liq)
                Call sx_PutDouble("IVA", w_IVA)
                Call sx_PutDouble("CUSTO", w_custo)
                Call sx_PutString("CLASSE", w_class)
                ' F becomes FOR and D becomes DIV; any other value leaves CONTA blank.
                If mConta = "F" Then
                    Call sx_PutString("CONTA", "FOR")
                ElseIf mConta = "D" Then
                    Call sx_PutString("CONTA", "DIV")
                End If

            End If

            'Atiualiza proximo registo para nao ficar eternamente
            Call sx_Select(w_PCFENT)
            ' The loop looks ahead after each skip. If the next record's invoice date is past the
            ' To date, GoBottom followed by Skip forces Eof and the loop ends early, which relies
            ' on the date order of PCFENT3.
            Call sx_Skip(1)
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    w_schedtd_dt = xNodate
                Else
                    w_schedtd_dt = xx_GetDateString("F_INV_DT")
                End If
                If w_schedtd_dt > CDate(sDateTo.Value) Then
                    Call sx_GoBottom()
                    Call sx_Skip(1)
                End If
            End If
        Loop

        'Termina
        Call sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function

    Private Sub FornControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FornControl.Click

        ' In narrow mode a click widens the combo and moves the button right. In wide mode a click
        ' runs xPosForn to turn the chosen name into a code.
        If sFornCode.Width = mWid1 Then
            sFornCode.Width = mWid2
            FornControl.Location = New Drawing.Point(mRig, mTop1)
        Else
            Call xPosForn()
            sDateFrom.Focus()
        End If

        'Recria combo
        sFornCode.Items.Clear()
        XUSE(fPCFFOR, "SHARE")
        ' The list is refilled for the new mode: codes in PCFFOR1 order or names in PCFFOR2 order.
        If sFornCode.Width = mWid1 Then
            Call sx_SetOrder(sx_TagArea("PCFFOR1"))
            Call sx_GoTop()
            Do Until sx_Eof()
                sFornCode.Items.Add(sx_GetString("F_SUPPLIER"))
                Call sx_Skip(1)
            Loop
        Else
            Call sx_SetOrder(sx_TagArea("PCFFOR2"))
            Call sx_GoTop()
            Do Until sx_Eof()
                sFornCode.Items.Add(sx_GetString("F_NAME"))
                Call sx_Skip(1)
            Loop
        End If
        Call sx_Close()

    End Sub

    Private Sub sDateFrom_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDateFrom.Enter

        ' Moving on while the combo is wide collapses it, so a selected name becomes a code before
        ' dates are entered.
        If sFornCode.Width = mWid2 Then
            Call xPosForn()
        End If

    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus

        ' The same collapse runs here, so the extraction filter compares a code rather than a
        ' name.
        If sFornCode.Width = mWid2 Then
            Call xPosForn()
        End If

    End Sub

    Private Sub PCFMAP_250_Documentos_Fornecedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, just as the cancel button does.
        If e.KeyCode = Keys.Escape Then Dispose()
    End Sub

End Class
