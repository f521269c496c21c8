' Extracts the stock-movement lines that carry an ecovalue (sales) or match the configured
' ecovalue product code (purchases) into a temporary FoxPro-format table for a chosen date range,
' then prints that table through the CR_PCF196.rpt report. On load the form fills the family grid
' and sets a default range. The print button runs xCriaTempFile and then xExtraiDados, and opens
' CRPrint only when extraction was not cancelled and selected at least one line. The fields
' w_file, mSelected and lCancel are shared by these steps, and lCancel is also set by the cancel
' button while the extraction loop runs. xCriaTempFile must run first, because xExtraiDados opens
' the temporary table exclusively and sets its TmpCdx1 order.
Option Explicit On

Imports Apollo.ApolloAPI

Public Class PCFMAP_196_Ecovalores
    ''' <summary>
    ''' w_file is the temporary table path without an extension, set by btnPrint_Click. mSelected
    ''' counts the lines written by the last extraction.
    ''' </summary>
    Dim w_file As String, mSelected As Double
    ''' <summary>
    ''' Set by the cancel button and polled by the extraction loop after each Application.DoEvents.
    ''' </summary>
    Dim lCancel As Boolean = False

    Private Sub PCFMAP_196_Ecovalores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call XUSE(fPCFFAM, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFam.MaxVisible = 8
        Call sx_GoTop()
        ' c is the grid row index, which rises by one for each family record read in PCFFAM1
        ' order.
        Dim c As Object = 0
        Do While sx_Eof() = 0
            sFam.AddRow()
            sFam.ItemText(c, 0) = sx_GetString("F_CODE")
            sFam.ItemText(c, 1) = sx_GetString("F_NAME")
            c = c + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()

        'POSICIONOS INICIAIS
        sTipo.CheckedIndex = 0
        ' Setting sDateFrom fires sDateFrom_ValueChanged, which moves sDateTo. The next line must
        ' come after this one so that the default end date is today.
        sDateFrom.Value = DateSerial(Today.Year, Today.Month, 1)
        sDateTo.Value = Today

        lExtract.Visible = False
        UltraProgressBar1.Visible = False

        Dim c1 As Object = "Se Clientes (Vendas), lista todos os itens de Faturas, Notas de Crédito, Notas de Débito e Faturas/Recibo"
        c1 = c1 & " aos quais foi aplicado Ecovalor." & vbCrLf & vbCrLf
        c1 = c1 & "Se Fornecedores (Compras), lista todos os itens de Faturas, Notas de Crédito, Notas de Débito e Faturas/Recibo"
        c1 = c1 & " cujo Código de Produto seja igual ao do Código do Ecovalor definido na Configuração do Sistema." & vbCrLf

        Label2.Text = c1

    End Sub

    Private Sub sDateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDateFrom.ValueChanged
        ' The end date becomes one month after the start date, less one day. A start on the 1st
        ' gives the last day of that month; a start on the 15th gives the 14th of the next month.
        sDateTo.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, sDateFrom.Value))
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Disposing closes the form. Any running extraction sees lCancel on its next DoEvents and
        ' closes all work areas.
        lCancel = True : Dispose()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        btnPrint.Enabled = False
        lExtract.Visible = True
        UltraProgressBar1.Visible = True

        mPrtFilter = ""
        If sTipo.CheckedIndex = 0 Then
            mRepName = "Ecovalores (Vendas) entre " & sDateFrom.Text & " e " & sDateTo.Text
        Else
            mRepName = "Ecovalores (Compras) entre " & sDateFrom.Text & " e " & sDateTo.Text
        End If
        ' There is no extension here, because xCriaTempFile appends .DBF and .CDX to this name.
        w_file = mTempFolder + "T0000196"

        Call xCriaTempFile(w_file)
        Call xExtraiDados()

        If Not lCancel Then
            ' mSelected is reset to zero by xExtraiDados, so the report opens only when the
            ' current run wrote at least one line.
            If mSelected > 0 Then
                mReport = mPath8 + "CR_PCF196.rpt" : mSubRep = ""
                mPrtFilter = ""
                ' The sort key MES is the text written by xExtraiDados in yyyy/MM form.
                mChangeSeq = True : mSelectedSort = "MES"
                Me.Cursor = Cursors.Default
                If Not IO.File.Exists(mReport) Then
                    MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical) : Exit Sub
                End If
                Me.Hide() : Dim F As New CRPrint
                Dim fPrint As New CRPrint
                fPrint.ShowDialog()
                fPrint.Dispose()
                F.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes any previous table and index, creates the 21-field table, then reopens it
    ''' exclusively to build tag TmpCdx1 on PRODUTO followed by the date as yyyyMMdd text. The table
    ''' is left closed.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Call IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        Call IO.File.Delete(w_cdx)
        Dim i As Object
        Dim nfields As Integer = 21
        ' nfields must match the 21 sx_CreateField calls below.
        i = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, nfields)
        Call sx_CreateField("TIPO", "C", 1, 0)
        Call sx_CreateField("DOCTP", "C", 1, 0)
        Call sx_CreateField("STOCK_TP", "C", 1, 0)
        Call sx_CreateField("PRODUTO", "C", 12, 0)
        Call sx_CreateField("FAMILIA", "C", 12, 0)
        Call sx_CreateField("DESC1", "C", 35, 0)
        Call sx_CreateField("DESC2", "C", 35, 0)
        Call sx_CreateField("CLIENTE", "C", 8, 0)
        Call sx_CreateField("NOME", "C", 40, 0)
        Call sx_CreateField("NUMERO", "C", 8, 0)
        Call sx_CreateField("DATA", "D", 8, 0)
        Call sx_CreateField("MES", "C", 7, 0)
        Call sx_CreateField("SIT", "C", 1, 0)
        Call sx_CreateField("DEPT", "C", 2, 0)
        Call sx_CreateField("CLASSE", "C", 1, 0)
        Call sx_CreateField("MOEDA", "C", 3, 0)
        Call sx_CreateField("CAMBIO", "N", 12, 5)
        Call sx_CreateField("QUANT", "N", 12, 0)
        Call sx_CreateField("ECOVALOR", "N", 12, 5)
        Call sx_CreateField("ECOGRUPO", "C", 12, 0)
        Call sx_CreateField("PESO", "N", 12, 3)
        Call sx_CreateExec()
        Call sx_Close()
        i = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Because the index key is PRODUTO+DTOS(DATA), rows sort by product and then by date.
        i = sx_IndexTag(w_cdx, "TmpCdx1", "PRODUTO+DTOS(DATA)", 0, 0, "")
        Call sx_Close()
    End Function

    Public Function xExtraiDados()

        Dim dpar1 As String = Format(sDateFrom.Value, "yyyyMMdd")
        Dim dpar2 As String = Format(sDateTo.Value, "yyyyMMdd")

        'ABRE FICHEIROS
        Dim areaMov As Object = XUSE(Dranovik1.fPCFMOV, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFMOV5"))

        Dim dField As String = Format(sDateFrom.Value, "yyyyMMdd")
        ' This is the record count of the whole movement table, not just of the date range, and it
        ' drives the progress bar scale.
        Dim nTotGrp As Object = sx_RecCount()
        ' Soft seek places the record pointer on the first key not below the start date text
        ' instead of at EOF when there is no exact match. EOF here means nothing lies at or after
        ' that key.
        Call sx_SetSoftSeek(True)
        Call sx_Seek(dField)
        Call sx_SetSoftSeek(False)
        If sx_Eof() = True Then
            MsgBox("Não existem transacções para essa data") : Call sx_Close() : Exit Function
        End If

        lExtract.Visible = True
        lExtract.Refresh()

        Dim areaCli As Object = XUSE(Dranovik1.fNORVALIA, "SHARE") : Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim areaPro As Object = XUSE(Dranovik1.fPCFPRO, "SHARE") : Call sx_SetOrder(sx_TagArea("PCFPRO1"))

        Dim fTempId As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))

        Call sx_Select(areaMov)
        Dim mName As Object, nLen As Object, mDesc3 As Object, mDesc4 As Object, mOper As Object, mDept As Object
        ' FAMILIA is the product's first mClassLen characters, the company's family length.
        nLen = mClassLen
        Dim mRecno As Object = 0 : mSelected = 0
        UltraProgressBar1.Visible = True : UltraProgressBar1.Maximum = 0
        ' The bar advances once every 50 records. For example, 10,000 records give a maximum of
        ' 200, and record 500 sets the value to 10.
        UltraProgressBar1.Maximum = nTotGrp / 50
        Do While sx_Eof() = 0
            ' DoEvents lets the cancel button's click run during the loop.
            Application.DoEvents()
            If lCancel = True Then
                Call sx_CloseAll() : MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation) : Exit Function
            End If
            mRecno = mRecno + 1
            If mRecno Mod 50 = 0 Then
                UltraProgressBar1.Value = mRecno / 50 : UltraProgressBar1.Refresh()
            End If
            Dim mOk As Object = False
            mStatus = sx_GetString("A_STATUS")
            Dim mProduct As Object = sx_GetString("A_PRODUCT")
            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            Dim mEco As Object = sx_GetDouble("A_ECOVALOR")
            If sTipo.CheckedIndex = 0 Then
                ' The sales test requires type "2", a non-blank product, a non-zero ecovalue and a
                ' document type that is one of F, C, D or $.
                If (mType = "2" And Trim(mProduct) <> "") And mEco <> 0 And InStr("FCD$", mDocTp) > 0 Then : mOk = True : End If
            ElseIf sTipo.CheckedIndex = 1 Then
                ' The purchases test requires type "1" and a product equal to the configured
                ' mEcoProd, which must itself be non-blank.
                If (mType = "1" And Trim(mProduct) <> "" And Trim(mEcoProd) <> "") And mProduct = mEcoProd And InStr("FCD$", mDocTp) > 0 Then : mOk = True : End If
            End If
            ' Status "D" excludes a line in both modes.
            If mStatus = "D" Then : mOk = False : End If
            If mOk = True Then
                mSelected = mSelected + 1
                mProduct = sx_GetString("A_PRODUCT")
                Dim mClient As Object = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")
                mStockTp = sx_GetString("A_STOCK_TP")
                Dim mDesc1 As Object = sx_GetString("A_DESC_1")
                Dim mDesc2 As Object = sx_GetString("A_DESC_2")
                Dim mDate As Date
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then : mDate = xNodate : Else : mDate = xx_GetDateString("A_DATE") : End If
                mStatus = sx_GetString("A_STATUS") : Dim mClass As Object = sx_GetString("A_CLASS") : mDept = sx_GetString("A_DEPT")
                mMoeda = sx_GetString("A_MOEDA") : mCambio = sx_GetDouble("A_CAMBIO") : mQuant = sx_GetDouble("A_QUANT")
                ' Credit-note lines ("C") have their quantity negated, so 5 is stored as -5.
                If mDocTp = "C" Then : mQuant = mQuant * -1 : End If
                Call sx_Select(areaCli) : Call sx_Seek(mClient)
                ' When the client is found, CLIENTE holds the code and the name, for example "code
                ' - name"; a client not found has no name.
                If sx_Eof() = False Then : mName = Trim(sx_GetString("C_NAME")) : mClient = mClient & " - " & mName : Else : mName = "" : End If
                Call sx_Select(areaPro) : Call sx_Seek(mProduct)
                Dim mPeso As Object
                ' When P_CABO is "S", the weight comes from P_WEIGHT2 divided by 100, so 250 gives
                ' 2.5. Otherwise P_WEIGHT is used as stored.
                If sx_GetString("P_CABO") = "S" Then : mPeso = sx_GetDouble("P_WEIGHT2") / 100 : Else : mPeso = sx_GetDouble("P_WEIGHT") : End If
                'appendblank
                Call sx_Select(fTempId)
                Call sx_AppendBlank()
                Call sx_PutString("TIPO", mType)
                Call sx_PutString("DOCTP", mDocTp)
                Call sx_PutString("STOCK_TP", mStockTp)
                Call sx_PutString("PRODUTO", mProduct)
                Call sx_PutString("FAMILIA", Mid(mProduct, 1, nLen))
                Call sx_PutString("DESC1", mDesc1)
                Call sx_PutString("DESC2", mDesc2)
                Call sx_PutString("DESC3", mDesc3)
                Call sx_PutString("DESC4", mDesc4)
                Call sx_PutString("CLIENTE", mClient)
                Call sx_PutString("NOME", mName)
                Call sx_PutString("NUMERO", mNumber)
                Call sx_PutDateString("DATA", mDate)
                Dim mMes As Object
                ' The month is zero-padded so that MES text sorts in time order; month 3 becomes
                ' "03" after the slash.
                If mDate.Month < 10 Then : mMes = mDate.Year & "/" & "0" & mDate.Month : Else : mMes = mDate.Year & "/" & mDate.Month : End If
                Call sx_PutString("MES", mMes)
                Call sx_PutString("SIT", mStatus)
                Call sx_PutString("VEND", mVend)
                Call sx_PutString("OPER", mOper)
                Call sx_PutString("TERMID", mTermId)
                Call sx_PutString("DEPT", mDept)
                Call sx_PutString("CLASSE", mClass)
                Call sx_PutString("MOEDA", mMoeda)
                Call sx_PutDouble("CAMBIO", mCambio)
                Call sx_PutDouble("QUANT", mQuant)
                Call sx_PutDouble("ECOVALOR", mEco)
                ' ECOGRUPO keeps the ecovalue as text with up to three decimals.
                Call sx_PutString("ECOGRUPO", Format(mEco, "###.###"))
                Call sx_PutDouble("PESO", mPeso)
                Call sx_Commit()
            End If
            'SKIP
            Call sx_Select(areaMov)
            Call sx_Skip(1)
            If sx_Eof() = False Then
                Dim fDate As Date
                If Mid(sx_GetString("A_DATE"), 1, 1) = Space(1) Then : fDate = xNodate : Else : fDate = xx_GetDateString("A_DATE") : End If
                ' Movements are read in the order set from the start date. Once the next record's
                ' date passes sDateTo, GoBottom followed by Skip(1) forces EOF and ends the loop.
                ' A blank date is read as xNodate.
                If fDate > CDate(sDateTo.Value) Then
                    Call sx_GoBottom() : Call sx_Skip(1)
                End If
            End If
        Loop
        ' Closing every area also releases the exclusive hold on the temporary table before the
        ' report reads it.
        Call sx_CloseAll()
        ' The bar is filled here because its scale counts the whole table, so the loop alone may
        ' not reach the maximum.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        MsgBox("Registos seleccionados " & mSelected)
    End Function

End Class
