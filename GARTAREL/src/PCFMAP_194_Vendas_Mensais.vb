' Collects the selection criteria for a monthly sales map per client, builds a temporary DBF table
' with twelve monthly totals per client for the current year and the two before it, and then opens
' the report print dialog. btnPrint_Click runs the steps in order: xCriaTempFile creates an empty
' table, xExtraiDados fills and prunes it, and Lasernet1 is then set up with the report path and
' title. The client and salesperson combos switch between a code list and a name list; xPosCli and
' xPosVend turn a chosen name back into a code. The form shares w_file, the three year fields and
' lCancel across these methods, and every sx_ call acts on whichever work area was opened or
' selected last, so the order of XUSE, sx_Use and sx_Select calls matters.
Imports System.IO
Imports Apollo.ApolloAPI
Imports VB = Microsoft.VisualBasic
Public Class PCFMAP_194_Vendas_Mensais
    ''' <summary>
    ''' Layout values. The combo width also serves as the mode flag: mWid1 means the combo lists
    ''' codes and mWid2 means it lists names. mTop1 and mTop2 are the rows of the client and
    ''' salesperson toggle buttons, and mLef and mRig are the button positions for each mode.
    ''' </summary>
    Dim mWid1 As Integer = 104 : Dim mWid2 As Integer = 312 : Dim mTop1 As Integer = 80 : Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208 : Dim mRig As Integer = 412
    ''' <summary>
    ''' Base path of the temporary table, without an extension. btnPrint_Click sets it, and both
    ''' xCriaTempFile and xExtraiDados use it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' These are set once when the form is created: mAno1 is the current year, mAno2 the previous
    ''' year and mAno3 the year before that. Each client gets one temp row per year, and movements
    ''' from other years are not added to any total.
    ''' </summary>
    Dim mAno1 = Today.Year
    Dim mAno2 = Today.Year - 1
    Dim mAno3 = Today.Year - 2

    ''' <summary>
    ''' Set by btnDesiste_Click. It stops the extraction loop and keeps btnPrint_Click from going on
    ''' to the report.
    ''' </summary>
    Dim lCancel As Boolean = False
    ''' <summary>
    ''' Fills the client-code list, the salesperson-code list and the client-type grid from their
    ''' tables, then puts the form into code mode for both combos.
    ''' </summary>
    Private Sub PCFMAP_194_Vendas_Mensais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetToolTips()

        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        sCliCode.Items.Clear()

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        ' 99999999 is added after the real clients as a pseudo-client. xPosCli and xExtraiDados
        ' map it to the name FATURAS/RECIBO.
        sCliCode.Items.Add("99999999")
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        'Tipos de Cliente

        XUSE(fPCFTIP, "SHARE")

        sType.AllHeaderCaptions = "Cod;Tipo"
        ' MaxVisible is set to the record count so the whole type list shows without scrolling.
        ' iCol below is the row index.
        Dim mMax = sx_RecCount()
        sType.MaxVisible = mMax
        sx_GoTop()
        Dim iCol = 0
        While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(iCol, 0) = sx_GetString("T_CODE")
            sType.ItemText(iCol, 1) = sx_GetString("T_NAME")
            iCol = iCol + 1
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Width = mWid1 : sVendCode.Width = mWid1
        TipoMapa.CheckedIndex = 0
        Gauge2.Visible = False
        ' Index 1 is the full-year mode. In that mode sMapType_ValueChanged fixes sDate to 31
        ' December of the current year and disables it.
        Me.sMapType.CheckedIndex = 1
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Gauge2.Visible = True
        btnPrint.Enabled = False
        ''          Criar Ficheiro Temporário

        w_file = Lasernet1.mTempFolder & "T0000265"
        xCriaTempFile(w_file)

        '           Extrai os dados

        xExtraiDados()

        ' On cancel the method returns before any report settings are touched. btnDesiste_Click
        ' has already disposed the form by then.
        If lCancel = True Then
            Exit Sub
        End If

        '           Prepara para abrir crystal

        Dim r As String
        Lasernet1.mReport = Lasernet1.mPath8 & "CR_CALVALIX265_Vendas.rpt"
        Lasernet1.mSubRep = "SubReport1"

        Lasernet1.mPrtFilter = ""
        Lasernet1.mSubFilter = ""
        Lasernet1.mChangeSeq = True
        Lasernet1.mSelectedSort = ""
        ' When a client type is chosen, the report title includes it, matching the type filter
        ' that xExtraiDados applies.
        If sType.EditText = "" Then
            Lasernet1.mRepName = "Vendas Mensais por Cliente"
        Else
            Lasernet1.mRepName = "Vendas Mensais por Cliente tipo " + Trim(sType.EditText)
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default

        r = Lasernet1.mReport
        ' If the report file is missing, the gauge and the button are restored so the user can try
        ' again.
        If Not System.IO.File.Exists(r) Then
            MsgBox("O mapa " & Lasernet1.mReport & " não existe", MsgBoxStyle.Critical)
            Gauge2.Visible = False
            btnPrint.Enabled = True
        Else
            Me.Hide()
            Dim oPrinter As New CRPrint
            Dim oPrinter2 As New CRPrint
            oPrinter2.ShowDialog()
            oPrinter2.Dispose()
            oPrinter.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Turns the name picked in name mode back into a client code and writes it into sCliCode. A
    ''' name with no exact match leaves the combo empty, which xExtraiDados treats as all clients.
    ''' </summary>
    Function xPosCli()
        Dim B1 As String
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        B1 = sCliCode.Text

        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The NORVALIA2 key is the name padded to 35 characters. The seek turns the chosen name back
        ' into its client code.
        sx_Seek(Mid(B1 & Space(35), 1, 35))
        ' The pseudo-name has no record in the clients table, so it is mapped straight to its
        ' code.
        If Trim(B1) = "FATURAS/RECIBO" Then
            mCliCode = "99999999"
        ElseIf sx_Eof() = 0 And Mid(sx_GetString("C_NAME") & Space(35), 1, 35) = Mid(B1 & Space(35), 1, 35) Then
            mCliCode = sx_GetString("C_CLIENT")
        Else
            mCliCode = ""
        End If
        sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    ''' <summary>
    ''' The salesperson version of xPosCli. It finds the salesperson by an exact name match and puts
    ''' its code into sVendCode, or "" when nothing matches.
    ''' </summary>
    Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)

        Dim mCol As String, w_cli As Object
        mCol = Trim(sVendCode.Text)
        XUSE(fPCFVEN, "SHARE")
        ' Each single quote in the name is replaced with "' + CHR(39) + '" so the filter stays one
        ' quoted string. For example, O'Neil becomes 'O' + CHR(39) + 'Neil'.
        If sx_Locate("A_NAME = '" & Replace(mCol, "'", "' + CHR(39) + '") & "'", 0, 0) <> 0 Then
            w_cli = sx_GetString("A_CODE")
        Else
            w_cli = ""
        End If
        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = w_cli
        sVendCode.Refresh()
    End Function

    ''' <summary>
    ''' Builds the empty temp table: client label, type, year, name and twelve monthly amounts. It
    ''' first deletes any table and index left by an earlier run, so each print starts from nothing.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim I As Object
        Dim mAccess As Integer

        File.Delete(w_file & ".DBF")

        Dim w_idx As String = w_file & ".CDX"
        File.Delete(w_idx)

        mAccess = 16

        I = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mAccess)
        sx_CreateField("CLIENTE", "C", 50, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("ANO", "C", 4, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("M01", "N", 12, 2)
        sx_CreateField("M02", "N", 12, 2)
        sx_CreateField("M03", "N", 12, 2)
        sx_CreateField("M04", "N", 12, 2)
        sx_CreateField("M05", "N", 12, 2)
        sx_CreateField("M06", "N", 12, 2)
        sx_CreateField("M07", "N", 12, 2)
        sx_CreateField("M08", "N", 12, 2)
        sx_CreateField("M09", "N", 12, 2)
        sx_CreateField("M10", "N", 12, 2)
        sx_CreateField("M11", "N", 12, 2)
        sx_CreateField("M12", "N", 12, 2)
        sx_CreateExec()
        sx_Close()

        '   Criar as tags

        I = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The CLIENTE+ANO tag keeps each client's three year rows next to each other. The pruning
        ' pass in xExtraiDados relies on this when it reads three rows at a time.
        I = sx_IndexTag(w_idx, "TmpCdx1", "CLIENTE+ANO", 0, 0, "")
        sx_Close()

    End Function

    ''' <summary>
    ''' Opens clients, movements, the temp table and, in weight mode, products, each in its own work
    ''' area. It walks the chosen clients and adds their movements into three 12-month arrays, then
    ''' writes three rows per client. Afterwards it deletes the groups that fail the minimum-value
    ''' or type filter and packs the table.
    ''' </summary>
    Function xExtraiDados()
        Dim I, K, sMov, mTmp, mCliCode, mTipo, mCliTipo, mTaxaTp, w_cli, w_year, w_fatura, w_lin As Object
        Dim z, B1, mQtdF, mKey As Object
        Dim X, Z1 As Object
        Dim C1, C2, C3, C4, C5 As Object
        Dim D1, W1, W2, W3 As Object
        Dim nMes As Integer
        Dim mStartTime As Date
        mStartTime = TimeValue(Now)

        ''           Prepara o ficheiro de clientes

        I = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        mQtdF = sx_RecCount() + 1
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = mQtdF

        sMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV7"))
        If TipoMapa.CheckedIndex = 2 Then
            K = XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
        End If

        mTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(I)

        '           Lê os clientes

        If Trim(sCliCode.Text) = "" Or Mid(sCliCode.Text, 1, 8) = "99999999" Then
            sx_GoTop()
        Else
            sx_Seek(Mid(sCliCode.Text, 1, 8))
        End If

        Dim Y1 As Double, xCont As Double
        Dim L0 As Object

        Y1 = 0 : xCont = 0
        ' L0 marks the pseudo-client pass. It is true from the start when 99999999 was chosen, and
        ' otherwise it becomes true once the client table reaches its end.
        L0 = (Mid(sCliCode.Text, 1, 8) = "99999999")

        While sx_Eof() = 0
            ' DoEvents lets a click on btnDesiste be handled during the loop so that lCancel can
            ' become true.
            Application.DoEvents()

            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            If L0 = False Then
                mCliCode = sx_GetString("C_CLIENT")
                mCliName = sx_GetString("C_NAME")
                mCliTipo = sx_GetString("C_TYPE")

                ' Stops once the seek has passed the single chosen client. With a blank selection
                ' every client falls through to SkipQ.
                If sCliCode.Text <> "" And mCliCode <> Mid(Me.sCliCode.Text, 1, 8) Then
                    Exit While
                Else
                    GoTo SkipQ
                End If
            Else
                mCliCode = "99999999"
                mCliName = "FATURAS/RECIBO"
                mCliTipo = "$"

                ' With a blank selection or 99999999 chosen, the pseudo-client is processed. When
                ' a real client was chosen, the pass stops here.
                If sCliCode.Text <> "" And mCliCode <> Mid(Me.sCliCode.Text, 1, 8) Then
                    Exit While
                End If
            End If

SkipQ:

            Y1 = Y1 + 1
            Label5.Text = "Cliente " & mCliCode
            Label6.Text = Y1 & " de " & mQtdF
            Label5.Refresh()
            Label6.Refresh()

            Gauge2.LinearGauges("Default").Pointers("Default").Value = Y1
            Gauge2.Refresh()

            ''          Preparar um array de 12 posições

            Dim mMov(12) As Double
            Dim mMov1(12) As Double
            Dim mMov2(12) As Double

            For z = 0 To 11
                mMov(z) = (mMov1(z) = mMov2(z) = 0)
            Next

            '           Seleccionar todas as mensalidades entre 01/01 e
            '           data actual

            sx_Select(sMov)

            ' The key has the form type "2" + client code + mAno3 + "0101". With soft seek on, the
            ' seek lands on that client's first type-2 movement on or after 1 January of mAno3.
            mKey = "2" & mCliCode & mAno3 & "0101"
            sx_SetSoftSeek(-1)
            sx_Seek(mKey)

            ' The scan ends at the first record that belongs to another type or client, or at end
            ' of file.
            While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = mCliCode And sx_Eof() = 0
                '   Ano

                mDocTp = sx_GetString("A_DOC_TP")
                mStatus = sx_GetString("A_STATUS")
                w_year = Year(xx_GetDateString("A_DATE"))
                ' Characters 4-5 of the date string are taken as the month, for example "07".
                ' Below it is used as index 6.
                w_fatura = Mid(xx_GetDateString("A_DATE"), 4, 2)
                w_lin = True

                ' Only document types F, G, C, D and $ count. An empty type also passes, because
                ' InStr returns 1 for an empty search string.
                If InStr("FGCD$", mDocTp) = 0 Then
                    w_lin = False
                End If

                ' G documents count only when sGuias is checked and their status is B. All other
                ' types are dropped when their status is D.
                If mDocTp = "G" Then
                    If sGuias.Checked = True Then
                        If Not mStatus = "B" Then
                            w_lin = False
                        End If
                    Else
                        w_lin = False
                    End If
                Else
                    If mStatus = "D" Then
                        w_lin = False
                    End If
                End If

                If w_year < mAno3 Then
                    w_lin = False
                End If

                ' The salesperson filter compares against the first 4 characters of the combo
                ' text.
                If sVendCode.Text <> "" And sx_GetString("A_VEND") <> Mid(sVendCode.Text, 1, 4) Then
                    w_lin = False
                End If

                ' The cut-off applies only when sDate is not 31/12 of the current year. Only month
                ' and day are compared, so the same cut applies to all three years. With sDate at
                ' 15/03, a movement on 20/03 or 01/04 is dropped and one on 10/03 is kept.
                If sDate.Value <> CDate("31/12/" & Today.Year.ToString) Then
                    '   Converte a data dos movimentos em ano/mes/dia

                    X = DTOS(xx_GetDateString("A_DATE"))
                    Z1 = DTOS(sDate.Value)

                    C1 = Mid(X, 1, 4)
                    C2 = Mid(X, 5, 2)
                    C3 = Mid(X, 7, 2)

                    C4 = Mid(Z1, 1, 4)
                    C5 = Mid(Z1, 5, 2)
                    D1 = Mid(Z1, 7, 2)

                    If C2 > C5 Or (C2 = C5 And C3 > D1) Then
                        w_lin = False
                    End If
                End If

                If w_lin = True Then
                    mLiq = 0
                    mMoeda = sx_GetString("A_MOEDA")
                    mCambio = sx_GetDouble("A_CAMBIO")
                    mUnit = sx_GetDouble("A_UNIT")
                    mQuant = sx_GetDouble("A_QUANT")

                    ' Credit notes get a negative quantity so they reduce the totals.
                    If mDocTp = "C" Then
                        mQuant = mQuant * -1
                    End If

                    mDesct1 = sx_GetDouble("A_DESCT")
                    mDesct2 = sx_GetDouble("A_DESCT2")
                    mDesct3 = sx_GetDouble("A_DESCT3")
                    mDesct4 = sx_GetDouble("A_DESCT4")
                    mTaxaTp = sx_GetString("A_IVA_TP")
                    mTaxaIva = sx_GetDouble("A_IVA")
                    ' mLiq is reset to 0 before xCalcItem, and the map-type branches below adjust
                    ' it.
                    xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxaTp, mTaxaIva, mMoeda, mCambio)

                    ' Mode 0 applies a percentage reduction when A_DOWN_TP is "2": A_DOWN 10 turns
                    ' 200 into 180. Mode 1 does the same and then subtracts quantity times
                    ' A_CUSTOS: 180 - 3 × 40 = 60.
                    If Me.TipoMapa.CheckedIndex = 0 Then
                        ' Vai buscar o Liquido ao PCFMOV
                        If sx_GetString("A_DOWN_TP") = "2" Then
                            mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
                        End If
                    ElseIf Me.TipoMapa.CheckedIndex = 1 Then
                        ' Vai buscar o Liquido ao PCFMOV e retira o custo
                        If sx_GetString("A_DOWN_TP") = "2" Then
                            mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
                        End If
                        mLiq = mLiq - (mQuant * sx_GetDouble("A_CUSTOS"))
                    ElseIf Me.TipoMapa.CheckedIndex = 2 Then
                        ' Vai buscar o Liquido ao PCFPRO
                        mProduct = sx_GetString("A_PRODUCT")
                        mLiq = 0
                        If Trim(mProduct) <> "" Then
                            ' Mode 2 looks the product up in its own work area with an exact seek.
                            ' It then turns soft seek back on and reselects the movement area so
                            ' the scan continues from its record.
                            sx_Select(K)
                            sx_SetSoftSeek(0)
                            sx_Seek(mProduct)
                            sx_SetSoftSeek(-1)
                            If sx_Eof() = 0 Then
                                If sx_GetString("P_CABO") = "S" Then
                                    ' Only products with P_CABO "S" contribute, at P_WEIGHT/100
                                    ' per unit. A missing product gives 0.
                                    B1 = sx_GetDouble("P_WEIGHT") / 100

                                Else
                                    B1 = 0
                                End If
                            Else
                                B1 = 0
                            End If
                            mLiq = B1 * mQuant
                            sx_Select(sMov)
                        End If
                    End If

                    ' Rounded to 2 decimals before it is added, matching the N(12,2) fields.
                    mLiq = Round(mLiq, 2)

                    ' A year outside the three tracked years adds nothing.
                    If w_year = mAno1 Then
                        mMov(w_fatura - 1) = mMov(w_fatura - 1) + mLiq
                    ElseIf w_year = mAno2 Then
                        mMov1(w_fatura - 1) = mMov1(w_fatura - 1) + mLiq
                    ElseIf w_year = mAno3 Then
                        mMov2(w_fatura - 1) = mMov2(w_fatura - 1) + mLiq
                    End If
                End If

                xCont = xCont + 1
                sx_Skip(1)
            End While

            '           Escrever registo no temp file

            sx_Select(mTmp)
            ' Writes three rows per client: mAno1, mAno2, then mAno3. CLIENTE holds "code (name)"
            ' for the index and NOME holds "name (code)".
            sx_AppendBlank()
            sx_PutString("CLIENTE", Trim(mCliCode) & " (" & Trim(mCliName) & ")")
            sx_PutString("TIPO", mCliTipo)
            sx_PutString("ANO", mAno1)
            sx_PutString("NOME", Trim(mCliName) & " (" & Trim(mCliCode) & ")")
            sx_PutDouble("M01", mMov(0))
            sx_PutDouble("M02", mMov(1))
            sx_PutDouble("M03", mMov(2))
            sx_PutDouble("M04", mMov(3))
            sx_PutDouble("M05", mMov(4))
            sx_PutDouble("M06", mMov(5))
            sx_PutDouble("M07", mMov(6))
            sx_PutDouble("M08", mMov(7))
            sx_PutDouble("M09", mMov(8))
            sx_PutDouble("M10", mMov(9))
            sx_PutDouble("M11", mMov(10))
            sx_PutDouble("M12", mMov(11))
            sx_Commit()

            sx_AppendBlank()
            sx_PutString("CLIENTE", Trim(mCliCode) & " (" & Trim(mCliName) & ")")
            sx_PutString("TIPO", mCliTipo)
            sx_PutString("ANO", mAno2)
            sx_PutString("NOME", Trim(mCliName) & " (" & Trim(mCliCode) & ")")
            sx_PutDouble("M01", mMov1(0))
            sx_PutDouble("M02", mMov1(1))
            sx_PutDouble("M03", mMov1(2))
            sx_PutDouble("M04", mMov1(3))
            sx_PutDouble("M05", mMov1(4))
            sx_PutDouble("M06", mMov1(5))
            sx_PutDouble("M07", mMov1(6))
            sx_PutDouble("M08", mMov1(7))
            sx_PutDouble("M09", mMov1(8))
            sx_PutDouble("M10", mMov1(9))
            sx_PutDouble("M11", mMov1(10))
            sx_PutDouble("M12", mMov1(11))
            sx_Commit()

            sx_AppendBlank()
            sx_PutString("CLIENTE", Trim(mCliCode) & " (" & Trim(mCliName) & ")")
            sx_PutString("TIPO", mCliTipo)
            sx_PutString("ANO", mAno3)
            sx_PutString("NOME", Trim(mCliName) & " (" & Trim(mCliCode) & ")")
            sx_PutDouble("M01", mMov2(0))
            sx_PutDouble("M02", mMov2(1))
            sx_PutDouble("M03", mMov2(2))
            sx_PutDouble("M04", mMov2(3))
            sx_PutDouble("M05", mMov2(4))
            sx_PutDouble("M06", mMov2(5))
            sx_PutDouble("M07", mMov2(6))
            sx_PutDouble("M08", mMov2(7))
            sx_PutDouble("M09", mMov2(8))
            sx_PutDouble("M10", mMov2(9))
            sx_PutDouble("M11", mMov2(10))
            sx_PutDouble("M12", mMov2(11))
            sx_Commit()
            ' The client area must be current again before the skip to the next client.
            sx_Select(I)
            '           Seleccionar registo seguinte

            sx_Skip(1)
            ' The pseudo-client pass runs only once.
            If L0 = True Then
                Exit While
            End If
            ' At the end of the client table the loop switches to the pseudo-client. GoTop clears
            ' EOF so the loop body runs one more time.
            If sx_Eof() <> 0 Then
                L0 = True
                sx_GoTop()
            End If

        End While


        ' The movement seeks above leave soft seek on; it is switched off so later seeks are exact.
        sx_SetSoftSeek(0)
        sx_CloseAll()

        '           Eliminar os clientes que não tenham movimento

        '           O Cliente com o códugo 99999999 não pode ser eliminado

        '           O mesmo para clientes que não atingem o valor minimo

        mTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_SetDeleted(-1)
        sx_GoTop()

        ' Each pass of this loop takes one client group: the record at the pointer and the two
        ' after it in CLIENTE+ANO order. It sums the twelve months of each and keeps their record
        ' numbers for the deletes.
        While sx_Eof() = 0
            Lasernet1.mCliCode = sx_GetString("CLIENTE")
            mTipo = sx_GetString("TIPO")
            w_cli = "s"
            W1 = sx_RecNo()
            Z = 0
            ' Numbers 101 to 112 give zero-padded field suffixes. For example, 105 becomes "105",
            ' and Mid(…, 2, 2) gives "05", which selects M05.
            For nMes = 101 To 112
                X = sx_GetDouble("M" & Mid(nMes, 2, 2) & "")
                Z = Z + X
            Next

            '   pegar na proxima linha

            sx_Skip(1)
            W2 = sx_RecNo()
            mTot2 = 0
            For nMes = 101 To 112
                X = sx_GetDouble("M" & Mid(nMes, 2, 2) & "")
                mTot2 = mTot2 + X
            Next

            '   pegar na proxima linha

            sx_Skip(1)
            W3 = sx_RecNo()
            mTot3 = 0
            For nMes = 101 To 112
                X = sx_GetDouble("M" & Mid(nMes, 2, 2) & "")
                mTot3 = mTot3 + X
            Next

            ' A group is kept when any one year's total is strictly greater than sMin. With sMin
            ' at 0, a client whose every year totals 0 is deleted.
            If Z > sMin.Value Or mTot2 > sMin.Value Or mTot3 > sMin.Value Then
                w_cli = "n"
            End If

            '!! Novo codigo para poder filtrar por tipo de cliente

            If Me.sType.EditText <> "" Then
                ' The type filter overrides the value test. The pseudo-client's type is "$", so it
                ' only survives when the chosen type is "$".
                If Trim(sType.EditText) <> mTipo Then
                    w_cli = "s"
                End If
            End If

            ' After the three deletes the pointer is on W3, so one skip reaches the next group.
            If w_cli = "s" Then
                sx_Go(W1)
                sx_Delete()
                sx_Go(W2)
                sx_Delete()
                sx_Go(W3)
                sx_Delete()
                sx_Skip(1)
            Else
                sx_Skip(1)
            End If
        End While

        sx_Close()

        ' Pack removes the deleted rows from the file before the report reads it.
        mTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Pack()
        sx_Close()

        Gauge2.LinearGauges("Default").Pointers("Default").Value = mQtdF
        Gauge2.Refresh()

        Dim mEndTime As Date
        mEndTime = TimeValue(Now)
        ' The elapsed seconds are shown as a TimeSpan, for example 95 seconds shows as 00:01:35.
        Dim I1 As TimeSpan = TimeSpan.FromSeconds(DateDiff(DateInterval.Second, mStartTime, mEndTime))
        Dim S1 As String = I1.ToString()
        MsgBox("Duração:" & S1 & " segundos")

    End Function

    ''' <summary>
    ''' Also used to stop a running extraction: the flag is read inside the loop on its next pass.
    ''' </summary>
    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        lCancel = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The first click switches the client combo to name mode: it widens the combo, moves the
    ''' button right and lists names plus FATURAS/RECIBO. The second click converts the chosen name
    ''' through xPosCli, which narrows the combo back. The list is then refilled for whichever mode
    ''' the width now shows.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If
        Me.sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")

        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
            sCliCode.Items.Add("99999999")
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
            sCliCode.Items.Add("FATURAS/RECIBO")
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' The salesperson version of CliControl_Click. No order is set before the name list is filled,
    ''' and no pseudo-entry is added.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
            Me.sMin.Focus()
        End If
        Me.sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Leaving the client combo while it is in name mode converts the name to a code, so
    ''' xExtraiDados always receives a code.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' The same conversion for the salesperson combo when focus reaches the minimum-value field.
    ''' </summary>
    Private Sub sMin_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMin.GotFocus
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    ''' <summary>
    ''' A final conversion of both combos before printing, in case either is still in name mode.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    ''' <summary>
    ''' Escape closes the form in the same way as the cancel button, but without setting lCancel.
    ''' </summary>
    Private Sub PCFMAP_194_Vendas_Mensais_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Sets the captions for Portuguese "p", English "e" or Spanish "s". Any other value leaves the
    ''' current texts unchanged.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Critério de Selecção"
            UltraLabel1.Text = "Vendas Mensais por Cliente"
            GroupBox1.Text = "Tipo de Mapa"
            Label3.Text = "Cliente"
            Label2.Text = "Vendedor"
            Label4.Text = "Valor"
            btnPrint.Text = "Imprime"
            btnDesiste.Text = "Desiste"
            TipoMapa.Items(0).DisplayText = "Vendas"
            TipoMapa.Items(1).DisplayText = "Lucro"

        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Selection Criteria"
            UltraLabel1.Text = "Monthly Sales by Client"
            GroupBox1.Text = "Map Type"
            Label3.Text = "Client"
            Label2.Text = "Salesperson"
            Label4.Text = "Value"
            btnPrint.Text = "Print"
            btnDesiste.Text = "Cancel"
            TipoMapa.Items(0).DisplayText = "Sales"
            TipoMapa.Items(1).DisplayText = "Profit"

        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Listado de Ventas"
            GroupBox1.Text = "Lista de Ventas Mesales por Cliente"
            Label3.Text = "Cliente"
            Label2.Text = "Vendedor"
            Label4.Text = "Valor"
            btnPrint.Text = "Imprimir"
            btnDesiste.Text = "Cancelar"
            TipoMapa.Items(0).DisplayText = "Ventas"
            TipoMapa.Items(1).DisplayText = "Lucro"
        End If
    End Function

    ''' <summary>
    ''' The help texts explain that a blank combo means all entries, how the ? button switches to
    ''' choosing by name, and that values below sMin are left out.
    ''' </summary>
    Function xSetToolTips()
        Dim xTip1, xTip2, xTip3 As Object
        xTip1 = "Deixe em branco para todos os Clientes." & Chr(13) & Chr(10) & "Se quiser a listagem para apenas um Cliente, entre o Código de Cliente." & Chr(13) & Chr(10) & "Se não souber qual é o código de Cliente, use o botão ?" & Chr(13) & Chr(10) & "e depois escolha um Cliente pelo nome."
        xTip2 = "Deixe em branco para todos os Vendedores." & Chr(13) & Chr(10) & "Se quiser a listagem para apenas um Vendedor, entre o Código de Vendedor." & Chr(13) & Chr(10) & "Se não souber qual é o código de Vendedor, use o botão ?" & Chr(13) & Chr(10) & "e depois escolha um Vendedor pelo nome."
        xTip3 = "Valores inferiores ao que é indicado neste campo" & Chr(13) & Chr(10) & "não são incluidos neste mapa."

        ToolTip1.SetToolTip(sCliCode, xTip1)
        ToolTip1.SetToolTip(sVendCode, xTip2)
        ToolTip1.SetToolTip(sMin, xTip3)

    End Function

    ''' <summary>
    ''' Index 0 lets the user choose a cut-off date, starting from today. Any other index fixes the
    ''' date to 31/12 of the current year, which xExtraiDados treats as no cut-off.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If sMapType.CheckedIndex = 0 Then
            sDate.Value = Today()
            sDate.Enabled = True
        Else
            sDate.Value = CDate("31/12/" & Today.Year)
            sDate.Enabled = False
        End If
        sDate.Refresh()
    End Sub

End Class
