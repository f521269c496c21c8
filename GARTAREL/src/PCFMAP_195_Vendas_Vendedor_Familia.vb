' Collects sales report criteria (family and salesperson ranges, dates, document types, statuses,
' excluded families, summary flag), fills a temporary table with matching movement lines and then
' opens the report print dialog. Load fills the range combos from the family and salesperson
' tables and sets default choices. Print first rebuilds the temporary table with xCriaTempFile and
' then fills it with xExtraiDados, both using the path kept in w_file. The extraction walks the
' movements in date order, filters each line, adds salesperson, family and product names, and
' appends one row per accepted line. The lCancel flag is shared by the Cancel button, the print
' handler and the extraction loop, so a cancel during extraction also stops printing.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop

Imports Infragistics.Win

Imports System.Math
Imports System
Imports System.Drawing.Printing

Imports Apollo.ApolloAPI
Imports Apollo.EntrySet
Imports Apollo.EntrySet.EntrySet

Public Class PCFMAP_195_Vendas_Vendedor_Familia
    ''' <summary>
    ''' Temporary table path without extension, set in btnPrint_Click before both xCriaTempFile and
    ''' xExtraiDados use it.
    ''' </summary>
    Dim w_file As String

    Private Sub PCFMAP_195_Vendas_Vendedor_Familia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetToolTips()
        Call set_prompts(Lasernet1.mLang)

        ' XUSE opens the family table and makes it the current area, so the following sx_ calls
        ' act on it until it is closed.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        sx_GoTop()
        ' One index serves both combos, because each record adds a row to From and To, so both
        ' lists keep the same row numbers.
        Dim i As Object = 0
        Do While sx_Eof() = 0
            sFamFrom.AddRow()
            sFamFrom.set_ItemText(i, 0, sx_GetString("F_CODE"))
            sFamFrom.set_ItemText(i, 1, sx_GetString("F_NAME"))
            sFamTo.AddRow()
            sFamTo.set_ItemText(i, 0, sx_GetString("F_CODE"))
            sFamTo.set_ItemText(i, 1, sx_GetString("F_NAME"))
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sVendFrom.MaxVisible = 8
        sVendTo.MaxVisible = 8
        sx_GoTop()
        ' Reset so the salesperson rows also start at index 0 in their own combos.
        i = 0
        Do While sx_Eof() = 0
            sVendFrom.AddRow()
            sVendFrom.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sVendFrom.set_ItemText(i, 1, sx_GetString("A_NAME"))
            sVendTo.AddRow()
            sVendTo.set_ItemText(i, 0, sx_GetString("A_CODE"))
            sVendTo.set_ItemText(i, 1, sx_GetString("A_NAME"))
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Defaults tick invoices, both credit-note boxes, debit notes and cash sales, and leave
        ' shipping guides unticked.
        sInv.Checked = True
        sGR.Checked = False
        sNC.Checked = True
        sND.Checked = True
        sVD.Checked = True
        sNC_VD.Checked = True

        ' Default statuses are pending and closed only. Each ticked box later adds one letter to
        ' the allowed-status string.
        sOpen.Checked = False
        sPend.Checked = True
        sClosed.Checked = True
        sStatusX.Checked = False
        sAnuladas.Checked = False

        sMapType.CheckedIndex = 0
        ' Default period runs from 1 January of the current year through today.
        sDateFrom.Value = DateSerial(DateAndTime.Today.Year, 1, 1)
        sDateTo.Value = Today
        lExtract.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The extraction loop calls DoEvents, so this click can run during extraction, and the
        ' loop stops when it sees the flag set to True.
        lCancel = True
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Disabled to prevent a second run. It is turned back on only on the no-transactions path
        ' and the missing-report path.
        btnPrint.Enabled = False
        lCancel = False
        '----- START EXTRACTION ---------------------------------
        w_file = mTempFolder & "T0000264"
        ' The table must be recreated before extraction, because xExtraiDados opens it exclusively
        ' and only appends to it.
        xCriaTempFile(w_file)
        xExtraiDados()
        '----- END EXTRACTION -----------------------------------
        If lCancel = True Then Exit Sub
        ' Report file and options go into shared variables before the print dialog opens.
        mReport = mPath8 & "CR_PCF264.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = ""
        ' Only ever set to True here, never back to False in this handler.
        If sSummary.Checked = True Then mSummary = True

        Cursor = Cursors.Default

        ' If the report file is missing, the button is re-enabled and the form stays visible so
        ' the user can try again.
        If Not IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", VB.MsgBoxStyle.Critical)
            btnPrint.Enabled = True
            Exit Sub
        End If
        Me.Hide()
        Dim crt As New CRPrint
        Dim PCFP As New CRPrint
        PCFP.ShowDialog()
        PCFP.Dispose()
        crt.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes any earlier DBF and CDX, creates the 15-field table, then reopens it exclusively to
    ''' build the TmpCdx1 index on VEND+MES. That index orders rows by salesperson text and then
    ''' month.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_hnd As Object
        Dim w_cdx As String
        ' Must match the number of sx_CreateField calls below, which is 15.
        Dim w_fields As Integer = 15

        '----- Apaga ficheiros Temp anteriores se existirem -----
        IO.File.Delete(w_file & ".DBF")
        w_cdx = w_file & ".CDX"
        IO.File.Delete(w_cdx)
        '-----Estrutura do ficheiro temporario-------------------
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_fields)
        sx_CreateField("VEND", "C", 40, 0)
        sx_CreateField("DOCUM", "C", 8, 0)
        sx_CreateField("DOCTP", "C", 1, 0)
        sx_CreateField("CLIENT", "C", 40, 0)
        sx_CreateField("DATA", "D", 10, 0)
        ' Seven characters fit a four-digit year, a slash and two more characters, as built from
        ' the movement date during extraction.
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PRODUCT", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAMILIA", "C", 30, 0)
        sx_CreateField("QUANT", "N", 12, 2)
        ' UNIT and CUSTO use mDec decimals, while the money totals VALOR and LUCRO keep 2.
        sx_CreateField("UNIT", "N", 12, mDec)
        sx_CreateField("CUSTO", "N", 12, mDec)
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("LUCRO", "N", 12, 2)
        sx_CreateField("RATE", "N", 12, 2)
        sx_CreateExec()
        sx_Close()

        w_hnd = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' VEND holds the code followed by the name, so the index groups by that full text and then
        ' by month.
        w_hnd = sx_IndexTag(w_cdx, "TmpCdx1", "VEND+MES", 0, 0, "")
        sx_Close()
    End Function

    ''' <summary>
    ''' Normalises the ranges and builds the allowed-letter strings, then soft-seeks the movements
    ''' (PCFMOV5) at the start date. It then opens the temporary, product, family and salesperson
    ''' areas and scans forward until a date passes the end date. Each line must pass the type,
    ''' document type, status, range, credit-note, text-line and exclusion tests before a row is
    ''' appended. A second exclusion pass and a pack then finish the table.
    ''' </summary>
    Function xExtraiDados()
        Dim xProduct As Object, xClose As Object, xNumber As Object, xClient As Object
        Dim mAliq As Object, xDate As Object, xMes As Object, xLucro As Object, xRate As Object
        Dim mVendFrom As Object, mVendTo As Object, mFamFrom As Object, mFamTo As Object, mDateFrom As Object, mDateTo As Object, xFamilia As Object
        Dim xStatus As Object, xTp As Object
        Dim w_hnd As Object, w_alias As Object, w_cdx As Object, w_select As Object
        Dim w_clifrom As Object, w_cliTo As Object
        Dim XAID As Object, ZAID As Object, PAID As Object, FAID As Object
        Dim mOK As Object
        Dim xDt As Date
        ' Its own family length, so the company's (Lasernet1.mClassLen) stays for the other reports.
        Dim mClassLen As Integer

        ' An empty upper bound copies the lower bound, so entering one code gives a one-code
        ' range.
        If sVendFrom.EditText <> "" And sVendTo.EditText = "" Then sVendTo.EditText = sVendFrom.EditText
        If sFamFrom.EditText <> "" And sFamTo.EditText = "" Then sFamTo.EditText = sFamFrom.EditText
        ' Salesperson bounds compare only the first four characters of the combo text.
        mVendFrom = Mid(sVendFrom.EditText, 1, 4)
        mVendTo = Mid(sVendTo.EditText, 1, 4)

        ' The family length comes from the trimmed From text. For example, "01" gives mClassLen 2,
        ' so the family of product "01A55" is "01". With a blank From, mFamFrom is never set; it
        ' then compares equal to "", so the family range test is skipped.
        If Len(Trim(sFamFrom.EditText)) > 0 Then
            mClassLen = Len(Trim(sFamFrom.EditText))
            mFamFrom = Mid(sFamFrom.EditText, 1, mClassLen)
            mFamTo = Mid(sFamTo.EditText, 1, mClassLen)
        Else
            mClassLen = 1
        End If
        mDateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        mDateTo = Format(sDateTo.Value, "yyyyMMdd")

        ' Each ticked status adds a letter, and membership is later tested with InStr. The
        ' defaults give "BC".
        xClose = ""
        If sOpen.Checked = True Then xClose = "A"
        If sPend.Checked = True Then xClose &= "B"
        If sClosed.Checked = True Then xClose &= "C"
        If sStatusX.Checked = True Then xClose &= "X"
        If sAnuladas.Checked = True Then xClose &= "D"

        ' The defaults give "FCCD$". Either credit-note box adds "C", so credit notes pass here
        ' and are split by client further on.
        xTp = ""
        If sInv.Checked = True Then xTp = "F"
        If sGR.Checked = True Then xTp &= "G"
        If sNC.Checked = True Then xTp &= "C"
        If sNC_VD.Checked = True Then xTp &= "C"
        If sND.Checked = True Then xTp &= "D"
        If sVD.Checked = True Then xTp &= "$"

        XAID = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))

        Dim mDtFrom As String
        mDtFrom = Format(sDateFrom.Value, "yyyyMMdd")
        ' The record count sets the progress bar scale.
        Dim AA As Object = sx_RecCount()
        ' The soft seek places the cursor on the first key at or after the start date. It is
        ' switched off again straight after.
        sx_SetSoftSeek(-1)
        sx_Seek(mDtFrom)

        ' No movement on or after the start date: show a message, set lCancel so the print handler
        ' stops, and re-enable Print.
        If sx_Eof() = True Then
            sx_SetSoftSeek(0)
            MsgBox("Não existem transacções para essa data")
            sx_Close()
            lCancel = True
            btnPrint.Enabled = True
            Exit Function
        End If
        sx_SetSoftSeek(0)
        lExtract.Visible = True          ' mostra o progresso
        lExtract.Refresh()
        ' Each open makes its area current before SetOrder, so this order matters. Movements are
        ' then selected again for the scan.
        w_hnd = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        PAID = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        FAID = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        ZAID = XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_Select(XAID)

        xLucro = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' For example, 25,000 records give a maximum of 50.
        UltraProgressBar1.Maximum = (AA / 50) / 10
        ' This read runs before the first loop test. A date whose first character is blank becomes
        ' xNodate, so every date turns into a yyyyMMdd string that compares correctly as text.
        xDate = sx_GetString("A_DATE")
        If Mid(xDate, 1, 1) = Space(1) Then
            xDt = xNodate
        Else
            xDt = xx_GetDateString("A_DATE")
        End If
        xDate = Format(xDt, "yyyyMMdd")

        ' The loop ends past the end date, at end of file, or on cancel.
        Do While xDate <= mDateTo And sx_Eof() = 0
            Application.DoEvents()
            ' On cancel all areas are closed and lCancel stays True, so btnPrint_Click exits
            ' without printing.
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", VB.MsgBoxStyle.Exclamation)
                Exit Function
            End If
            xLucro += 1
            ' xLucro is only a row counter here. Every 50 rows the bar moves on one step; when it
            ' reaches the maximum the counter restarts at 50 and the bar at 0. For example, with a
            ' maximum of 50, 2,500 rows wrap the bar.
            If (xLucro Mod 50) = 0 Then
                Dim r As Object
                r = CInt(xLucro / 50)
                If r >= UltraProgressBar1.Maximum Then
                    xLucro = 50
                    r = 0
                End If
                UltraProgressBar1.Value = r
                UltraProgressBar1.Refresh()
            End If
            xDate = sx_GetString("A_DATE")
            If Mid(xDate, 1, 1) = Space(1) Then
                xDt = xNodate
            Else
                xDt = xx_GetDateString("A_DATE")
            End If
            xDate = Format(xDt, "yyyyMMdd")
            ' The date is read again after each skip, so records past the end date are left before
            ' any filtering.
            If xDate > mDateTo Then Exit Do
            mDocTp = sx_GetString("A_DOC_TP")
            mStatus = sx_GetString("A_STATUS")
            mVend = sx_GetString("A_VEND")
            xClient = sx_GetString("A_CLIENT")
            mProduct = sx_GetString("A_PRODUCT")
            ' The family code is the first mClassLen characters of the product code.
            xFamilia = Mid(mProduct, 1, mClassLen)

            mOK = True
            ' Tests run in this order: movement type must be "2", the document type letter must be
            ' in xTp, and the status must be in xClose; only then are the ranges checked.
            If sx_GetString("A_TYPE") <> "2" Then
                mOK = False
            ElseIf InStr(xTp, mDocTp) <= 0 Then
                mOK = False
            ElseIf InStr(xClose, mStatus) <= 0 Then
                mOK = False
            Else
                ' String range test: from "0010" to "0020" accepts "0015" and rejects "0021".
                If mVendFrom <> "" Then
                    If mVend < mVendFrom Or mVend > mVendTo Then mOK = False
                End If
                If mFamFrom <> "" Then
                    If xFamilia < mFamFrom Or xFamilia > mFamTo Then mOK = False
                End If
            End If
            ' This only ever clears mOK. With both boxes ticked all credit notes stay; with only
            ' sNC, client 99999999 is dropped; with only sNC_VD, only that client stays; with
            ' neither, all credit notes are dropped.
            If mDocTp = "C" Then            ' só imprime se as notas de crédito foram seleccionadas
                If sNC.Checked = True And sNC_VD.Checked = True Then
                ElseIf sNC.Checked = True And sNC_VD.Checked = False Then
                    If xClient = "99999999" Then mOK = False
                ElseIf sNC.Checked = False And sNC_VD.Checked = True Then
                    If xClient <> "99999999" Then mOK = False
                ElseIf sNC.Checked = False And sNC_VD.Checked = False Then
                    mOK = False
                End If
            End If
            ' Read here for the text-line test. They are read again once the line is accepted.
            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mCusto = sx_GetDouble("A_CUSTOS")
            '-----Ignora linhas de Texto e linhas de Confirmação nos totais-----
            If Trim(mProduct) = "" And mQuant = 0 Then mOK = False


            '-----Exclude----------------------------
            If Trim(sExclude.Text) <> "" Then
                ' Each code in the exclude text (separated by commas or line breaks) is trimmed and
                ' compared with the whole family code.
                For Each xCode As String In Split(Replace(sExclude.Text, vbCrLf, ","), ",")
                    ' Example: with exclude text "340, 431" and family "431", the second item
                    ' trims to "431" and matches.
                    If Trim(xCode) = Trim(xFamilia) Then mOK = False
                Next
            End If

            If mOK = True Then
                ' A blank salesperson gets a fixed label indented by six spaces. A known code gets
                ' its name appended; an unknown code stays bare. This text is what VEND stores and
                ' what the index sorts on.
                If Trim(mVend) = "" Then
                    mVend = Space(6) & "SEM CÓDIGO DE VENDEDOR"
                Else
                    sx_Select(ZAID)                    'dados de vendedor
                    sx_Seek(mVend)
                    If sx_Eof() = 0 Then
                        mVend = mVend & Space(2) & sx_GetString("A_NAME")
                    End If
                End If
                sx_Select(FAID)                     'dados de família
                ' From here on, xFamilia holds the code plus name when the family is found, not
                ' the bare code.
                sx_Seek(xFamilia)
                If sx_Eof() = 0 Then
                    xFamilia = xFamilia & Space(2) & sx_GetString("F_NAME")
                End If
                sx_Select(XAID)                     'MOVIMENTO
                xClient = sx_GetString("A_CLIENT")
                mNumber = sx_GetString("A_NUMBER")
                xMes = Year(xx_GetDateString("A_DATE")) & "/" & Mid(xx_GetDateString("A_DATE"), 4, 2)
                mMoeda = sx_GetString("A_MOEDA")
                mCambio = sx_GetDouble("A_CAMBIO")
                mUnit = sx_GetDouble("A_UNIT")
                mQuant = sx_GetDouble("A_QUANT")
                ' Credit-note quantities are negated before xCalcItem and before profit, so these
                ' lines reduce the totals.
                If mDocTp = "C" Then mQuant = mQuant * -1
                mDesct1 = sx_GetDouble("A_DESCT")
                mDesct2 = sx_GetDouble("A_DESCT2")
                mDesct3 = sx_GetDouble("A_DESCT3")
                mDesct4 = sx_GetDouble("A_DESCT4")
                xStatus = sx_GetString("A_IVA_TP")
                mTaxaIva = sx_GetDouble("A_IVA")
                mCusto = sx_GetDouble("A_CUSTOS")
                ' mLiq is zeroed before xCalcItem. Its value afterwards is scaled, used for profit
                ' and stored as VALOR.
                mLiq = 0
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, xStatus, mTaxaIva, mMoeda, mCambio)

                ' Example: A_DOWN 10 keeps 90% of the value.
                If sx_GetString("A_DOWN_TP") = "2" Then mLiq *= (100 - sx_GetDouble("A_DOWN")) / 100   ' acerta em sinal de quebra

                ' Example: mLiq 100, unit cost 6 and quantity 10 give a profit of 40. A negated
                ' quantity also flips the cost term.
                mLucro = mLiq - (mCusto * mQuant)
                xRate = sx_GetDouble("A_RATE")
                '------Descrição do produto---------

                sx_Select(PAID)
                sx_Seek(mProduct)
                ' An unknown product still produces a row, with a fixed placeholder name.
                If sx_Eof() <> 0 Then
                    mProdName = "PRODUTO DESCONHECIDO"
                Else
                    mProdName = sx_GetString("P_NAME")
                End If

                '-----Cria registo no ficheiro temporário com os dados da transacção------------------------
                sx_Select(w_hnd)
                sx_AppendBlank()
                sx_PutString("VEND", mVend)
                sx_PutString("DOCUM", mNumber)
                sx_PutString("DOCTP", mDocTp)
                sx_PutString("CLIENT", xClient)
                sx_PutDateString("DATA", xDt)
                sx_PutString("MES", xMes)
                sx_PutString("PRODUCT", mProduct)
                sx_PutString("FAMILIA", xFamilia)
                sx_PutString("NOME", mProdName)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT", mUnit)
                ' CUSTO and LUCRO are written only when opRent is "S"; otherwise they keep the
                ' blank record's values.
                If opRent = "S" Then
                    sx_PutDouble("CUSTO", mCusto)
                    sx_PutDouble("LUCRO", mLucro)
                End If
                sx_PutDouble("VALOR", mLiq)
                sx_PutDouble("RATE", xRate)
            End If
            ' Movements are selected again whether or not the line was accepted, so the skip
            ' always moves the movement cursor.
            sx_Select(XAID)        '---volta ao movimento
            sx_Skip(1)
        Loop
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        Dim txt As String = Trim(sExclude.Text)
        If Trim(txt) <> "" Then
            ' X is the length of the text before the first comma, or the whole trimmed length when
            ' there is no comma.
            Dim X As Integer = InStr(txt, ",") - 1       ' valor antes da 1ª vírgula
            If X < 0 Then X = Len(Trim(txt))
            w_hnd = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            sx_SetDeleted(-1)
            sx_GoTop()
            Do While sx_Eof() = 0
                xFamilia = sx_GetString("FAMILIA")
                ' A row is deleted when the first X characters of FAMILIA appear anywhere in the
                ' exclude text. For example, "340,431" gives X 3, and "431  name" yields "431",
                ' which is found.
                If InStr(txt, Mid(xFamilia, 1, X)) > 0 Then sx_Delete()
                sx_Skip(1)
            Loop
            sx_Close()
            ' The table is reopened exclusively so the pack can physically remove the deleted
            ' rows.
            w_hnd = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_Pack()
            sx_Close()
        End If
        ' A pack runs again whether or not an exclusion pass ran.
        w_hnd = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Pack()                                   ' tira as linhas apagadas
        sx_Close()
        lExtract.Visible = False

    End Function

    ''' <summary>
    ''' Builds fixed Portuguese help texts, with lines joined by CR LF, and attaches them to the
    ''' range, date, exclude and summary controls. They do not follow mLang.
    ''' </summary>
    Function xSetToolTips()
        Dim txt1 As Object, txt2 As Object, txt3 As Object, txt4 As Object, txt5 As Object, txt6 As Object, txt7 As Object, txt8 As Object
        txt1 = "Deixe em branco para todas as Famílias." & Chr(13) & Chr(10) _
        & "Se quiser a listagem para apenas uma Família," & Chr(13) & Chr(10) _
        & "introduza aqui o Código dessa Família."
        txt2 = "Se quiser imprimir um conjunto de Famílias" & Chr(13) & Chr(10) _
        & "introduza aqui o limite superior." & Chr(13) & Chr(10) _
        & "Para imprimir apenas uma Família, este código" & Chr(13) & Chr(10) _
        & "não é necessário. Atenção: para um conjunto de" & Chr(13) & Chr(10) _
        & "Famílias os códigos têm de ser introduzidos em sequência"
        txt3 = "Deixe em branco para todos os Vendedores." & Chr(13) & Chr(10) _
        & "Se quiser a listagem para apenas um Vendedor," & Chr(13) & Chr(10) _
        & "introduza aqui o Código de Vendedor."
        txt4 = "Se quiser imprimir um conjunto de Vendedores" & Chr(13) & Chr(10) _
        & "introduza aqui o limite superior." & Chr(13) & Chr(10) _
        & "Para imprimir apenas um Vendedor, este código" & Chr(13) & Chr(10) _
        & "não é necessário. Atenção: para um conjunto de" & Chr(13) & Chr(10) _
        & "Vendedores os códigos têm de ser introduzidos em sequência"
        txt5 = "No caso de ter indicado um conjunto de Famílias," & Chr(13) & Chr(10) _
        & "através dos campos Família Desde/Até," & Chr(13) & Chr(10) _
        & "poderá incluir aqui alguns códigos de famílias" & Chr(13) & Chr(10) _
        & "que pretenda EXCLUIR do mapa." & Chr(13) & Chr(10) _
        & "Por exemplo, Famílias Desde 001 Até 500." & Chr(13) & Chr(10) _
        & "Excluir as Famílias 340, 431 e 499"
        txt6 = "Não considera vendas com data inferior" & Chr(13) & Chr(10) _
        & "ao que é indicado neste campo"
        txt7 = "Não considera vendas com data superior" & Chr(13) & Chr(10) _
        & "ao que é indicado neste campo"
        txt8 = "Imprime apenas as linhas de Totais"

        ToolTip1.SetToolTip(sFamFrom, txt1)
        ToolTip1.SetToolTip(sFamTo, txt2)
        ToolTip1.SetToolTip(sVendFrom, txt3)
        ToolTip1.SetToolTip(sVendTo, txt4)
        ToolTip1.SetToolTip(sDateFrom, txt6)
        ToolTip1.SetToolTip(sDateTo, txt7)
        ToolTip1.SetToolTip(sExclude, txt5)
        ToolTip1.SetToolTip(sSummary, txt8)

    End Function
#Region "Language Selection"
    ''' <summary>
    ''' Shared by the Cancel button, the print handler and the extraction loop, which checks it
    ''' after each DoEvents.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Sets captions for the language codes "p", "e" and "s". Any other code leaves the designer
    ''' texts unchanged, and sNC_VD gets no caption in any branch.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            Me.Text = "Lasernet 2000 - Critério de Selecção"

            UltraLabel1.Text = "Vendas por Família de Produto"
            lFam1.Text = "Família"
            lFam2.Text = "até"
            lVend1.Text = "Vendedor"
            lVend2.Text = "até"
            lFrom.Text = "Desde"
            lFrom2.Text = "até"

            lExclude.Text = "Excluir Famílias"
            lDocTypes.Text = "Tipos de Documentos"
            sInv.Text = "Faturas"
            sGR.Text = "Guias de Remessa"
            sNC.Text = "Notas de Crédito"
            sND.Text = "Notas de Débito"
            sVD.Text = "Faturas/Recibo"

            lStatus.Text = "Situações"
            sOpen.Text = "Abertos"
            sPend.Text = "Pendentes"
            sClosed.Text = "Fechados"
            sStatusX.Text = "Cobrança Duvidosa"
            sAnuladas.Text = "Doc. Anulados"

            lMapType.Text = "Tipo de Mapa"
            sMapType.Items.Item(0).DisplayText = "Valor das Vendas"
            sMapType.Items.Item(1).DisplayText = "Lucro sobre as Vendas"

            sSummary.Text = "Sumário"

            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
        ElseIf mLang = "e" Then
            Me.Text = "Lasernet 2000 - Selection Criteria"

            UltraLabel1.Text = "Sales by Family"
            lFam1.Text = "Family"
            lFam2.Text = "to"
            lVend1.Text = "Salesperson"
            lVend2.Text = "to"
            lFrom.Text = "From"
            lFrom2.Text = "to"

            lExclude.Text = "Exclude Families"
            lDocTypes.Text = "Document Types"
            sInv.Text = "Invoices"
            sGR.Text = "Shipping"
            sNC.Text = "Credit Notes"
            sND.Text = "Debit Notes"
            sVD.Text = "Cash Sales"

            lStatus.Text = "Status"
            sOpen.Text = "Open"
            sPend.Text = "Pending"
            sClosed.Text = "Closed"
            sStatusX.Text = "Bad Debts"
            sAnuladas.Text = "Cancelled"

            lMapType.Text = "Map Type"
            sMapType.Items.Item(0).DisplayText = "Sales Values"
            sMapType.Items.Item(1).DisplayText = "Sales Profit"

            sSummary.Text = "Sumary"

            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
        ElseIf mLang = "s" Then
            Me.Text = "Lasernet 2000 - Criterio de Seleccion"

            UltraLabel1.Text = "Ventas por Familia"
            lFam1.Text = "Familia"
            lFam2.Text = "ate"
            lVend1.Text = "Vendedor"
            lVend2.Text = "ate"
            lFrom.Text = "Desde"
            lFrom2.Text = "ate"

            lExclude.Text = "Excluir Familias"
            lDocTypes.Text = "Tipos de Documentos"
            sInv.Text = "Faturas"
            sGR.Text = "Albarrans"
            sNC.Text = "Notas de Credito"
            sND.Text = "Notas de Debito"
            sVD.Text = "Ventas al Contado"

            lStatus.Text = "Situaciones"
            sOpen.Text = "Abiertos"
            sPend.Text = "Pendientes"
            sClosed.Text = "Cerrados"
            sStatusX.Text = "Cobrança Duvidosa"
            sAnuladas.Text = "Doc. Anulados"

            lMapType.Text = "Tipo de Mapa"
            sMapType.Items.Item(0).DisplayText = "Valor das Ventas"
            sMapType.Items.Item(1).DisplayText = "Lucro sobre las Ventas"

            sSummary.Text = "Sumario"

            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
        End If

    End Function
#End Region
End Class
