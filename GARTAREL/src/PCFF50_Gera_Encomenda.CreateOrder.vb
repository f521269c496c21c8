' Builds a supplier purchase order from rows marked with SEL = 1 in a temporary selection table,
' and manages that table and its grid. The button handler counts the marked rows and, once the
' user confirms, shows a panel prefilled with defaults for supplier "01". xCriaHeader then takes
' the next order number and appends the header, and xCriaDetails appends one line per marked row
' and writes the totals back into that header. xCriaHeader must succeed first, because
' xCriaDetails reuses the module-level mForn, mEncNum and mEncRec that it sets. xCriaFich creates
' the temporary table, and the remaining handlers export the grid to Excel, clear all marks and
' track the current grid row.
Imports CrystalDecisions.CrystalReports.Engine
Imports GARTAREL.Dranovik1
Imports Apollo.ApolloAPI
Imports C1.Win.C1FlexGrid

Partial Public Class PCFF50_Gera_Encomenda
    Inherits System.Windows.Forms.Form

    Private Sub btnCriaEnc_Click(sender As System.Object, e As System.EventArgs) Handles btnCriaEnc.Click
        xCriaNova()
    End Sub

    Function xCriaNova()

        Dim i As Object

        sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            If sx_GetInteger("SEL") = 1 Then
                i = i + 1
            End If
            sx_Skip(1)
        Loop
        sx_Commit()
        ' The table is closed before any message box appears, so it is not held open exclusively
        ' while the user answers.
        sx_CloseAll()
        ' i stays 0 when no row is marked, and also for an empty table; the function then stops
        ' without showing the panel.
        If i = 0 Then
            MsgBox("Não existem itens seleccionado. Não pode gerar encomenda", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, mSystemName)
            Exit Function
        End If

        If MsgBox("Vai criar uma encomenda a Fornecedor com os itens " & Str(i) & " seleccionados. Confirme, por favor", MsgBoxStyle.YesNo, mSystemName) = vbNo Then Exit Function

        NicePanel2.Visible = True
        ' The supplier code is fixed here; xCriaHeader looks it up in the supplier file and stops
        ' if it is not found.
        mForn = "01"

        sRef.Text = ""
        sContact.Text = "A/C EXMº SR X.EXEMPLO"
        sObs1.Text = ""
        sObs2.Text = ""
        sObs3.Text = ""
        sLocal1.Text = "FORNECEDOR EXEMPLO"
        sLocal2.Text = "ZONA EMPRESARIAL EXEMPLO"
        sLocal3.Text = "AVENIDA EXEMPLO, N 1"
        sLocal4.Text = "0000-000 LOCALIDADE - PORTUGAL"
        ' These are the default payment days and delivery lead time; xCriaHeader checks that both
        ' are numeric before it uses them.
        sDaysPP.Text = 90
        sPrazo.Text = 7

    End Function

    ''' <summary>
    ''' Returns True only after the header record is written; for an unknown supplier or non-numeric
    ''' day fields it exits early and returns Nothing, leaving the order counter unchanged.
    ''' </summary>
    Function xCriaHeader()

        Dim mPedNum, mFornName, mTransp, mMoeda, mTaxa, mSeguro, mEmbala, mMetodo As Object
        Dim mIVA, mRound, mCambio, mDays_PP, mOrderNum As Object
        Dim mDateString As Object
        Dim mPrevista As Object
        Dim mFornContact As String

        mMoeda = "EUR"
        mRound = 2
        mCambio = 1.0
        mTaxa = "C"
        mMetodo = "T"
        mTransp = ""
        mSeguro = ""
        mEmbala = ""
        mDays_PP = Val(sPrazo.Text)
        ' The expected date is today plus the lead time, so a lead time of 7 gives today + 7 days;
        ' Val gives 0 for non-numeric text, which is rejected a few steps later.
        mPrevista = DateAdd(DateInterval.Day, mDays_PP, Today)

        mIVA = 0
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(mForn)
        If sx_Eof() = 0 Then
            mFornName = sx_GetString("F_NAME")
            mFornContact = sx_GetString("F_CONTACT")
            mMetodo = sx_GetString("F_CONDIT")
            ' The supplier's payment condition replaces the default method "T"; the days read here
            ' are not stored, because E_DAYS_PP is taken from the sDaysPP box.
            mDays_PP = sx_GetDouble("F_DAYS_PP")
            sx_Close()
        Else
            sx_Close()
            MsgBox("Código de Fornecedor inválido.", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, mSystemName)
            Exit Function
        End If

        If Not IsNumeric(sDaysPP.Text) Or Not IsNumeric(sPrazo.Text) Then
            MsgBox("Número de dias inválido.", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, mSystemName)
            Exit Function
        End If

        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        mEncNum = sx_GetString("R_ORDENUM")
        ' R_ORDENUM in the first config record is a three-character prefix plus a five-digit
        ' sequence. For example, "ABC00042" gives 42, and 100001 + 42 = 100043; dropping the
        ' leading 1 leaves "00043", so the new number is "ABC00043". At 99999 the sum is 200000,
        ' so the sequence wraps to "00000".
        mOrderNum = CDbl(Mid(mEncNum, 4, 5))
        mEncNum = Mid(mEncNum, 1, 3) + Mid(CStr(100001 + mOrderNum), 2, 5)
        sx_PutString("R_ORDENUM", mEncNum)
        sx_Commit()
        sx_Close()

        XUSE(fPCFENC, "RW")
        sx_AppendBlank()
        sx_PutString("E_SUPPLIER", mForn)
        sx_PutString("E_NAME", mFornName)
        sx_PutString("E_NUMBER", mEncNum)
        sx_PutDateString("E_DATE", Today.ToShortDateString)
        sx_PutString("E_CONTACT", sContact.Text)
        sx_PutString("E_REF", sRef.Text)
        sx_PutString("E_TRANSP", mTransp)
        sx_PutString("E_SEGURO", mSeguro)
        sx_PutString("E_EMBALA", mEmbala)
        ' The days fields were checked as numeric before the counter was advanced, so CDbl does
        ' not raise an error here.
        sx_PutDouble("E_DAYS_PP", CDbl(sDaysPP.Text))
        sx_PutString("E_METHOD", mMetodo)
        sx_PutString("E_OBS_1", sObs1.Text)
        sx_PutString("E_OBS_2", sObs2.Text)
        sx_PutString("E_OBS_3", sObs3.Text)
        sx_PutString("E_LOCAL1", sLocal1.Text)
        sx_PutString("E_LOCAL2", sLocal2.Text)
        sx_PutString("E_LOCAL3", sLocal3.Text)
        sx_PutString("E_LOCAL4", sLocal4.Text)
        sx_PutString("E_MOEDA", mMoeda)
        sx_PutDouble("E_CAMBIO", mCambio)
        sx_PutDouble("E_ROUND", mRound)
        sx_PutString("E_TAXA", mTaxa)
        sx_PutDateString("E_PREVISTA", mPrevista)
        sx_PutDouble("E_PRAZO", CDbl(sPrazo.Text))
        sx_PutDouble("E_TOTREC", 0.0)
        sx_PutString("E_STATUS", "A")
        sx_PutString("E_OPER", mOper)
        ' The record number is captured before Commit and Close; xCriaDetails uses it to return to
        ' this exact header and fill in E_TOTENC and E_TOTAL.
        mEncRec = sx_RecNo()
        sx_Commit()
        sx_Close()
        ' Only a header written here lets btnConfirm go on to the lines.
        xCriaHeader = True

    End Function

    ''' <summary>
    ''' Writes the order lines for the marked temp rows under mForn and mEncNum, so it relies on
    ''' xCriaHeader having succeeded. It finishes by hiding the panel and reporting the line count
    ''' and the net total.
    ''' </summary>
    Function xCriaDetails()

        Dim mMoeda, mRound, mCambio, mTaxa, mUnidType, mUn1, mKm, mTotLin As Object
        Dim f1, f1N As Object
        Dim m_PEC, m_ZONA, NUAREA, mCAT, m_ZON As Object
        Dim NUSEC3, NUSERV, NUCOD As Object
        Dim mPedNum, mDesct3, mConvQuant As Object
        Dim mDesct2, mDesct4 As Object
        Dim mIVA, mTotQuant, mLin2, mTotalMerc, mNewLine, mCountLin As Object
        Dim mQuantP, mUnit3 As Object
        Dim mOrigQuant, mEmbala, m_Embala As Object
        Dim mError, mFField, w_sele As Object
        Dim w_order, w_initial_order, mNota, mIdent, IdiomaA, w_key As String
        Dim msg, mNumCop, mTitle, mBarras As String
        Dim mErro, mLinN, mTotalLin As Object
        Dim c As C1.Win.C1FlexGrid.CellRange
        Dim i, k, j, fPCFDIP, fPCFPEC As Long
        Dim fTemp, fPCFENT, fPro, mCap As Object
        Dim qtd, totspc, totpec As Integer
        Dim mGrupo, mZona, m_cat, mS_name As String
        Dim mBold As Boolean
        Dim w_txt As String

        mMoeda = "EUR"
        ' The rounding comes from mDec and is stored as text in each line's I_ROUND.
        mRound = Val(mDec)
        mCambio = 1.0
        mTaxa = "C"
        mUnidType = "MTS"
        mKm = "K"
        mLinN = 0
        mTotalLin = 0
        mTotalMerc = 0
        mNewLine = 1000

        ' Three work areas are open at once: the temp table (exclusive), the order-lines file
        ' (read-write) and the product file (shared). Each read or write acts on whichever area
        ' sx_Select chose last.
        fTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        fPCFENT = XUSE(fPCFEIT, "RW")
        fPro = XUSE(fPCFPRO, "SHARE")

        ' The product index is set while the product area is current, right after its XUSE, so the
        ' later Seek by product code uses it.
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        sx_Select(fTemp)
        sx_GoTop()
        Do While sx_Eof() = 0
            If sx_GetInteger("SEL") = 1 Then
                mProduct = sx_GetString("PRODUTO")
                mProdName = sx_GetString("NOME")

                sx_Select(fPro)
                sx_Seek(mProduct)
                ' The English name falls back to the temp row's NOME when the product is missing
                ' or its P_NAME_ENG is blank.
                If sx_Eof() = 0 Then
                    If Trim(sx_GetString("P_NAME_ENG")) = "" Then
                        w_txt = mProdName
                    Else
                        w_txt = sx_GetString("P_NAME_ENG")
                    End If
                Else
                    w_txt = mProdName
                End If

                ' The seek left the product area selected, so the temp area must be reselected
                ' before its remaining fields are read.
                sx_Select(fTemp)
                mBarras = sx_GetString("BARRAS")
                mCap = sx_GetDouble("CAP")
                mQuant = sx_GetDouble("QUANT_ENC")
                ' Package count is QUANT_ENC divided by CAP, for example 320 / 20 = 16; a zero or
                ' negative capacity gives 0 instead of dividing by it.
                If mCap > 0 Then
                    mQuantP = mQuant / mCap
                Else
                    mQuantP = 0
                End If

                mUnit1 = sx_GetDouble("UNIT")

                mNewLine = mNewLine + 2

                ' Str puts a leading space before positive numbers, so Mid from position 3 drops
                ' both the space and the leading 1. For example, 1002 gives " 1002" and key "002",
                ' and the next line gets "004". The 500th line reaches 2000, so its key is "000".
                w_key = Mid(Str(mNewLine), 3, 3)

                ' The B codes listed become size codes with a "bobines" text and packaging BOB,
                ' and PEC becomes pallets. For example, B16 with 16 packages gives "16 bobines de
                ' 16". Any other code gives "???" and an empty second description.
                Select Case Trim(sx_GetString("EMBALA"))
                    Case "B16"
                        w_sele = "B16"
                        msg = LTrim(Str(mQuantP)) + " bobines de 16"
                        m_Embala = "BOB"
                    Case "B14"
                        w_sele = "B14"
                        msg = LTrim(Str(mQuantP)) + " bobines de 14"
                        m_Embala = "BOB"
                    Case "B13"
                        w_sele = "B13"
                        msg = LTrim(Str(mQuantP)) + " bobines de 13"
                        m_Embala = "BOB"
                    Case "B12"
                        w_sele = "B12"
                        msg = LTrim(Str(mQuantP)) + " bobines de 12"
                        m_Embala = "BOB"
                    Case "B10"
                        w_sele = "B10"
                        msg = LTrim(Str(mQuantP)) + " bobines de 10"
                        m_Embala = "BOB"
                    Case "B08"
                        w_sele = "B08"
                        msg = LTrim(Str(mQuantP)) + " bobines de 8"
                        m_Embala = "BOB"
                    Case "B06"
                        w_sele = "B06"
                        msg = LTrim(Str(mQuantP)) + " bobines de 6"
                        m_Embala = "BOB"
                    Case "PEC"
                        w_sele = "PEC"
                        msg = LTrim(Str(mQuantP)) + " paletes"
                        m_Embala = "PEC"
                    Case Else
                        w_sele = "???"
                        msg = ""
                        m_Embala = "???"
                End Select

                sx_Select(fPCFENT)
                sx_AppendBlank()
                sx_PutString("I_SUPPLIER", mForn)
                sx_PutString("I_NUMBER", mEncNum)
                sx_PutString("I_PRODUCT", mProduct)
                sx_PutString("I_BARRAS", mBarras)
                sx_PutString("I_LINHA", CStr(w_key))
                sx_PutString("I_DESC_1", mProdName)
                sx_PutString("I_DESC_2", msg)
                sx_PutString("I_DESC_3", "")
                sx_PutString("I_DESC_4", "")
                sx_PutString("I_NAME_ENG", w_txt)
                sx_PutString("I_SIZE", w_sele)
                sx_PutDouble("I_QUANT", mQuant)
                sx_PutString("I_UN", mUnidType)
                sx_PutString("I_KM", mKm)
                sx_PutString("I_EMBALA", m_Embala)
                sx_PutDouble("I_UNIT", mUnit1)
                ' The discount is the module-level mDesct1, not the temp row's DESCT field; the
                ' other discounts and VAT are written as zero.
                sx_PutDouble("I_DESCT", mDesct1)
                sx_PutDouble("I_DESCT2", 0.0)
                sx_PutDouble("I_DESCT3", 0.0)
                sx_PutDouble("I_DESCT4", 0.0)
                sx_PutDouble("I_IVA", 0.0)
                sx_PutString("I_IVA_TP", "+")
                sx_PutDouble("I_ENTREGUE", 0.0)
                sx_PutDateString("I_DATE", Today.ToShortDateString)
                sx_PutDouble("I_CAMBIO", mCambio)
                sx_PutString("I_MOEDA", mMoeda)
                sx_PutString("I_TAXA", mTaxa)
                sx_PutString("I_ROUND", CStr(mRound))
                sx_PutString("I_STATUS", "A")
                sx_Commit()

                ' The net unit price applies mDesct1 as a percentage: a unit price of 2.50 with 10
                ' gives 2.25, and 100 units then give a line total of 225.
                mUnit2 = mUnit1 - (mUnit1 * mDesct1 / 100.0)

                mTotLin = (mQuant * mUnit2)
                ' mTotalMerc sums quantities, not money; it becomes the header's E_TOTENC, while
                ' the money total becomes E_TOTAL.
                mTotalMerc = mTotalMerc + mQuant
                mTotalLin = mTotalLin + mTotLin
                mLinN = mLinN + 1
                ' The temp area is reselected so that Skip advances the temp table rather than the
                ' order lines.
                sx_Select(fTemp)
            End If

            sx_Skip(1)
        Loop

        sx_CloseAll()

        XUSE(fPCFENC, "RW")
        ' Returns to the header written by xCriaHeader and locks it before the totals are updated.
        sx_Go(mEncRec)
        sx_Rlock(sx_RecNo())
        sx_PutDouble("E_TOTENC", mTotalMerc)
        sx_PutDouble("E_TOTAL", mTotalLin)
        sx_Commit()
        sx_Close()

        NicePanel2.Visible = False
        MsgBox("Criou uma Encomenda com " & Str(mLinN) & " linhas, total: " & Format(mTotalLin, "###,###,##0.00"), MsgBoxStyle.Information, mSystemName)

    End Function

    ''' <summary>
    ''' Creates the temporary selection table at w_file &amp; ".DBF" with the 16 fields declared
    ''' below, matching w_fields1, then indexes it. SEL, PRODUTO, NOME, BARRAS, EMBALA, CAP,
    ''' QUANT_ENC and UNIT are the fields that the order routines read.
    ''' </summary>
    Public Function xCriaFich()

        Dim w_fileDbf As String
        Dim mCrystalLog, mCount, mIndex1, result As Object
        Dim w_recs1, w_fields1 As Integer

        w_fileDbf = w_file & ".DBF"
        w_fields1 = 16

        '***** Cria ficheiro TEMP ******
        result = sx_CreateNew(w_fileDbf, "Tmp", SDEFOX, w_fields1)
        sx_CreateField("INDIC", "N", 1, 0)
        sx_CreateField("SEL", "N", 1, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("REF_GEN", "C", 12, 0)
        sx_CreateField("BARRAS", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 10, 0)
        sx_CreateField("CAP", "N", 8, 0)
        sx_CreateField("MIN", "N", 8, 0)
        sx_CreateField("ENC_CLI", "N", 8, 0)
        sx_CreateField("STOCK", "N", 8, 0)
        sx_CreateField("ENC_FORN", "N", 8, 0)
        sx_CreateField("SUGERE", "N", 8, 0)
        sx_CreateField("QUANT_ENC", "N", 8, 0)
        sx_CreateField("UNIT", "N", 12, 5)
        sx_CreateField("DESCT", "N", 8, 2)

        sx_CreateExec()
        sx_Close()

        result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Tag TmpCdx1 orders the rows by packaging code, then by product code.
        result = sx_IndexTag(mIndex1, "TmpCdx1", "EMBALA+PRODUTO", 0, 0, "")
        sx_Close()

        ' Only the existence of the DBF is checked, and a message appears only when it is missing.
        If Not (System.IO.File.Exists(w_fileDbf)) Then
            MsgBox("Criação do Temp falhou!")
        End If

    End Function

    Function xExportOrc()

        Dim xlWorkSheet1 As Microsoft.Office.Interop.Excel.Worksheet
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        Dim DtoDesc, mRecCab, mFooter, mRodape, mRefCliente, mSpcObs As Object
        Dim mZona, idioma, mPathFile As String
        ' This local w_file hides the module-level temp table name for the rest of the function.
        Dim w_file As String
        Dim i, j As Integer
        Dim c As C1.Win.C1FlexGrid.CellRange

        ' Any failure from here on, including deleting or saving the file, jumps to EH and shows
        ' the same Excel-opening message.
        On Error GoTo EH

        'Guarda Ficheiro Excel
        mPathFile = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
        w_file = mPathFile & "\Virtual.xls"

        MsgBox("Vai gravar o ficheiro Virtual.xls em " + mPathFile, MsgBoxStyle.Information, mSystemName)

        ' An existing Virtual.xls is deleted first, so the save writes a fresh file.
        If System.IO.File.Exists(w_file) Then System.IO.File.Delete(w_file)

        Grid1.SaveExcel(w_file, "Encomenda Virtual")

        If MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, "Dranovik") = vbNo Then Exit Function

        ' Excel is started visibly and left running with the workbook open for the user.
        xlApp = New Microsoft.Office.Interop.Excel.Application()
        xlApp.Visible = True
        xlWorkBook = xlApp.Workbooks.Open(w_file)
        xlWorkSheet1 = xlWorkBook.Worksheets(1)

        Exit Function

EH:
        MsgBox("Erro de Abertura do ficheiro em Excel", MsgBoxStyle.Critical)
        Exit Function

    End Function

    Private Sub miExport_Click(sender As System.Object, e As System.EventArgs) Handles miExport.Click
        xExportOrc()
    End Sub

    ''' <summary>
    ''' Sets SEL to 0 on every temp row, then calls xLoadEncVirtual after the table has been closed.
    ''' </summary>
    Private Sub miUnSelAll_Click(sender As System.Object, e As System.EventArgs) Handles miUnSelAll.Click

        sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_GoTop()

        Do While sx_Eof() = 0
            sx_PutInteger("SEL", 0)
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_CloseAll()

        xLoadEncVirtual()

    End Sub

    Private Sub Grid1_AfterRowColChange(sender As System.Object, e As C1.Win.C1FlexGrid.RangeEventArgs) Handles Grid1.AfterRowColChange
        ' Stores the value in the last column of the current row as mSelectedRecno, but only when
        ' the grid has more than one row and mLoadingGrid is not set.
        If Grid1.Rows.Count > 1 And Not mLoadingGrid Then mSelectedRecno = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
    End Sub


End Class
