' Builds a report of purchased products. On load the form fills the family grid and the supplier
' combo and sets default filters. Printing then creates a temporary DBF, copies each movement row
' in the date range that passes every filter into it, and optionally deletes rows of excluded
' families. It then opens the CRPrint dialog for the chosen report. The temp path in w_file and
' the lCancel flag are shared across methods, and xCriaTempFile must run before xExtraiDados,
' which reopens that file exclusively.
Imports Infragistics.Win
Imports Apollo.ApolloAPI
Public Class PCFMAP_290_Compras_Produtos
    ''' <summary>
    ''' Width and position pairs for sCliCode and CliControl: mWid1/mLef for the narrow code list,
    ''' mWid2/mRig for the wide name list, toggled by CliControl_Click.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 278
    Dim mTop1 As Integer = 40
    Dim mLef As Integer = 235
    Dim mRig As Integer = 404
    Dim w_file As String
    ''' <summary>
    ''' Set by btnCancel and by xExtraiDados when nothing is found; btnPrint reads it after
    ''' extraction to decide whether to continue.
    ''' </summary>
    Dim lCancel As Boolean = False
    Private Sub PCFMAP_290_Compras_Produtos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each F_CODE/F_NAME pair from PCFFAM becomes one grid row, with w_row tracking the row
        ' index that AddRow just created.
        sTipo.CheckedIndex = 0
        ' This length is later used as the family prefix length cut from product codes.
        sFamLen.Text = mClassLen
        xUse(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        sx_GoTop()
        Dim w_row = 0
        While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(w_row, 0) = sx_GetString("F_CODE")
            sFam.ItemText(w_row, 1) = sx_GetString("F_NAME")
            w_row = w_row + 1
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Items.Clear()
        xUse(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("F_SUPPLIER"))
            sx_Skip(1)
        End While
        sx_Close()
        sCliCode.Width = mWid1


        sInv.Checked = True
        sGR.Checked = True
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sGT.Checked = False

        ' The default period runs from the first day of the current month to today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The button is turned back on only on the paths that return to this form; a successful
        ' print leaves it disabled.
        btnPrint.Enabled = False

        mPrtFilter = ""
        mRepName = "Produtos Adquiridos entre   " & sDateFrom.Text & " e " & sDateTo.Text

        ' Base name without extension; xCriaTempFile adds .DBF and .CDX.
        w_file = mTempFolder & "T0000290"

        xCriaTempFile(w_file)

        lCancel = False
        xExtraiDados()

        ' A cancelled extraction, or one that found no transactions, stops here without printing.
        If lCancel = True Then
            Exit Sub
        End If

        ' Only index 0 reaches printing; any other choice shows a message and returns with the
        ' button re-enabled.
        If sTipo.CheckedIndex = 0 Then
            mReport = mPath8 & "CR_PCF290" & ".rpt"
        Else
            MsgBox("Lista de Pesos não está implementada", MsgBoxStyle.Critical)
            mReport = mPath8 & "CR_PCF291" & ".rpt"
            btnPrint.Enabled = True
            Exit Sub
        End If
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "NOME"
        Cursor = Cursors.Default
        ' Checked after extraction, so a missing report file still leaves a filled temp table
        ' behind.
        If System.IO.File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            Exit Sub
        End If
        ' The form is hidden while the modal print dialog runs.
        Me.Hide()
        Dim fPrint As New CRPrint
        fPrint.ShowDialog()
        fPrint.Dispose()


    End Sub


    ''' <summary>
    ''' Converts the supplier name typed or picked in the wide combo into its F_SUPPLIER code and
    ''' shrinks the combo back to code width.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New System.Drawing.Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim w_name As String = sCliCode.Text
        xUse(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR2"))
        ' PCFFOR2 keys are fixed at 35 characters, so the name is padded with spaces, e.g. a
        ' 4-letter name gets 31 trailing spaces.
        sx_Seek(Mid(w_name & Space(35), 1, 35))
        mCliCode = sx_GetString("F_SUPPLIER")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Deletes any earlier copy of the work table and its index, then defines the extraction
    ''' table's fields in the order xExtraiDados fills them by name.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")
        Dim w_OK = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 33)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("DOCTP", "C", 1, 0)
        sx_CreateField("STOCK_TP", "C", 1, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("FAMILIA", "C", 12, 0)
        sx_CreateField("DESC1", "C", 35, 0)
        sx_CreateField("DESC2", "C", 35, 0)
        sx_CreateField("DESC3", "C", 35, 0)
        sx_CreateField("DESC4", "C", 35, 0)
        sx_CreateField("FORN", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        ' Holds year and month as "yyyy/MM", which is exactly 7 characters.
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("CLASSE", "C", 3, 0)
        sx_CreateField("OBRA", "C", 8, 0)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("UNIT0", "N", 12, 5)
        sx_CreateField("UNIT1", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 6, 2)
        sx_CreateField("DESCT2", "N", 6, 2)
        sx_CreateField("DESCT3", "N", 6, 2)
        sx_CreateField("DESCT4", "N", 6, 2)
        sx_CreateField("UNIT2", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("CUSTO", "N", 12, 2)
        sx_CreateField("PESO", "N", 12, 5)
        sx_CreateField("ENCNUM", "C", 8, 0)
        sx_CreateField("ENCLIN", "C", 3, 0)
        sx_CreateField("ENCDAT", "D", 10, 0)
        sx_CreateExec()
        sx_Close()
    End Function
    ''' <summary>
    ''' Walks PCFMOV in PCFMOV5 order from the start date and stops after the end date. For each row
    ''' it applies the screen filters, looks up the supplier name and product weight, and appends
    ''' one temp row.
    ''' </summary>
    Function xExtraiDados()
        Dim w_Name As Object
        btnPrint.Enabled = False
        Dim wDateFrom As String
        Dim wDateTo As String
        wDateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        wDateTo = Format(sDateTo.Value, "yyyyMMdd")
        ' Each ticked box adds its letter, e.g. only sInv and sNC give "FC". Later
        ' InStr(wDocTypes, mDocTp) keeps a row only if its type is one of these letters, and with
        ' no box ticked the string is empty and every non-blank type is dropped.
        Dim wDocTypes As String = ""
        If sInv.Checked = True Then wDocTypes = "F"
        If sGR.Checked = True Then wDocTypes = wDocTypes & "G"
        If sNC.Checked = True Then wDocTypes = wDocTypes & "C"
        If sND.Checked = True Then wDocTypes = wDocTypes & "D"
        If sVD.Checked = True Then wDocTypes = wDocTypes & "$"
        If sGT.Checked = True Then wDocTypes = wDocTypes & "T"

        Dim w_FileMov = xUse(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        Dim wDateFromx As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim w_reccount As Object = sx_RecCount()

        ' Soft seek lands on the first key at or after the start date, so the loop can begin even
        ' when no movement falls exactly on that day.
        sx_SetSoftSeek(True)
        sx_Seek(wDateFromx)
        sx_SetSoftSeek(False)
        If sx_Eof() = True Then
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            lCancel = True
            btnPrint.Enabled = True
            Exit Function
        End If

        Dim w_Peso As Object
        Dim w_Mes As String

        lExtract.Visible = True
        lExtract.Refresh()
        Dim w_wrk As Object = 0

        Dim w_FileFor = xUse(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        Dim w_FilePro = xUse(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' Several work areas are open at once, and every lookup below switches with sx_Select, so
        ' the movement area must be reselected before each skip.
        Dim w_file1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(CShort(w_FileMov))

        Dim w_count As Object = 0
        UltraProgressBar1.Visible = True
        ' The bar counts in blocks of 50 rows, e.g. 10000 records give a maximum of 200 and row
        ' 5000 sets the value to 100.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = w_reccount / 50
        Dim w_familia As Object

        While sx_Eof() = 0
            ' Lets a click on Cancel run and set lCancel while this loop is busy.
            Application.DoEvents()
            If lCancel = True Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function
            End If
            w_count = w_count + 1
            If w_count Mod 50 = 0 Then
                UltraProgressBar1.Value = w_count / 50
                UltraProgressBar1.Refresh()
            End If
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            mStockTp = sx_GetString("A_STOCK_TP")
            Dim w_product = sx_GetString("A_PRODUCT")
            Dim w_Desc1 = sx_GetString("A_DESC_1")
            Dim w_Desc2 = sx_GetString("A_DESC_2")
            Dim w_Desc3 = sx_GetString("A_DESC_3")
            Dim w_Desc4 = sx_GetString("A_DESC_4")
            Dim w_cliente = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")
            Dim w_Date As Date
            ' A date field starting with a space is blank and is replaced by xNodate.
            If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                w_Date = xNodate
            Else
                w_Date = xx_GetDateString("A_DATE")
            End If
            If w_Date > CDate(sDateTo.Value) Then
                Exit While
            End If
            Dim w_Class = sx_GetString("A_CLASS")
            Dim w_Obra = sx_GetString("A_OBRA")
            mMoeda = sx_GetString("A_MOEDA")
            mCambio = sx_GetDouble("A_CAMBIO")
            mUnit = sx_GetDouble("A_UNIT")
            mQuant = sx_GetDouble("A_QUANT")
            ' Credit notes are stored with a negated quantity, so QUANT and PESO come out negative
            ' for them.
            If mDocTp = "C" Then
                mQuant = mQuant * -1
            End If

            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            Dim w_tax_tp = sx_GetString("A_IVA_TP")
            mTaxaIva = sx_GetDouble("A_IVA")
            mCusto = sx_GetDouble("A_CUSTOS")
            mGrupo = sx_GetString("A_GRUPO_P")
            Dim w_EncNum = sx_GetString("A_ENCNUM")
            Dim w_EncLin = sx_GetString("A_ENCLIN")


            ' The family is the first sFamLen characters of the product code, e.g. a length of 3
            ' turns "ABC123" into "ABC".
            w_familia = Mid(w_product, 1, sFamLen.Text)
            ' The code below reads mLiq and mUnitAfterDiscount after this call, so it must run
            ' before the down-payment adjustment and the temp write.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, w_tax_tp, mTaxaIva, mMoeda, mCambio)

            ' Down type "2" takes A_DOWN as a percentage off the net amount, e.g. A_DOWN 5
            ' multiplies mLiq by 0.95.
            If sx_GetString("A_DOWN_TP") = "2" Then
                mLiq = mLiq * ((100 - sx_GetDouble("A_DOWN")) / 100)
            End If
            Dim w_continue = True
            ' A string comparison, so only types that sort at or below "1" are kept.
            If mType > "1" Then
                w_continue = False
            End If

            ' Lines with neither a product nor a quantity are dropped.
            If w_continue = True AndAlso (Trim(w_product) = "" And mQuant = 0) Then
                w_continue = False
            End If
            If w_continue = True Then
                If sCliCode.Text <> "" Then
                    ' Codes are compared as 8-character fixed-width values, so the typed code is
                    ' padded with spaces.
                    If w_cliente <> Mid(sCliCode.Text & Space(8), 1, 8) Then
                        w_continue = False
                    End If
                End If
            End If
            If sObra.Text <> "" Then
                If w_Obra <> Mid(sObra.Text & Space(8), 1, 8) Then
                    w_continue = False
                End If
            End If
            ' Only the first sFamLen characters of the typed family are compared.
            If sFam.EditText <> "" Then
                If w_familia <> Mid(sFam.EditText, 1, sFamLen.Text) Then
                    w_continue = False
                End If
            End If
            If w_continue = True Then
                If InStr(wDocTypes, mDocTp) <= 0 Then
                    w_continue = False
                End If
            End If
            If w_continue = True Then
                If Len(Trim(sProduct.Text)) > 0 Then
                    If Trim(w_product) <> Trim(sProduct.Text) Then
                        w_continue = False
                    End If
                End If
            End If
            If w_continue = True Then
                If Len(Trim(sEncNum.Text)) > 0 Then
                    If Trim(w_EncNum) <> Trim(sEncNum.Text) Then
                        w_continue = False
                    End If
                End If
            End If

            ' An unknown supplier leaves NOME blank rather than skipping the row.
            If w_continue = True Then
                sx_Select(CShort(w_FileFor))
                sx_Seek(w_cliente)
                w_Name = ""
                If sx_Eof() = False Then
                    w_Name = Trim(sx_GetString("F_NAME"))
                    w_cliente = w_cliente
                End If
                w_Peso = 0
                ' Weight is counted only for products with P_CABO "S", as P_WEIGHT/100 per unit,
                ' e.g. P_WEIGHT 250 and quantity 4 give PESO 10.
                If Trim(w_product) <> "" Then
                    sx_Select(CShort(w_FilePro))
                    sx_Seek(w_product)
                    If sx_Eof() = False Then
                        If sx_GetString("P_CABO") = "S" Then
                            w_Peso = sx_GetDouble("P_WEIGHT") / 100
                        Else
                            w_Peso = 0
                        End If
                    Else
                        w_Peso = 0
                    End If
                End If
                Dim w_QPeso = mQuant * w_Peso
                sx_Select(CShort(w_file1))
                sx_AppendBlank()
                sx_PutString("TIPO", mType)
                sx_PutString("DOCTP", mDocTp)
                sx_PutString("STOCK_TP", mStockTp)
                sx_PutString("PRODUTO", w_product)
                sx_PutString("FAMILIA", Mid(w_product, 1, sFamLen.Text))
                sx_PutString("DESC1", w_Desc1)
                sx_PutString("DESC2", w_Desc2)
                sx_PutString("DESC3", w_Desc3)
                sx_PutString("DESC4", w_Desc4)
                sx_PutString("FORN", w_cliente)
                sx_PutString("NOME", w_Name)
                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", w_Date)
                ' The month is zero-padded so the "yyyy/MM" text sorts correctly, e.g. month 3
                ' gives "/03".
                If w_Date.Month < 10 Then
                    w_Mes = w_Date.Year & "/0" & w_Date.Month
                Else
                    w_Mes = w_Date.Year & "/" & w_Date.Month
                End If
                sx_PutString("MES", w_Mes)
                sx_PutString("CLASSE", w_Class)
                sx_PutString("OBRA", w_Obra)
                sx_PutString("MOEDA", mMoeda)
                sx_PutDouble("CAMBIO", mCambio)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT0", mUnit)
                ' UNIT1 and UNIT2 divide by the exchange rate to convert into the rate's base.
                sx_PutDouble("UNIT1", mUnit / mCambio)
                sx_PutDouble("DESCT1", mDesct1)
                sx_PutDouble("DESCT2", mDesct2)
                sx_PutDouble("DESCT3", mDesct3)
                sx_PutDouble("DESCT4", mDesct4)
                sx_PutDouble("UNIT2", mUnitAfterDiscount / mCambio)
                sx_PutDouble("LIQ", mLiq)
                sx_PutDouble("CUSTO", mCusto)
                sx_PutDouble("PESO", w_QPeso)
                sx_PutString("ENCNUM", w_EncNum)
                sx_PutString("ENCLIN", w_EncLin)
                sx_Commit()
                w_wrk = w_wrk + 1
            End If
            sx_Select(CShort(w_FileMov))
            sx_Skip(1)
            ' Looks ahead at the next row; if it is past the end date the cursor jumps beyond the
            ' last record, so sx_Eof ends the loop.
            If sx_Eof() = 0 Then
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then
                    w_Date = xNodate
                Else
                    w_Date = xx_GetDateString("A_DATE")
                End If
                If w_Date > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        End While
        sx_CloseAll()

        ' Removes temp rows whose family prefix appears in sExclude. The prefix length is taken
        ' from the first entry only, e.g. "AB,CD" gives 2, so a family starting "CD" is deleted.
        Dim wExclude As String = Trim(sExclude.Text)

        If Trim(wExclude) <> "" Then
            Dim wLenF = InStr(wExclude, ",") - 1
            If wLenF < 0 Then wLenF = Len(Trim(wExclude))
            w_file1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))

            ' Deleted rows are hidden while scanning, and the table is then reopened and packed so
            ' they are physically removed before printing.
            sx_SetDeleted(True)
            sx_GoTop()
            While sx_Eof() = 0
                Dim w_string As String = sx_GetString("FAMILIA")
                If InStr(wExclude, Mid(w_string, 1, wLenF)) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            End While
            sx_Close()

            w_file1 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_Pack()
            sx_Close()
        End If
        ' Fills the bar to show that extraction has finished, including when no exclusion pass
        ' ran.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    ''' <summary>
    ''' Toggles the combo between a narrow list of supplier codes in PCFFOR1 order and a wide list
    ''' of names in PCFFOR2 order. When narrowing, xPosCli first converts the chosen name to its
    ''' code.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New System.Drawing.Point(mRig, mTop1)
        Else
            xPosCli()
            sDateFrom.Focus()
        End If
        sCliCode.Items.Clear()
        xUse(fPCFFOR, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFFOR1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("F_SUPPLIER"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("PCFFOR2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("F_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub
End Class
