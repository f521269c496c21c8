' Builds the data for a credit-insurance sales notification report over a chosen date range, then
' opens the print dialog. When Print is clicked, xCriaTempFile recreates an empty indexed
' temporary table, and xExtraiDados must run after it because it opens that table and its TmpCdx1
' tag. xExtraiDados walks the document file in date order from the start date, keeps records of
' the accepted types and statuses, adds plafond data looked up by the F_SIN value, and appends
' them to the table. The w_file path and the lCancel flag are shared across these methods, and
' Cancel sets lCancel, which the extraction loop checks.
Imports System.IO
Imports Apollo
Imports Apollo.ApolloAPI

Public Class PCF578_Mapa_Seguro_Credito

  Dim w_file As String
  Dim lCancel As Boolean = False

  Private Sub PCF578_Mapa_Seguro_Credito_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    ' DateSerial normalises month 0, so in January this gives 1 December of the previous year.
    sDateFrom.Value = DateSerial(Today.Year, Today.Month - 1, 1)
    ' Gives the last day of the start date's month: from 1 March, adding a month gives 1 April,
    ' and subtracting a day gives 31 March.
    sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))

    mMsg = "Com a opção «Mostra todos os Documentos» seleccionada, o programa inclui na listagem mesmo aqueles Clientes que têm Plafond zero ou aos quais não foi atribuido um número da Companhia de seguros de Crédito"

    Label8.Text = mMsg

    lExtract.Visible = False
    ' With this checked, records with no plafond or number stay in the report and are tagged in
    ' REMARKS instead of being dropped.
    sShowAll.Checked = True

    UltraProgressBar1.Visible = False

  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    ' Besides closing the form, this flag makes the extraction loop stop at its next DoEvents
    ' check.
    lCancel = True
    Me.Dispose()
  End Sub

  Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

    ' Blocks a second click while extracting; it is turned back on only when the report file is
    ' missing.
    btnPrint.Enabled = False

    ' Path without extension; xCriaTempFile adds ".DBF" and ".CDX" to it.
    w_file = mTempFolder & "T0000578"

    xCriaTempFile(w_file)
    xExtraiDados()

    ' lCancel stays False when xExtraiDados exits early with its "no transactions" message, so the
    ' report still opens on an empty table.
    If lCancel = False Then

      mReport = mPath8 & "CR_PCF578.rpt"
      mRepName = "Seguro de Crédito - Notificação de Vendas entre " & sDateFrom.Text & " e " & sDateTo.Text
      mSubRep = ""
      mPrtFilter = ""
      mChangeSeq = True
      mSelectedSort = ""

      Me.Cursor = Cursors.Default

      If System.IO.File.Exists(mReport) = False Then
        MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
        btnPrint.Enabled = True
        Return
      End If

      Dim wfrmCRPrint As New GARTAREL.CRPrint
      Dim f As New GARTAREL.CRPrint
      f.ShowDialog()
      f.Dispose()
      wfrmCRPrint.Dispose()
      Me.Dispose()
    End If

  End Sub

  ''' <summary>
  ''' Deleting both files first makes every run start from an empty table; the 18 passed to
  ''' sx_CreateNew must match the number of sx_CreateField calls.
  ''' </summary>
  Function xCriaTempFile(ByRef w_file As String)
    Dim w_cdx As String

    File.Delete(w_file & ".DBF")
    w_cdx = w_file & ".CDX"
    File.Delete(w_cdx)

    Dim x As Object
    Dim w_fields As Integer

    w_fields = 18

    x = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_fields)

    sx_CreateField("TIPO", "C", 1, 0)
    sx_CreateField("CLIENTE", "C", 8, 0)
    sx_CreateField("NOME", "C", 40, 0)
    sx_CreateField("NUMERO", "C", 8, 0)
    sx_CreateField("DATA", "D", 8, 0)
    sx_CreateField("PREV_DT", "D", 8, 0)
    sx_CreateField("MES", "C", 7, 0)
    sx_CreateField("SIT", "C", 1, 0)
    sx_CreateField("CONTRIB", "C", 14, 0)
    sx_CreateField("MOEDA", "C", 3, 0)
    sx_CreateField("VALOR", "N", 12, 2)
    sx_CreateField("IVA", "N", 12, 2)
    sx_CreateField("RECVD", "N", 12, 2)
    sx_CreateField("CCNUM", "N", 12, 0)
    sx_CreateField("PLAFOND", "N", 18, 2)
    sx_CreateField("SUPLEMENTO", "N", 12, 0)
    sx_CreateField("FORMA_PAGO", "N", 5, 0)
    sx_CreateField("REMARKS", "C", 20, 0)

    sx_CreateExec()
    sx_Close()

    x = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

    ' The key sorts rows by invoice date, then by number, for example "20240315" followed by the
    ' NUMERO text.
    x = sx_IndexTag(w_cdx, "TmpCdx1", "DTOS(DATA)+NUMERO", 0, 0, "")

    sx_Close()
  End Function

  Function xExtraiDados()
    Dim w_data_ini As String
    Dim w_data_fim As String
    Dim w_moeda As String
    Dim w_doci_data As Date
    Dim w_prev_data As Date
    Dim w_doc_flgtipo As String
    Dim w_doc_flgsit As String
    Dim w_dias_pp As String
    Dim w_sin As String

    Dim w_tot_liq As Double
    Dim w_iva As Double
    Dim w_recvd As Double
    Dim w_ok As Boolean
    Dim w_sin_num As Object

    w_data_ini = Format(sDateFrom.Value, "yyyyMMdd")
    w_data_fim = Format(sDateTo.Value, "yyyyMMdd")
    ' A record passes only when InStr finds its F_STATUS in this string and its F_TYPE in
    ' w_doc_flgtipo.
    w_doc_flgsit = "BC"
    w_doc_flgtipo = "FCD"

    Dim w_file_id As Object = XUSE(fPCFFCT, "SHARE")
    sx_SetOrder(sx_TagArea("PCFFCT3"))

    Dim w_data As String = Format(sDateFrom.Value, "yyyyMMdd")
    Dim w_totRec As Object = sx_RecCount()

    ' Soft seek puts the cursor on the first key at or after the start date when there is no exact
    ' match.
    sx_SetSoftSeek(-1)
    sx_Seek(w_data)

    ' Stops when nothing lies at or after the start date, or when the first record found is
    ' already past the end date.
    If sx_Eof() = -1 OrElse (Mid(sx_GetString("F_INV_DT"), 1, 1) <> Space(1) AndAlso xx_GetDateString("F_INV_DT") > CDate(sDateTo.Value)) Then
      sx_SetSoftSeek(0)
      MsgBox("Não existem transacções para essa data")
      sx_Close()
      Exit Function
    End If

    lExtract.Visible = True
    UltraProgressBar1.Visible = True
    lExtract.Refresh()

    Dim w_file_cli As Object = XUSE(fNORVALIA, "SHARE")
    sx_SetOrder(sx_TagArea("NORVALIA1"))

    Dim w_file_plx As Object = XUSE(fPCFPLX, "SHARE")
    sx_SetOrder(sx_TagArea("PCFPLX3"))

    Dim w_file_tmp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
    sx_SetOrder(sx_TagArea("TmpCdx1"))

    sx_Select(w_file_id)

    Dim w_count As Object = 0
    UltraProgressBar1.Visible = True
    UltraProgressBar1.Minimum = 0
    ' The bar counts in steps of 50 records, so 12000 records give a maximum of 240; w_totRec
    ' counts the whole file, so the bar is forced full at the end.
    UltraProgressBar1.Maximum = w_totRec / 50

    Do While sx_Eof() = 0
      ' Lets a Cancel click run during the loop and set lCancel.
      System.Windows.Forms.Application.DoEvents()

      If lCancel Then
        sx_CloseAll()
        MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
        Exit Function
      End If

      w_count = w_count + 1
      If w_count Mod 50 = 0 Then
        UltraProgressBar1.Value = w_count / 50
        UltraProgressBar1.Refresh()
      End If

      mDocTp = sx_GetString("F_TYPE")
      Dim w_client As Object = sx_GetString("F_CLIENT")
      mCliName = sx_GetString("F_NAME")
      mNumber = sx_GetString("F_NUMBER")

      If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
        w_docI_data = mNodate
      Else
        w_docI_data = xx_GetDateString("F_INV_DT")
      End If

      If Mid(sx_GetString("F_PREV_DT"), 1, 1) = Space(1) Then
        w_prev_data = mNodate
      Else
        w_prev_data = xx_GetDateString("F_PREV_DT")
      End If

      mStatus = sx_GetString("F_STATUS")
      w_dias_pp = sx_GetString("F_DAYS_PP")
      w_sin = LTrim(sx_GetString("F_SIN"))
      w_moeda = sx_GetString("F_MOEDA")
      w_tot_liq = sx_GetDouble("F_TOTLIQ")
      ' Amounts not in EUR are divided by mEscEcu and rounded to 2 decimals, and the same is done
      ' for IVA and RECVD below.
      If w_moeda <> "EUR" Then w_tot_liq = Round(w_tot_liq / mEscEcu, 2)
      w_iva = sx_GetDouble("F_IVA")
      w_recvd = sx_GetDouble("F_RECVD")
      If w_moeda <> "EUR" Then w_iva = Round(w_iva / mEscEcu, 2)
      If w_moeda <> "EUR" Then w_recvd = Round(w_recvd / mEscEcu, 2)

      ' Type "C" records are negated so that they reduce report totals.
      If mDocTp = "C" Then
        w_tot_liq = w_tot_liq * -1
        w_iva = w_iva * -1
        w_recvd = w_recvd * -1
      End If

      w_ok = True

      If InStr(w_doc_flgtipo, mDocTp) <= 0 Then
        w_ok = False
      ElseIf InStr(w_doc_flgsit, mStatus) <= 0 Then
        w_ok = False
      End If

      If w_ok = True Then

        w_sin_num = 0

        mPlafond = 0

        ' Scans every PCFPLX entry with this P_SIN value. w_sin_num ends with the last entry's
        ' P_CCNUM. mPlafond keeps the largest P_PLAFOND among entries whose P_END is blank or not
        ' earlier than the end date.
        sx_Select(w_file_plx)

        sx_Seek(w_sin)

        Do While sx_GetString("P_SIN") = w_sin And sx_Eof() = 0

          w_sin_num = Val(sx_GetString("P_CCNUM"))

          Dim w_p_end As String = DTOS(sx_GetString("P_END"))

          If Not (Len(Trim(sx_GetString("P_END"))) <> 0 And w_p_end < w_data_fim) Then
            If sx_GetDouble("P_PLAFOND") > mPlafond Then
              mPlafond = sx_GetDouble("P_PLAFOND")
            End If
          End If

          sx_Skip(1)
        Loop


        ' With ShowAll off, records with zero plafond or zero number are dropped here.
        If sShowAll.Checked = False Then

          If mPlafond = 0 Then w_ok = False
          If w_sin_num = 0 Then w_ok = False

        End If

      End If

      If w_ok = True Then
        sx_Select(w_file_tmp)
        sx_AppendBlank()

        sx_PutString("TIPO", mDocTp)
        sx_PutString("CLIENTE", w_client)
        sx_PutString("NOME", mCliName)
        sx_PutString("NUMERO", mNumber)
        sx_PutDateString("DATA", w_docI_data)

        Dim w_mes_ano As String
        ' MES is built as year/two-digit month, so March 2024 becomes "2024/03".
        If w_docI_data.Month < 10 Then
          w_mes_ano = w_docI_data.Year & "/0" & w_docI_data.Month
        Else
          w_mes_ano = w_docI_data.Year & "/" & w_docI_data.Month
        End If

        sx_PutDateString("PREV_DT", w_prev_data)
        sx_PutString("MES", w_mes_ano)
        sx_PutString("SIT", mStatus)
        sx_PutString("MOEDA", w_moeda)
        sx_PutString("CONTRIB", LTrim(w_sin))
        sx_PutDouble("VALOR", w_tot_liq)
        sx_PutDouble("IVA", w_iva)
        sx_PutDouble("RECVD", w_recvd)
        sx_PutDouble("SUPLEMENTO", w_sin_num)
        sx_PutDouble("PLAFOND", mPlafond)
        sx_PutDouble("FORMA_PAGO", w_dias_pp)
        sx_PutString("REMARKS", Space(20))

        If sShowAll.Checked Then
          If mPlafond = 0 Then sx_PutString("REMARKS", "EXCLUIDO PLF= 0")
          ' This check runs second, so when both values are zero REMARKS keeps only this message.
          If w_sin_num = 0 Then sx_PutString("REMARKS", "EXCLUIDO S/N CESCE")
        End If

      End If

      sx_Select(w_file_id)
      sx_Skip(1)

      ' Looks at the next record; because the index is ordered by date, a date past the range ends
      ' the scan by moving to EOF.
      If sx_Eof() = 0 Then
        If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
          w_docI_data = xNodate
        Else
          w_docI_data = xx_GetDateString("F_INV_DT")
        End If

        If w_docI_data > CDate(sDateTo.Value) Then
          sx_GoBottom()
          sx_Skip(1)
        End If
      End If

    Loop

    sx_CloseAll()
    ' Fills the bar, because the last partial step of 50 is never shown otherwise.
    UltraProgressBar1.Value = UltraProgressBar1.Maximum
    UltraProgressBar1.Refresh()

  End Function

  Private Sub sDateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDateFrom.ValueChanged

    ' Keeps the end date on the last day of the month whenever the start date changes.
    sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))

  End Sub

End Class
