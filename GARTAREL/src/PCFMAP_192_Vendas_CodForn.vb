' Builds a sales report grouped by supplier code and month from the movement table, filtered to a
' date range, document types and an optional supplier-code prefix. The print handler sets up two
' temporary tables and then runs the steps in a fixed order. First the detail table is created and
' indexed, then xExtraiDados fills it from the movements. When the summary option is ticked,
' xCriaSumario then totals the detail rows into the second table. The class fields w_file,
' w_file2, lCancel and mFamLen carry the paths, the cancel state and the prefix length between
' these steps, and CRPrint is opened last.
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports Apollo.ApolloAPI

Public Class PCFMAP_192_Vendas_CodForn

    ''' <summary>
    ''' Temp table paths are held without extension; ".DBF" and ".CDX" are appended where each file
    ''' is needed.
    ''' </summary>
    Dim w_file As String
    Dim w_file2 As String
    ''' <summary>
    ''' Set true by xExtraiDados when no movement falls in the range or the loop is interrupted;
    ''' btnPrint_Click then skips the report and re-enables the button.
    ''' </summary>
    Dim lCancel As Boolean
    ''' <summary>
    ''' Trimmed length of the family text, used as the prefix length compared against the supplier
    ''' code. It is only assigned when the family box has text.
    ''' </summary>
    Dim mFamLen As Integer

    Private Sub PCFMAP_192_Vendas_CodForn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Defaults to the whole previous month. In January, DateSerial rolls month 0 back to
        ' December of the prior year.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month - 1, 1)
        ' Adding one month to the first day and subtracting one day gives the last day of that
        ' same month, whatever its length.
        sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))
        lExtract.Visible = False

        sSumario.Checked = True
        sOmmit.Checked = True
        sInv.Checked = True
        sNC.Checked = False

        mMsg = "Lista de Vendas por Código de Fornecedor e Mês." + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "Atenção: produtos sem código de fornecedor na ficha de produto, não são incluídos nesta listagem."
        mMsg += Chr(13) + Chr(10) + Chr(13) + Chr(10) + "A selecção por Família corresponde, neste mapa, aos primeiros caracteres do código de fornecedor."
        Me.Label1.Text = mMsg


    End Sub


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click


        btnPrint.Enabled = False
        lCancel = False

        mPrtFilter = ""

        ' The report title switches wording when mContrib matches this literal; the data produced
        ' is the same either way.
        If Trim(mContrib) = "500000000" Then
            mRepName = "Vendas por Codigo de Articulo entre   " + sDateFrom.Text + " e " + sDateTo.Text
        Else
            mRepName = "Vendas por Código de Fornecedor entre   " + sDateFrom.Text + " e " + sDateTo.Text
        End If


        ' The detail table must exist before xExtraiDados opens it exclusively by this path.
        w_file = mTempFolder + "T0000192"
        xCriaTempDetalhe(w_file)

        xExtraiDados()

        ' The summary table is built from the finished detail table, so it can only follow
        ' extraction.
        If sSumario.Checked = True Then
            w_file2 = mTempFolder + "T0000192X"
            xCriaTempSumario(w_file2)
            xCriaSumario()
        End If

        If lCancel = False Then

            If sSumario.Checked = False Then
                mReport = mPath8 + "CR_PCF192.rpt"
            Else
                mReport = mPath8 + "CR_PCF192X.rpt"
            End If

            ' mOmmitTotals and mChangeSeq always take opposite values from the same checkbox. Both
            ' are set before CRPrint is shown.
            If sOmmit.Checked = True Then
                mOmmitTotals = True
            Else
                mOmmitTotals = False
            End If

            mSubRep = ""
            mPrtFilter = ""

            If sOmmit.Checked = True Then
                mChangeSeq = False
            Else
                mChangeSeq = True
            End If

            mSelectedSort = "ARTICULO"

            Me.Cursor = Cursors.Default

            ' If the report file is absent, the button is re-enabled and the form stays visible so
            ' the user can retry.
            If System.IO.File.Exists(mReport) = False Then
                MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
                btnPrint.Enabled = True
                Exit Sub
            End If

            ' The form stays hidden while the modal report dialog is open.
            Me.Hide()

            Dim aa As New CRPrint
            Dim Frm As New CRPrint
            Frm.ShowDialog()
            Frm.Dispose()
            aa.Dispose()

        Else

            btnPrint.Enabled = True
            lCancel = False

        End If

    End Sub

    ''' <summary>
    ''' Deletes any previous detail files and creates a 28-field table. It then reopens the table
    ''' exclusively to build the TmpCdx tag. The ByRef parameter hides the class field of the same
    ''' name.
    ''' </summary>
    Function xCriaTempDetalhe(ByRef w_file As String)

        Dim i As Object
        Dim Lista() As String
        Dim tmpIndex As String

        IO.File.Delete(w_file + ".DBF")
        tmpIndex = w_file + ".CDX"
        IO.File.Delete(tmpIndex)
        ' The array length passed to sx_CreateNew is 28, one per field below. Adding a field needs
        ' this bound raised.
        ReDim Lista(27)

        i = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, Lista.Length)
        sx_CreateField("DOCTP", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("ARTICULO", "C", 12, 0)
        sx_CreateField("NOMBRE", "C", 35, 0)
        sx_CreateField("FAMILIA", "C", 12, 0)
        sx_CreateField("DESC1", "C", 35, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("REGIAO", "C", 4, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("UNIT1", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 6, 2)
        sx_CreateField("DESCT2", "N", 6, 2)
        sx_CreateField("DESCT3", "N", 6, 2)
        sx_CreateField("DESCT4", "N", 6, 2)
        sx_CreateField("UNIT2", "N", 12, 5)
        sx_CreateField("RAPEL", "N", 6, 2)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 5)

        sx_CreateExec()
        sx_Close()

        i = sx_Use((w_file), "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The key joins the 12-character supplier code with the 7-character "yyyy/MM" month, so
        ' rows sort by code and then chronologically within each code.
        i = sx_IndexTag(tmpIndex, "TmpCdx", "ARTICULO+MES", 0, 0, "")
        sx_Close()

    End Function
    ''' <summary>
    ''' Creates the nine-field summary table (Lista(8) gives length 9) with no index. Rows stay in
    ''' the order xCriaSumario appends them, which is already code-then-month.
    ''' </summary>
    Function xCriaTempSumario(ByRef w_file As String)

        Dim i As Object
        Dim Lista() As String

        IO.File.Delete(w_file + ".DBF")
        IO.File.Delete(w_file + ".CDX")
        ReDim Lista(8)

        i = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, Lista.Length)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("ARTICULO", "C", 12, 0)
        sx_CreateField("NOMBRE", "C", 35, 0)
        sx_CreateField("FAMILIA", "C", 12, 0)
        sx_CreateField("DESC1", "C", 35, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 5)

        sx_CreateExec()
        sx_Close()

    End Function
    ''' <summary>
    ''' Walks the movements index from the start date, filters each line and looks up its client and
    ''' product. It writes one detail row per surviving line that has a supplier code. It stops as
    ''' soon as a record dated after the end date is reached, or when lCancel is set.
    ''' </summary>
    Function xExtraiDados()

        Dim j, x As Object
        Dim xCli, xPro, xTmp As Object
        Dim tDesde, tParam As Object
        Dim sSizeAfterDisc As Object
        Dim sCliNome As Object
        Dim sArtigo As Object
        Dim sNome As Object
        Dim sNombre As Object
        Dim sCliente As Object
        Dim sRegion As Object
        Dim sIvaTp As Object
        Dim lPass As Object
        Dim aFam As Object
        Dim sPeso As Object
        Dim sPesoTotal As Object
        Dim sStock As Object
        Dim sLines As Object
        Dim sIdx As Object
        Dim dDoc As Date
        Dim sDate As String
        Dim sMes As String

        ' Only statuses B and C pass. tDesde holds the accepted document types: F for invoices, C
        ' for credit notes. If neither box is ticked, tDesde stays empty, InStr returns 0 and no
        ' line passes.
        tParam = "BC"

        tDesde = ""

        If sInv.Checked = True Then
            tDesde = "F"
        End If
        If sNC.Checked = True Then
            tDesde = tDesde & "C"
        End If

        ' Example: family text "AB" gives mFamLen 2, so only supplier codes starting with "AB" are
        ' kept.
        If Len(sFam.Text) > 0 Then
            mFamLen = Len(Trim(sFam.Text))
        End If

        x = XUSE(fPCFMOV, "SHARE")

        sx_SetOrder(sx_TagArea("PCFMOV5"))

        sDate = Format(Me.sDateFrom.Value, "yyyyMMdd")

        j = sx_RecCount()
        ' With soft seek on, a start date with no exact match positions on the next later key. The
        ' setting is switched off again on both branches.
        sx_SetSoftSeek(-1)
        sx_Seek(sDate)

        ' Nothing is extracted if the seek ran past the end, or if the first record found is
        ' already after the end date.
        If sx_Eof = True OrElse xx_GetDateString("A_DATE") > CDate(Me.sDateTo.Value) Then

            sx_SetSoftSeek(0)

            MsgBox("Não existem transacções para essa data")
            sx_Close()
            lCancel = True

            Exit Function

        End If
        sx_SetSoftSeek(0)

        lExtract.Visible = True
        lExtract.Refresh()

        sLines = 0

        xCli = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        xPro = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        xTmp = sx_Use((w_file), "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(x)

        sIdx = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The maximum is a tenth of the table's total record count, not of the range, and the
        ' value advances every 10 records. Example: 25,000 records gives maximum 2,500, and record
        ' 10 sets value 1.
        UltraProgressBar1.Maximum = j / 10

        Do While sx_Eof = False

            ' Keeps the form responsive during the loop; the loop checks lCancel on every record.
            Application.DoEvents()

            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            sIdx = sIdx + 1
            If sIdx Mod 10 = 0 Then
                UltraProgressBar1.Value = sIdx / 10
                UltraProgressBar1.Refresh()
            End If

            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            mStockTp = sx_GetString("A_STOCK_TP")
            sArtigo = sx_GetString("A_PRODUCT")
            sNome = sx_GetString("A_DESC_1")
            sCliente = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")
            ' A date field starting with a space is treated as empty and replaced by xNodate.
            If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                dDoc = xNodate
            Else
                dDoc = xx_GetDateString("A_DATE")
            End If
            mStatus = sx_GetString("A_STATUS")
            sRegion = sx_GetString("A_REGION")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")

            ' The sign is flipped before xCalcItem and before the weight product, so credit-note
            ' lines reduce the summed quantity and weight.
            If mDocTp = "C" Then
                mQuant = mQuant * -1
            End If

            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            sIvaTp = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetDouble("A_IVA")
            mCusto = sx_GetDouble("A_CUSTOS")
            sPeso = sx_GetDouble("A_PESO")

            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, sIvaTp, mTaxaIva, mMoeda, mCambio)

            ' For discount type 2, A_DOWN is applied as a percentage on mLiq. Example: mLiq 200
            ' with A_DOWN 5 gives 190.
            If sx_GetString("A_DOWN_TP") = "2" Then
                mLiq = mLiq * (100 - sx_GetDouble("A_DOWN")) / 100
            End If

            lPass = True

            ' The following checks each clear lPass: type other than 2, an empty product or zero
            ' quantity, a product prefix equal to mBobId, a doc type or status outside the
            ' accepted sets, and a credit note with stock type N.
            If mType <> "2" Then    ' Só interessa movimentos 2
                lPass = False
            End If


            If lPass = True And Len(Trim(sArtigo)) = 0 Or mQuant = 0 Then
                lPass = False
            End If

            If lPass = True Then
                If Mid(sArtigo, 1, mClassLen) = Trim(mBobId) Then
                    lPass = False
                End If
            End If

            If lPass = True Then
                If InStr(tDesde, mDocTp) <= 0 Then
                    lPass = False
                Else
                    If InStr(tParam, mStatus) <= 0 Then
                        lPass = False
                    End If
                End If
            End If

            If lPass = True Then
                If mDocTp = "C" And mStockTp = "N" Then
                    lPass = False
                End If
            End If

            If lPass = True Then

                ' The client lookup supplies the name and the rebate. An unknown client gets name
                ' "?" and rebate 0, so its values pass through unchanged.
                sx_Select(xCli)
                sx_Seek(sCliente)

                If sx_Eof = False Then
                    sCliNome = Trim(sx_GetString("C_NAME"))
                    sSizeAfterDisc = sx_GetDouble("C_RAPEL")
                Else
                    sCliNome = "?"
                    sSizeAfterDisc = 0
                End If

                mUnitAfterDiscount = mUnitAfterDiscount * (100 - sSizeAfterDisc) / 100

                If sSizeAfterDisc > 0 Then
                    ' Example: rebate 10 on mLiq 500 gives 450.
                    mLiq = mLiq * (100 - sSizeAfterDisc) / 100
                End If

                sPeso = 0
                sPesoTotal = 0

                If Trim(sArtigo) <> "" Then
                    sx_Select(xPro)
                    sx_Seek(sArtigo)
                    If sx_Eof = False Then
                        sStock = sx_GetString("P_REF")
                        sNombre = sx_GetString("P_NAME_ENG")
                        ' Weight counts only when P_CABO is "S", scaled down by 100. Example:
                        ' P_WEIGHT 250 gives 2.5 per unit, so a quantity of 30 gives PESO 75.
                        If sx_GetString("P_CABO") = "S" Then
                            sPeso = sx_GetDouble("P_WEIGHT") / 100
                        Else
                            sPeso = 0
                        End If
                    Else
                        ' An unknown product leaves sStock empty, which prevents the row from
                        ' being written below.
                        sStock = ""
                        sNombre = ""
                        sPeso = 0
                    End If
                End If

                sPesoTotal = mQuant * sPeso

                ' A family mismatch blanks the supplier code so the line is skipped. Without a
                ' filter, FAMILIA defaults to the first two characters of the code.
                If Len(sFam.Text) > 0 Then
                    aFam = Mid(sStock, 1, mFamLen)
                    If aFam <> Mid(sFam.Text, 1, mFamLen) Then
                        sStock = ""
                    End If
                Else
                    aFam = Mid(sStock, 1, 2)
                End If

                If Len(Trim(sStock)) > 0 Then
                    sx_Select(xTmp)
                    sx_AppendBlank()
                    sx_PutString("DOCTP", mDocTp)
                    sx_PutString("STOCK_TP", mStockTp)
                    sx_PutString("PRODUTO", sArtigo)
                    sx_PutString("FAMILIA", aFam)
                    sx_PutString("DESC1", sNome)
                    sx_PutString("ARTICULO", sStock)
                    sx_PutString("NOMBRE", sNombre)
                    sx_PutString("CLIENTE", sCliente)
                    sx_PutString("NOME", sCliNome)
                    sx_PutString("NUMERO", mNumber)
                    sx_PutDateString("DATA", dDoc)

                    ' Month 3 becomes "/03". The zero padding keeps the text month sortable in the
                    ' ARTICULO+MES key.
                    If dDoc.Month < 10 Then
                        sMes = dDoc.Year & "/0" & dDoc.Month
                    Else
                        sMes = dDoc.Year & "/" & dDoc.Month
                    End If

                    sx_PutString("MES", sMes)

                    sx_PutString("SIT", mStatus)
                    sx_PutString("REGIAO", sRegion)
                    sx_PutString("MOEDA", mMoeda)
                    sx_PutDouble("CAMBIO", mCambio)
                    sx_PutDouble("QUANT", mQuant)
                    sx_PutDouble("UNIT1", mUnit)
                    sx_PutDouble("DESCT1", mDesct1)
                    sx_PutDouble("DESCT2", mDesct2)
                    sx_PutDouble("DESCT3", mDesct3)
                    sx_PutDouble("DESCT4", mDesct4)
                    sx_PutDouble("RAPEL", sSizeAfterDisc)
                    sx_PutDouble("UNIT2", mUnitAfterDiscount)
                    sx_PutDouble("IVA", mTaxaIva)
                    sx_PutDouble("LIQ", mLiq)
                    ' Cost is stored as a line total only when opRent is "S"; otherwise the field
                    ' keeps its appended blank value.
                    If opRent = "S" Then
                        sx_PutDouble("CUSTO", mCusto * mQuant)
                    End If
                    sx_PutDouble("PESO", sPesoTotal)
                    sx_Commit()
                End If
            End If

            sLines = sLines + 1

            ' The client and product lookups changed the selected area, so the movement area is
            ' reselected before skipping.
            sx_Select(x)
            sx_Skip(1)
            If sx_Eof = False Then
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    dDoc = xNodate
                Else
                    dDoc = xx_GetDateString("A_DATE")
                End If
                ' Once a record dated after the end date is reached, GoBottom followed by Skip(1)
                ' forces EOF, which ends the loop without reading further records.
                If dDoc > CDate(Me.sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        Loop

        ' Closes the movement, lookup and detail areas, so xCriaSumario must reopen the detail
        ' table itself.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

    End Function
    ''' <summary>
    ''' Makes a two-level control-break pass over the detail table in ARTICULO+MES order. It writes
    ''' one summary row per supplier code and month with summed quantity, weight and net value.
    ''' </summary>
    Function xCriaSumario()

        Dim tempo, x As Object
        Dim aProduto As Object
        Dim aArticulo As Object
        Dim aNome As Object
        Dim aFam As Object
        Dim aDesc1 As Object
        Dim aMes As Object
        Dim aQuant As Object
        Dim aPeso As Object
        Dim aLiq As Object
        Dim sPeso As Object

        x = sx_Use((w_file), "Tmp1", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx"))
        ' The tag is rebuilt over all appended rows before the grouping depends on its order; a
        ' wrong order would split a code or month into several summary rows.
        sx_Reindex()

        tempo = sx_Use((w_file2), "Temp2", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(x)

        Do While sx_Eof = False

            ' PRODUTO, NOMBRE, FAMILIA and DESC1 come from the first detail row of each supplier
            ' code, even when several products share that code.
            aArticulo = sx_GetString("ARTICULO")
            aNome = sx_GetString("NOMBRE")
            aProduto = sx_GetString("PRODUTO")
            aFam = sx_GetString("FAMILIA")
            aDesc1 = sx_GetString("DESC1")


            Do While sx_GetString("ARTICULO") = aArticulo And sx_Eof = False

                aMes = sx_GetString("MES")
                aQuant = 0
                aPeso = 0
                aLiq = 0

                ' Example: two rows for the same code and month with quantities 10 and -3 sum to
                ' 7.
                Do While sx_GetString("MES") = aMes And sx_GetString("ARTICULO") = aArticulo And sx_Eof = False

                    aMes = sx_GetString("MES")
                    mQuant = sx_GetDouble("QUANT")
                    sPeso = sx_GetDouble("PESO")
                    mLiq = sx_GetDouble("LIQ")

                    aQuant = aQuant + mQuant
                    aPeso = aPeso + sPeso
                    aLiq = aLiq + mLiq

                    sx_Skip(1)

                Loop


                ' The total is written to the summary area, then the detail area is reselected so
                ' the outer loops can test the next row.
                sx_Select(tempo)
                sx_AppendBlank()
                sx_PutString("PRODUTO", aProduto)
                sx_PutString("FAMILIA", aFam)
                sx_PutString("DESC1", aDesc1)
                sx_PutString("ARTICULO", aArticulo)
                sx_PutString("NOMBRE", aNome)
                sx_PutString("MES", aMes)
                sx_PutDouble("QUANT", aQuant)
                sx_PutDouble("PESO", aPeso)
                sx_PutDouble("LIQ", aLiq)
                sx_Commit()

                sx_Select(x)

            Loop

        Loop


        sx_CloseAll()

    End Function

End Class
