' Copies movement lines from a date range into a temporary table and opens a report over it,
' grouped by product group and subgroup. btnPrint_Click drives the run: xCriaTempFile rebuilds the
' empty table, xExtraiDados fills it, and unless lCancel is then set the module-level report
' variables are filled and a CRPrint dialog is shown. xExtraiDados walks the movement table from
' the start date and prices each line through xCalcItem. It filters the lines, takes group and
' subgroup from the product table, and fetches their names through xGetGrupoName. lCancel is
' shared by the cancel button, the extraction loop and the print handler.
Imports Apollo.ApolloAPI
Public Class PCFMAP_191_Vendas_por_Grupo
    Dim w_file As String
    ''' <summary>
    ''' Reset at the start of each print run and set when no movements exist from the start date or
    ''' when the operator cancels; btnPrint_Click opens the report only while it stays False.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_191_Vendas_por_Grupo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from January 1 of the current year up to today.
        sDateFrom.Value = DateSerial(Today.Year, 1, 1)
        sDateTo.Value = Today
        lExtract.Visible = False
        Gauge2.Visible = False

        ' Index 0 keeps movements whose A_TYPE is "2"; any other index keeps type "1".
        TipoMapa.CheckedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The extraction loop calls DoEvents, so this click can arrive mid-run; the loop then sees
        ' the flag, closes all tables and stops.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        btnPrint.Enabled = False
        lCancel = False
        mPrtFilter = ""
        mRepName = "Estatísticas por Grupo/Classe entre   " & sDateFrom.Text & " e " & sDateTo.Text
        ' Base name only; xCriaTempFile and the exclusive open in xExtraiDados add the .DBF
        ' extension.
        w_file = mTempFolder & "T000019" & "G"

        xCriaTempFile(w_file)
        xExtraiDados()

        If lCancel = False Then
            mReport = mPath8 & "CR_PCF19G.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = False
            mSelectedSort = "GRUPO"
            Cursor = Cursors.Default
            If Not IO.File.Exists(mReport) Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Else

                Me.Hide()
                Dim W As New CRPrint
                Dim mfrm As New CRPrint
                mfrm.ShowDialog()
                mfrm.Dispose()
                W.Dispose()
            End If
        Else
            ' Re-enabled only on the cancelled path, so the operator can try again with other
            ' dates.
            btnPrint.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes any earlier .DBF and .CDX of the same base name, defines the ten fields and closes
    ''' the table; xExtraiDados reopens it exclusively. GRUPO (3) and SUBGRUPO (2) match the "???"
    ''' and "??" placeholders, and MES (7) fits the "yyyy/MM" text.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        IO.File.Delete(w_file & ".DBF")
        IO.File.Delete(w_file & ".CDX")
        Dim x_Row As Integer = 10

        Dim I_Ptr As Object = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, CShort(x_Row))
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("DOCUM", "C", 8, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("GRUPO", "C", 3, 0)
        sx_CreateField("GRUPO_NM", "C", 80, 0)
        sx_CreateField("SUBGRUPO", "C", 2, 0)
        sx_CreateField("SUBG_NM", "C", 80, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateExec()
        sx_Close()
    End Function

    Function xExtraiDados()
        btnPrint.Enabled = False
        Dim w_dateFrom As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_dateTo As String = Format(sDateTo.Value, "yyyyMMdd")

        Dim w_file1 = XUSE(fPCFMOV, "SHARE")
        ' The soft seek below uses a yyyyMMdd string as its key in this order.
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        ' The total record count, with the start position, sizes the progress gauge.
        Dim w_count As Object = sx_RecCount()
        Dim w_file2 = XUSE(fPCFPRO, "SHARE")

        ' procura 1ºs documentos da data 
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Select(CShort(w_file1))

        Dim w_SeekInicial As String = Format(sDateFrom.Value, "yyyyMMdd")

        ' Soft seek lands on the first movement dated on or after the start date, so a start date
        ' with no movements still begins at the next one. EOF means nothing on or after it. It is
        ' switched off again so the product and group seeks below stay exact.
        sx_SetSoftSeek(-1)
        sx_Seek(w_SeekInicial)
        sx_SetSoftSeek(0)
        If sx_Eof() = True Then
            MsgBox("Não existem transacções para essa data")
            sx_CloseAll()
            lCancel = True
            Exit Function
        End If

        ' Gauge maximum is half the records after the start position: with 10,000 records and a
        ' start at record 4,000, (10,000 − 4,000) / 2 = 3,000.
        Dim w_pos As Object = sx_RecNo()
        Dim w_max As Object = w_count - w_pos
        w_max = w_max / 2

        lExtract.Visible = True
        Gauge2.Visible = True
        lExtract.Refresh()

        ' cria temporário para ordenação
        Dim w_file0 As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(CShort(w_file1))

        Dim w_count1 As Object = 0
        Dim w_count2 As Object
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = w_max

        ' The loop has no date test of its own; the end-date check after each skip forces EOF, so
        ' it stops at the first record dated after sDateTo.
        Do While sx_Eof() = 0
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            w_count1 = w_count1 + 1
            ' The gauge is repainted only every 50 records to keep the loop fast.
            If (w_count1 Mod 50) = 0 Then
                Gauge2.LinearGauges("Default").Pointers("Default").Value = w_count1
                Gauge2.Refresh()
            End If

            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            Dim mCliente As Object = sx_GetString("A_CLIENT")
            Dim mDocum As Object = sx_GetString("A_DOCUM")
            Dim w_produto As Object = sx_GetString("A_PRODUCT")
            Dim w_grupoprod As Object = sx_GetString("A_GRUPO_P")
            ' mGrupo is overwritten by the full A_GRUPO_P value further down, which is what the
            ' sGrupo prefix filter compares; it is then replaced again from the product table
            ' before writing.
            mGrupo = Mid(sx_GetString("A_GRUPO_P"), 1, 2)
            Dim w_subgrupo As Object = Mid(sx_GetString("A_GRUPO_P"), 3, 3)

            Dim w_desc_1 As Object = sx_GetString("A_DESC_1")
            Dim w_desc_2 As Object = sx_GetString("A_DESC_2")
            Dim w_desc_3 As Object = sx_GetString("A_DESC_3")
            Dim w_desc_4 As Object = sx_GetString("A_DESC_4")

            Dim w_date As Date
            ' A blank first character in A_DATE means no date, so xNodate is used instead of
            ' parsing.
            If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                w_date = xNodate
            Else
                w_date = xx_GetDateString("A_DATE")
            End If

            mStatus = sx_GetString("A_STATUS")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")
            ' Document type "C" flips the quantity's sign, so those lines count negatively.
            If mDocTp = "C" Then
                mQuant = mQuant * -1
            End If
            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            Dim w_ivatp As Object = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetDouble("A_IVA")
            mCusto = sx_GetDouble("A_CUSTOS")
            mGrupo = sx_GetString("A_GRUPO_P")

            ' mLiq, read straight after this call, is what is stored as LIQ. With A_DOWN_TP "2",
            ' A_DOWN is taken off as a percentage: 200 with A_DOWN 10 becomes 180.
            Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, w_ivatp, mTaxaIva, mMoeda, mCambio)
            If sx_GetString("A_DOWN_TP") = "2" Then
                mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
            End If

            ' veirifica tipo de mapa
            Dim w_selected As Object = True
            If TipoMapa.CheckedIndex = 0 Then
                If mType <> "2" Then w_selected = False
            Else
                If mType <> "1" Then w_selected = False
            End If
            If w_selected = True Then
                ' Status A, X or D is excluded. Because InStr returns 1 for an empty search
                ' string, an empty status is excluded too.
                If InStr("AXD", mStatus) > 0 Then
                    w_selected = False
                End If
            End If
            If w_selected = True Then
                If Trim(w_produto) = "" And mQuant = 0 Then
                    w_selected = False
                End If
            End If

            'Codigo de produto filtado !!!!!
            If w_selected = True Then
                ' Prefix match: sGrupo "1" keeps every A_GRUPO_P starting with "1"; an empty field
                ' disables the filter.
                Dim w_len As Object = Len(Trim(sGrupo.Text))
                If w_len > 0 Then
                    If Mid(mGrupo, 1, w_len) <> Trim(sGrupo.Text) Then w_selected = False
                End If
            End If

            ' cria temporáro
            If w_selected = True Then
                sx_Select(CShort(w_file2))
                sx_Seek(w_produto)
                If sx_Eof() = 0 Then
                    ' The group is the first three characters of P_GRUPO and the subgroup is
                    ' characters 5 and 6, so "ABC.12" gives "ABC" and "12". A missing product or
                    ' blank part falls back to the placeholders.
                    mGrupo = Mid(sx_GetString("P_GRUPO"), 1, 3)
                    w_subgrupo = Mid(sx_GetString("P_GRUPO"), 5, 2)
                    If Len(Trim(mGrupo)) = 0 Then mGrupo = "???"
                    If Len(Trim(w_subgrupo)) = 0 Then w_subgrupo = "??"
                Else
                    mGrupo = "???"
                    w_subgrupo = "??"
                End If
                ' The empty Then branch drops placeholder rows unless sSemGrupo is checked.
                If sSemGrupo.Checked = False And (mGrupo = "???" Or w_subgrupo = "??") Then
                Else
                    ' The names are looked up first: xGetGrupoName closes its table, which leaves no area selected.
                    Dim w_grupo_nm As String = xGetGrupoName(mGrupo, "XX"), w_subg_nm As String = xGetGrupoName(mGrupo, w_subgrupo)
                    sx_Select(CShort(w_file0))
                    sx_AppendBlank()
                    sx_PutString("CLIENTE", mCliente)
                    sx_PutString("DOCUM", mDocum)
                    sx_PutString("PRODUTO", w_produto)
                    sx_PutString("GRUPO", mGrupo)
                    sx_PutString("GRUPO_NM", w_grupo_nm)
                    sx_PutString("SUBGRUPO", w_subgrupo)
                    sx_PutString("SUBG_NM", w_subg_nm)
                    sx_PutDateString("DATA", w_date)
                    Dim w_messtring As Object
                    ' Zero-pads the month so that MES sorts as text: month 3 gives the year
                    ' followed by "/03".
                    If w_date.Month < 10 Then
                        w_messtring = w_date.Year & "/0" & w_date.Month
                    Else
                        w_messtring = w_date.Year & "/" & w_date.Month
                    End If
                    sx_PutString("MES", w_messtring)
                    sx_PutDouble("LIQ", mLiq)
                    sx_Commit()
                End If

                w_count2 = w_count2 + 1
            End If

            ' The movement area must be reselected after the temporary-table writes, or the skip
            ' would move the wrong table.
            sx_Select(CShort(w_file1))
            sx_Skip(1)
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    w_date = xNodate
                Else
                    w_date = xx_GetDateString("A_DATE")
                End If

                ' This reads the next record's date ahead; going to the bottom and skipping once
                ' sets EOF and ends the loop.
                If w_date > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop
        sx_CloseAll()

        ' The gauge is filled on completion, because the pointer tracks a count that need not
        ' match the halved maximum.
        Gauge2.LinearGauges("Default").Pointers("Default").Value = Gauge2.LinearGauges("Default").Scales("Default").Maximum
        Gauge2.Refresh()

    End Function

    ''' <summary>
    ''' Builds the key "Z" + group + "." + type: "XX" fetches the group's name and a subgroup code
    ''' fetches that subgroup's name, so "ABC" with "12" seeks "ZABC.12". A key that is not found
    ''' returns itself plus " - Desconhecido". The table is opened and closed on every call, twice
    ''' per written row.
    ''' </summary>
    Function xGetGrupoName(ByVal mGrupo, ByVal mTipo)
        Dim w_file3 = XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        Dim w_descr As String = ""
        Dim w_key As Object = "Z" + mGrupo + "." + mTipo
        sx_Seek(w_key)
        If sx_Eof() = 0 Then
            w_descr = sx_GetString("T_DESCR")
        Else
            w_descr = w_key & " - Desconhecido"
        End If
        sx_Close()
        Return w_descr
    End Function
End Class
